' Edits rows of the Settings_Smssettings table, keyed by name, and sends a test HTTP request built
' from a URL template. On load, the name list is filled; picking a name copies that row into the
' fields. Save replaces the row, and the other button deletes it. Apostrophes in most fields are
' stored as a substitute character on save and turned back into apostrophes on load, so both
' handlers must use the same character.
Imports System
Imports System.IO
Imports System.Net
Public Class frmSMSSETTINGS
    ''' <summary>
    ''' Holds the last request URL built by OK_Button_Click.
    ''' </summary>
    Dim STRURL As String = ""

    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    Private Sub txtmessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmessage.TextChanged

    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' The row is deleted only after the user answers Yes; the success message shows only when
        ' the helper returns True.
        If MsgBox("Confirm to delete it?", vbYesNo) = vbYes Then
            If General_Class.Cmd_ExecuteParameter("DELETE FROM Settings_Smssettings where name=@Name", New Hashtable From {{"@Name", TName.Text}}) Then MsgBox("Deleted successfully")
        End If
    End Sub

    Private Sub BTNSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Dim mresult As Boolean = False
        ' Deleting first makes the insert below act as an update for an existing name, so there is
        ' at most one row per name. Only the insert result decides the message.
        mresult = Cmd_Execute("Delete From Settings_Smssettings where name=N'" + TName.Text.Replace("'", "''") + "'")
        ' Name, Form and Subform double their apostrophes, while the other fields use the
        ' substitute character. Status is stored as the check state converted to text.
        mresult = Cmd_Execute("insert into [Settings_Smssettings]([Name],[Form],[Subform],[Action],[Message],[Sender],[Receiver],[Status],url,Condition)values (N'" + TName.Text.Replace("'", "''") + "',N'" + TForm.Text.Replace("'", "''") + "',N'" + TSubform.Text.Replace("'", "''") + "',N'" + TAction.Text.Replace("'", "আ") + "',N'" + txtmessage.Text.Replace("'", "আ") + "',N'" + TSender.Text.Replace("'", "আ") + "',N'" + TReceiver.Text.Replace("'", "আ") + "',N'" + CStr(TStatus.CheckState) + "',N'" + txtURL.Text.Replace("'", "আ") + "',N'" + TCondition.Text.Replace("'", "আ") + "')")
        If mresult = True Then MsgBox("Stored successfully")
    End Sub


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            ' Fills the template placeholders with URL-escaped text, e.g.
            ' "...?to=PHONE&msg=MESSAGE" becomes "...?to=555&msg=Hi%20there".
            STRURL = txtURL.Text.Replace("PHONE", Uri.EscapeDataString(TSender.Text)).Replace("MESSAGE", Uri.EscapeDataString(txtmessage.Text))

            Dim WebAddress As Uri = New Uri(STRURL)


            ' Only plain http URLs are sent; any other scheme ends the handler silently.
            If WebAddress.Scheme = Uri.UriSchemeHttp Then
                ' The request is made only when the ping succeeds; otherwise nothing is shown.
                If My.Computer.Network.Ping("www.google.com") Then

                    Dim httpreq As HttpWebRequest
                    Dim httpresp As HttpWebResponse
                    httpreq = Net.WebRequest.Create(WebAddress)
                    httpreq.Method = "GET"
                    If httpreq.HaveResponse = True Then
                        Exit Sub
                    End If
                    httpresp = httpreq.GetResponse()
                    Dim results As String = ""
                    Try
                        Using sr As New StreamReader(httpresp.GetResponseStream())
                            results = sr.ReadToEnd()
                        End Using
                    Finally
                        ' The Finally block closes the response even if reading the body throws.
                        httpresp.Close()
                    End Try

                    MsgBox(results)
                End If
            End If
        Catch ex As Exception
            ' Bad URLs, ping failures and HTTP errors all end up here as a message box.
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub TForm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TForm.SelectedIndexChanged
        Dim table As New DataTable
        ' The list entries are Root and ID joined by an underscore, e.g. Root "Sales" with ID 7
        ' gives "Sales_7".
        table = Get_Datatable("select Root+'_'+Convert(Varchar(20),ID) from Master_Account where Root='" + TForm.Text.Replace("'", "''") + "'")
        TSubform.Items.Clear()
        ' The fixed entry always comes first, even when no rows match.
        TSubform.Items.Add("MASTER_ACCOUNT")
        For i = 0 To table.Rows.Count - 1
            TSubform.Items.Add(table.Rows(i)(0))
        Next
    End Sub
    Private Sub TName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TName.SelectedIndexChanged
        Dim tble As New DataTable
        tble = Get_Datatable("Select condition, url,[Name],[Form],[Subform],[Action],[Message],[Sender],[Receiver],[Status] From Settings_Smssettings Where Name=N'" + TName.Text.Replace("'", "''") + "'")
        For i = 0 To tble.Rows.Count - 1
            ' Each row has its own Try, so a failing column, such as a null value, leaves the
            ' later fields of that row unchanged.
            Try
                ' Setting the name text also updates BTN_NAME through TName_TextChanged.
                TName.Text = tble.Rows(i).Item("name")
                TForm.Text = tble.Rows(i).Item("form")
                TSubform.Text = tble.Rows(i).Item("subform")
                TAction.Text = tble.Rows(i).Item("action").Replace("আ", "'")
                txtmessage.Text = tble.Rows(i).Item("message").Replace("আ", "'")
                TSender.Text = tble.Rows(i).Item("sender").Replace("আ", "'")
                TReceiver.Text = tble.Rows(i).Item("receiver").Replace("আ", "'")
                txtURL.Text = tble.Rows(i).Item("url").Replace("আ", "'")
                TCondition.Text = tble.Rows(i).Item("condition").Replace("আ", "'")
            Catch ex As Exception

            End Try
        Next
    End Sub
    Sub Loadinfo()
        Dim tble As New DataTable
        tble = Get_Datatable("Select [Name] From Settings_Smssettings")
        For i = 0 To tble.Rows.Count - 1
            ' Fills the name dropdown; called once from the form's Load handler.
            TName.Items.Add(tble.Rows(i).Item("name"))
        Next

    End Sub
    Private Sub frmSMSSETTINGS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Loadinfo()
    End Sub

    Private Sub TName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TName.SelectedIndexChanged, TName.TextChanged
        ' Runs on both selection and typing, so the button caption always follows the name box.
        BTN_NAME.Text = TName.Text
    End Sub
End Class
