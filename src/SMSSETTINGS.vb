' Keeps SMS settings rows keyed by name in the Settings_Smssettings table, and sends a test
' message over HTTP. Picking a name fills the fields from its row, and saving replaces that row.
' Fields saved with single quotes swapped for "আ" are swapped back on load. The test send fills
' the PHONE and MESSAGE placeholders in the stored URL, does a GET, and shows the reply. The title
' label also lets the user drag the borderless window.
Imports System.Net

Public Class SMSSETTINGS
    ''' <summary>
    ''' Windows non-client left-button-down message; sent with HTCaption, it makes Windows treat a
    ''' click as one on the title bar.
    ''' </summary>
    Public Const WM_LBLKeyDown = &HA1
    Public Const HTCaption = 2
    Dim STRURL As String = ""

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Anything but Yes leaves the table untouched.
        If MsgBox("Confirm to delete it?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim result As Boolean = False
        ' This removes only the row of the selected name.
        result = General_Class.Cmd_ExecuteParameter("DELETE FROM Settings_Smssettings where name=@Name", New Hashtable From {{"@Name", TName.Text}})
        ' A failed delete shows no message.
        If result = True Then MsgBox("Deleted successfully")
    End Sub
    Private Sub BTNSAVE_Click(sender As System.Object, e As System.EventArgs) Handles BTNSave.Click
        Dim result As Boolean = False
        ' Deleting any row with this name first makes Save act as replace-or-insert, so names stay
        ' unique.
        result = General_Class.Cmd_Execute("Delete From Settings_Smssettings where name=N'" & TName.Text.Replace("'", "''") & "'")

        ' This overwrites the delete's result, so the message reflects only the insert. Name, form
        ' and subform double their quotes; the other text fields swap quotes for "আ". Status is
        ' stored as the CheckState number (0, 1 or 2), which the loader reads back with CInt.
        result = General_Class.Cmd_Execute("insert into [Settings_Smssettings]([Name],[Form],[Subform],[Action],[Message],[Sender],[Receiver],[Status],url,Condition)values (N'" & TName.Text.Replace("'", "''") & "',N'" & TForm.Text.Replace("'", "''") & "',N'" & TSubform.Text.Replace("'", "''") & "',N'" & TAction.Text.Replace("'", "আ") & "',N'" & txtmessage.Text.Replace("'", "আ") & "',N'" & TSender.Text.Replace("'", "আ") & "',N'" & TReceiver.Text.Replace("'", "আ") & "',N'" & TStatus.CheckState & "',N'" & txtURL.Text.Replace("'", "আ") & "',N'" & TCondition.Text.Replace("'", "আ") & "')")
        If result = True Then
            MsgBox("Stored successfully")
        End If

    End Sub

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Try
            ' Each placeholder is URL-escaped, e.g. "?to=PHONE" with sender "+88 01" becomes
            ' "?to=%2B88%2001".
            STRURL = txtURL.Text.Replace("PHONE", Uri.EscapeDataString(TSender.Text)).Replace("MESSAGE", Uri.EscapeDataString(txtmessage.Text))
            Dim uriBase1 As New Uri(STRURL)
            ' Only plain http links are sent. Other schemes or a failed ping end silently; an
            ' exception is shown.
            If (uriBase1.Scheme = Uri.UriSchemeHttp) Then
                ' A reachability check; if the ping fails, nothing is sent and nothing is shown.
                If My.Computer.Network.Ping("www.google.com") Then
                    Dim wRequest1 As HttpWebRequest = HttpWebRequest.Create(uriBase1)
                    wRequest1.Method = "GET"
                    If wRequest1.HaveResponse = True Then
                        Exit Sub
                    End If
                    Dim result As String
                    ' An error status or network failure throws here and ends in the catch below,
                    ' which shows the message.
                    Using wResponse As HttpWebResponse = wRequest1.GetResponse()
                        Using sr As New System.IO.StreamReader(wResponse.GetResponseStream())
                            result = sr.ReadToEnd
                        End Using
                        wResponse.Close()
                    End Using
                    MsgBox(result)
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TForm_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TForm.SelectedIndexChanged
        Dim RTable As New DataTable
        ' Builds entries of the form Root_ID, e.g. Root "Supplier" and ID 7 gives "Supplier_7".
        RTable = General_Class.Get_Datatable("select Root+'_'+Convert(Varchar(20),ID) from Master_Account where Root='" & TForm.Text.Replace("'", "''") & "'")

        ' MASTER_ACCOUNT always comes first, even when no account matches.
        TSubform.Items.Clear()
        TSubform.Items.Add("MASTER_ACCOUNT")
        For i As Integer = 0 To RTable.Rows.Count - 1
            TSubform.Items.Add(RTable.Rows(i).Item(0))
        Next
    End Sub

  
    Private Sub TName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TName.SelectedIndexChanged
        Dim RTable As New DataTable
        RTable = General_Class.Get_Datatable("Select condition, url,[Name],[Form],[Subform],[Action],[Message],[Sender],[Receiver],[Status] From Settings_Smssettings Where Name=N'" & TName.Text.Replace("'", "''") & "'")
        For i As Integer = 0 To RTable.Rows.Count - 1
            Try
                ' Setting the name also fires TextChanged, which updates BTN_NAME.
                TName.Text = RTable.Rows(i).Item("name")

                TForm.Text = RTable.Rows(i).Item("form")
                TSubform.Text = RTable.Rows(i).Item("subform")
                TAction.Text = RTable.Rows(i).Item("action").Replace("আ", "'")
                txtmessage.Text = RTable.Rows(i).Item("message").Replace("আ", "'")

                TSender.Text = RTable.Rows(i).Item("sender").Replace("আ", "'")
                TReceiver.Text = RTable.Rows(i).Item("receiver").Replace("আ", "'")

                txtURL.Text = RTable.Rows(i).Item("url").Replace("আ", "'")
                TCondition.Text = RTable.Rows(i).Item("condition").Replace("আ", "'")
                ' One Try covers every field, so a failing value (such as a null column) leaves
                ' the rest of that row's fields unchanged, with no message.
                TStatus.CheckState = CType(CInt(RTable.Rows(i).Item("status")), CheckState)
            Catch ex As Exception
            End Try
        Next
    End Sub
    Public Sub Loadinfo()
        Dim RTable As New DataTable
        RTable = General_Class.Get_Datatable("Select [Name] From Settings_Smssettings")
        For i As Integer = 0 To RTable.Rows.Count - 1
            ' Names are appended without clearing the list, so each call adds them again.
            TName.Items.Add(RTable.Rows(i).Item("name"))
        Next
    End Sub
   
    Private Sub SMSSETTINGS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Loadinfo()
    End Sub

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TITLELabel.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing the label's mouse capture lets the window take the caption message and
            ' start the drag.
            TITLELabel.Capture = False
            Dim msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    ''' <summary>
    ''' Handles both events, so choosing from the list and typing both keep the button caption in
    ''' step.
    ''' </summary>
    Private Sub TName_TextChanged(sender As System.Object, e As System.EventArgs) Handles TName.SelectedIndexChanged, TName.TextChanged
        BTN_NAME.Text = TName.Text
    End Sub
End Class
