''' <summary>
''' Dialog that proposes the next pawn loan number and shows the name, address and phone of account
''' ID, which must be set before showing. On load, Loadvno reads the prefix and an optional numeric
''' range from MAINFORM's three option tables, then fills the labels. Clicking the loan number lets
''' the user type their own, which is accepted only if unused. LDate opens a date picker, and Save
''' just closes with OK.
''' </summary>
Public Class frmPawnMember
    Public ID As Integer = 0
    Public ChitId As Integer = 0
    Dim Prefix As String = ""
    Dim Start As Integer = 0
    Dim EndTo As Integer = 0
    Sub Loadvno()
        Prefix = MAINFORM.GENERAL_OPTIONS_1.Item("Pawn_Member_ID_Prefix")
        Start = Val(MAINFORM.GENERAL_OPTIONS_2.Item("Pawn_Member_ID_Prefix"))
        EndTo = Val(MAINFORM.GENERAL_OPTIONS_3.Item("Pawn_Member_ID_Prefix"))
        Dim mPre As String = ""
        ' The range filter applies only when Start is nonzero and below EndTo, e.g. 100 and 200
        ' limit the maximum to IDs 100 to 200.
        If Start <> 0 And Start < EndTo Then
            mPre = "  Where ID Between " & Start & " And " & EndTo
        End If
        ' Strips the prefix from matching loan numbers, runs the rest through dbo.removechar,
        ' converts it to a number, and takes the maximum plus one, or 1 when none match.
        LoanNo.Text = Prefix & General_Class.SingleInteger("Select IsNull(Max(ID),0)+1 from (Select CONVERT(Decimal(15,0),dbo.removechar(Replace(LoanNo,'" & Replace(Prefix, "'", "''") & "',''))) as ID from PawnBroker Where LoanNo Like '" & Replace(Prefix, "'", "''") & "%')T " & mPre & "", False)
        Dim D1 As New DataTable
        D1 = General_Class.Get_Datatable("Select Name,Address1+' '+City as Address,Phone1 as Phone from Master_Account Where ID=" & ID & " ")
        If D1.Rows.Count <> 0 Then
            LAccount.Text = D1.Rows.Item(0)("Name").ToString()
            LAccount.Tag = ID

            LAddress.Text = D1.Rows.Item(0)("Address").ToString()
            LPhone.Text = D1.Rows.Item(0)("Phone").ToString()

        End If
    End Sub
    Private Sub frmPawnMember_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Loadvno()

    End Sub
    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub LDate_Click(sender As Object, e As EventArgs) Handles LDate.Click
        Using DT = New DATESEARCH
            If DT.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Tag keeps the yyyy-MM-dd form, while Text shows dd/MM/yyyy.
                LDate.Tag = Format(DT.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                LDate.Text = Format(DT.MCalender.SelectionStart.Date, "dd/MM/yyyy")
            End If
        End Using
    End Sub

    Private Sub LoanNo_Click(sender As Object, e As EventArgs) Handles LoanNo.Click
        Dim letter As String = General_Class.Cus_Msg_Box("Loan No!", "Enter Loan No!", True, LoanNo.Text, "OK")
        ' The typed value replaces the number only if no loan has exactly that number; otherwise
        ' the old number stays.
        Dim Rval As Decimal = General_Class.SingleInteger("Select Count(*) from PawnBroker Where Loanno='" & Replace(letter, "'", "''") & "'", False)
        If Rval = 0 Then
            LoanNo.Text = letter
            Exit Sub
        Else
            General_Class.Cus_Msg_Box("Alreader Exist", "Already Exist", False, "", "OK")
            Exit Sub
        End If

    End Sub
End Class
