' Opens a tender dialog preloaded with the current payment term and amount, and on OK copies the
' chosen payment details back into this form's shared fields before calling Summary. LoadPaid
' fills the paid grid from the chit ledger for the current chit number and totals the credits.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class frmChitreceptform2
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variable Tender"

#End Region


#Region "Method"
    Private Sub BTN_Tender_F9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Tender_F9.Click
        Dim GodPrint As New frmTENDER
        ' After RemoveAt(4) the later items shift down, so RemoveAt(5) drops the item that was
        ' originally at index 6.
        GodPrint.TMode.Properties.Items.RemoveAt(4)
        GodPrint.TMode.Properties.Items.RemoveAt(5)

        GodPrint.Bank = Bank
        GodPrint.Term = Term
        GodPrint.TMode.Text = Term
        GodPrint.BankName = Bankname
        GodPrint.CardType = CardType
        GodPrint.UPIService = UPIService
        GodPrint.PVoucher.Visible = True
        GodPrint.TRemarks1.Text = VRemarks

        ' Only the amount box matching Term is prefilled; an unmatched term leaves all four boxes
        ' as they are.
        If Term = "UPI" Then GodPrint.TUPI.Text = LAmount.Text
        If Term = "Cheque" Then GodPrint.TCheque.Text = LAmount.Text
        If Term = "Card" Then GodPrint.TCard.Text = LAmount.Text
        If Term = "Cash" Then GodPrint.TCash.Text = LAmount.Text

        If Term = "Voucher" Then
            GodPrint.LabelControl4.Visible = True
            GodPrint.TVoucher.Visible = True
        End If
        GodPrint.VoucherEnableAll = True
        GodPrint.Titletxt.Text = Val(LInvoicevalue.Text)

        ' Any other dialog result leaves every field on this form unchanged.
        If GodPrint.ShowDialog = Windows.Forms.DialogResult.OK Then
            Bankname = GodPrint.TBankName.Text
            Bank = Val(GodPrint.TBankName.Tag)
            Term = GodPrint.TMode.Text

            ' This overwrites the Bankname taken from the text box above with the dialog's
            ' BankName property.
            Bankname = GodPrint.BankName
            CardType = GodPrint.TCardType.Text
            UPIService = GodPrint.TUPIService.Text
            Chequeno = GodPrint.TChequeno.Text
            VRemarks = GodPrint.TRemarks1.Text
            ' With no cheque date picked, Chequedate keeps its earlier value.
            If GodPrint.TChequedate.EditValue IsNot Nothing Then
                Chequedate = Format(GodPrint.TChequedate.EditValue, "yyyy-MM-dd")
            End If
            LTender.Text = Val(GodPrint.LTOTAL.Text)
            LRefund.Text = Val(LInvoicevalue.Text)
            Summary()
        End If
    End Sub
    Sub LoadPaid()
        Try
            Dim Tamount As Decimal = 0
            PGv.Rows.Clear()
            Dim dt As New DataTable
            ' Quotes are doubled so the chit number stays inside the SQL literal; rows with an
            ' empty VNo are skipped.
            dt = General_Class.Get_Datatable("Select convert(nvarchar(20),Date,3) as Date,Credit,VNo,Dueno from Chit_AccountLedger Where VNo<>'' And Chitno='" & Replace(LChitNo.Text, "'", "''") & "'")
            ' The grid was just cleared, so row i of the grid always lines up with row i of the
            ' table.
            For i = 0 To dt.Rows.Count - 1
                PGv.Rows.Add()
                PGv.Rows(i).Cells(PDate.Name).Value = dt.Rows(i)("Date")
                PGv.Rows(i).Cells(PAmount.Name).Value = dt.Rows(i)("Credit")
                PGv.Rows(i).Cells(PVNo.Name).Value = dt.Rows(i)("VNo")
                PGv.Rows(i).Cells(PDue.Name).Value = dt.Rows(i)("Dueno")
                Tamount += Val(PGv.Rows(i).Cells(PAmount.Name).Value)
            Next
            PPaid.Text = Tamount
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

End Class
