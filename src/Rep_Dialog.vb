''' <summary>
''' Option dialog of MASTER_REPORT: Dia_String lists, one per CR-separated line,
''' name$description$caption$flag, and each named panel (Pfromdate, Ptodate, Ptextname1-9,
''' Pquick) with a nonzero flag is shown with its caption. The caller reads Tfromdate, Ttodate and
''' Ttextname1-9 after OK. The layout reading is MASTER_REPORT2's built-in filter panel.
''' </summary>
Public Class Rep_Dialog
    ''' <summary>
    ''' Lines are separated by CR only; a string with no CR (one line or empty) makes LoadDialog
    ''' close the dialog as OK at once, before any panel is shown.
    ''' </summary>
    Public Dia_String As String = ""
    ''' <summary>
    ''' Maps each L, T and P control name to its control so LoadDialog can reach a caption, box and
    ''' panel triple from one entry name; values are Object, so their properties are set late-bound.
    ''' </summary>
    Private List As New Hashtable

    Private Sub Rep_Dialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' LoadDialog indexes List, so List must be filled first.
        Addtable()
        LoadDialog()
    End Sub

    Sub Addtable()
        ' Clearing first keeps Add from throwing on duplicate keys if the dialog is loaded again.
        List.Clear()
        List.Add("Lquick", LQuick)
        List.Add("Lfromdate", Lfromdate)
        List.Add("Ltodate", Ltodate)
        List.Add("Tquick", TQuick)
        List.Add("Tfromdate", Tfromdate)
        List.Add("Ttodate", Ttodate)
        List.Add("Pquick", PQuick)
        List.Add("Pfromdate", Pfromdate)
        List.Add("Ptodate", Ptodate)
        For i As Integer = 1 To 9
            ' Find searches nested containers; indexing (0) throws if a numbered control is
            ' absent.
            List.Add("Ltextname" & i, Me.Controls.Find("Ltextname" & i, True)(0))
            List.Add("Ttextname" & i, Me.Controls.Find("Ttextname" & i, True)(0))
            List.Add("Ptextname" & i, Me.Controls.Find("Ptextname" & i, True)(0))
        Next
    End Sub
    Public Sub LoadDialog()
        Try
            Dim temp() As String
            Dim i As Integer
            Dim TStr As String
            Dim Load_Value() As String
            Dim BreakNo As String
            Dim PanelShown As Boolean
            ' Every panel starts hidden so only the flagged ones end up visible.
            PQuick.Visible = False
            Pfromdate.Visible = False
            Ptodate.Visible = False
            For i = 1 To 9
                List("Ptextname" & i).visible = False
            Next

            temp = Dia_String.Split(Chr(13))
            If temp.Length - 1 = 0 Then
                DialogResult = Windows.Forms.DialogResult.OK : Close() : Exit Sub
            End If
            PanelShown = False
            For i = 0 To temp.Length - 1
                TStr = temp(i).ToString
                Load_Value = TStr.Split("$")
                ' Each line needs four $-parts, or Load_Value(3) throws. The outer Catch then
                ' silently drops that line and all later ones.
                BreakNo = Set_removechar(Load_Value(0))

                If Val(Load_Value(3)) = 0 Then
                    ' A name with no "P" entry in List gives Nothing here, which throws and
                    ' likewise ends the loop.
                    List("P" & BreakNo).visible = False
                Else
                    If List.Contains("P" & BreakNo) Then
                        ' Example: "textname1$Name like 'x'$Customer$1" shows Ptextname1, captions
                        ' Ltextname1 "Customer" and stores the description on Ttextname1.
                        List("P" & BreakNo).visible = True
                        List("L" & BreakNo).text = Load_Value(2)
                        List("T" & BreakNo).AccessibleDescription = Load_Value(1).ToString.Replace("আ", "'")
                        PanelShown = True
                    End If
                End If
            Next
            ' Setting DialogResult while loading closes the dialog as OK when nothing is shown.
            If PanelShown = False Then DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception

        Finally

        End Try

    End Sub

    Private Sub TQuick_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TQuick.SelectedIndexChanged
        ' The item's first character picks the range. A non-digit gives 0 and changes nothing,
        ' while an empty Text throws.
        Dim D_D As Integer = Val(TQuick.Text.Substring(0, 1))
        If D_D = 1 Then
            Try
                Tfromdate.Value = Date.Today()
                Ttodate.Value = Date.Today()
            Catch ex As Exception

            End Try
        ElseIf D_D = 2 Then
            Dim wd As Integer = 6
            Dim x As Integer = Date.Today.DayOfWeek
            ' Sunday is 0, so on a Wednesday x=3 and w=3: Sunday to Saturday of this week.
            Dim w As Integer = wd - x
            Tfromdate.Value = Date.Today.AddDays(-x)
            Ttodate.Value = Date.Today.AddDays(+w)
        ElseIf D_D = 3 Then
            Dim mnth As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim x As Integer = Date.Today.Day - 1
            ' On 15 June, mnth=30, x=14 and y=16, giving 1 June to today+15 = 30 June.
            Dim y As Integer = mnth - x
            Tfromdate.Value = Date.Today.AddDays(-x)
            Ttodate.Value = Date.Today.AddDays(+y - 1)
        ElseIf D_D = 4 Then
            'Yesterday
            Tfromdate.Value = Date.Today.AddDays(-1)
            Ttodate.Value = Date.Today.AddDays(-1)
        ElseIf D_D = 5 Then
            ' On a Wednesday, x=4 and w=11, giving today-10 (last week's Sunday) to today-4 (its
            ' Saturday).
            Dim x = Date.Today.DayOfWeek + 1
            Dim w = x + 7
            Tfromdate.Value = Date.Today.AddDays(-w + 1)
            Ttodate.Value = Date.Today.AddDays(-x)
        ElseIf D_D = 6 Then
            Try
                Dim mnth As Integer = Now.Month
                If mnth = 1 Then
                    mnth = 12
                Else
                    mnth = Now.Month - 1
                End If
                Dim mnth1 As Integer = DateTime.DaysInMonth(Now.Year, mnth)
                Dim x = Date.Today.Day + 1
                ' On 15 June, mnth1=31, x=16 and y=47, giving today-45 = 1 May to today-15 = 31
                ' May.
                Dim y = mnth1 + x
                Tfromdate.Value = Date.Today.AddDays(-y + 2)
                Ttodate.Value = Date.Today.AddDays(-x + 1)
            Catch ex As Exception

            End Try
        ElseIf D_D = 7 Then
            Try
                ' Only the first company row is used. If there are no rows or a date is empty, a
                ' message says so and the dates stay unchanged.
                Dim DtCompany As DataTable = General_Class.Get_Datatable("Select Startdate,Enddate From Master_Company")
                Try
                    ' The end date is read before either picker changes, so a bad end date leaves
                    ' both untouched.
                    Dim FYEnd As Date = DtCompany.Rows(0)(1)
                    Tfromdate.Value = DtCompany.Rows(0)(0)
                    Ttodate.Value = FYEnd
                Finally
                    If Not DtCompany Is Nothing Then
                        DtCompany.Dispose()
                    End If
                End Try
            Catch ex As Exception
                MessageBox.Show("Financial year dates could not be loaded: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Finally

            End Try
        End If
    End Sub

    Private Sub Rep_Dialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'O For Ok
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.O Then DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub Rep_Dialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The next Load rebuilds List through Addtable.
        List.Clear()
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
