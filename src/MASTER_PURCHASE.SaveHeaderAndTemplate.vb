Imports System.Math
Imports System.Data.OleDb
Imports DevExpress

Partial Public Class MASTER_PURCHASE
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' SaveHeader treats this grid's last row as the blank add-row and writes every row before it
    ''' as a bill line.
    ''' </summary>
    Public WithEvents PGrid As MyDataGridView
    Private WithEvents TMessage As DevExpress.XtraEditors.LabelControl
    Public WithEvents TInvoice As DevExpress.XtraEditors.LabelControl
    Private WithEvents LItems As DevExpress.XtraEditors.LabelControl
    Private WithEvents LTaxable As DevExpress.XtraEditors.LabelControl
    Private WithEvents LNetamount As DevExpress.XtraEditors.LabelControl
    Private WithEvents LTax As DevExpress.XtraEditors.LabelControl
    Private WithEvents LQty As DevExpress.XtraEditors.LabelControl
    Private WithEvents LPetrol As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' TDate holds the bill date three ways: Text for display, AccessibleDescription as dd/MM/yyyy
    ''' and Tag as yyyy-MM-dd.
    ''' </summary>
    Private WithEvents TDate As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' A header with this VNo is inserted if none exists; otherwise it is updated, its body lines
    ''' deleted and the lines inserted again. The result is True only when the header and every line
    ''' succeed, and Action records "insert" or "update" for Send_sms.
    ''' </summary>
    Function SaveHeader() As Boolean
        Dim Str As String = "" : Action = "" : Dim Rst As Integer
        Rst = SingleInteger("Select AccountType From Master_Account Where ID='" & TAccount.Tag & "'", False)
        ' The id is held as text so that "Null" can be placed unquoted in the SQL when no type-16
        ' account exists; a found id goes in as a number.
        Dim GDiscountID As String = SingleInteger("Select Min(ID) From Master_Account Where AccountType=16", False)
        If GDiscountID = 0 Then GDiscountID = "Null"

        Dim CashAccount As String = "" : Dim CashReceipt As Decimal = 0 : Dim Outsiders As Boolean = False
        Dim varDate As String = TDate.Tag
        Dim varbilltime = Format(Now, "hh:mm tt")
        Dim Varrefvno As String = ""
        Dim TSystemname As String = ""

        If Mode = "NEW" Then
            ' A NEW bill takes a fresh invoice number at save time, replacing the one shown since
            ' NewSales_Click.
            TInvoice.Text = InvoiceID(SalesType_Text, TABLE & "_Header", Val(MAINFORM.Username.Tag), "", Val(TAccount.Tag), TDate.AccessibleDescription, "")
        End If


        ' Math.Round on a Decimal rounds halves to even. For example, 1234.56 gives 1235 and
        ' RoundedPaise 0.44, 1234.40 gives 1234 and -0.40, and 1234.50 gives 1234.
        Dim roundoff As Decimal = Math.Round(CDec(LNetamount.Text), 0)
        Dim RoundedPaise As Decimal = roundoff - CDec(LNetamount.Text)

        ' Only a cash account (type 1) records itself as CashAccount with the rounded net as the
        ' receipt; other accounts store SQL NULL and 0.
        If Rst = 1 Then
            CashAccount = TAccount.Tag
            CashReceipt = Math.Round(Val(LNetamount.Text))
        Else
            CashAccount = "Null"
            CashReceipt = 0
        End If

        ' Whether a header with this VNo already exists decides insert or update, not Mode.
        If SingleInteger("Select Count(*) From " & TABLE & "_Header Where VNO='" & TInvoice.Text.Replace("'", "''") & "'", False) = 0 Then
            Outsiders = Cmd_Execute("INSERT INTO " & TABLE & "_Header(VNo,RefVNo, Account,Contra,Date,BillTime,Quantity,TotalItems,Tax,Discount,Discount1,NetAmount,Salesman,Systemname,Username,Status,CashAccount,CashReceipt,RoundedPaise,InvoiceValue,TowardsVNo,DiscountID,Gross,Netcharges,Company,Remarks1,Message)" & _
                                    "VALUES ('" & TInvoice.Text.Replace("'", "''") & "', '" & TVNo.Text.Replace("'", "''") & "'," & TAccount.Tag & " ," & SalesType_Tag & " ,'" & varDate & "' ,'" & varbilltime & "' ,'" & LItems.Text & "','" & Val(PGrid.RowCount) & "','" & Val(LTax.Text) & "','" & 0 & "','" & 0 & "','" & LNetamount.Text & "', NULL, '" & MAINFORM.Systemname.Caption.Replace("'", "''") & "','" & Val(MAINFORM.Username.Tag) & "',1," & CashAccount & ",'" & CashReceipt & "','" & RoundedPaise & "','" & roundoff & "','" & TTowardsvno.Text.Replace("'", "''") & "'," & GDiscountID & ",'" & Val(LTaxable.Text) & "','" & Val(0) & "' ,'" & Val(MAINFORM.CompanyName.Tag) & "','','" & TMessage.Text.Replace("'", "''") & "'   )")

            ' On a failed insert no body lines are written.
            If Outsiders = False Then MsgBox(TInvoice.Text & " storing failed, please check the error") : Return False
            Action = "insert"
        Else
            Dim str1 As String = ""
            ' With EDITCOMPANYUSER set to 1, an update also overwrites the stored user and company
            ' with the current ones.
            If MAINFORM.GENERAL_OPTIONS_1("EDITCOMPANYUSER") = 1 Then str1 = ",Username='" & Val(MAINFORM.Username.Tag) & "',Company='" & Val(MAINFORM.CompanyName.Tag) & "'"
            Outsiders = Cmd_Execute("UPDATE " & TABLE & "_Header SET REFVno='" & TVNo.Text.Replace("'", "''") & "', Account=" & TAccount.Tag & ",Contra=" & SalesType_Tag & ",Patient=NULL,Pricelist='STANDARD',Date='" & varDate & "',BillTime='" & varbilltime & "',Quantity='" & Val(LItems.Text) & "',FreeProductQty='" & 0 & "',TotalItems='" & Val(PGrid.RowCount) & "',Tax='" & Val(LTax.Text) & "',Discount='" & Val(0) & "',Discount1='" & Val(0) & "',PointDiscount='" & Val(0) & "',NetAmount='" & LNetamount.Text & "',InvoiceValue='" & roundoff & "',RoundedPaise='" & RoundedPaise & "',Salesman=NULL,Systemname='" & MAINFORM.SERVERNAME.Caption.Split("\")(0).Replace("'", "''") & "',Status=0,TowardsVNo='" & TTowardsvno.Text.Replace("'", "''") & "',DiscountID=" & GDiscountID & ",Gross='" & Val(LTaxable.Text) & "',Netcharges='" & 0 & "',CashAccount=" & CashAccount & ",Remarks1='',Message='" & TMessage.Text.Replace("'", "''") & "',CashReceipt='" & CashReceipt & "'" & str1 & "  Where VNo='" & TInvoice.Text.Replace("'", "''") & "'")
            If Outsiders = True Then
                ' Old lines are removed only after the header update succeeds; the loop below
                ' writes the current grid lines again.
                Cmd_Execute("delete from " & TABLE & "_body where vno='" & TInvoice.Text.Replace("'", "''") & "'")
            End If
            Action = "update"
        End If

        If Outsiders = True Then
            ' Stopping at RowCount - 2 skips the last row as the blank add-row. For example, four
            ' rows write indexes 0 to 2.
            For i As Integer = 0 To PGrid.RowCount - 2
                ' AssignInfo must run first so the Tax and Unit tags hold numbers for the INSERT.
                AssignInfo(i)
                Str = "INSERT INTO " & TABLE & "_Body (VNo,Product,Purchaserate,Gross,Quantity,Weight,Pricelist,UnitQty,Unit,DiscountRate,DiscountAmount,Tax,TaxAmount,NetAmount,Inclrate,Company,Systemname,Username,Remarks1) VALUES ('" & TInvoice.Text.Replace("'", "''") & "','" & Val(PGrid.Rows(i).Cells("Product").Tag) & "','" & Val(PGrid.Rows(i).Cells(Purchaserate.Name).Value) & "','" & Val(PGrid.Rows(i).Cells(Gross.Name).Value) & "','" & Val(PGrid.Rows(i).Cells("Quantity").Value) & "','" & Val(PGrid.Rows(i).Cells(Weight.Name).Value) & "','STANDARD','0','" & PGrid.Rows(i).Cells(Unit.Name).Tag & "','0','0','" & PGrid.Rows(i).Cells("Tax").Tag & "','" & Val(PGrid.Rows(i).Cells("TaxAmount").Value) & "','" & PGrid.Rows(i).Cells("NetAmount").Value & "','" & Val(PGrid.Rows(i).Cells("inclrate").Value) & "','" & Val(MAINFORM.CompanyName.Tag) & "','" & Val(MAINFORM.Systemname.Caption) & "','" & Val(MAINFORM.Username.Tag) & "','0')"
                ' When a line fails, the header with this VNo is deleted, a message is shown and
                ' False is returned.
                If Not Cmd_Execute(Str) Then Outsiders = Cmd_Execute("Delete from " & TABLE & "_header where vno='" & TInvoice.Text.Replace("'", "''") & "'") : MsgBox(TInvoice.Text & " failed, please check the error") : Return False
            Next
            ' When Outsiders is False the function reaches its end and returns the Boolean
            ' default, False.
            If Outsiders = True Then Return True Else
        Else
            MsgBox(TInvoice.Text & " failed, please check the error")
        End If
    End Function
    Sub Footerclear()
        PGrid.Rows.Clear()
        ' TInvoice is emptied here, and BTNSave_Click refuses to save while it is empty.
        LTaxable.Text = 0 : LTax.Text = 0 : LPetrol.Text = 0 : LQty.Text = 0 : LItems.Text = 0 : LNetamount.Text = 0 : TInvoice.Text = ""
    End Sub
    Sub HeaderClear()
        ' The account Tag is "0", so Check_Relationship reports "Invalid Account" until an account
        ' is chosen.
        TAccount.Text = "" : TAccount.Tag = "0" :
    End Sub
    Private Sub BTNSave_Click(sender As System.Object, e As System.EventArgs)
        ' A hidden sender does nothing, and the checks run in order: lines and account, then
        ' voucher number, then the save itself.
        If sender.Visible = False Then Exit Sub
        If Check_Relationship() = False Then Exit Sub
        If TInvoice.Text = "" Then MsgBox("Invalid VNo") : Exit Sub
        Dim i As Boolean = SaveHeader() : If i = False Then Exit Sub
        ' The control name after its first three characters decides printing; for example, a
        ' control named "BTNPrint" gives "PRINT".
        Dim str As String = sender.Name.ToString.Substring(3).ToUpper
        If i = True Then
            If str = "PRINT" Then Set_PrintInfo(SalesType_Text, TInvoice.Text, False, "")
            Send_sms(SalesType_Text, Action, TInvoice.Text)
            ' Passing True starts the next bill without asking for confirmation.
            Footerclear() : NewSales_Click(sender, e, True)
        End If
    End Sub
    Private Sub SaveTemplate_Click(sender As System.Object, e As System.EventArgs)
        Dim i As Integer = 0
        Dim k As Boolean = False
        For i = 0 To PGrid.ColumnCount - 1
            ' A column with no saved row is inserted with all its settings; for a saved one only
            ' the width is updated, so its label, visibility and order stay.
            If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & PGrid.Columns(i).Name.Replace("'", "''") & "' And GridName='" & SalesType_Text.Replace("'", "''") & "'", False) = 0 Then
                ' The AndAlso still runs each command first, but once any column fails k stays
                ' False; for example, a failure on column 2 keeps k False for every later column.
                k = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & SalesType_Text.Replace("'", "''") & "','" & PGrid.Columns(i).Name.Replace("'", "''") & "','" & PGrid.Columns(i).Width & "','" & PGrid.Columns(i).HeaderText.Replace("'", "''") & "','" & PGrid.Columns(i).Visible & "','" & PGrid.Columns(i).DisplayIndex & "')") AndAlso (i = 0 OrElse k)
            Else
                k = Cmd_Execute("Update GridAdjustment Set Width='" & PGrid.Columns(i).Width & "' Where Field='" & PGrid.Columns(i).Name.Replace("'", "''") & "' And GridName='" & SalesType_Text.Replace("'", "''") & "'") AndAlso (i = 0 OrElse k)
            End If
        Next
        ' "Template Saved" appears only when every column's command succeeded.
        If k = True Then MsgBox("Template Saved") Else MsgBox("Try Again! Failed")
    End Sub


End Class
