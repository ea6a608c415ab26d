Partial Public Class frmOrderform
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Order Grid Events"
    Private Sub O_DGV_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OGrid.CellEndEdit
        stop_batchfocus = True
        If OAmount.Name = OGrid.Columns(e.ColumnIndex).Name Then
            Dim rate As Decimal = Val(OGrid.Rows(e.RowIndex).Cells(ORate.Name).Value)
            Dim amt As Decimal = Val(OGrid.Rows(e.RowIndex).Cells(OAmount.Name).Value)
            Dim purewt As Decimal = Val(OGrid.Rows(e.RowIndex).Cells(OPureWt.Name).Value)

            ' A zero or blank pure weight would make the Decimal division throw, so the rate is
            ' then left unchanged.
            If purewt <> 0 Then
                ' Rate is amount plus round-off per unit of pure weight, as Sub_total takes it back,
                ' e.g. (1000 + 0) / 3 = 333.33. Math.Round rounds to even by default, so 2.345
                ' becomes 2.34.
                OGrid.Rows(e.RowIndex).Cells(ORate.Name).Value = Val(Math.Round(((amt + Val(OGrid.Rows(e.RowIndex).Cells(ORound.Name).Value)) / purewt), 2))
            End If

            Call Sub_total()
            Call Summation()
        Else
            Call Sub_total()
            Call Summation()
        End If

    End Sub
#End Region
#Region "Order Details"
    Private Sub BTNAdddetails_Click(sender As Object, e As System.EventArgs) Handles BTNAdddetails.Click
        Try
            Dim ord As New frmOrderdetails
            ord.TSample.Text = sampledetails
            ord.TXerox.Text = xerox
            ord.TOtherDetails.Text = otherdetails
            ord.TSalesman.Text = General_Class.SingleString("Select Shortname from Master_Account where id=" & SalesmanID)
            ' The stored details change only on OK. Cancelling keeps the earlier values.
            If ord.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Single quotes are doubled so a short name containing an apostrophe stays inside
                ' the SQL string literal.
                SalesmanID = General_Class.SingleInteger("Select ID from Master_Account where Shortname='" & Replace(ord.TSalesman.Text, "'", "''") & "'", False)
                sampledetails = ord.TSample.Text
                xerox = ord.TXerox.Text
                otherdetails = ord.TOtherDetails.Text
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

End Class
