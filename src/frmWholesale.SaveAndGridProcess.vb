' Saves a wholesale voucher as one Cash_Header row plus one Cash_Body row per grid line, and fills
' in grid cells as they are edited. Save inserts or updates the header and finds a new header's id
' again by voucher number and a time stamp stored in ChequeNo. It then walks the grid, updating
' rows whose Tag holds a body id and inserting the others. Print runs the same save with a print
' flag. Ending a cell edit runs Process to set mode, type, product and touch, and to work out pure
' and weight from an amount, then calls Cal.
Partial Public Class frmWholesale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' PRINT is only True when called from BTNPrint. An account Tag of zero stops the save before
    ''' anything is written.
    ''' </summary>
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal PRINT As Boolean = False) Handles BTNSave.Click
        If Val(LAccount.Tag) = 0 Then
            LStatus.Text = "Invalid Account" : Exit Sub
        End If
        Dim T_WEIGHT As Decimal = 0, T_PURE As Decimal = 0, T_TOUCH As Decimal = 0, T_NETWEIGHT As Decimal = 0, T_RATE As Decimal = 0
        Dim VNo As String = "", T_MODE As String = "", VALID As Boolean = 0, daterecd As String = LDate.AccessibleName
        ' A number is generated only for a new voucher with no number chosen in LVNo_Click. It
        ' strips the WS- prefix, takes the highest numeric part and adds one, so WS-41 gives
        ' WS-42. With no WS- rows, IsNull turns the empty maximum into 0, giving WS-1.
        If LVNo.Tag = "" And ID = 0 Then LVNo.Text = "WS-" & SingleInteger("Select IsNull(ID,0)+1 from (Select Max(CONVERT(Decimal(15,0),Replace(VNo,'WS-',''))) as ID from Cash_Header Where VNo Like 'WS-%')T", False)
        Dim CMD As String = "", PRNTCMD As String = (Format(Now, "yyyyMMddhhmmsss"))
        If ID <> 0 Then
            ' An update keeps the stored VNo. Debit comes from TRecValue and Credit from
            ' TPaidValue.
            CMD = "Update Cash_Header set Date='" & Replace(LDate.Tag & "", "'", "''") & "',Type='WHOLE SALES',Account='17',Contra='" & Val(LAccount.Tag) & "',AccountType=(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),Debit='" & Val(TRecValue.Text) & "',Credit='" & Val(TPaidValue.Text) & "',Remarks='' where id='" & ID & "'"
        Else
            CMD = "INSERT INTO Cash_Header(Date,Type,VNo,Account,Contra,AccountType,Debit,Credit,ChequeDate,ChequeNo,CardType,UPI,Remarks,Username,Company)VALUES ('" & Replace(LDate.Tag & "", "'", "''") & "','WHOLE SALES','" & Replace(LVNo.Text, "'", "''") & "','17','" & Val(LAccount.Tag) & "',(select accounttype from master_account where id=" & Val(LAccount.Tag) & "),'" & Val(TRecValue.Text) & "','" & Val(TPaidValue.Text) & "','','" & PRNTCMD & "','Master','Google Pay','','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.Username.Tag) & "')"
        End If
        If Cmd_Execute(CMD) Then
            If ID = 0 Then ID = SingleInteger("select id from cash_header where vno='" & Replace(LVNo.Text, "'", "''") & "' and chequeno='" & PRNTCMD & "'", False)

            ' The final grid row is never saved.
            For I As Integer = 0 To DGV.Rows.Count - 2

                Dim T_DEBIT As Decimal = 0, T_CREDIT As Decimal = 0
                T_MODE = DGV.Rows(I).Cells(C_Mode.Name).Value
                ' Pure Pay amounts go to Debit and every other mode goes to Credit. A Pure Rec
                ' line of 5000 saves Debit 0 and Credit 5000.
                If T_MODE = "Pure Pay" Then T_DEBIT += Val(DGV.Rows(I).Cells(Amount.Name).Value) Else T_CREDIT += Val(DGV.Rows(I).Cells(Amount.Name).Value)
                T_WEIGHT = Val(DGV.Rows(I).Cells(Weight.Name).Value)
                T_PURE = Val(DGV.Rows(I).Cells(Pure.Name).Value)
                T_TOUCH = Val(DGV.Rows(I).Cells(Touch.Name).Value)
                T_RATE = Val(DGV.Rows(I).Cells(Rate.Name).Value)
                ' Despite its name, T_NETWEIGHT holds the line amount and is written to Amount.
                ' T_PURE is what goes into NetWeight.
                T_NETWEIGHT = Val(DGV.Rows(I).Cells(Amount.Name).Value)
                VNo = DGV.Rows(I).Cells(Product.Name).Value
                Dim COMMENT2 = Format(Now, "yyyyMMddhhmmsss")
                ' A non-zero row Tag means the line already has a Cash_Body row, so it is updated
                ' rather than inserted again.
                If Val(DGV.Rows(I).Tag) <> 0 Then
                    VALID = Cmd_Execute("Update Cash_Body SET Stock='ACCOUNT',Quantity='0',Type='" & Replace(DGV.Rows(I).Cells(C_Mode.Name).Value & "", "'", "''") & "',Product=NULL,Batchno=NULL,ProductType='" & Replace(DGV.Rows(I).Cells(C_Type.Name).Value & "", "'", "''") & "',Account='" & Val(LAccount.Tag) & "',AccountType=(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),Debit='" & T_DEBIT & "',Credit='" & T_CREDIT & "',ChequeDate='1900-01-01',ChequeNo='',CardType='Master',UPI='Google Pay',Weight='" & T_WEIGHT & "',Touch='" & T_TOUCH & "',Purity='39',NetWeight='" & T_PURE & "',Rate='" & T_RATE & "',Amount='" & T_NETWEIGHT & "',Tax='34',TaxAmount='0',MeltLoss='0',Copper='0',Comment1='" & Replace(VNo, "'", "''") & "',Discount='0',TaxType='State Tax'  Where Id='" & Val(DGV.Rows(I).Tag) & "'")
                Else
                    VALID = Cmd_Execute("INSERT INTO Cash_Body (Date,VNo,Contra,Type,Account,AccountType,Debit,Credit,ChequeDate,ChequeNo,CardType,UPI,Product,Batchno,ProductType,Weight,Purity,Touch,NetWeight,Rate,Amount,Comment1,Username,Company,Stock,Quantity,Tax,Taxamount,MeltLoss,Copper,Discount,TaxType,Comment2) VALUES ('" & Replace(LDate.Tag & "", "'", "''") & "','" & Replace(LVNo.Text, "'", "''") & "','17','" & Replace(T_MODE & "", "'", "''") & "','" & Val(LAccount.Tag) & "',(Select AccountType from Master_Account Where ID='" & Val(LAccount.Tag) & "'),'" & T_DEBIT & "','" & T_CREDIT & "','','','Master','Google Pay',NULL,NULL,'" & Replace(DGV.Rows(I).Cells(C_Type.Name).Value & "", "'", "''") & "','" & T_WEIGHT & "','39','" & T_TOUCH & "','" & T_PURE & "','" & T_RATE & "','" & T_NETWEIGHT & "','" & Replace(VNo, "'", "''") & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(MAINFORM.CompanyName.Tag) & "','ACCOUNT','0','34','0','0','0','0','State Tax','" & COMMENT2 & "')")
                    ' Storing the new id makes the next save update this row. Lines saved within one second
                    ' share the stamp, so the highest id is the row just inserted; a failed insert keeps no id.
                    If VALID Then DGV.Rows(I).Tag = SingleInteger("select Max(id) from cash_body where vno='" & Replace(LVNo.Text, "'", "''") & "' and Comment2='" & COMMENT2 & "'", False)
                End If
                ' Each line is checked on its own. A failure shows a message and the loop goes on
                ' to the next line, so earlier lines stay saved.
                If VALID Then
                    If PRINT Then Set_PrintInfo("ACCOUNTSENTRY", LVNo.Text, False, "")
                Else
                    Cus_Msg_Box("Could not Update", "Partially Updated, Please check and clear", False, "", "OK")
                End If
            Next
        End If
        ' VALID holds the result of the last grid line processed. It stays False if the header
        ' failed or no lines were processed, and the form then stays open.
        If VALID Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        ' Printing always saves first, passing True so successful lines call Set_PrintInfo.
        BTNSave_Click(sender, e, True)
    End Sub

    Private Sub LVNo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LVNo.Click
        Dim VNO As String = ""
        VNO = Cus_Msg_Box("Enter VNo:", "Enter VNo", True, "", "OK")
        ' A typed voucher number is accepted only if it is not blank and not already used in
        ' Cash_Header. Otherwise the label is left as it was, without a message.
        If VNO <> "" And SingleInteger("Select Count(*) from Cash_Header Where VNo='" & Replace(VNO, "'", "''") & "'", False) = 0 Then
            LVNo.Tag = VNO : LVNo.Text = VNO
        End If
    End Sub

#Region "DGV"

    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' Process normalizes the edited cell before Cal runs on the same row.
        Process(e.ColumnIndex, e.RowIndex) : Cal(e.RowIndex)
    End Sub

    ''' <summary>
    ''' Any exception, such as an empty mode cell making ToLower fail, ends the method without a
    ''' message and leaves the remaining cells unchanged.
    ''' </summary>
    Public Sub Process(ByVal c As Integer, ByVal i As Integer)
        Try
            Dim T_VALUE As String = DGV.Rows(i).Cells(c).Value
            If DGV.Columns(c).Name = C_Mode.Name Then
                ' Only the first letter decides: anything starting with p becomes Pure Pay, and
                ' any other text becomes Pure Rec.
                If T_VALUE.ToLower.StartsWith("p") Then
                    DGV.Rows(i).Cells(c).Value = "Pure Pay"
                Else
                    DGV.Rows(i).Cells(c).Value = "Pure Rec"
                End If

                DGV.Rows(i).Cells(C_Type.Name).Value = WS_TYPE.Text
                Dim SearchData As New frmSEARCHDIALOG
                SearchData.Tag = "WHOLESALES"
                If SearchData.ShowDialog = Windows.Forms.DialogResult.OK Then
                    DGV.Rows(i).Cells(Product.Name).Value = SearchData.SEARCHTXT.Text.ToUpper
                    ' Touch is prefilled from the newest Cash_Body row, by highest ID, for the
                    ' same account, product and type.
                    DGV.Rows(i).Cells(Touch.Name).Value = SingleDecimal("SELECT TOP(1) TOUCH FROM CASH_BODY WHERE ACCOUNT='" & Val(LAccount.Tag) & "' AND COMMENT1='" & Replace(SearchData.SEARCHTXT.Text, "'", "''") & "' AND PRODUCTTYPE='" & Replace(DGV.Rows(i).Cells(C_Type.Name).Value & "", "'", "''") & "' ORDER BY ID DESC")
                End If
            End If
            If DGV.Columns(c).Name = C_Type.Name Then
                ' A value starting with s becomes SILVER and anything else becomes GOLD. Touch is
                ' then looked up again for the new type.
                If T_VALUE.ToLower.StartsWith("s") Then
                    DGV.Rows(i).Cells(c).Value = "SILVER"
                Else
                    DGV.Rows(i).Cells(c).Value = "GOLD"
                End If
                DGV.Rows(i).Cells(Touch.Name).Value = SingleDecimal("SELECT TOP(1) TOUCH FROM CASH_BODY WHERE ACCOUNT='" & Val(LAccount.Tag) & "' AND COMMENT1='" & Replace(DGV.Rows(i).Cells(Product.Name).Value & "", "'", "''") & "' AND PRODUCTTYPE='" & Replace(DGV.Rows(i).Cells(C_Type.Name).Value & "", "'", "''") & "' ORDER BY ID DESC")
            End If
            ' Defaults for an empty line are product GOLD, touch 100 and a rate of "0" in place of
            ' a blank.
            If DGV.Rows(i).Cells(Product.Name).Value = "" Then DGV.Rows(i).Cells(Product.Name).Value = "GOLD"
            If Val(DGV.Rows(i).Cells(Touch.Name).Value) = 0 Then DGV.Rows(i).Cells(Touch.Name).Value = "100"
            If Val(DGV.Rows(i).Cells(Rate.Name).Value) = 0 Then DGV.Rows(i).Cells(Rate.Name).Value = "0"
            If DGV.Columns(c).Name = Amount.Name Then
                Dim T_AMOUNT As Decimal = Val(DGV.Rows(i).Cells(Amount.Name).Value)
                Dim T_RATE As Decimal = Val(DGV.Rows(i).Cells(Rate.Name).Value)
                ' Pure is amount divided by rate, and weight is pure scaled up by touch. For
                ' amount 6000, rate 60 and touch 90, pure is 100 and weight is 111.1111. A zero
                ' rate makes the decimal division throw, and the Catch then leaves pure and weight
                ' as they were.
                Dim T_PURE As Decimal = Val(T_AMOUNT / T_RATE)
                Dim T_WEIGHT As Decimal = T_PURE / Val(DGV.Rows(i).Cells(Touch.Name).Value) * 100
                DGV.Rows(i).Cells(Pure.Name).Value = Math.Round(T_PURE, 4)
                DGV.Rows(i).Cells(Weight.Name).Value = Math.Round(T_WEIGHT, 4)

            End If
        Catch ex As Exception

        End Try
    End Sub


#End Region


End Class
