Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Public Class Main_Purchaseorder

    ''' <summary>
    ''' Stays at Date's default until a day is picked in LDate_Click; the order and estimate
    ''' handlers pass it to frmPurchaseinfo.datevalue.
    ''' </summary>
    Dim DateValue As Date
    'Public Salestye & Status
    Public Salestype_Tag As Integer = 0
    Public Salestype_Text As String = ""
    ''' <summary>
    ''' Takes supplier, cost centre and bill details from Purchaseform, copies them into a
    ''' frmPurchaseinfo bound to the PURCHASE table, and reloads the grid only if that second dialog
    ''' also returns OK.
    ''' </summary>
    Private Sub BTNNEw_Click(sender As Object, e As EventArgs)


        Dim frm As New Purchaseform
        If frm.ShowDialog = DialogResult.OK Then
            Dim Purhaseinfo As New frmPurchaseinfo
            Purhaseinfo.TAccount.Text = frm.Supplier.Text
            ' Val turns an empty or non-numeric tag into 0 rather than failing.
            Purhaseinfo.TAccount.Tag = Val(frm.Supplier.Tag)
            Purhaseinfo.TCostcenter.Text = frm.CostCenter.Text
            Purhaseinfo.TCostcenter.Tag = Val(frm.CostCenter.Tag)

            Purhaseinfo.Salestype_Text = Salestype_Text
            Purhaseinfo.Salestype_Tag = Salestype_Tag
            Purhaseinfo.RefVNO.Text = frm.TBillNo.Text
            ' The bill date is kept twice: Tag in yyyy-MM-dd form for queries and Text in
            ' dd/MM/yyyy form for display, the same pairing LDate uses.
            Purhaseinfo.RefDate.Tag = Format(CDate(frm.TDate.EditValue), "yyyy-MM-dd")
            Purhaseinfo.RefDate.Text = Format(CDate(frm.TDate.EditValue), "dd/MM/yyyy")
            Purhaseinfo.EstLInvoiceamount.Text = frm.TAmount.Text
            Purhaseinfo.Taxtype.Text = frm.Taxtype.Text
            Purhaseinfo.Purchasetype.Text = frm.TType.Text
            Purhaseinfo.BillPcs.Text = frm.TPCS.Text
            Purhaseinfo.BillWeight.Text = frm.TWEIGHT.Text
            Purhaseinfo.Text = "PURCHASE"
            Purhaseinfo.TABLE = "PURCHASE"
            If Purhaseinfo.ShowDialog = DialogResult.OK Then LoadData()
        End If
    End Sub
    Private Sub Main_Purchaseorder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' LDate starts on today; its Tag is the value LoadData puts into the query, and its Text
        ' is only shown.
        LDate.Text = Format(Today.Date, "dd/MM/yyyy")
        LDate.Tag = Format(Today.Date, "yyyy-MM-dd")
        LoadData()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from Purchaseorder_Header rows whose date equals LDate.Tag, newest VNo
    ''' first. Subqueries per header give the supplier name (0 when no account matches), the product
    ''' name for the highest Product id among that VNo's body lines, and the summed weight and
    ''' quantity (0 when there are no lines). Exceptions are swallowed, so a failed query leaves the
    ''' grid as it stood or partly rebuilt.
    ''' </summary>
    Sub LoadData()
        Try
            Dim dt As New DataTable
            dt = Get_Datatable("select ID,VNo ,IsNull((Select Name from Master_Account Where ID=L.Account  ),0) as Supplier," _
                             & "isNull((Select Name from Master_Product Where ID=(Select Max(Product) from Purchaseorder_Body Where VNo=L.VNo) ),'') as Productname," _
                             & "IsNull((Select Sum(Weight) from Purchaseorder_Body Where VNo=L.VNo),0) as GrsWt ," _
                             & "IsNull((Select Sum(Quantity ) from Purchaseorder_Body Where VNo=L.VNo),0) as Pcs,InvoiceValue ," _
                             & "IsNull(Type,'') as Type  from Purchaseorder_Header L  where date='" & LDate.Tag & "' Order By VNo  Desc ")
            GV.Rows.Clear()
            ' Each pass adds one row to a cleared grid, so n always equals i.
            Dim n As Integer = 0
            For i As Integer = 0 To dt.Rows.Count - 1
                GV.Rows.Add()
                ' The row Tag keeps the header ID that the EDIT click reads back; the supplier
                ' name goes into the Designer column.
                GV.Rows(n).Tag = Val(dt.Rows(i)("ID"))
                GV.Rows(n).Cells(VNo.Name).Value = dt.Rows(i)("VNo")

                GV.Rows(n).Cells(Designer.Name).Value = dt.Rows(i)("Supplier")
                GV.Rows(n).Cells(ProductName.Name).Value = dt.Rows(i)("Productname")
                GV.Rows(n).Cells(GrsWt.Name).Value = Val(dt.Rows(i)("GrsWt"))
                GV.Rows(n).Cells(Pcs.Name).Value = Val(dt.Rows(i)("Pcs"))
                GV.Rows(n).Cells(Amount.Name).Value = Val(dt.Rows(i)("InvoiceValue"))
                GV.Rows(n).Cells(Type.Name).Value = dt.Rows(i)("Type")
                GV.Rows(n).Cells(PrintButton.Name).Value = "PRINT"
                GV.Rows(n).Cells(Editbutton.Name).Value = "EDIT"
                GV.Rows(n).Cells(Editbutton.Name).Style.ForeColor = Color.White
                GV.Rows(n).Cells(Editbutton.Name).Style.BackColor = Color.Green
                GV.Rows(n).Cells(Editbutton.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                n = n + 1
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens an existing record by ID in frmPurchaseinfo against the PURCHASEORDER table; the grid
    ''' is not reloaded after this dialog closes.
    ''' </summary>
    Sub LoadPurchase(ByVal ID As Integer)
        Dim frm As New frmPurchaseinfo
        frm.Salestype_Tag = Salestype_Tag
        frm.Salestype_Text = Salestype_Text
        frm.ID = Val(ID)
        frm.TABLE = "PURCHASEORDER"
        If frm.ShowDialog = DialogResult.OK Then

        End If
    End Sub
    ''' <summary>
    ''' Clicks are routed by column name: EDIT opens the record whose ID is in the row Tag, and
    ''' PRINT passes the row's VNo to Set_PrintInfo under "PURCHASEORDER_9". A header click has
    ''' RowIndex -1, so a throw from GV.Rows is caught and ignored.
    ''' </summary>
    Private Sub PGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GV.CellClick
        Try

            If GV.Columns(e.ColumnIndex).Name = Editbutton.Name Then
                LoadPurchase(Val(GV.Rows(e.RowIndex).Tag))
            End If
            If GV.Columns(e.ColumnIndex).Name = PrintButton.Name Then
                Set_PrintInfo("PURCHASEORDER_9", GV.Rows(e.RowIndex).Cells(VNo.Name).Value, False, "")
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' sender is LDate, and its current Tag seeds the calendar. On OK the chosen day is written
    ''' back in the same formats used at load, stored in DateValue, and the grid is reloaded for
    ''' that day.
    ''' </summary>
    Private Sub LDate_Click(sender As Object, e As EventArgs) Handles LDate.Click
        Try
            Dim FRM As New DATESEARCH
            Dim TAG = sender.Tag
            FRM.MCalender.SetDate(TAG)
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                sender.Tag = Format(FRM.MCalender.SelectionStart.Date, "yyyy-MM-dd")
                sender.Text = Format(FRM.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                sender.AccessibleName = Format(FRM.MCalender.SelectionStart.Date, "yy/MMM")
                sender.AccessibleDescription = Format(Today.Date, "yyyy-MM-dd hh:mm ttt")
                DateValue = FRM.MCalender.SelectionStart.Date
                LoadData()
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Starts a purchase order for a supplier picked from accounts of type 4, using the filter the
    ''' search dialog receives through AccessibleDescription.
    ''' </summary>
    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles BTNPurchaseorder.Click
        Using frm = New frmSEARCHDIALOG
            frm.Tag = "ACCOUNT"
            frm.Text = "ACCOUNTS"
            frm.AccessibleDescription = " AND accounttype IN (4)"
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Purhaseinfo As New frmPurchaseinfo
                ' Single quotes are doubled so the name fits inside the SQL literal; a result of 0
                ' means no account has that exact name, so EDIT_ACCOUNT is handed the form's
                ' TAccount with the typed name and type 4.
                If SingleInteger("Select Id from Master_Account Where Name='" & Replace(frm.SEARCHTXT.Text, "'", "''") & "'", False) = 0 Then
                    EDIT_ACCOUNT(Purhaseinfo.TAccount, 0, "SUPPLIER", 4, frm.SEARCHTXT.Text, "SUNDRY DEBTORS")

                Else
                    Purhaseinfo.TAccount.Text = frm.SEARCHTXT.Text
                    Purhaseinfo.TAccount.Tag = Val(frm.SEARCHTXT.Tag)
                End If
                ' The order takes the day shown in LDate, not today.
                Purhaseinfo.TDate.Tag = LDate.Tag
                Purhaseinfo.TDate.Text = LDate.Text
                Purhaseinfo.datevalue = DateValue
                Purhaseinfo.Salestype_Text = Salestype_Text
                Purhaseinfo.Salestype_Tag = Salestype_Tag
                Purhaseinfo.Text = "PURCHASEORDER"
                Purhaseinfo.TABLE = "PURCHASEORDER"
                If Purhaseinfo.ShowDialog = DialogResult.OK Then LoadData()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Before searching purchase invoices, asks for a password and proceeds only when the lowered
    ''' input equals the lowered password returned for a matching ADMIN user in Master_User.
    ''' </summary>
    Private Sub LabelControl2_Click_1(sender As Object, e As EventArgs) Handles BTNSearch.Click
        Dim frmpass As New PASSWORDFORM
        If frmpass.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim PPASSWORD As String = SingleString("Select Password  from Master_User Where UserType ='ADMIN' and Password ='" & Replace(frmpass.TextBox1.Text, "'", "''") & "'").ToLower
            If frmpass.TextBox1.Text.ToLower = PPASSWORD Then
                Using frm = New frmSEARCHDIALOG
                    frm.Tag = "INVOICE_PURCHASE"
                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The search dialog leaves the chosen record's ID in SEARCHTXT.Tag.
                        LoadPurchase(Val(frm.SEARCHTXT.Tag))
                    End If
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the purchase order flow, but offers accounts of types 1, 3 and 4, sends unknown
    ''' names to EDIT_ACCOUNT as CUSTOMER with type 3, and marks the form and its Purchasetype as
    ''' ESTIMATE PURCHASE while still saving to PURCHASEORDER.
    ''' </summary>
    Private Sub BTNEstimate_Click(sender As Object, e As EventArgs) Handles BTNEstimate.Click
        Using frm = New frmSEARCHDIALOG
            frm.Tag = "ACCOUNT"
            frm.Text = "ACCOUNTS"
            frm.AccessibleDescription = " AND AccountType IN (1,3,4)"
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim Purhaseinfo As New frmPurchaseinfo
                If SingleInteger("Select Id from Master_Account Where Name='" & Replace(frm.SEARCHTXT.Text, "'", "''") & "'", False) = 0 Then
                    EDIT_ACCOUNT(Purhaseinfo.TAccount, 0, "CUSTOMER", 3, frm.SEARCHTXT.Text, "SUNDRY DEBTORS")

                Else
                    Purhaseinfo.TAccount.Text = frm.SEARCHTXT.Text
                    Purhaseinfo.TAccount.Tag = Val(frm.SEARCHTXT.Tag)
                End If

                Purhaseinfo.Salestype_Text = Salestype_Text
                Purhaseinfo.Salestype_Tag = Salestype_Tag
                Purhaseinfo.TDate.Tag = LDate.Tag
                Purhaseinfo.TDate.Text = LDate.Text
                Purhaseinfo.datevalue = DateValue
                Purhaseinfo.Text = "ESTIMATE PURCHASE"
                Purhaseinfo.TABLE = "PURCHASEORDER"
                Purhaseinfo.Purchasetype.Text = "ESTIMATE PURCHASE"
                If Purhaseinfo.ShowDialog = DialogResult.OK Then LoadData()
            End If
        End Using
    End Sub


    End Class
