''' <summary>
''' Lists the purchase vouchers for one chosen day in the GV grid and opens frmPurchaseinfo to
''' create, edit or convert purchases. The chosen day is kept three ways: LDate.Tag as yyyy-MM-dd
''' for the SQL filter, LDate.Text as dd/MM/yyyy for display, and DateValue as a Date. Each path
''' that opens frmPurchaseinfo copies these along with Salestype_Tag and Salestype_Text. Whenever a
''' dialog returns OK, LoadData queries again and rebuilds the grid and its totals. Grid clicks
''' either edit through the header ID held in the row Tag or print by voucher number.
''' </summary>
Public Class Main_Purchase
    ''' <summary>
    ''' Not assigned in this class; copied unchanged into every frmPurchaseinfo opened here.
    ''' </summary>
    Public Salestype_Tag As Integer = Nothing
    Public Salestype_Text As String = ""
    ''' <summary>
    ''' Date form of the day shown in LDate, set on load and on each date pick, then passed as
    ''' frmPurchaseinfo.datevalue.
    ''' </summary>
    Private DateValue As Date

    Private Sub PanelControl17_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub

    ''' <summary>
    ''' Two-step entry: Purchaseform collects the bill details, which are then copied into a new
    ''' frmPurchaseinfo. Cancelling either dialog leaves the grid as it was.
    ''' </summary>
    Private Sub BTNNEw_Click(sender As System.Object, e As System.EventArgs) Handles BTNNEw.Click
        Dim f1 As New Purchaseform
        If f1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim f As New frmPurchaseinfo
            ' Val turns a missing or non-numeric Tag into 0.
            f.TAccount.Text = f1.Supplier.Text : f.TAccount.Tag = Val(f1.Supplier.Tag)
            f.TCostcenter.Text = f1.CostCenter.Text : f.TCostcenter.Tag = Val(f1.CostCenter.Tag)
            f.Salestype_Text = Salestype_Text : f.Salestype_Tag = Salestype_Tag
            ' The reference date is stored as a pair, matching LDate: a yyyy-MM-dd Tag for queries
            ' and dd/MM/yyyy Text for display.
            f.RefVNO.Text = f1.TBillNo.Text : f.RefDate.Tag = Format(CDate(f1.TDate.EditValue), "yyyy-MM-dd") : f.RefDate.Text = Format(CDate(f1.TDate.EditValue), "dd/MM/yyyy")
            f.TDate.Tag = LDate.Tag : f.TDate.Text = LDate.Text : f.datevalue = DateValue
            f.EstLInvoiceamount.Text = f1.TAmount.Text

            f.Taxtype.Text = f1.Taxtype.Text
            f.Purchasetype.Text = f1.TType.Text

            f.BillPcs.Text = f1.TPCS.Text
            f.BillWeight.Text = f1.TWEIGHT.Text

            ' The caption and TABLE are both PURCHASE here. The old-purchase path keeps TABLE
            ' PURCHASE with the caption OLDPURCHASE, and the estimate conversions use
            ' PURCHASEORDER.
            f.Text = "PURCHASE" : f.TABLE = "PURCHASE"
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                LoadData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Always resets the day to today, so the Refresh button, which calls this handler, also moves
    ''' the view back to today.
    ''' </summary>
    Private Sub Main_Purchase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LDate.Text = Format(Today.Date, "dd/MM/yyyy") : LDate.Tag = Format(Today.Date, "yyyy-MM-dd")
        DateValue = Today.Date
        LoadData()
    End Sub
    Public Sub LoadData()
        Try
            ' Returns one row per Purchase_Header on the selected day, newest VNo first. Pure,
            ' gold and silver weights join Purchase_Body by idv, while product name, gross weight
            ' and pieces join by VNo. IsNull gives 0 when a header has no body rows. A header with
            ' a nonzero vnoid is labelled OLDPURCHASE(SALES). A header whose Remarks5 is NULL also
            ' fails the <> test and is not listed.
            Dim Dt As New DataTable : Dt = General_Class.Get_Datatable("select ID,VNo,IsNull((select Sum(PureWeight)  from Purchase_Body Where L.id=idv),0) as PureWt,IsNull((select Sum(Weight)  from Purchase_Body Where ProductType='Gold' And L.id=idv),0) as GoldWt,IsNull((select Sum(Weight)  from Purchase_Body Where ProductType='Silver' And L.id=idv),0) as SilverWt,IsNull((Select Name from Master_Account Where ID=L.Account  ),0) as Supplier,isNull((Select Name from Master_Product Where ID=(Select Max(Product) from Purchase_Body Where VNo=L.VNo) ),'') as Productname,IsNull((Select Sum(Weight) from Purchase_Body Where VNo=L.VNo),0) as GrsWt ,IsNull((Select Sum(Quantity ) from Purchase_Body Where VNo=L.VNo),0) as Pcs,InvoiceValue ,Case when isnull(vnoid,0)<>0 then 'OLDPURCHASE(SALES)' Else IsNull(Type,'')  End as Type  from Purchase_Header L  where date='" & LDate.Tag & "' and (Remarks5<>'LOT ENTRY')  Order By VNo  Desc ")
            ' Clearing first makes each load replace the rows instead of appending to them.
            GV.Rows.Clear()
            ' i moves in step with n, because every pass adds exactly one row.
            Dim i As Integer = 0
            ' Totals start again from zero on each load. If no rows come back, LStatus is not
            ' touched and keeps its earlier text.
            LAmount.Text = 0
            Dim SrTotGrs As Decimal = 0, GdTotGrs As Decimal = 0
            For n As Integer = 0 To Dt.Rows.Count - 1
                GV.Rows.Add()
                ' The header ID stored here is what CellClick passes to LoadPurchase.
                GV.Rows(i).Tag = Val(Dt.Rows(n)("ID"))
                GV.Rows(i).Cells(VNo.Name).Value = Dt.Rows(n)("VNo")
                GV.Rows(i).Cells(Designer.Name).Value = Dt.Rows(n)("Supplier")
                GV.Rows(i).Cells(ProductName.Name).Value = Dt.Rows(n)("Productname")
                GV.Rows(i).Cells(SrGrsWt.Name).Value = Val(Dt.Rows(n)("SilverWt"))
                GV.Rows(i).Cells(GdGrsWt.Name).Value = Val(Dt.Rows(n)("GoldWt"))
                GV.Rows(i).Cells(Pcs.Name).Value = Val(Dt.Rows(n)("Pcs"))
                GV.Rows(i).Cells(PureWeight.Name).Value = Val(Dt.Rows(n)("PureWt"))

                GV.Rows(i).Cells(Amount.Name).Value = Val(Dt.Rows(n)("InvoiceValue"))
                GV.Rows(i).Cells(Type.Name).Value = Dt.Rows(n)("Type")
                GV.Rows(i).Cells(PrintButton.Name).Value = "PRINT"
                ' Sales-generated old purchases get an empty, read-only edit cell. CellClick opens
                ' only rows whose caption is EDIT, so these rows can be printed but not edited
                ' from here.
                If Dt.Rows(n)("Type") = "OLDPURCHASE(SALES)" Then
                    GV.Rows(i).Cells(Editbutton.Name).Value = ""
                    GV.Rows(i).Cells(Editbutton.Name).ReadOnly = True
                Else
                    GV.Rows(i).Cells(Editbutton.Name).Value = "EDIT"
                End If

                GV.Rows(i).Cells(Editbutton.Name).Style.ForeColor = Color.White
                GV.Rows(i).Cells(Editbutton.Name).Style.BackColor = Color.Green
                GV.Rows(i).Cells(Editbutton.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                ' Sums the cell values after Val. For example, silver values 12.5 and 7.5 on two
                ' rows give "Silver Grs:20".
                SrTotGrs += Val(GV.Rows(i).Cells(SrGrsWt.Name).Value) : GdTotGrs += Val(GV.Rows(i).Cells(GdGrsWt.Name).Value)
                i += 1
                ' Running total kept in the label text: each pass parses the current text and adds
                ' the invoice value, so 1500 then 2500 shows 4000.
                LAmount.Text = Val(LAmount.Text) + Val(Dt.Rows(n)("InvoiceValue"))
                LStatus.Text = "Silver Grs:" & SrTotGrs & ",Gold Grs:" & GdTotGrs
            Next

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens an existing purchase by header ID. It is shared by the grid EDIT button and the admin
    ''' invoice search.
    ''' </summary>
    Public Sub LoadPurchase(ByVal ID As Integer)
        Dim f As New frmPurchaseinfo
        f.Salestype_Tag = Salestype_Tag : f.Salestype_Text = Salestype_Text

        f.ID = Val(ID) : f.TABLE = "PURCHASE"
        If f.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadData()
        End If
    End Sub

    Private Sub PGrid_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GV.CellClick
        ' Clicks on column or row headers give index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        ' Both tests are needed: the column must be the edit column, and the caption must be EDIT,
        ' which rules out read-only OLDPURCHASE(SALES) rows.
        If GV.Columns(e.ColumnIndex).Name = Editbutton.Name And GV.Rows(e.RowIndex).Cells(Editbutton.Name).Value = "EDIT" Then
            Try
                LoadPurchase(Val(GV.Rows(e.RowIndex).Tag))
            Catch ex As Exception

            End Try
        End If
        If GV.Columns(e.ColumnIndex).Name = PrintButton.Name Then
            ' Printing uses the voucher number, not the ID, with the PURCHASE_6 print key.
            General_Class.Set_PrintInfo("PURCHASE_6", GV.Rows(e.RowIndex).Cells(VNo.Name).Value, False, "")
        End If
    End Sub

    ''' <summary>
    ''' The inner Try lets the calendar open on its default date if the Tag cannot be applied
    ''' through SetDate.
    ''' </summary>
    Private Sub LDate_Click(sender As System.Object, e As System.EventArgs) Handles LDate.Click
        Try
            Dim f As New DATESEARCH
            Try
                f.MCalender.SetDate(sender.Tag)
            Catch ex As Exception
            End Try
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Tag, Text and DateValue are all updated before LoadData, so the grid filter and
                ' later dialogs agree on the day.
                sender.Tag = Format(f.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                sender.Text = Format(f.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                sender.AccessibleName = Format(f.MCalender.SelectionStart.Date, "yy/MMM")
                sender.AccessibleDescription = Format(Today.Date, "yyyy-MM-dd hh:mm ttt")
                DateValue = f.MCalender.SelectionStart.Date
                LoadData()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts an old purchase from an account chosen in a search limited to accounttype 3.
    ''' </summary>
    Private Sub LabelControl2_Click(sender As System.Object, e As System.EventArgs) Handles Oldpurchase.Click
        Dim f1 As New frmSEARCHDIALOG
        Try
            f1.Tag = "ACCOUNT" : f1.Text = "ACCOUNTS" : f1.AccessibleDescription = " AND accounttype IN (3)"
            If f1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim f As New frmPurchaseinfo
                ' If the chosen name matches no Master_Account row, EDIT_ACCOUNT is called with
                ' f.TAccount to add it as a type 3 CUSTOMER under SUNDRY DEBTORS. Otherwise the
                ' name and the Tag ID are copied. Quotes are doubled for the lookup.
                If General_Class.SingleInteger("Select Id from Master_Account Where Name='" & Replace(f1.SEARCHTXT.Text, "'", "''") & "'", False) = 0 Then  'FOR ADDING NEW ACCOUNT
                    General_Class.EDIT_ACCOUNT(f.TAccount, 0, "CUSTOMER", 3, f1.SEARCHTXT.Text, "SUNDRY DEBTORS")
                Else
                    f.TAccount.Text = f1.SEARCHTXT.Text : f.TAccount.Tag = Val(f1.SEARCHTXT.Tag)
                End If

                f.TDate.Text = LDate.Text : f.TDate.Tag = LDate.Tag
                f.datevalue = DateValue

                f.Salestype_Text = Salestype_Text : f.Salestype_Tag = Salestype_Tag
                f.Text = "OLDPURCHASE" : f.TABLE = "PURCHASE"
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LoadData()
                End If
            End If
        Finally
            ' Runs on every exit path, so the search dialog is disposed whether or not it returned
            ' OK.
            If f1 IsNot Nothing Then
                f1.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Password gate before the purchase invoice search.
    ''' </summary>
    Private Sub LabelControl2_Click_1(sender As System.Object, e As System.EventArgs) Handles BTNSearch.Click
        Dim pass As New PASSWORDFORM
        If pass.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Fetches the ADMIN password equal to the typed text and lowercases it.
            Dim PV As String = General_Class.SingleString("Select Password  from Master_User Where UserType ='ADMIN' and Password ='" & Replace(pass.TextBox1.Text, "'", "''") & "'").ToLower
            ' The typed text is lowercased too, so this comparison ignores case.
            If pass.TextBox1.Text.ToLower = PV Then
                Dim f1 As New frmSEARCHDIALOG
                Try
                    f1.Tag = "INVOICE_PURCHASE"
                    If f1.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The search dialog returns the header ID in SEARCHTXT.Tag.
                        LoadPurchase(Val(f1.SEARCHTXT.Tag))
                    End If
                Finally
                    If f1 IsNot Nothing Then
                        f1.Dispose()
                    End If
                End Try
            End If
        End If
    End Sub

    Private Sub BTNEstimate_Click(sender As System.Object, e As System.EventArgs) Handles BTNRefresh.Click
        ' Passes Nothing for both arguments because the load handler does not use them.
        Main_Purchase_Load(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Converts an estimate purchase from the selected day, chosen through the extra filter in
    ''' AccessibleDescription. It opens the ID against PURCHASEORDER with est2purchase set.
    ''' </summary>
    Private Sub Est2OldPurchaseS_Click(sender As System.Object, e As System.EventArgs) Handles Est2OldPurchaseS.Click
        Dim f1 As New frmSEARCHDIALOG
        Try
            f1.Tag = "INVOICE_ESTPURCHASE" : f1.Text = "ESTIMATE PURCHASE" : f1.AccessibleDescription = " AND date='" & LDate.Tag & "' and type='ESTITMATE PURCHASE'"
            If f1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim f As New frmPurchaseinfo
                f.Salestype_Tag = Salestype_Tag : f.Salestype_Text = Salestype_Text
                f.ID = Val(f1.SEARCHTXT.Tag)
                f.TABLE = "PURCHASEORDER" : f.est2purchase = True
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LoadData()
                End If
            End If
        Finally
            If f1 IsNot Nothing Then
                f1.Dispose()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same search as Est2OldPurchaseS_Click. It differs only in setting order2purchase
    ''' instead of est2purchase and in also passing Orderno and an AccessibleDescription marker.
    ''' </summary>
    Private Sub Est2OldPurchase_Click(sender As System.Object, e As System.EventArgs) Handles Purchaseorder2Purchase.Click
        Dim f1 As New frmSEARCHDIALOG
        Try
            f1.Tag = "INVOICE_ESTPURCHASE" : f1.Text = "ESTIMATE PURCHASE" : f1.AccessibleDescription = " AND date='" & LDate.Tag & "' and type='ESTITMATE PURCHASE'"
            If f1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim f As New frmPurchaseinfo
                f.Salestype_Tag = Salestype_Tag : f.Salestype_Text = Salestype_Text
                f.ID = Val(f1.SEARCHTXT.Tag) : f.Orderno = f1.SEARCHTXT.Text : f.AccessibleDescription = "Est2OldPurchase"
                f.TABLE = "PURCHASEORDER" : f.order2purchase = True
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    LoadData()
                End If
            End If
        Finally
            If f1 IsNot Nothing Then
                f1.Dispose()
            End If
        End Try

    End Sub

End Class
