' Handles keyboard shortcuts on the pawn receipt form, proposes the next PR- voucher number for a
' new record, and writes validation messages into LError.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json

Imports DevExpress.Utils
Partial Public Class frmPawn_Receptform
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Private WithEvents PrincipalPaid As DevExpress.XtraEditors.LabelControl
    Private WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Public WithEvents DGV As System.Windows.Forms.DataGridView

    Private Sub frmPawn_Receptform_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        If e.KeyCode = Keys.F9 Then
            BTN_Tender_F9_Click(sender, e)
        End If
        ' Ctrl+S and Ctrl+P call the same save handler and differ only in its third argument.
        If e.KeyCode = Keys.S And My.Computer.Keyboard.CtrlKeyDown Then
            BTNSave_Click(sender, e, False)
        End If
        If e.KeyCode = Keys.P And My.Computer.Keyboard.CtrlKeyDown Then
            BTNSave_Click(sender, e, True)
        End If


    End Sub

    Public Sub Loadvno()
        If ID = 0 Then
            ' Strips the PR- prefix, takes the highest number and adds one, so PR-41 gives PR-42;
            ' with no PR- rows, IsNull turns the empty max into 0, giving PR-1.
            LVNo.Text = "PR-" & General_Class.SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'PR-',''))) as ID from Cash_Header Where VNo Like 'PR-%')T", False)
        End If
    End Sub

    Public Sub CheckError()
        Try
            LError.Text = ""

            If Val(InterestBalance.Text) < 0 Then LError.Text = " Excess interest not allowed "
            ' Replaces the interest message, so when both balances are negative only the loan
            ' message shows.
            If Val(TotalBalance.Text) < 0 Then LError.Text = " Excess loan not allowed "
            ' Appends to any earlier message, and a zero discount is never checked; receipts 100
            ' and 50 with charges 0 against a discount of 200 are flagged.
            If Val(InterestReceipt.Text) + Val(LoanReceipt.Text) + Val(Charges.Text) < Val(Discount.Text) And Not Val(Discount.Text) = 0 Then LError.Text &= " Invalid discount"

        Catch ex As Exception

        End Try

    End Sub


End Class
