''' <summary>
''' Start, mode and view of the older purchase bill. SaveHeader stores the bill to TABLE_Header and
''' its lines to TABLE_Body under the VNo in TInvoice.
''' </summary>
Partial Public Class MASTER_PURCHASE
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Load"
    ''' <summary>
    ''' The order matters: NewSales_Click fills a blank bill first, then Goto_Edit may replace it
    ''' with a saved bill. Passing True skips the clear-confirmation, so loading never prompts.
    ''' </summary>
    Private Sub MASTER_PURCHASE_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        PGrid.AllowUserToAddRows = True
        FRMCLOSED = False
        Template()
        NewSales_Click(sender, e, True)
        Goto_Edit(sender, e)
    End Sub

    Private Sub MASTER_PURCHASE_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A bill with unsaved lines cannot be closed.
        If Mode <> "VIEW" AndAlso LineCount() <> 0 Then
            e.Cancel = True
            ' The count is taken again for the status text; for example, three filled lines give
            ' "3 Records,Can't Close".
            LStatus.Text = LineCount() & " Records,Can't Close"
        Else
            ' FRMCLOSED turns True only when the close goes ahead, meaning VIEW mode or no filled
            ' lines.
            FRMCLOSED = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the bill named in AccessibleDescription when the form was opened (or searched) for
    ''' viewing.
    ''' </summary>
    Public Sub Goto_Edit(sender As Object, e As EventArgs)
        If Me.AccessibleName = "VIEW" Then
            ' The voucher number to open is carried in AccessibleDescription and is copied to
            ' TInvoice before ViewDataInfo runs.
            TInvoice.Text = Me.AccessibleDescription
            ViewDataInfo()
        End If
    End Sub
#End Region

#Region "Modes"
    ''' <summary>
    ''' "VIEW" locks the bill, "EDIT", "NEW" and "CANCEL" unlock it; the buttons follow the mode.
    ''' </summary>
    Public Sub ENABLE(Optional ByVal ActionName As String = "")
        ' Upper-casing lets "view" or "Edit" match. An empty or unknown name matches no case, so
        ' Mode is unchanged, but the three button states below are still reset from it.
        Select Case ActionName.ToUpper
            Case "VIEW"
                Mode = "VIEW"
                PGrid.ReadOnly = True
                PGrid.AllowUserToAddRows = False
            Case "EDIT"
                ' A bill still in NEW mode stays NEW, and the early exit also skips the button
                ' refresh below.
                If Mode = "NEW" Then Exit Sub
                Mode = "EDIT"
                PGrid.ReadOnly = False
                PGrid.AllowUserToAddRows = True
            Case "NEW", "CANCEL"
                Mode = "NEW"
                PGrid.ReadOnly = False
                PGrid.AllowUserToAddRows = True
        End Select
        ' For example, NEW hides Delete and Reprint, EDIT shows them with Save enabled, and VIEW
        ' shows them with Save disabled.
        BTNDELETE.Visible = (Mode <> "NEW")
        BTNReprint.Visible = (Mode <> "NEW")
        BTNSave.Enabled = (Mode <> "VIEW")
    End Sub

    ''' <summary>
    ''' Clears the bill for a new purchase on today's date with the default cash account. With
    ''' End_Of_Sales False (the user asked for it) lines on screen are cleared only after a
    ''' confirmation.
    ''' </summary>
    Private Sub NewSales_Click(sender As Object, e As EventArgs, Optional ByVal End_Of_Sales As Boolean = True)
        ' The non-short-circuit And evaluates all three parts, so LineCount runs even for the
        ' load-time call; the prompt appears only for a user request outside VIEW with filled
        ' lines.
        If End_Of_Sales = False And Mode <> "VIEW" And LineCount() <> 0 Then
            If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = MsgBoxResult.No Then Exit Sub
        End If
        ' Grid and totals are emptied before the date and account are set, so the invoice number
        ' below is built from the new values.
        ENABLE("NEW")
        Footerclear()
        HeaderClear()
        DateValue = Now
        TDate.Text = Format(DateValue, "dddd, dd MMMM yyyy")
        TDate.AccessibleDescription = Format(DateValue, "dd/MM/yyyy")
        ' One date is kept in three forms: Text for display, AccessibleDescription as dd/MM/yyyy
        ' for InvoiceID, and Tag as yyyy-MM-dd, which SaveHeader writes to the Date column.
        TDate.Tag = Format(DateValue, "yyyy-MM-dd")
        ' The default is the lowest-ID non-group account of type 1. SaveHeader treats type 1 as
        ' cash and records a cash receipt for it.
        TAccount.Tag = SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
        TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & Val(TAccount.Tag) & "'")
        LAcccountinformation.Text = ""
        TVNo.Text = ""
        TTowardsvno.Text = ""
        TMessage.Text = ""
        LStatus.Text = ""
        ' This number is only provisional in NEW mode, because SaveHeader asks InvoiceID again at
        ' save time.
        TInvoice.Text = InvoiceID(SalesType_Text, TABLE & "_Header", Val(MAINFORM.Username.Tag), "", Val(TAccount.Tag), TDate.AccessibleDescription, "")
    End Sub

    Function LineCount() As Integer
        Dim C As Integer = 0
        ' Rows.Count includes the blank add-row when AllowUserToAddRows is on, so IsNewRow
        ' excludes it. For example, three filled rows plus the blank row give 3.
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If Not PGrid.Rows(I).IsNewRow Then C += 1
        Next
        Return C
    End Function
#End Region

#Region "Save and View"
    ''' <summary>
    ''' A bill needs a supplier/cash account, at least one line and no line marked in error.
    ''' </summary>
    Function Check_Relationship() As Boolean
        ' DBNull or Nothing becomes 0, so Val below sees a number and the account test fails with
        ' "Invalid Account".
        If IsDBNull(TAccount.Tag) Then TAccount.Tag = 0
        If TAccount.Tag Is Nothing Then TAccount.Tag = 0
        If Val(TAccount.Tag) = 0 Or TAccount.Text.Replace(" ", "") = "" Then
            LStatus.Text = "Invalid Account"
            TAccount.Focus()
            Return False
        End If
        For Rowss = 0 To PGrid.Rows.Count - 1
            If PGrid.Rows(Rowss).IsNewRow Then Continue For
            ' Any filled row with ErrorText blocks the save; the message counts rows from 1, so
            ' index 0 shows as row 1.
            If PGrid.Rows(Rowss).ErrorText <> "" Then
                MsgBox("Error In " & Rowss + 1 & " Row.")
                Return False
            End If
        Next
        ' This runs after the row scan, so a bill with no filled lines reaches this message only
        ' after the account check passes.
        If LineCount() = 0 Then
            MsgBox("No Rows Found")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Gives a line without a tax the zero-rate tax account and a line without a unit the unit 0,
    ''' so the INSERT in SaveHeader gets numbers.
    ''' </summary>
    Sub AssignInfo(ByVal I As Integer)
        ' A Tax tag that is Nothing, DBNull or 0 becomes the lowest-ID tax account (type 50) with
        ' rate 0. OrElse stops at the first true test.
        If PGrid.Rows(I).Cells("Tax").Tag Is Nothing OrElse IsDBNull(PGrid.Rows(I).Cells("Tax").Tag) OrElse Val(PGrid.Rows(I).Cells("Tax").Tag) = 0 Then
            PGrid.Rows(I).Cells("Tax").Tag = SingleInteger("Select Min(ID) From Master_Account Where AccountType=50 AND TAXRATE=0", False)
        End If
        ' A Unit tag that is already 0 is left as it is; only Nothing or DBNull is replaced.
        If PGrid.Rows(I).Cells(Unit.Name).Tag Is Nothing OrElse IsDBNull(PGrid.Rows(I).Cells(Unit.Name).Tag) Then PGrid.Rows(I).Cells(Unit.Name).Tag = 0
    End Sub

    ''' <summary>
    ''' Loads a saved bill. ViewData is set to True when the bill has no lines.
    ''' </summary>
    Public Sub VIEWRowAdd(ByVal TableName As String, ByVal VNo As String, Optional ByVal OrderNo As String = "")
        Try
            PGrid.Rows.Clear()
            ' Quotes in the voucher number are doubled once and then used in both queries.
            Dim Q As String = Replace(VNo, "'", "''")
            Dim H As DataTable = Get_Datatable("Select Account,Date,IsNull(RefVNo,'') as RefVNo,IsNull(TowardsVNo,'') as TowardsVNo,IsNull(Message,'') as Message,IsNull(Quantity,0) as Quantity,IsNull(Tax,0) as Tax,IsNull(Gross,0) as Gross,IsNull(NetAmount,0) as NetAmount From " & TableName & "_Header Where VNo='" & Q & "'")
            ' A missing header leaves the grid empty and the date, account and other header fields
            ' as they were.
            If H.Rows.Count = 0 Then MsgBox("NO DATA!") : ViewData = True : Exit Sub
            DateValue = CDate(H.Rows(0)("Date"))
            TDate.Text = Format(DateValue, "dddd, dd MMMM yyyy")
            TDate.AccessibleDescription = Format(DateValue, "dd/MM/yyyy")
            TDate.Tag = Format(DateValue, "yyyy-MM-dd")
            TAccount.Tag = H.Rows(0)("Account")
            TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & Val(TAccount.Tag) & "'")
            TVNo.Text = H.Rows(0)("RefVNo")
            TTowardsvno.Text = H.Rows(0)("TowardsVNo")
            TMessage.Text = H.Rows(0)("Message")
            ' Lines come back in ID order, which follows insertion order, and the subqueries
            ' resolve product, unit and tax names from their ids.
            Dim B As DataTable = Get_Datatable("Select Product,(Select Name From Master_Product Where ID=SB.Product) as ProductName,(Select ShortName From Master_Product Where ID=SB.Product) as ShortName,IsNull(Quantity,0) as Quantity,IsNull(Weight,0) as Weight,Unit,(Select Name From Master_Unit Where ID=SB.Unit) as UnitName,IsNull(PurchaseRate,0) as PurchaseRate,IsNull(InclRate,0) as InclRate,IsNull(Gross,0) as Gross,Tax,(Select Name From Master_Account Where ID=SB.Tax) as TaxName,(Select TaxRate From Master_Account Where ID=SB.Tax) as TaxRate,IsNull(TaxAmount,0) as TaxAmount,IsNull(NetAmount,0) as NetAmount From " & TableName & "_Body SB Where VNo='" & Q & "' Order By ID")
            If B.Rows.Count = 0 Then MsgBox("NO DATA!") : ViewData = True : Exit Sub
            ' The blank add-row is turned off, so every grid row is a saved line.
            PGrid.AllowUserToAddRows = False
            For I As Integer = 0 To B.Rows.Count - 1
                Dim R As Integer = PGrid.Rows.Add()
                With PGrid.Rows(R)
                    .Cells(Product.Name).Value = B.Rows(I)("ProductName")
                    .Cells(Product.Name).Tag = B.Rows(I)("Product")
                    .Cells(Shortname.Name).Value = B.Rows(I)("ShortName")
                    .Cells(Quantity.Name).Value = Val(B.Rows(I)("Quantity"))
                    .Cells(Weight.Name).Value = Val(B.Rows(I)("Weight"))
                    .Cells(Unit.Name).Value = B.Rows(I)("UnitName")
                    .Cells(Unit.Name).Tag = B.Rows(I)("Unit")
                    .Cells(Purchaserate.Name).Value = Val(B.Rows(I)("PurchaseRate"))
                    .Cells(Inclrate.Name).Value = Val(B.Rows(I)("InclRate"))
                    .Cells(Gross.Name).Value = Val(B.Rows(I)("Gross"))
                    .Cells(TAX.Name).Value = B.Rows(I)("TaxName")
                    .Cells(TAX.Name).Tag = B.Rows(I)("Tax")
                    ' The tax rate is kept in the tax-amount cell's Tag, while its Value holds the
                    ' saved amount.
                    .Cells(TAXAmount.Name).Tag = Val(B.Rows(I)("TaxRate"))
                    .Cells(TAXAmount.Name).Value = Val(B.Rows(I)("TaxAmount"))
                    .Cells(NetAmount.Name).Value = Val(B.Rows(I)("NetAmount"))
                End With
            Next
            ' LItems shows the header's stored Quantity total, and LQty shows the number of lines
            ' loaded.
            LItems.Text = Val(H.Rows(0)("Quantity"))
            LQty.Text = B.Rows.Count
            LTax.Text = Format(Val(H.Rows(0)("Tax")), "0.00")
            LTaxable.Text = Format(Val(H.Rows(0)("Gross")), "0.00")
            LNetamount.Text = Format(Val(H.Rows(0)("NetAmount")), "0.00")
            ' Mode is set directly, not through ENABLE, so the grid's ReadOnly flag and the
            ' buttons are not changed here.
            Mode = "VIEW"
        Catch ex As Exception
            ' On any error the grid may stay partly filled, and Mode is not set to VIEW.
            ViewData = True
        End Try
    End Sub
#End Region

End Class
