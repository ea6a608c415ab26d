' Takes payment for a chit receipt through a tender dialog and lists the ledger credits already
' paid against the chit. The tender handler fills the dialog from the form's shared payment fields
' (Bank, Term, Bankname, CardType, UPIService, VRemarks), copies the dialog's choices back into
' them on OK, then calls Summary. LoadPaid rebuilds the paid grid from Chit_AccountLedger rows for
' the shown chit number and totals their credits into PPaid.
Partial Public Class frmChitreceptform
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BTN_Tender_F9_Click(sender As Object, e As EventArgs) Handles BTN_Tender_F9.Click
        Dim FCH As New frmTENDER
        ' The second removal sees the shifted list, so this pair drops the items first at index 4
        ' and index 6.
        FCH.TMode.Properties.Items.RemoveAt(4)
        FCH.TMode.Properties.Items.RemoveAt(5)
        FCH.Bank = Bank
        FCH.Term = Term
        FCH.TMode.Text = Term
        FCH.BankName = Bankname
        FCH.CardType = CardType
        FCH.UPIService = UPIService
        FCH.PVoucher.Visible = True
        FCH.TRemarks1.Text = VRemarks
        ' The whole amount goes into the field matching the current mode.
        If Term = "UPI" Then FCH.TUPI.Text = LAmount.Text
        If Term = "Cheque" Then FCH.TCheque.Text = LAmount.Text
        If Term = "Card" Then FCH.TCard.Text = LAmount.Text
        If Term = "Cash" Then FCH.TCash.Text = LAmount.Text
        If Term = "Voucher" Then FCH.LabelControl4.Visible = True : FCH.TVoucher.Visible = True
        FCH.VoucherEnableAll = True

        FCH.Titletxt.Text = Val(LInvoicevalue.Text)

        If FCH.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Bankname = FCH.TBankName.Text
            Bank = Val(FCH.TBankName.Tag)
            Term = FCH.TMode.Text
            Bankname = FCH.BankName
            CardType = FCH.TCardType.Text
            UPIService = FCH.TUPIService.Text
            Chequeno = FCH.TChequeno.Text
            VRemarks = FCH.TRemarks1.Text
            ' With no date entered, Chequedate keeps its earlier value.
            If Not FCH.TChequedate.EditValue Is Nothing Then
                Chequedate = Format(FCH.TChequedate.EditValue, "yyyy-MM-dd")
            End If


            LTender.Text = Val(FCH.LTOTAL.Text)
            LRefund.Text = Val(LInvoicevalue.Text)

            Summary()


        End If
    End Sub

    Sub LoadPaid()
        Try

            Dim TotalCTPaid As Decimal = 0
            ' Clearing first keeps grid row i matched to table row i.
            PGv.Rows.Clear()
            Dim i As Integer

            Dim Dt As New DataTable

            Dim strcmd As String
            ' Quotes are doubled for the SQL literal, and rows with a blank VNo are left out.
            strcmd = "Select convert(nvarchar(20),Date,3) as Date,Credit,VNo,Dueno from Chit_AccountLedger Where VNo<>'' And Chitno='" & LChitNo.Text.Replace("'", "''") & "'"
            Dt = Get_Datatable(strcmd)
            For i = 0 To Dt.Rows.Count - 1

                PGv.Rows.Add()

                PGv.Rows(i).Cells(PDate.Name).Value = Dt.Rows(i)("Date")
                PGv.Rows(i).Cells(PAmount.Name).Value = Dt.Rows(i)("Credit")
                PGv.Rows(i).Cells(PVNo.Name).Value = Dt.Rows(i)("VNo")
                PGv.Rows(i).Cells(PDue.Name).Value = Dt.Rows(i)("Dueno")

                TotalCTPaid += Val(PGv.Rows(i).Cells(PAmount.Name).Value)


            Next
            PPaid.Text = TotalCTPaid

        Catch ex As Exception
            ' On error the grid may be partly filled and PPaid keeps its old total.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
