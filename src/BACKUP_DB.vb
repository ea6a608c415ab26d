' Backs up or restores a SQL Server database on a BackgroundWorker while a timer animates a
' progress bar. The form's Text is copied into BTN_SAVE and also passed to the worker as its
' argument, which picks the routine to run. The worker and the UI share state only through fields:
' the worker sets PROCESS and ProgressFailed, and Timer1_Tick polls them and then calls Clear.
' Clear reloads the default folder from Backup.bak and rebuilds the target path and file name.
' After a success it closes the dialog with OK, and in AUTOBACK mode it otherwise starts the
' operation itself.
Imports System.IO

Public Class BACKUP_DB
    Dim STRURL As String = ""
    Dim FILENAME As String = ""
    Dim TO_FILENAME As String = ""
    ''' <summary>
    ''' Counts timer ticks and serves as the progress bar value.
    ''' </summary>
    Dim POS As Integer = 0
    Dim PROCESS As Boolean = False
    Public ProcessMode As String
    Dim ProgressFailed As Boolean = False
    Public AUTOBACK As Boolean = False
    ''' <summary>
    ''' Snapshots of the text boxes taken on the UI thread, so BackUP reads plain strings rather
    ''' than controls.
    ''' </summary>
    Dim FILELOCATION_1 As String = ""
    Dim COMPANY_NAME_STR As String = ""
    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = 2
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click

        ' A restore needs both the source and destination paths plus both derived names, while a
        ' backup needs only the target path and file name.
        If BTN_SAVE.Text = "RESTORE" Then
            If FILELOCATION1.Text = "" Or FILELOCATION2.Text = "" Or FILENAME = "" Or TO_FILENAME = "" Then
                MsgBox("Please Provide All Necessary Information....!")
                Exit Sub
            End If
        Else
            If FILELOCATION1.Text = "" Or FILENAME = "" Then
                MsgBox("Please Provide All Necessary Information....!")
                Exit Sub
            End If
        End If
        FILELOCATION_1 = FILELOCATION1.Text
        COMPANY_NAME_STR = COMPANY_NAME.Text
        GroupControl1.ForeColor = Color.Green
        GroupControl1.Text = Text & " Is Processing Now..."
        If Text.ToLower = "restore" And COMPANY_NAME.Text = "" Then
            MsgBox("Please type company name...")
        End If

        ' The timer starts before the worker so that its ticks can poll the flags the worker sets.
        Timer1.Enabled = True
        POS = 0

        ProgressBar1.Value = 0

        BW1.WorkerSupportsCancellation = True
        BW1.WorkerReportsProgress = True

        BW1.CancelAsync()
        ' DoWork compares this argument with "BACKUP" and "RESTORE". Any other text runs nothing
        ' and leaves both flags False, so the timer keeps ticking.
        BW1.RunWorkerAsync(Text)

    End Sub
    Public Sub BackUP()
        Try
            ' Doubling "]" keeps the bracketed name valid and doubling "'" keeps the N'' literals
            ' valid. The location passed is FILELOCATION_1 with ".TELVIRIX" appended.
            PROCESS = General_Class.Cmd_Execute_II("Exec dbo.Proc_BackUP @COMPANY=[" & COMPANY_NAME_STR.Replace("]", "]]") & "],@LOCATION= N'" & FILELOCATION_1.Replace("'", "''") & ".TELVIRIX',@FILENAME =N'" & FILENAME.Replace("'", "''") & "-Full Database Backup'")
            ' If Cmd_Execute_II throws, the empty Catch leaves both flags unchanged.
            If PROCESS = False Then
                ProgressFailed = True
            Else
                ProgressFailed = False
            End If
        Catch ex As Exception

        End Try

    End Sub
    Public Sub Restore()
        Dim STR_FILE_NAME As String = ""
        ' The database is named TO_FILENAME, and its data and log files go beside the chosen
        ' destination. For example, a destination of C:\Data\Shop gives C:\Data\Shop_1.MDF and
        ' C:\Data\Shop_2.LDF.
        PROCESS = General_Class.Cmd_Execute_II("RESTORE DATABASE [" & TO_FILENAME.Replace("]", "]]") & "] FROM DISK=N'" & FILELOCATION1.Text.Replace("'", "''") & "' WITH FILE=1,MOVE N'ValdaLor' TO N'" & FILELOCATION2.Text.Replace("'", "''") & "_1.MDF',MOVE N'ValdaLor_Log' TO N'" & FILELOCATION2.Text.Replace("'", "''") & "_2.LDF',NOUNLOAD,STATS=10")
        If PROCESS = False Then
            ProgressFailed = True
        Else
            ProgressFailed = False
        End If
    End Sub

    Private Sub BW1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        ' Resetting PROCESS here keeps a success from an earlier run from being read by the timer.
        PROCESS = False
        If e.Argument = "BACKUP" Then
            BackUP()
        ElseIf e.Argument = "RESTORE" Then
            Restore()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        POS = POS + 1
        ' Maximum grows by one on each tick, so Value = POS never exceeds it and the bar never
        ' fills on its own. For example, with Maximum 100 the first tick gives Maximum 101 and
        ' Value 1.
        ProgressBar1.Maximum = ProgressBar1.Maximum + 1
        ProgressBar1.Value = POS
        If PROCESS = True Then
            ProgressBar1.Value = ProgressBar1.Maximum
            GroupControl1.ForeColor = Color.Green
            Timer1.Enabled = False
            ' Clear sees PROCESS still True and so closes the dialog with OK.
            Clear()
            GroupControl1.Text = Text & " Successfully"
        End If
        If ProgressFailed = True Then
            GroupControl1.ForeColor = Color.Red
            Timer1.Enabled = False
            Clear()
            GroupControl1.Text = Text & " Failed,Try Again!"
        End If
    End Sub
    Public Sub Clear()
        ProgressFailed = False
        ProgressBar1.Value = 0
        If AUTOBACK = True Then
            FILELOCATION1.Visible = False
            FILELOCATION2.Visible = False
            BTN_Defaultfile.Visible = False
        End If
        GroupControl1.Text = "Progress Information"
        Try

            ' If Backup.bak is missing, the exception skips the default location and file name.
            Dim file_Read As New StreamReader(Application.StartupPath & "\Backup.bak")
            BTN_Defaultfile.Text = file_Read.ReadLine()

            ' A backup always gets a fresh path, while a restore keeps a source file that is
            ' already chosen. The result is folder\company-day-month-year-hour-minute-AM/PM.
            If BTN_SAVE.Text <> "RESTORE" Or FILELOCATION1.Text = "" Then
                FILELOCATION1.Text = BTN_Defaultfile.Text & "\" & COMPANY_NAME.Text & "-" & Format(Now, "dd-MM-yyyy-hh-mm-tt")
            End If
            FILELOCATION_1 = FILELOCATION1.Text
            COMPANY_NAME_STR = COMPANY_NAME.Text
            ' The same timestamp text without the folder becomes the backup file name passed to
            ' the procedure.
            FILENAME = COMPANY_NAME.Text & "-" & Format(Now, "dd-MM-yyyy-hh-mm-tt")
            file_Read.Close()
        Catch ex As Exception

        End Try
        If PROCESS = True Then
            DialogResult = DialogResult.OK
            Exit Sub
        End If
        If AUTOBACK = True Then
            ' In AUTOBACK mode this call starts the operation without a click, both on load and
            ' after a failure.
            BTN_SAVE_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub BACKUP_DB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.TopMost = True
        Catch ex As Exception

        End Try

        ' The form's title decides the mode, which is why the button text is compared with
        ' "RESTORE" elsewhere.
        BTN_SAVE.Text = Text
        Clear()
    End Sub

    Private Sub BTNClose_Click(sender As Object, e As EventArgs)
        DialogResult = DialogResult.Cancel
    End Sub
    Private Sub FILELOCATION1_Click(sender As Object, e As EventArgs) Handles FILELOCATION1.Click
        If SFD1.ShowDialog() = DialogResult.OK Then
            FILELOCATION1.Text = SFD1.FileName
            Dim FILETEMP() As String
            FILETEMP = SFD1.FileName.Split("\")
            ' Takes the last path segment up to its first dot, so D:\Bk\Acme.v2.bak gives "Acme".
            FILENAME = FILETEMP(FILETEMP.Length() - 1).Split(".")(0)
        End If
    End Sub

    Private Sub FILELOCATION2_Click(sender As Object, e As EventArgs) Handles FILELOCATION2.Click
        SFD2.Filter = ""
        If SFD2.ShowDialog() = DialogResult.OK Then
            FILELOCATION2.Text = SFD2.FileName
            Dim FILETEMP() As String
            ' This split also accepts forward slashes. The result becomes the name of the restored
            ' database.
            FILETEMP = SFD2.FileName.Split("\"c, "/"c)
            TO_FILENAME = FILETEMP(FILETEMP.Length() - 1).Split(".")(0)
        End If
    End Sub

    Private Sub BTN_Defaultfile_Click(sender As Object, e As EventArgs) Handles BTN_Defaultfile.Click

        Dim folder As New FolderBrowserDialog()

        If folder.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                BTN_Defaultfile.Text = folder.SelectedPath
                FILELOCATION1.Text = BTN_Defaultfile.Text & "\" & COMPANY_NAME.Text & "-" & Format(Now, "dd-MM-yyyy-hh-mm-tt")
                FILENAME = COMPANY_NAME.Text & "-" & Format(Now, "dd-MM-yyyy-hh-mm-tt")
                ' Saves the folder so that Clear reads it as the default the next time the dialog
                ' opens.
                Dim file_Write As New StreamWriter(Application.StartupPath & "\Backup.bak")
                file_Write.WriteLine(BTN_Defaultfile.Text)
                file_Write.Close()
            Catch ex As Exception
            End Try
        End If

    End Sub

End Class
