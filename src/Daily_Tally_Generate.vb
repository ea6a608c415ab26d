''' <summary>
''' Lets the user pick a date and then switches the panel CPanel between a Daily_Tally_Analysis form
''' for that date and a print preview of it. TDate_Click stores the chosen date in Datevalue and
''' calls Loadform, which reuses the analysis form already in CPanel or adds a new one. BTN_Print
''' and BTN_Showdata swap visibility so only one shows at a time, and Showdata returns to the
''' analysis through Loadform. Child forms are found by Name, so "Daily_Tally_Analysis" and "Print"
''' must stay exactly as set.
''' </summary>
Public Class Daily_Tally_Generate
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Held as yyyy-MM-dd for the child forms, while tdate shows the same day as dd/MM/yyyy.
    ''' </summary>
    Public Datevalue As String = ""
    Private Sub TDate_Click(sender As System.Object, e As System.EventArgs) Handles tdate.Click
        Dim FRM As New frmMonthCalender
        Try
            Try
                ' CDate throws on the empty Datevalue of the first open; the error is swallowed so
                ' the calendar keeps its default date.
                FRM.MCalender.SetDate(CDate(Datevalue))
            Catch ex As Exception

            End Try
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                tdate.Text = Format(FRM.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                Datevalue = Format(FRM.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                BTN_Print.Visible = True
                BTN_Showdata.Visible = False
                Loadform(Me.Datevalue)
            End If
        Finally
            If Not FRM Is Nothing Then FRM.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Hides every child of CPanel, then shows the existing analysis form if one is there. The
    ''' parameter only acts as a non-empty check; the value passed on is always the Datevalue field.
    ''' </summary>
    Sub Loadform(Optional date_value As String = "")
        Try
            Dim FRM As New Daily_Tally_Analysis
            FRM.Name = "Daily_Tally_Analysis"
            FRM.TopLevel = False
            ' Set to 1 when an existing analysis form is found, so the new FRM is added only on
            ' the first load.
            Dim exit_sub As Integer = 0
            For i = 0 To CPanel.Controls.Count - 1
                CPanel.Controls(i).Hide()
                If CPanel.Controls(i).Name = "Daily_Tally_Analysis" Then
                    Dim mform As Object = CPanel.Controls(i)
                    If Not date_value = "" Then
                        Try
                            ' Late-bound through Object, so a missing member fails at run time and
                            ' is reported.
                            mform.Datevalue = Datevalue
                            mform.Loaddate()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                    mform.Show()
                    CPanel.Controls(i).Show()
                    exit_sub = 1
                End If
            Next
            If exit_sub = 0 Then
                If Not date_value = "" Then
                    Try
                        ' Only the field is set on a new form; unlike the reuse path above,
                        ' Loaddate is not called here.
                        FRM.Datevalue = Datevalue
                    Catch ex As Exception

                    End Try
                End If
                CPanel.Controls.Add(FRM)
                FRM.Show()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BTN_Print_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Print.Click
        Try
            ' Hides the date picker and Print button during the preview, leaving Showdata as the
            ' way back.
            BTN_Print.Visible = False
            tdate.Visible = False
            BTN_Showdata.Visible = True
            Dim PRINT As New PRINT_Preview_Control
            PRINT.Name = "Print"
            PRINT.TopLevel = False
            Dim Test As String = Me.Text.ToLower
            PRINT.printtype = "BTNPREVIEW"
            PRINT.DGV = My.Settings.Daily_DGV
            PRINT.Orientation = "Portrait"
            PRINT.Button2.Text = My.Settings.Daily_ReportTitle
            ' The preview is built from the saved grid and title settings before it goes into the
            ' panel.
            PRINT.Print_BTN_Click(sender, e, "PREVIEW", PRINT.Button2.Text)

            For i = 0 To CPanel.Controls.Count - 1
                If CPanel.Controls(i).Name = "Print" Then
                    ' Exit For is needed because RemoveAt shifts the later indices; at most one
                    ' old preview is dropped.
                    Dim oldPreview As Control = CPanel.Controls(i)
                    CPanel.Controls.RemoveAt(i)
                    oldPreview.Dispose()
                    Exit For
                End If
            Next
            CPanel.Controls.Add(PRINT)
            ' Hides everything, including the analysis form, leaving only the new preview visible.
            For i = 0 To CPanel.Controls.Count - 1
                CPanel.Controls(i).Hide()
                If CPanel.Controls(i).Name = "Print" Then
                    CPanel.Controls(i).Show()
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTN_Showdata_Click(sender As System.Object, e As System.EventArgs) Handles BTN_Showdata.Click
        tdate.Visible = True
        BTN_Showdata.Visible = False
        BTN_Print.Visible = True
        ' The preview stays in CPanel; Loadform hides it and shows the analysis form again.
        Loadform(Me.Datevalue)
    End Sub

    Private Sub Daily_Tally_Generate_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub Daily_Tally_Generate_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize
        ' Called again on every resize of the form.
        Roundshapemod.RoundShape(OPanel, 48)
    End Sub

    Private Sub Daily_Tally_Generate_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Starts the panel empty; nothing loads until a date is picked.
        Me.CPanel.Controls.Clear()
    End Sub
End Class
