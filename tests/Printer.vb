''' <summary>
''' The printer stand-in as the tests see it (README): the CUPS queue PDF, whose jobs cups-pdf writes as PDF files into
''' ~/PDF of the user who prints, read back with pdftotext; and Mono's print dialog, answered as a user answers it.
''' </summary>
Public Module Printer

    Public ReadOnly Folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>
    ''' The text of the PDFs printed since a moment that hold a text, once count of them have come (a job takes the
    ''' spooler a moment), or what came within a minute. The files read are removed.
    ''' </summary>
    Public Function Printed(since As Date, text As String, Optional count As Integer = 1) As List(Of String)
        Dim found As New Dictionary(Of String, String)
        Dim until = Date.Now.AddMinutes(1)
        Do
            If IO.Directory.Exists(Folder) Then
                For Each f In IO.Directory.GetFiles(Folder, "*.pdf")
                    If found.ContainsKey(f) OrElse IO.File.GetLastWriteTime(f) < since Then Continue For
                    Dim t = PdfText(f)
                    If t.Contains(text) Then found(f) = t
                Next
            End If
            If found.Count >= count OrElse Date.Now > until Then Exit Do
            Threading.Thread.Sleep(500)
        Loop
        For Each f In found.Keys
            IO.File.Delete(f)
        Next
        Return found.Values.ToList()
    End Function

    Public Function PdfText(file As String) As String
        Dim info As New Diagnostics.ProcessStartInfo("pdftotext", "-layout """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Diagnostics.Process.Start(info)
            Dim t = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return t
        End Using
    End Function

    ''' <summary>Answers the next print dialog: the printer is picked from its list, the print range (a radio button's text, e.g. "&amp;Selection") where one is given, and OK pressed. The list it showed is returned, filled once answered.</summary>
    Public Function AnswerPrintDialog(Optional name As String = "PDF", Optional range As String = Nothing) As List(Of String)
        Dim listed As New List(Of String)
        Dialogs.OnDialog(Of Form)(
            Sub(f)
                Dim all = AllControls(f).ToList()
                Dim box = all.OfType(Of ComboBox)().First()
                listed.AddRange(box.Items.Cast(Of Object)().Select(Function(x) CStr(x)))
                box.SelectedItem = name
                If range IsNot Nothing Then all.OfType(Of RadioButton)().First(Function(r) r.Text = range).Checked = True
                all.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub,
            Function(f) f.Text = "Print" AndAlso f.GetType().Namespace = "System.Windows.Forms")
        Return listed
    End Function

    Private Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

End Module
