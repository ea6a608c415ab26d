''' <summary>
''' Start, mode, save and view of the older sales bill. Lines are saved to TABLE_Body and the bill to
''' TABLE_Header under the VNo in TInvoice.
''' </summary>
Partial Public Class MASTER_SALES
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Load"
    ''' <summary>
    ''' The form starts with a cleared new bill. Passing True to NewSales_Click means no
    ''' confirmation prompt is shown. Goto_Edit then loads a saved bill over it only when the form
    ''' was opened for viewing.
    ''' </summary>
    Private Sub Master_Sales_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        PGrid.AllowUserToAddRows = True
        FRMCLOSED = False
        Template()
        NewSales_Click(sender, e, True)
        Goto_Edit(sender, e)
    End Sub

    Private Sub Master_Sales_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A bill with unsaved lines cannot be closed.
        If Mode <> "VIEW" AndAlso LineCount() <> 0 Then
            ' Cancelling keeps the form open. The count ignores the grid's empty new-row
            ' placeholder, so two entered lines give "2 Records,Can't Close".
            e.Cancel = True
            LStatus.Text = LineCount() & " Records,Can't Close"
        Else
            ' FRMCLOSED is set only when the close goes ahead; Load sets it back to False.
            FRMCLOSED = True
        End If
    End Sub

    ''' <summary>
    ''' Sets whether the named control takes part in keyboard focus, and focuses it when it does.
    ''' </summary>
    Sub Set_accFOCUS(ByVal ControlName As String, ByVal AllowFocus As Boolean)
        Try
            ' Passing True makes Find search nested containers as well. Only the first control
            ' with the name is used.
            Dim Found() As Control = Me.Controls.Find(ControlName, True)
            If Found.Length = 0 Then Exit Sub
            Found(0).TabStop = AllowFocus
            ' Focus is given only when enabling; disabling just takes the control out of the tab
            ' order.
            If AllowFocus Then Found(0).Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the bill named in AccessibleDescription when the form was opened (or searched) for
    ''' viewing.
    ''' </summary>
    Public Sub Goto_Edit(sender As Object, e As EventArgs)
        ' AccessibleName "VIEW" together with a bill number in AccessibleDescription asks for a
        ' saved bill. With any other AccessibleName, the new bill set up by Load stays.
        If Me.AccessibleName = "VIEW" Then
            TInvoice.Text = Me.AccessibleDescription
            ' VIEWRowAdd returns False for a missing header, a bill with no lines or any error.
            ' Only on True does ENABLE lock the grid.
            If VIEWRowAdd(TABLE, TInvoice.Text, "") Then
                ENABLE("VIEW")
            Else
                LStatus.Text = TInvoice.Text & " Not Available"
            End If
        End If
    End Sub
#End Region

#Region "Modes"
    ''' <summary>
    ''' "VIEW" locks the bill, "EDIT", "NEW" and "CANCEL" unlock it; the buttons follow the mode.
    ''' </summary>
    Public Sub ENABLE(Optional ByVal ActionName As String = "")
        ' The name is upper-cased, so "view" matches "VIEW". An unmatched or empty name leaves the
        ' grid as it is but still sets the buttons from the current Mode.
        Select Case ActionName.ToUpper
            Case "VIEW"
                Mode = "VIEW"
                PGrid.ReadOnly = True
                PGrid.AllowUserToAddRows = False
            Case "EDIT"
                ' A bill that has not been saved cannot switch to EDIT. Exit Sub here also skips
                ' the button updates below.
                If Mode = "NEW" Then Exit Sub
                Mode = "EDIT"
                PGrid.ReadOnly = False
                PGrid.AllowUserToAddRows = True
            Case "NEW", "CANCEL"
                Mode = "NEW"
                PGrid.ReadOnly = False
                PGrid.AllowUserToAddRows = True
        End Select
        ' Delete and reprint appear only for a saved bill in EDIT or VIEW, and Save is disabled
        ' only in VIEW.
        BTNDELETE.Visible = (Mode <> "NEW")
        BTNReprint.Visible = (Mode <> "NEW")
        BTNSave.Enabled = (Mode <> "VIEW")
    End Sub

    ''' <summary>
    ''' Clears the bill for a new sale on today's date with the default cash account.
    ''' </summary>
    Private Sub NewSales_Click(sender As Object, e As EventArgs, Optional ByVal End_Of_Sales As Boolean = True)
        ' The prompt appears only when End_Of_Sales is False, the bill is not in VIEW and it has
        ' lines. Load and a finished save pass True and clear without asking.
        If End_Of_Sales = False And Mode <> "VIEW" And LineCount() <> 0 Then
            If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = MsgBoxResult.No Then Exit Sub
        End If
        PGrid.Rows.Clear()
        ' DateValue is the date the bill is saved under. The three TDate forms (display text,
        ' dd/MM/yyyy and yyyy-MM-dd) are filled the same way when a saved bill is loaded.
        DateValue = Now
        TDate.Text = Format(DateValue, "dddd, dd MMMM yyyy")
        TDate.AccessibleDescription = Format(DateValue, "dd/MM/yyyy")
        TDate.Tag = Format(DateValue, "yyyy-MM-dd")
        ' The default account is the lowest-ID non-group account of AccountType 1. Save uses the
        ' same query for CashAccount.
        TAccount.Tag = SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
        TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & Val(TAccount.Tag) & "'")
        LAcccountinformation.Text = ""
        TVehicle.Text = ""
        TTowardsvno.Text = ""
        TMessage.Text = ""
        LStatus.Text = ""
        Mode = "NEW"
        ' This number is only shown to the user. In NEW mode, Save asks InvoiceID again and stores
        ' the bill under that result.
        TInvoice.Text = InvoiceID(SalesType_Text, TABLE & "_Header", CStr(Val(MAINFORM.Username.Tag)), "", Val(TAccount.Tag), Format(DateValue, "dd/MM/yy"), "")
        ' With the grid empty, every total shows zero: LQuantity shows "0" and the others "0.00".
        Summations()
        ENABLE("NEW")
    End Sub
#End Region

#Region "Totals"
    ''' <summary>
    ''' Counts only entered rows and skips the new-row placeholder, so an empty editable grid gives
    ''' 0.
    ''' </summary>
    Function LineCount() As Integer
        Dim C As Integer = 0
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If Not PGrid.Rows(I).IsNewRow Then C += 1
        Next
        Return C
    End Function

    ''' <summary>
    ''' Gross = quantity x rate; discount = discount % of gross; tax = tax % of the discounted value.
    ''' </summary>
    Sub RowSummations(ByVal RN As Integer)
        ' An error in the lookup or arithmetic is swallowed before any cell is written, so the row
        ' keeps its old amounts.
        Try
            Dim R As DataGridViewRow = PGrid.Rows(RN)
            ' Val gives 0 for empty or non-numeric cells, so a blank rate or quantity makes the
            ' gross 0.
            Dim GrossV As Decimal = Val(R.Cells(Quantity.Name).Value) * Val(R.Cells(SalesRate.Name).Value)
            Dim Disc As Decimal = Math.Round(GrossV * Val(R.Cells(DiscountRate.Name).Value) / 100, 2)
            ' The tax percent comes from the account whose ID is in the TAX cell's Tag. Example:
            ' quantity 3, rate 100, discount 10% and tax 5% give gross 300, discount 30.00, tax
            ' 13.50 on 270 and net 283.50.
            Dim TaxRate As Decimal = SingleDecimal("Select IsNull(TaxRate,0) From Master_Account Where ID='" & Val(R.Cells(TAX.Name).Tag) & "'")
            Dim TaxAmt As Decimal = Math.Round((GrossV - Disc) * TaxRate / 100, 2)
            R.Cells(Gross.Name).Value = Math.Round(GrossV, 2)
            R.Cells(Discount.Name).Value = Disc
            R.Cells(TAXAmount.Name).Value = TaxAmt
            R.Cells(NetAmount.Name).Value = Math.Round(GrossV - Disc + TaxAmt, 2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Totals add up the cells as they stand. Only RowSummations recalculates a row, which is why
    ''' Save runs it on every line first.
    ''' </summary>
    Sub Summations()
        Dim Q As Decimal = 0, Tx As Decimal = 0, Net As Decimal = 0, Taxable As Decimal = 0
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If PGrid.Rows(I).IsNewRow Then Continue For
            Q += Val(PGrid.Rows(I).Cells(Quantity.Name).Value)
            Tx += Val(PGrid.Rows(I).Cells(TAXAmount.Name).Value)
            Net += Val(PGrid.Rows(I).Cells(NetAmount.Name).Value)
            ' Taxable is gross less discount, summed over the lines, with tax left out.
            Taxable += Val(PGrid.Rows(I).Cells(Gross.Name).Value) - Val(PGrid.Rows(I).Cells(Discount.Name).Value)
        Next
        LQuantity.Text = Q
        LTax.Text = Format(Tx, "0.00")
        LTaxable.Text = Format(Taxable, "0.00")
        LNetamount.Text = Format(Net, "0.00")
        ' The net is rounded to a whole unit with halves going away from zero. A net of 283.50
        ' shows 284.00, and Save stores the 0.50 difference as RoundedPaise.
        LInvoicevalue.Text = Format(Math.Round(Net, 0, MidpointRounding.AwayFromZero), "0.00")
    End Sub
#End Region

#Region "Save and View"
    ''' <summary>
    ''' Saves the bill (Ctrl+S); when the sender is named BTNPrint (Ctrl+P) the bill is printed too.
    ''' </summary>
    Private Sub BTNSave_Click(sender As Object, e As EventArgs)
        ' The checks run in order and stop at the first failure, which is named on the status
        ' line. Nothing is written to the database until all of them pass.
        If Mode = "VIEW" Then LStatus.Text = "Press Ctrl+E to edit this bill" : Exit Sub
        If Val(TAccount.Tag) = 0 Then LStatus.Text = "Invalid Account" : Exit Sub
        If LineCount() = 0 Then LStatus.Text = "No Items" : Exit Sub
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If PGrid.Rows(I).IsNewRow Then Continue For
            If Val(PGrid.Rows(I).Cells(Product.Name).Tag) = 0 Then LStatus.Text = "Line " & (I + 1) & ": Invalid Product" : Exit Sub
            If Val(PGrid.Rows(I).Cells(Quantity.Name).Value) = 0 Then LStatus.Text = "Line " & (I + 1) & ": Invalid Quantity" : Exit Sub
            ' Each line is recalculated before the totals, so the stored amounts follow the
            ' current quantity, rate, discount and tax.
            RowSummations(I)
        Next
        Summations()
        Dim ACCDATE As String = Format(DateValue, "yyyy-MM-dd")
        ' The header values are read back from the total labels that Summations has just filled.
        Dim InvoiceValue As Decimal = Val(LInvoicevalue.Text)
        Dim Rounded As Decimal = Math.Round(InvoiceValue - Val(LNetamount.Text), 2)
        ' The cash account is always the default cash account, whichever account the bill is for.
        Dim CashAccount As Integer = SingleInteger("Select Min(ID) From Master_Account Where AccountType=1 and isgroup=0", False)
        If Mode = "NEW" Then
            TInvoice.Text = InvoiceID(SalesType_Text, TABLE & "_Header", CStr(Val(MAINFORM.Username.Tag)), "", Val(TAccount.Tag), Format(DateValue, "dd/MM/yy"), "")
        End If
        Dim VNo As String = Replace(TInvoice.Text, "'", "''")
        Dim RET As Boolean
        ' Whether a header with this VNo already exists decides between insert and update.
        If SingleInteger("Select Count(*) From " & TABLE & "_Header Where VNo='" & VNo & "'", False) = 0 Then
            RET = Cmd_Execute("INSERT INTO " & TABLE & "_Header(VNo,Account,Contra,Doctor,TowardsVNo,Message,Pricelist,Date,BillTime,Quantity,TotalItems,Tax,Taxable,NetAmount,RoundedPaise,InvoiceValue,CashAccount,CashReceipt,Systemname,Username,Company,Status) VALUES ('" & VNo & "'," & Val(TAccount.Tag) & "," & Val(SalesType_Tag) & ",'" & Replace(TVehicle.Text, "'", "''") & "','" & Replace(TTowardsvno.Text, "'", "''") & "','" & Replace(TMessage.Text, "'", "''") & "','" & PriceLists & "','" & ACCDATE & "','" & Format(Now, "hh:mm tt") & "','" & Val(LQuantity.Text) & "','" & LineCount() & "','" & Val(LTax.Text) & "','" & Val(LTaxable.Text) & "','" & Val(LNetamount.Text) & "','" & Rounded & "','" & InvoiceValue & "'," & CashAccount & ",'" & InvoiceValue & "','" & Replace(MAINFORM.Systemname.Caption, "'", "''") & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "',1)")
            Action = "insert"
        Else
            ' The update leaves Contra, Pricelist, BillTime, CashAccount, Systemname and Company
            ' as they were first saved.
            RET = Cmd_Execute("UPDATE " & TABLE & "_Header SET Account=" & Val(TAccount.Tag) & ",Doctor='" & Replace(TVehicle.Text, "'", "''") & "',TowardsVNo='" & Replace(TTowardsvno.Text, "'", "''") & "',Message='" & Replace(TMessage.Text, "'", "''") & "',Date='" & ACCDATE & "',Quantity='" & Val(LQuantity.Text) & "',TotalItems='" & LineCount() & "',Tax='" & Val(LTax.Text) & "',Taxable='" & Val(LTaxable.Text) & "',NetAmount='" & Val(LNetamount.Text) & "',RoundedPaise='" & Rounded & "',InvoiceValue='" & InvoiceValue & "',CashReceipt='" & InvoiceValue & "',Username='" & Val(MAINFORM.Username.Tag) & "' Where VNo='" & VNo & "'")
            ' The old lines are deleted only after the header update succeeds. The grid's lines
            ' are then inserted again, so they replace the old set rather than adding to it.
            If RET Then RET = Cmd_Execute("Delete From " & TABLE & "_Body Where VNo='" & VNo & "'")
            Action = "update"
        End If
        If RET Then
            For I As Integer = 0 To PGrid.Rows.Count - 1
                If PGrid.Rows(I).IsNewRow Then Continue For
                Dim R As DataGridViewRow = PGrid.Rows(I)
                Dim Salesman As String = "NULL"
                ' A salesman or tax id of 0 is written as an unquoted SQL NULL.
                If Val(R.Cells(Me.Salesman.Name).Tag) <> 0 Then Salesman = Val(R.Cells(Me.Salesman.Name).Tag)
                Dim TaxID As String = "NULL"
                If Val(R.Cells(TAX.Name).Tag) <> 0 Then TaxID = Val(R.Cells(TAX.Name).Tag)
                RET = Cmd_Execute("INSERT INTO " & TABLE & "_Body (VNo,Product,Quantity,Unit,SalesRate,InclRate,MRPRate,Gross,DiscountRate,DiscountAmount,Tax,TaxAmount,Taxable,NetAmount,Salesman,Company,Username) VALUES ('" & VNo & "','" & Val(R.Cells(Product.Name).Tag) & "','" & Val(R.Cells(Quantity.Name).Value) & "','" & Val(R.Cells(UNIT.Name).Tag) & "','" & Val(R.Cells(SalesRate.Name).Value) & "','" & Val(R.Cells(Inclrate.Name).Value) & "','" & Val(R.Cells(MRPRate.Name).Value) & "','" & Val(R.Cells(Gross.Name).Value) & "','" & Val(R.Cells(DiscountRate.Name).Value) & "','" & Val(R.Cells(Discount.Name).Value) & "'," & TaxID & ",'" & Val(R.Cells(TAXAmount.Name).Value) & "','" & (Val(R.Cells(Gross.Name).Value) - Val(R.Cells(Discount.Name).Value)) & "','" & Val(R.Cells(NetAmount.Name).Value) & "'," & Salesman & ",'" & Val(MAINFORM.CompanyName.Tag) & "','" & Val(MAINFORM.Username.Tag) & "')")
                ' The first line that fails to insert stops the loop, and the status names that
                ' line.
                If Not RET Then LStatus.Text = "Please Check Line No " & (I + 1) : Exit For
            Next
        End If
        ' On failure the bill stays on screen with its lines, so it can be corrected and saved
        ' again.
        If Not RET Then
            MsgBox(TInvoice.Text & " storing failed, please check the error")
            Exit Sub
        End If
        Try
            ' sender is late-bound here. A sender without Name, or an error while printing, lands
            ' in the empty Catch and is ignored.
            If sender.Name = "BTNPrint" Then Set_PrintInfo(SalesType_Text, TInvoice.Text, False, "")
        Catch ex As Exception
        End Try
        Try
            ' Action tells Send_sms whether the bill was inserted or updated. Its errors are
            ' ignored, so the form still resets.
            Send_sms(SalesType_Text, Action, TInvoice.Text)
        Catch ex As Exception
        End Try
        NewSales_Click(sender, e, True)
    End Sub

    ''' <summary>
    ''' Loads a saved bill. Returns False when the bill has no lines.
    ''' </summary>
    Public Function VIEWRowAdd(ByVal TableName As String, ByVal VNo As String, Optional ByVal OrderNo As String = "") As Boolean
        ' Any error, such as a bad date or a null Account, returns False; the grid has already
        ' been cleared by then.
        Try
            PGrid.Rows.Clear()
            Dim Q As String = Replace(VNo, "'", "''")
            Dim H As DataTable = Get_Datatable("Select Account,Date,IsNull(Doctor,'') as Doctor,IsNull(TowardsVNo,'') as TowardsVNo,IsNull(Message,'') as Message From " & TableName & "_Header Where VNo='" & Q & "'")
            If H.Rows.Count = 0 Then Return False
            DateValue = CDate(H.Rows(0)("Date"))
            TDate.Text = Format(DateValue, "dddd, dd MMMM yyyy")
            TDate.AccessibleDescription = Format(DateValue, "dd/MM/yyyy")
            TDate.Tag = Format(DateValue, "yyyy-MM-dd")
            TAccount.Tag = H.Rows(0)("Account")
            TAccount.Text = SingleString("Select Name From Master_Account Where ID='" & Val(TAccount.Tag) & "'")
            TVehicle.Text = H.Rows(0)("Doctor")
            TTowardsvno.Text = H.Rows(0)("TowardsVNo")
            TMessage.Text = H.Rows(0)("Message")
            ' Product, unit, tax and salesman names come from subqueries on their ID. The lines
            ' are read ordered by ID.
            Dim B As DataTable = Get_Datatable("Select Product,(Select Name From Master_Product Where ID=SB.Product) as ProductName,IsNull(Quantity,0) as Quantity,Unit,(Select Name From Master_Unit Where ID=SB.Unit) as UnitName,IsNull(SalesRate,0) as SalesRate,IsNull(InclRate,0) as InclRate,IsNull(MRPRate,0) as MRPRate,IsNull(Gross,0) as Gross,IsNull(DiscountRate,0) as DiscountRate,IsNull(DiscountAmount,0) as DiscountAmount,Tax,(Select Name From Master_Account Where ID=SB.Tax) as TaxName,IsNull(TaxAmount,0) as TaxAmount,IsNull(NetAmount,0) as NetAmount,Salesman,(Select Name From Master_Account Where ID=SB.Salesman) as SalesmanName From " & TableName & "_Body SB Where VNo='" & Q & "' Order By ID")
            ' Removing the placeholder row stops lines being added while viewing; ENABLE("EDIT")
            ' brings it back.
            PGrid.AllowUserToAddRows = False
            For I As Integer = 0 To B.Rows.Count - 1
                Dim R As Integer = PGrid.Rows.Add()
                With PGrid.Rows(R)
                    .Cells(Product.Name).Value = B.Rows(I)("ProductName")
                    ' Lookup cells keep the id in Tag and the name in Value, and Save reads the
                    ' ids from Tag.
                    .Cells(Product.Name).Tag = B.Rows(I)("Product")
                    .Cells(Quantity.Name).Value = Val(B.Rows(I)("Quantity"))
                    .Cells(UNIT.Name).Value = B.Rows(I)("UnitName")
                    .Cells(UNIT.Name).Tag = B.Rows(I)("Unit")
                    .Cells(SalesRate.Name).Value = Val(B.Rows(I)("SalesRate"))
                    .Cells(Inclrate.Name).Value = Val(B.Rows(I)("InclRate"))
                    .Cells(MRPRate.Name).Value = Val(B.Rows(I)("MRPRate"))
                    .Cells(Gross.Name).Value = Val(B.Rows(I)("Gross"))
                    .Cells(DiscountRate.Name).Value = Val(B.Rows(I)("DiscountRate"))
                    .Cells(Discount.Name).Value = Val(B.Rows(I)("DiscountAmount"))
                    .Cells(TAX.Name).Value = B.Rows(I)("TaxName")
                    .Cells(TAX.Name).Tag = B.Rows(I)("Tax")
                    .Cells(TAXAmount.Name).Value = Val(B.Rows(I)("TaxAmount"))
                    .Cells(NetAmount.Name).Value = Val(B.Rows(I)("NetAmount"))
                    .Cells(Salesman.Name).Value = B.Rows(I)("SalesmanName")
                    .Cells(Salesman.Name).Tag = B.Rows(I)("Salesman")
                End With
            Next
            ' The totals use the stored line amounts without RowSummations, so a loaded bill shows
            ' the amounts exactly as saved.
            Summations()
            ' Only Mode is set here; locking the grid is left to the caller's ENABLE("VIEW").
            Mode = "VIEW"
            Return B.Rows.Count <> 0
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

End Class
