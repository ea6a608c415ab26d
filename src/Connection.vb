' Keeps named database connection profiles in one text file beside the executable and loads them
' back into this form's text boxes. Each profile is a record of eight comma-separated fields
' (connection name, server, database, authentication, ID, password, company, timeout), and records
' are joined by "~". Saving reads the whole file, replaces any record whose first field equals the
' connection name or appends a new one, then rewrites the file. Searching opens Logon_Search and
' copies the chosen record's fields into the boxes; the key handlers move focus with Enter and
' open lookups with F5.
Imports System.IO
Public Class Connection
    ''' <summary>
    ''' Both the save and search handlers read this file whole; saving also overwrites it whole.
    ''' </summary>
    Private PATH As String = Application.StartupPath + "\Sqlcompany.telvirix"
    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        If Servernametxt.Text = "" Or Companytxt.Text = "" Or Databasetxt.Text = "" Or Connectiontxt.Text = "" Then
            MsgBox("Please give the required Information")
            Exit Sub
        End If
        Dim Val() As String
        Dim Val1() As Object
        Dim sb As String = ""
        Dim contents As String = ""


        ' A missing or unreadable file leaves contents empty, so the first save creates the file
        ' with a single record.
        Try
            Dim inStream As System.IO.StreamReader
            inStream = New System.IO.StreamReader(PATH)
            contents = inStream.ReadToEnd().ToString
            inStream.Close()
        Catch ex As Exception

        End Try
        ' The field order here must match the indexes read back in BTN_Search_Click. For example,
        ' the record becomes "Main,SRV1,Sales,SQL,sa,pw,Acme,30".
        Dim Newtext As String = Connectiontxt.Text & "," & Servernametxt.Text & "," & Databasetxt.Text & "," & Authendicationtxt.Text & "," & IDtxt.Text & "," & Passwordtxt.Text & "," & Companytxt.Text & "," & Timeouttxt.Text

        ' Unlike the first check, this one also requires the authentication field.
        If Connectiontxt.Text = "" Or Servernametxt.Text = "" Or Databasetxt.Text = "" Or Companytxt.Text = "" Or Authendicationtxt.Text = "" Then
            MsgBox("Fill all required information")
        Else

            Dim AA As Boolean = False
            Try
                ' Splitting an empty string gives one empty element, which has no comma and is
                ' skipped. Every record whose first field matches is replaced, not only the first
                ' one.
                Val1 = contents.Split("~")
                For i As Integer = 0 To Val1.Length - 1
                    If (Val1(i).Contains(",") = True) Then
                        Val = Val1(i).Split(",")
                        If (Val(0) = Connectiontxt.Text) Then
                            Val(0) = "NOTALLOWDATECHANGE"
                            Val1(i) = Newtext
                            AA = True
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try
            Dim A As Integer = 0
            ' Rebuilds the file text, dropping elements with an empty first field. A counts the
            ' kept records so that only the first is written without a leading "~".
            For i As Integer = 0 To Val1.Length - 1
                Try
                    If (Val1(i).ToString.Split(",")(0) = "") Then
                        GoTo L1
                    End If
                Catch ex As Exception : GoTo L1
                End Try
                If A = 0 Then
                    sb = Val1(i)
                Else
                    sb = sb & ("~" & Val1(i))
                End If
                A = A + 1
L1:
            Next
            ' With no match the new record is appended. For example, "A,...~B,..." becomes
            ' "A,...~B,...~C,..." when saving C.
            If AA = False Then
                If A = 0 Then
                    sb = Newtext
                Else
                    sb = sb & "~" & Newtext
                End If
            End If

            Try
                ' This StreamWriter constructor overwrites the file rather than appending to it.
                Using outStream As StreamWriter = New StreamWriter(PATH)

                    outStream.Write(sb)

                    outStream.Close()
                End Using
                MsgBox("Stored Successfully")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub BTN_Search_Click(sender As Object, e As EventArgs) Handles BTN_Search.Click
        Dim Load As Logon_Search = New Logon_Search()
        Try

            If Load.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The first cell of the selected row is taken as the connection name to look up.
                Dim Param As String = Load.dgv.CurrentRow.Cells(0).Value
                Dim Val() As String
                Dim Val1() As Object
                Dim contents As String = ""
                Try
                    Dim inStream As System.IO.StreamReader
                    inStream = New System.IO.StreamReader(PATH)
                    contents = inStream.ReadToEnd().ToString
                    inStream.Close()
                Catch ex As Exception

                End Try
                Val1 = contents.Split("~")
                ' If several records match, the last one fills the boxes. A record with fewer than
                ' eight fields throws, and the outer Catch shows the message.
                For i As Integer = 0 To Val1.Length - 1
                    If (Val1(i).Contains(",") = True) Then
                        Val = Val1(i).Split(",")
                        If (Val(0) = Param) Then
                            Connectiontxt.Text = Val(0)
                            Servernametxt.Text = Val(1)
                            Databasetxt.Text = Val(2)
                            Authendicationtxt.Text = Val(3)
                            IDtxt.Text = Val(4)
                            Passwordtxt.Text = Val(5)
                            Companytxt.Text = Val(6)
                            Timeouttxt.Text = Val(7)
                        End If
                    End If
                Next

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Load.Dispose()
        End Try
    End Sub

    Private Sub Connection_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' When the form is shown modally, setting DialogResult closes it.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub Connection_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Connectiontxt.Focus()
    End Sub
    Private Sub BTN_LoadInformation(sender As Object, e As KeyEventArgs) Handles Companytxt.KeyDown, Servernametxt.KeyDown, Databasetxt.KeyDown
        If e.KeyCode = Keys.F5 Then

            ' This turns the sender's name into the Tag, for example Servernametxt becomes
            ' "Servername". The current field values are passed to the dialog along with it.
            Dim name As String = sender.Name.ToString.Replace("txt", "")
            Dim SEARCHTXT As Logon_Search = New Logon_Search()
            With SEARCHTXT
                .Tag = name
                .server_name = Servernametxt.Text
                .database_name = Databasetxt.Text
                .company_name = Companytxt.Text
                .authendication = Authendicationtxt.Text
                .a_id = IDtxt.Text
                .a_password = Passwordtxt.Text
                My.Settings.ConnectionString = ""
                My.Settings.Purchase_KeyDN = True
            End With
            If SEARCHTXT.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The dialog's chosen text goes into whichever box raised F5.
                sender.text = SEARCHTXT.SEARCHTXT.Text
            End If

        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter advances focus to the next control in tab order.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    Private Sub Authendicationtxt_KeyDown(sender As Object, e As KeyEventArgs) Handles IDtxt.KeyDown, Authendicationtxt.KeyDown, Passwordtxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Timeouttxt_KeyDown(sender As Object, e As KeyEventArgs) Handles Timeouttxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on the last field returns focus to the connection name, cycling the form.
            Connectiontxt.Focus()
        End If
    End Sub

    Private Sub Connectiontxt_KeyDown(sender As Object, e As KeyEventArgs) Handles Connectiontxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.F5 Then
            ' F5 here reuses the search button's handler, which ignores its arguments.
            BTN_Search_Click(sender, e)
        End If
    End Sub

End Class
