''' <summary>
''' Lists the purchase vouchers for one chosen date in grid GV, with silver and gold weights, pieces
''' and invoice value per voucher, and totals in LAmount and LStatus. The working date is kept in
''' three forms that must stay in step: LDate.Tag (yyyy-MM-dd, used in SQL), LDate.Text (dd/MM/yyyy,
''' shown) and DateValue (a Date). Load sets them to today and LDate_Click replaces them. Each path
''' that opens a frmPurchaseinfo (new bill, edit from grid, admin invoice search, estimate
''' conversion) passes on Salestype_Tag and Salestype_Text, and calls LoadData again when that
''' dialog returns OK.
''' </summary>
Public Class Approval_Pending_List
    ''' <summary>
    ''' Copied unchanged into every frmPurchaseinfo this list opens, together with Salestype_Text.
    ''' </summary>
    Public Salestype_Tag As Integer = 0
    Public Salestype_Text As String = ""
    ''' <summary>
    ''' Date form of the list's selected date, handed to entry forms as datevalue; kept equal to
    ''' LDate's Tag and Text.
    ''' </summary>
    Private DateValue As Date

    Private Sub PanelControl17_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub BTNNEw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Two steps: Purchaseform collects the supplier bill's header, and only on OK is the entry
        ' form opened prefilled from it.
        Dim BILL As New Purchaseform
        If BILL.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim FRM As New frmPurchaseinfo
            FRM.TAccount.Text = BILL.Supplier.Text
            FRM.TAccount.Tag = Val(BILL.Supplier.Tag)

            FRM.TCostcenter.Text = BILL.CostCenter.Text
            FRM.TCostcenter.Tag = Val(BILL.CostCenter.Tag)

            FRM.Salestype_Text = Salestype_Text
            FRM.Salestype_Tag = Salestype_Tag

            FRM.RefVNO.Text = BILL.TBillNo.Text
            ' The bill date is stored as yyyy-MM-dd in Tag for queries and as dd/MM/yyyy in Text
            ' for display, the same convention as LDate.
            FRM.RefDate.Tag = Format(CDate(BILL.TDate.EditValue), "yyyy-MM-dd")
            FRM.RefDate.Text = Format(CDate(BILL.TDate.EditValue), "dd/MM/yyyy")
            ' The voucher date is the list's selected date, not the supplier bill date, which goes
            ' to RefDate.
            FRM.TDate.Tag = LDate.Tag
            FRM.TDate.Text = LDate.Text
            FRM.datevalue = DateValue
            FRM.EstLInvoiceamount.Text = BILL.TAmount.Text
            FRM.Taxtype.Text = BILL.Taxtype.Text
            FRM.Purchasetype.Text = BILL.TType.Text
            FRM.BillPcs.Text = BILL.TPCS.Text
            FRM.BillWeight.Text = BILL.TWEIGHT.Text

            FRM.Text = "PURCHASE"
            FRM.TABLE = "PURCHASE"
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                LoadData()
            End If
        End If

    End Sub
    Private Sub Approval_Pending_List_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Starts on today's date in both the display and query formats, then fills the grid.
        LDate.Text = Format(Today.Date, "dd/MM/yyyy")
        LDate.Tag = Format(Today.Date, "yyyy-MM-dd")
        DateValue = Today.Date
        LoadData()

    End Sub

    Sub LoadData()
        Try
            Dim Dt As New DataTable

            ' One row per Purchase_Header on the selected date, except LOT ENTRY vouchers, newest
            ' VNo first. Gold and silver weights sum body lines linked by idv=ID, while GrsWt and
            ' Pcs sum lines matched by VNo. Productname is the name of the highest Product id in
            ' the voucher. Type becomes OLDPURCHASE(SALES) whenever vnoid is nonzero.
            Dt = Get_Datatable("select ID,VNo,IsNull((select Sum(PureWeight)  from Purchase_Body Where L.id=idv),0) as PureWt,IsNull((select Sum(Weight)  from Purchase_Body Where ProductType='Gold' And L.id=idv),0) as GoldWt,IsNull((select Sum(Weight)  from Purchase_Body Where ProductType='Silver' And L.id=idv),0) as SilverWt,IsNull((Select Name from Master_Account Where ID=L.Account  ),0) as Supplier,isNull((Select Name from Master_Product Where ID=(Select Max(Product) from Purchase_Body Where VNo=L.VNo) ),'') as Productname,IsNull((Select Sum(Weight) from Purchase_Body Where VNo=L.VNo),0) as GrsWt ,IsNull((Select Sum(Quantity ) from Purchase_Body Where VNo=L.VNo),0) as Pcs,InvoiceValue ,Case when isnull(vnoid,0)<>0 then 'OLDPURCHASE(SALES)' Else IsNull(Type,'')  End as Type  from Purchase_Header L  where date='" & LDate.Tag & "' and (Remarks5<>'LOT ENTRY')  Order By VNo  Desc ")
            ' The grid is rebuilt from scratch; i always equals j because exactly one row is added
            ' per loop.
            GV.Rows.Clear()
            Dim i As Integer = 0

            ' The amount total is kept in the label itself and rebuilt with Val on each pass.
            LAmount.Text = 0
            Dim sumsilver2 As Decimal = 0D
            Dim sumgold2 As Decimal = 0D

            For j = 0 To Dt.Rows.Count - 1
                GV.Rows.Add()

                ' The header ID in the row Tag is what the edit button later passes to
                ' LoadPurchase.
                GV.Rows(i).Tag = Val(Dt.Rows(j).Item("ID").ToString)
                GV.Rows(i).Cells(VNo.Name).Value = Dt.Rows(j).Item("VNo")
                GV.Rows(i).Cells(Designer.Name).Value = Dt.Rows(j).Item("Supplier")
                GV.Rows(i).Cells(ProductName.Name).Value = Dt.Rows(j).Item("Productname")
                GV.Rows(i).Cells(SrGrsWt.Name).Value = Val(Dt.Rows(j).Item("SilverWt").ToString)
                GV.Rows(i).Cells(GdGrsWt.Name).Value = Val(Dt.Rows(j).Item("GoldWt").ToString)
                GV.Rows(i).Cells(Pcs.Name).Value = Val(Dt.Rows(j).Item("Pcs").ToString)
                GV.Rows(i).Cells(Amount.Name).Value = Val(Dt.Rows(j).Item("InvoiceValue").ToString)
                GV.Rows(i).Cells(Type.Name).Value = Dt.Rows(j).Item("Type").ToString

                GV.Rows(i).Cells(PrintButton.Name).Value = "PRINT"
                ' Vouchers typed OLDPURCHASE(SALES) get a blank, read-only edit cell, so the
                ' "EDIT" check in the click handler never opens them.
                If Dt.Rows(j).Item("Type") = "OLDPURCHASE(SALES)" Then
                    GV.Rows(i).Cells(Editbutton.Name).Value = ""
                    GV.Rows(i).Cells(Editbutton.Name).ReadOnly = True
                Else
                    GV.Rows(i).Cells(Editbutton.Name).Value = "EDIT"
                End If
                GV.Rows(i).Cells(Editbutton.Name).Style.ForeColor = Color.White
                GV.Rows(i).Cells(Editbutton.Name).Style.BackColor = Color.Green
                GV.Rows(i).Cells(Editbutton.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                ' Totals are read back from the cells just written, e.g. silver 10.5 and 4 on two
                ' rows gives "Silver Grs:14.5,Gold Grs:0".
                sumsilver2 = sumsilver2 + Val(GV.Rows(i).Cells(SrGrsWt.Name).Value)
                sumgold2 = sumgold2 + Val(GV.Rows(i).Cells(GdGrsWt.Name).Value)

                i = i + 1
                LAmount.Text = Val(LAmount.Text) + Val(Dt.Rows(j).Item("InvoiceValue").ToString)
                ' Written inside the loop, so a date with no vouchers leaves LStatus showing its
                ' previous text while LAmount reads 0.
                LStatus.Text = "Silver Grs:" & sumsilver2 & ",Gold Grs:" & sumgold2
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Opens an existing purchase by header ID in the entry form and refreshes the list only if it
    ''' returns OK.
    ''' </summary>
    Sub LoadPurchase(ID As Integer)
        Dim FRM As New frmPurchaseinfo


        FRM.Salestype_Tag = Salestype_Tag
        FRM.Salestype_Text = Salestype_Text

        FRM.ID = Val(ID)
        FRM.TABLE = "PURCHASE"

        If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadData()
        End If
    End Sub

    Private Sub PGrid_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GV.CellClick
        ' Header clicks report index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        ' Checking the cell value as well as the column keeps blank edit cells from opening
        ' anything.
        If GV.Columns(e.ColumnIndex).Name = Editbutton.Name And GV.Rows(e.RowIndex).Cells(Editbutton.Name).Value = "EDIT" Then

            Try
                LoadPurchase(Val(GV.Rows(e.RowIndex).Tag))

            Catch ex As Exception

            End Try
        End If
        If GV.Columns(e.ColumnIndex).Name = PrintButton.Name Then
            ' Printing is keyed by the voucher number shown in the row, using the PURCHASE_6 print
            ' setup.
            Set_PrintInfo("PURCHASE_6", GV.Rows(e.RowIndex).Cells(VNo.Name).Value, False, "")
        End If
    End Sub
    Private Sub LDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LDate.Click
        Try
            Dim ADate As New DATESEARCH
            Try
                ' sender is LDate; the calendar is preset from its current Tag, and a Tag that
                ' will not convert leaves the calendar at its default.
                Dim DATE1 As Object = sender.Tag
                ADate.MCalender.SetDate(CDate(DATE1))
            Catch ex As Exception
            End Try
            If ADate.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' All date forms and DateValue are updated together before reloading, so queries
                ' and entry forms see the same day.
                sender.Tag = Format(ADate.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                sender.Text = Format(ADate.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                sender.AccessibleName = Format(ADate.MCalender.SelectionStart.Date, "yy/MMM")
                sender.AccessibleDescription = Format(Today.Date, "yyyy-MM-dd hh:mm ttt")
                Me.DateValue = ADate.MCalender.SelectionStart.Date
                LoadData()

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub LabelControl2_Click(sender As Object, e As EventArgs)
        Using ASEARCH As New frmSEARCHDIALOG
            ASEARCH.Tag = "ACCOUNT"
            ASEARCH.Text = "ACCOUNTS"
            ASEARCH.AccessibleDescription = " AND accounttype IN (3)"
            If ASEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim ENTRY As New frmPurchaseinfo
                ' A result of 0 means no Master_Account row has exactly this name (quotes doubled
                ' for SQL), so EDIT_ACCOUNT is called on the entry's account box with the typed
                ' name; otherwise the box takes the search result directly.
                If SingleInteger("Select Id from Master_Account Where Name='" & ASEARCH.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then
                    EDIT_ACCOUNT(ENTRY.TAccount, 0, "CUSTOMER", 3, ASEARCH.SEARCHTXT.Text, "SUNDRY DEBTORS")
                Else
                    ENTRY.TAccount.Text = ASEARCH.SEARCHTXT.Text
                    ENTRY.TAccount.Tag = Val(ASEARCH.SEARCHTXT.Tag)
                End If

                ENTRY.TDate.Text = LDate.Text
                ENTRY.TDate.Tag = LDate.Tag
                ENTRY.datevalue = DateValue

                ENTRY.Salestype_Text = Salestype_Text
                ENTRY.Salestype_Tag = Salestype_Tag

                ' The title OLDPURCHASE, not PURCHASE, is the only difference from a new bill
                ' entry besides the account prefill.
                ENTRY.Text = "OLDPURCHASE"
                ENTRY.TABLE = "PURCHASE"
                If ENTRY.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LoadData()
                End If
            End If
        End Using
    End Sub
    Private Sub LabelControl2_Click_1(sender As Object, e As EventArgs) Handles BTNSearch.Click
        Dim Password As New PASSWORDFORM

        If Password.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Returns the password only when an ADMIN user has exactly this one; the
            ' case-insensitive compare then gates opening any purchase invoice by search.
            Dim ACTUALPASS As String = SingleString("Select Password  from Master_User Where UserType ='ADMIN' and Password ='" & Password.TextBox1.Text.Replace("'", "''") & "'").ToLower
            If Password.TextBox1.Text.ToLower = ACTUALPASS Then
                Using ASEARCH As New frmSEARCHDIALOG
                    ASEARCH.Tag = "INVOICE_PURCHASE"
                    If ASEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                        LoadPurchase(Val(ASEARCH.SEARCHTXT.Tag))

                    End If
                End Using

            End If
        End If
    End Sub
    Private Sub BTNEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNRefresh.Click
        ' Refresh reruns the Load handler, so it also resets the list to today's date.
        Approval_Pending_List_Load(Nothing, Nothing)
    End Sub

    Private Sub Est2OldPurchaseS_Click(sender As System.Object, e As System.EventArgs)
        Using ASEARCH As New frmSEARCHDIALOG
            ASEARCH.Tag = "INVOICE_ESTPURCHASE"
            ASEARCH.Text = "ESTIMATE PURCHASE"
            ' Limits the search to estimate purchases dated on the list's selected day.
            ASEARCH.AccessibleDescription = " AND date='" & LDate.Tag & "' and type='ESTITMATE PURCHASE'"
            If ASEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim ENTRY As New frmPurchaseinfo
                ENTRY.Salestype_Tag = Salestype_Tag
                ENTRY.Salestype_Text = Salestype_Text
                ENTRY.ID = Val(ASEARCH.SEARCHTXT.Tag)
                ' The chosen estimate is loaded from the purchase-order table with est2purchase
                ' set.
                ENTRY.TABLE = "PURCHASEORDER"
                ENTRY.est2purchase = True
                If ENTRY.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LoadData()
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Same search as Est2OldPurchaseS_Click, but it also passes the estimate number as Orderno,
    ''' marks the form with "Est2OldPurchase" and sets order2purchase instead of est2purchase.
    ''' </summary>
    Private Sub Est2OldPurchase_Click(sender As System.Object, e As System.EventArgs)
        Using ASEARCH As New frmSEARCHDIALOG
            ASEARCH.Tag = "INVOICE_ESTPURCHASE"
            ASEARCH.Text = "ESTIMATE PURCHASE"
            ASEARCH.AccessibleDescription = " AND date='" & LDate.Tag & "' and type='ESTITMATE PURCHASE'"
            If ASEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim ENTRY As New frmPurchaseinfo
                ENTRY.Salestype_Tag = Salestype_Tag
                ENTRY.Salestype_Text = Salestype_Text
                ENTRY.ID = Val(ASEARCH.SEARCHTXT.Tag)
                ENTRY.Orderno = ASEARCH.SEARCHTXT.Text
                ENTRY.AccessibleDescription = "Est2OldPurchase"
                ENTRY.TABLE = "PURCHASEORDER"
                ENTRY.order2purchase = True
                If ENTRY.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LoadData()
                End If
            End If
        End Using
    End Sub

    Private Sub BTNNewReceipt_Click(sender As Object, e As EventArgs) Handles BTNNewReceipt.Click

        Using ASEARCH As New frmSEARCHDIALOG
            ASEARCH.Tag = "Approval Receipt"
            ASEARCH.Text = "Approval Receipt"
            If ASEARCH.ShowDialog = Windows.Forms.DialogResult.OK Then

            End If
        End Using

    End Sub
End Class
