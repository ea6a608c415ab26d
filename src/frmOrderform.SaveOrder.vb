Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraReports
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing

Partial Public Class frmOrderform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Converts any value to text, with Nothing giving an empty string, and doubles each single
    ''' quote so the text stays inside a quoted SQL literal. Example: O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Writes the order header, then one body row per product line, and returns False at the first
    ''' failed statement. Each statement runs on its own, so a False after the header write returns
    ''' with the header already saved. A new order (ID 0) is inserted and its ID is read back. A
    ''' saved order is updated in place. Body rows whose Tag is 0 are inserted, and the others are
    ''' updated by their A_ID.
    ''' </summary>
    Public Function SaveData() As Boolean
        Dim Res As Boolean = False
        Dim Bankid, ChqDate As String
        ' Bankid is placed in the SQL without quotes, so the text NULL becomes a SQL null. It
        ' stays null when Val(Bank) is 0, including for a blank or non-numeric Bank.
        Bankid = "NULL"
        If Val(Bank) <> 0 Then
            Bankid = Bank
        End If
        ' An empty ChequeDate, or the literal text NULL, saves a SQL null. Any other value is
        ' quoted as it stands, and LoadData and the tender dialog both set it as yyyy-MM-dd.
        ChqDate = "NULL"
        If ChequeDate <> "" And ChequeDate <> "NULL" Then
            ChqDate = "'" & SqlText(ChequeDate) & "'"
        End If

        'CHECK PRODUCT
        For K As Integer = 0 To PGrid.Rows.Count - 2
            ' The product cell Tag holds the product ID set by LoadData or the product search, not
            ' the shown name. The loop stops at Count - 2 because the grid keeps a trailing blank
            ' new row. A missing or zero ID stops the save before anything is written.
            If Val(PGrid.Rows(K).Cells(Productname.Name).Tag) = 0 Then
                MsgBox("Invalid Product")
                Return False
            End If
        Next

        If ID = 0 Then

            ' The same Time string is written into the row and then used, with VNo and Account, to
            ' find the new header's ID. Its format follows the current culture and includes
            ' seconds.
            Dim dat As Date = Now
            Dim Time As String = dat.ToString
            ' Items is the row count less the trailing blank row. Type takes the form caption, so
            ' an order keeps whatever title LoadData or the caller gave the form. The date comes
            ' from LDate.Tag, not from the dd/MM/yyyy text.
            Res = Cmd_Execute("Insert Into Sales_Order_Header (VNo,Date,Account,Items,Weight,Amount,Time,Term,BankAccount,ChequeNo,ChequeDate,Cheque,UPI,UPIService,CardType,Card,Credit,CashAccount,CashReceipt,Voucher,Balance,OldItems,Netamount,Type,sampledetails,xerox,otherdetails,Username,Salesman)Values('" & SqlText(LVNo.Text) & "','" & SqlText(LDate.Tag) & "','" & SqlText(LAccount.Tag) & "','" & Val(PGrid.Rows.Count - 1) & "','" & Val(LWeight.Text) & "','" & Val(LAmount.Text) & "','" & SqlText(Time) & "','" & SqlText(Term) & "'," & Bankid & ",'" & SqlText(ChequeNo) & "'," & ChqDate & ",'" & Val(Cheque) & "','" & Val(UPI) & "','" & SqlText(UPIService) & "','" & SqlText(CardTYpe) & "','" & Card & "','" & Credit & "','" & Cash & "','" & CashReceipt & "','" & Voucher & "','" & Val(LBalance.Text) & "','" & Val(LOldPurchase.Text) & "','" & Val(LNetamount.Text) & "','" & SqlText(Text) & "','" & SqlText(sampledetails) & "','" & SqlText(xerox) & "','" & SqlText(otherdetails) & "','" & Val(MAINFORM.Username.Tag) & "','" & Val(SalesmanID) & "')")
            If Not Res Then Return False
            ' The new ID is looked up by VNo, account and time together, and body rows are then
            ' written against it.
            ID = SingleString("Select Id from Sales_Order_Header Where VNo='" & SqlText(LVNo.Text) & "' And Account='" & Val(LAccount.Tag) & "' And Time='" & SqlText(Time) & "'")

        Else
            ' Rewrites every header column of the existing order, keyed by ID. The Cash field goes
            ' to CashAccount, as in the insert.
            Res = Cmd_Execute("Update Sales_Order_Header SET VNo='" & SqlText(LVNo.Text) & "',Date='" & SqlText(LDate.Tag) & "',Account='" & SqlText(LAccount.Tag) & "',Items='" & Val(PGrid.Rows.Count - 1) & "',Weight='" & Val(LWeight.Text) & "',Amount='" & Val(LAmount.Text) & "',OldItems='" & Val(LOldPurchase.Text) & "',NetAmount='" & Val(LNetamount.Text) & "',Term='" & SqlText(Term) & "',BankAccount=" & Bankid & ",Balance='" & Val(LBalance.Text) & "',ChequeNo='" & SqlText(ChequeNo) & "',ChequeDate=" & ChqDate & ",Cheque='" & Cheque & "',UPI='" & UPI & "',UPIService='" & SqlText(UPIService) & "',CardType='" & SqlText(CardTYpe) & "',Card='" & Card & "',Credit='" & Credit & "',CashAccount='" & Cash & "',CashReceipt='" & CashReceipt & "',Voucher='" & Voucher & "',Type='" & SqlText(Text) & "',sampledetails='" & SqlText(sampledetails) & "',xerox='" & SqlText(xerox) & "',otherdetails='" & SqlText(otherdetails) & "',Username='" & Val(MAINFORM.Username.Tag) & "',Salesman='" & Val(SalesmanID) & "' Where ID='" & ID & "'")

        End If
        ' In the insert branch a failure has already returned, so this check catches a failed
        ' update.
        If Not Res Then Return False
        ' Body rows are written only once the header has a non-zero ID.
        If ID <> 0 Then
            'DETAILS
            For R As Integer = 0 To PGrid.Rows.Count - 2
                ' A Tag of 0 marks a line that LoadData did not load, so it is inserted. Quantity
                ' is always written as 1.
                If Val(PGrid.Rows(R).Tag) = 0 Then
                    Res = Cmd_Execute("Insert Into Sales_Order_Body(ID,VNo,Product ,Batch,Quantity,Rate,Weight ,WastageRate,MakingCharge,Tax ,Taxable,Taxamount ,Netamount,Description)Values('" & ID & "','" & SqlText(LVNo.Text) & "','" & Val(PGrid.Rows(R).Cells(Productname.Name).Tag) & "','" & SqlText(PGrid.Rows(R).Cells(Batch.Name).Value) & "',1,'" & Val(PGrid.Rows(R).Cells(Rate.Name).Value) & "','" & Val(PGrid.Rows(R).Cells(Weight.Name).Value) & "','" & Val(PGrid.Rows(R).Cells(WastageRate.Name).Value) & "','" & Val(PGrid.Rows(R).Cells(MakingCharges.Name).Value) & "','" & Val(PGrid.Rows(R).Cells(Tax.Name).Value) & "','" & Val(PGrid.Rows(R).Cells(Taxable.Name).Value) & "','" & Val(PGrid.Rows(R).Cells(TaxAmount.Name).Value) & "','" & Val(PGrid.Rows(R).Cells(Amount.Name).Value) & "','" & SqlText(PGrid.Rows(R).Cells(Description.Name).Value) & "')")

                Else
                    Res = Cmd_Execute("Update Sales_Order_Body SET Product='" & Val(PGrid.Rows(R).Cells(Productname.Name).Tag) & "' ,Batch='" & SqlText(PGrid.Rows(R).Cells(Batch.Name).Value) & "',Quantity=1,Rate='" & Val(PGrid.Rows(R).Cells(Rate.Name).Value) & "' ,Weight='" & Val(PGrid.Rows(R).Cells(Weight.Name).Value) & "' ,WastageRate='" & Val(PGrid.Rows(R).Cells(WastageRate.Name).Value) & "',MakingCharge='" & Val(PGrid.Rows(R).Cells(MakingCharges.Name).Value) & "',Tax='" & Val(PGrid.Rows(R).Cells(Tax.Name).Value) & "' ,Taxable='" & Val(PGrid.Rows(R).Cells(Taxable.Name).Value) & "',Taxamount='" & Val(PGrid.Rows(R).Cells(TaxAmount.Name).Value) & "' ,Netamount='" & Val(PGrid.Rows(R).Cells(Amount.Name).Value) & "',Description='" & SqlText(PGrid.Rows(R).Cells(Description.Name).Value) & "' Where a_id='" & Val(PGrid.Rows(R).Tag) & "'")

                End If
                If Not Res Then Return False
                ' Runs once for each product row. Every run deletes and rewrites the old-gold
                ' purchase body, so repeats leave the same rows. With no product rows it does not
                ' run.
                Save_Oldgold()
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' AllowUserToAddRows keeps a blank last row, which the loops skip. Loadvno acts only when ID
    ''' is 0, and LoadData replaces LVNo for a saved order. Load_OldGold then fetches the purchase
    ''' linked to the same ID.
    ''' </summary>
    Private Sub frmOrderform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PGrid.AllowUserToAddRows = True
        Loadvno()
        LoadData()

        Load_OldGold()
    End Sub

    Private Sub frmOrderform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PGrid.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the product column opens the product search. OK stores the name and its ID in the
    ''' cell Tag. Cancel keeps the typed text with its old Tag and skips recalculation. Any other
    ''' column recalculates every row through RowSummations.
    ''' </summary>
    Private Sub PGrid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles PGrid.CellEndEdit
        Dim ColName As String = PGrid.Columns(e.ColumnIndex).Name
        Dim CellTag As String = ""
        If Productname.Name = ColName Then
            Using SearchDlg As New frmSEARCHDIALOG()
                SearchDlg.Tag = "PRODUCT"
                If SearchDlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = SearchDlg.SEARCHTXT.Text
                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Tag = Val(SearchDlg.SEARCHTXT.Tag)
                Else
                    Exit Sub
                End If
            End Using
        Else
            RowSummations()
        End If


    End Sub

    ''' <summary>
    ''' RowSummations fills ErrorText. The first row with an error is shown in LStatus, and nothing
    ''' is saved. Setting DialogResult closes the form when it was opened with ShowDialog.
    ''' </summary>
    Private Sub Save_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        LStatus.Text = ""
        For R As Integer = 0 To PGrid.Rows.Count - 1
            If PGrid.Rows(R).ErrorText <> "" Then
                LStatus.Text = PGrid.Rows(R).ErrorText
                Exit Sub
            End If
        Next
        If SaveData() Then
            DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Uses the same error check and save as BTNSave, then prints with the ID that SaveData set. A
    ''' failed save prints nothing, and a print error is shown in a message box.
    ''' </summary>
    Private Sub BTNPrint_Click(sender As Object, e As EventArgs) Handles BTNPrint.Click
        LStatus.Text = ""
        For R As Integer = 0 To PGrid.Rows.Count - 1
            If PGrid.Rows(R).ErrorText <> "" Then
                LStatus.Text = PGrid.Rows(R).ErrorText
                Exit Sub
            End If
        Next
        If SaveData() Then
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            Exit Sub
        End If
        Try
            Set_PrintInfo("CUSTOMER_ORDER", ID, False, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints by the current ID without saving, so unsaved edits are not in the printout.
    ''' </summary>
    Private Sub BTNReprint_Click(sender As Object, e As EventArgs) Handles BTNReprint.Click
        Try
            Set_PrintInfo("CUSTOMER_ORDER", ID, False, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deleting is refused once a lot entry refers to this order number. It then needs a YES
    ''' confirmation and the password of an ADMIN or MANAGER user.
    ''' </summary>
    Private Sub BTNDelete_Click(sender As Object, e As EventArgs) Handles BTNDelete.Click
        Dim LotNo As String = SingleString(" Select LotNo from Master_LotEntry Where  Orderno='" & SqlText(LVNo.Text) & "'")
        If LotNo <> "" Then
            Cus_Msg_Box("Delete", "Its already Lot(" & LotNo & ") Created! Can't Delete", False, "", "OK")
            Exit Sub
        End If

        Dim RefStr As String
        RefStr = Cus_Msg_Box("Delete", "Confirm To Delete?", False, "", "YESNO")
        If RefStr = "YES" Then
            Using PASSFORM As New PASSWORDFORM
                If PASSFORM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' A password that matches no such user leaves the handler without a message.
                    If 0 = SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & SqlText(PASSFORM.TextBox1.Text) & "'", False) Then
                        Exit Sub
                    End If
                    ' Body rows are deleted first, and the header is deleted only when that
                    ' succeeds. Only when both succeed does the form get DialogResult OK.
                    If Cmd_Execute("Delete from Sales_Order_Body Where ID='" & Val(ID) & "'") Then
                        If Cmd_Execute("Delete from Sales_Order_Header Where ID='" & Val(ID) & "'") Then
                            DialogResult = Windows.Forms.DialogResult.OK
                            Exit Sub
                        End If
                    End If
                End If
            End Using
        End If
    End Sub

End Class
