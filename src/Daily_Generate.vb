''' <summary>
''' Lets the user pick a date, then shows a Daily_Analysis child form for that date inside CPanel,
''' or swaps it for a print preview and back again. Datevalue is shared by every handler and holds
''' the chosen date. Loadform finds child forms by their Name, so the analysis form is reused rather
''' than stacked. BTN_Print and BTN_Showdata swap visibility, so one of them is shown at a time.
''' </summary>
Public Class Daily_Generate
    ''' <summary>
    ''' Empty until a date is picked, and kept in yyyy-MM-dd form while tdate shows dd/MM/yyyy.
    ''' </summary>
    Public Datevalue As String = ""


    Private Sub TDate_Click(sender As Object, e As EventArgs) Handles tdate.Click
        Using monthCalender As New frmMonthCalender
            Try
                ' On first use Datevalue is empty, so CDate throws; the catch lets the calendar
                ' open at its own default date.
                monthCalender.MCalender.SetDate(CDate(Datevalue))
            Catch ex As Exception

            End Try
            If monthCalender.ShowDialog() = Windows.Forms.DialogResult.OK Then
                tdate.Text = Format(monthCalender.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                Datevalue = Format(monthCalender.MCalender.SelectionStart.Date, "yyyy-MM-dd")

                BTN_Print.Visible = True
                BTN_Showdata.Visible = False
                Loadform(Datevalue)
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Hides every child of CPanel and reshows the one named Daily_Analysis; if none exists, the
    ''' new form PR is added instead.
    ''' </summary>
    Public Sub Loadform(Optional date_value As String = "")
        Try
            Dim PR As New Daily_Analysis
            PR.Name = "Daily_Analysis"
            PR.TopLevel = False
            Dim Notexist As Integer = 0
            For i As Integer = 0 To CPanel.Controls.Count - 1
                CPanel.Controls(i).Hide()
                If CPanel.Controls(i).Name = "Daily_Analysis" Then
                    ' Late-bound as Object, so Datevalue and Loaddate resolve at run time and
                    ' failures are reported to the user.
                    Dim MIS_REPO As Object = CPanel.Controls(i)
                    ' The parameter only decides whether to reload; the value passed on is the
                    ' form-level Datevalue.
                    If date_value <> "" Then
                        Try

                            MIS_REPO.Datevalue = Datevalue
                            MIS_REPO.Loaddate()
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    End If
                    MIS_REPO.Show()
                    CPanel.Controls(i).Show()
                    Notexist = 1
                End If
            Next
            ' A new child gets Datevalue set but has no Loaddate call here.
            If Notexist = 0 Then
                If date_value <> "" Then
                    Try
                        PR.Datevalue = Datevalue
                    Catch ex As Exception
                    End Try
                End If

                CPanel.Controls.Add(PR)
                PR.Show()
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_Print_Click(sender As Object, e As EventArgs) Handles BTN_Print.Click
        Try
            BTN_Print.Visible = False
            tdate.Visible = False
            BTN_Showdata.Visible = True
            Dim PR As New PRINT_Preview_Control
            PR.Name = "Print"
            PR.TopLevel = False
            Dim selectedtext As String = Me.Text.ToLower()
            PR.printtype = "BTNPREVIEW"
            PR.DGV = My.Settings.Daily_DGV
            PR.Orientation = "Portrait"

            PR.Button2.Text = My.Settings.Daily_ReportTitle

            PR.Print_BTN_Click(sender, e, "PREVIEW", PR.Button2.Text)


            ' Drops and disposes the first earlier preview, so repeated prints do not pile up
            ' previews in CPanel.
            For i As Integer = 0 To CPanel.Controls.Count - 1
                If CPanel.Controls(i).Name = "Print" Then
                    Dim oldPrint As Control = CPanel.Controls(i)
                    CPanel.Controls.RemoveAt(i)
                    oldPrint.Dispose()
                    Exit For
                End If
            Next
            CPanel.Controls.Add(PR)
            ' The analysis form stays in CPanel, only hidden, so Show data can bring it back
            ' through Loadform.
            For i As Integer = 0 To CPanel.Controls.Count - 1
                CPanel.Controls(i).Hide()
                If CPanel.Controls(i).Name = "Print" Then
                    CPanel.Controls(i).Show()
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTN_Showdata_Click(sender As Object, e As EventArgs) Handles BTN_Showdata.Click
        tdate.Visible = True
        BTN_Showdata.Visible = False
        BTN_Print.Visible = True

        ' Reshows the kept analysis form and reloads it with the current Datevalue.
        Loadform(Datevalue)
    End Sub

    Private Sub Daily_Generate_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Daily_Generate_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Roundshapemod.RoundShape(OPanel, 48)
    End Sub

    Private Sub Daily_Generate_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Empties CPanel on first display, so the name lookups start with no children.
        CPanel.Controls.Clear()
    End Sub
End Class
