' Stops the main form from closing while the logout item is showing. On load, it applies a skin
' name read from a file beside the executable, sets startup values, then runs the setup routines
' in a fixed order. PRINTERNAME_INFO lists the installed printers and copies comma-separated
' printer names into settings, and any read failure is silently ignored.
Imports System.IO

Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub MAINFORM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' While the logout item is shown as Always, closing is cancelled until it changes.
        If Menu_Logout.Visibility = DevExpress.XtraBars.BarItemVisibility.Always Then
            e.Cancel = True
            MsgBox("Please Logout", , "Logout")
        End If
    End Sub

    Private Sub MAINFORM_LOAD(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim mySkin As String
        Dim mySkinFile As String
        Try
            mySkinFile = System.Windows.Forms.Application.StartupPath & "\skin.telvirix"
            'Create an instance of StreamReader to read from a file.
            Dim sr As New System.IO.StreamReader(mySkinFile)
            mySkin = sr.ReadToEnd()
            ' The whole file text, including any trailing newline, is used as the skin name.
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(mySkin)
            sr.Close()
        Catch ex As Exception

        End Try
        Licence = "Licence"
        PATH = Application.StartupPath & "\temp"
        ENG2TAM()
        ReportQueries()
        PRINTERNAME_INFO()
        LOGOUTDETAILS()
    End Sub
    Sub PRINTERNAME_INFO()
        ' Clearing first keeps repeated calls from duplicating printer entries.
        PrinterArrayList.Clear()
        For i As Integer = 0 To Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1
            PrinterArrayList.Add(Drawing.Printing.PrinterSettings.InstalledPrinters(i))
        Next
        Try

            Dim sr As New StreamReader(PRINTER_PATH)

            Dim saline As String = sr.ReadToEnd()
            sr.Close()

            Dim value() As String = saline.Split(","c)

            ' A file holding "A,B" sets PRINTER1 and PRINTER2; then value(2) throws, the catch
            ' swallows it, and PRINTER3 to PRINTER5 keep their old values.
            My.Settings.PRINTER1 = value(0)
            My.Settings.PRINTER2 = value(1)
            My.Settings.PRINTER3 = value(2)
            My.Settings.PRINTER4 = value(3)
            My.Settings.PRINTER5 = value(4)
        Catch ex As Exception

        End Try
    End Sub
End Class
