Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub Master_Purchase_SUPERMART_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter becomes TAB only when neither the grid handler (TAB_Enter_By) nor header input
        ' (HeaderIn) has claimed it.
        If e.KeyCode = Keys.Enter Then
            If TAB_Enter_By = False Then
                If HeaderIn = False Then SendKeys.Send("{TAB }")
            End If
        End If

        Dim CK As Boolean = False
        CK = My.Computer.Keyboard.CtrlKeyDown

        ' Ctrl+U opens Logon_Search in username mode. On OK the chosen name is shown and its
        ' Master_User ID goes to the Tag. The Ctrl+N branch below also catches this key, so the
        ' entry is then reset.
        If e.KeyCode = Keys.U And CK = True Then
            Dim user As New Logon_Search
            user.Tag = "Username"
            If user.ShowDialog = Windows.Forms.DialogResult.OK Then
                BTN_Local_UserID.Text = user.SEARCHTXT.Text
                BTN_Local_UserID.Tag = General_Class.SingleInteger("select id from Master_User where name='" & user.SEARCHTXT.Text.Replace("'", "''") & "'", False)
            End If
        End If

        If e.KeyCode = Keys.B And CK = True Then
            Try
                BTNBarcodePrint_Click(sender, e)
            Catch ex As Exception

            End Try
        End If

        If e.KeyCode = Keys.K And CK = True Then
            Dim compa As New Logon_Search
            compa.Tag = "Companyname"
            If compa.ShowDialog = Windows.Forms.DialogResult.OK Then
                BTN_Local_CompanyID.Text = compa.SEARCHTXT.Text
                ' The chosen company name is shown and its Master_Company ID stored in the Tag.
                ' Ctrl+K also reaches the reset branch below.
                BTN_Local_CompanyID.Tag = General_Class.SingleInteger("select id from Master_Company where name='" & compa.SEARCHTXT.Text.Replace("'", "''") & "'", False)
            End If
        End If

        If e.KeyCode = Keys.S And CK = True Then
            ' The sender here is the form, so its own Name is overwritten to "BTNSave" before
            ' BTNSave_Click is called. NewSales_Click later reads the same Name.
            sender.Name = "BTNSave"
            BTNSave_Click(sender, e)
        End If

        ' Print fires on Ctrl+P, or on any key whose name matches the PRINTKEY option with or
        ' without Ctrl; for example, "f12" matches F12 because both sides are uppercased.
        If (e.KeyCode = Keys.P And CK = True) Or MAINFORM.GENERAL_OPTIONS_1("PRINTKEY").ToString.ToUpper = e.KeyCode.ToString.ToUpper Then
            sender.Name = "BTNPrint"
            BTNSave_Click(sender, e)
        End If

        If e.KeyCode = Keys.R And CK = True Then
            RePrintToolStripButton1_Click(sender, e)
        End If

        ' Ctrl+N, Ctrl+U and Ctrl+K all reset the entry. The sender is never named "BTNNew" here,
        ' so no confirmation is asked.
        If (e.KeyCode = Keys.N Or e.KeyCode = Keys.U Or e.KeyCode = Keys.K) And CK = True Then
            NewSales_Click(sender, e, True, False)
        End If

        If e.KeyCode = Keys.D And CK = True Then
            DELETEStripButton1_Click(sender, e)
        End If

        If e.KeyCode = Keys.H And CK = True Then
            BTNSearch_Click(sender, e, "")
        End If

        If e.KeyCode = Keys.T And CK = True Then
            SaveTemplate_Click(sender, e)
        End If

        If e.KeyCode = Keys.F1 Then
            TAccount_Click(sender, e)
        End If
        If e.KeyCode = Keys.F9 Then
            TDate_Click(sender, e)
        End If
        ' F5 has no action.
        If e.KeyCode = Keys.F5 Then
        End If
        If e.KeyCode = Keys.F6 Then
            Message_Click(sender, e)
        End If

        If e.KeyCode = Keys.F8 Then
            CashDiscounttxt_Click(sender, e)
        End If

        ' These two lines run on every key press and record this form as the active purchase grid
        ' on the main form.
        MAINFORM.Current_Grid_Form = "PURCHASE"
        MAINFORM.PurchaseFNO = Me.Tag()

        TAB_Enter_By = False
    End Sub


    Private Sub TInvoice_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' This check runs only with the manual voucher option on and TABLE set to PURCHASE. A
            ' VNO already in the header table is refused and focus returns.
            If MAINFORM.GENERAL_OPTIONS_1("PURCHASE_MANUAL_VNO") = 1 And TABLE = "PURCHASE" Then
                If General_Class.SingleString("SELECT COUNT(*) FROM " & TABLE & "_HEADER WHERE VNO='" & TInvoice.Text.Replace("'", "''") & "'") > 0 Then
                    MsgBox("ALREADY EXIST")
                    TInvoice.Focus()
                    Exit Sub
                Else
                    Try
                        ' A number ending in "-" is treated as a prefix, and the next number is
                        ' the largest numeric suffix plus one. For example, "P-" with P-7 and P-12
                        ' existing becomes "P-13". The length check keeps a lone "-" from counting
                        ' as a prefix.
                        If TInvoice.Text.Length > 1 Then
                            If TInvoice.Text.Substring(TInvoice.Text.Length - 1) = "-" Then
                                Dim SafeVNO As String = TInvoice.Text.Replace("'", "''")
                                Dim NEWVNO As String = General_Class.SingleString("SELECT '" & SafeVNO & "'+CONVERT(NVARCHAR(50),MAX(CONVERT(BIGINT,REPLACE(VNO,'" & SafeVNO & "','')))+1) FROM " & TABLE & "_HEADER WHERE VNO LIKE '" & SafeVNO & "%'")
                                ' An empty result keeps the typed text. A failed numeric
                                ' conversion is caught and also keeps the text.
                                If NEWVNO <> "" Then TInvoice.Text = NEWVNO
                            End If
                        End If

                    Catch ex As Exception

                    End Try


                    If TInvoice.Text = "" Then
                        TInvoice.Focus()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub BTN_Refresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Refresh.Click
        Template()
    End Sub


    Private Sub BTNSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal Search As String = "") Handles BTNSearch.Click
        ' Search is only offered on an empty grid. The dialog is filtered to the current
        ' DateValue.
        If PGrid.RowCount <> 1 Then
            MsgBox("Please Cancel/Save Records...")
            Exit Sub
        End If
        Using Dig As New frmSEARCHDIALOG

            Dig.Table_Name = TABLE & "_HEADER"
            Dig.Tag = "PURCHASE_BILL_SEARCH"
            Dig.AccessibleDescription = " AND DATE='" & Format(DateValue, "yyyy-MM-dd") & "'"

            If Dig.ShowDialog = Windows.Forms.DialogResult.OK Then
                If Dig.SEARCHTXT.Text.ToString.Replace(" ", "") <> "" Then
                    ' The chosen VNO must exist in the header table. A blank choice ends the
                    ' search as well.
                    If General_Class.SingleInteger("Select Count(*) from " & TABLE & "_HEADER WHERE VNO='" & Dig.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then Exit Sub
                Else
                    Exit Sub
                End If
                ' The VIEW state and the voucher number travel to Goto_Edit through AccessibleName
                ' and AccessibleDescription. AccessibleName is cleared after that call.
                Me.AccessibleName = "VIEW"
                Mode = "VIEW"
                Me.AccessibleDescription = Dig.SEARCHTXT.Text
                Goto_Edit(sender, e)
                Me.AccessibleName = ""
            End If
        End Using
    End Sub

    Private Sub BTNBarcodePrint_Click(sender As Object, e As System.EventArgs) Handles BTNBarcodePrint.Click

        Using Dig As New BARCODE_PRINT
            Try
                Dig.Packingdate = Format(DateValue, "dd/MM/yyyy")
                Dig.Pkdate = Format(DateValue, "dd/MM/yy")
            Catch ex As Exception

            End Try

            ' The barcode dialog receives PGrid itself, with the packing date in both "dd/MM/yyyy"
            ' and "dd/MM/yy" forms.
            Dig.DGV = PGrid
            Dig.TITLELabel.Text = Salestype.Text
            If Dig.ShowDialog = Windows.Forms.DialogResult.OK Then

            End If
        End Using
    End Sub

    Private Sub BTNSingleLineBarcodePrint_Click(sender As Object, e As System.EventArgs) Handles BTN_SinglelineBarcode.Click
        Try
            Using Dig As New BARCODE_PRINT
                Try
                    Dig.Packingdate = Format(DateValue, "dd/MM/yyyy")
                    Dig.Pkdate = Format(DateValue, "dd/MM/yy")
                Catch ex As Exception

                End Try
                ' Only the current row is copied into the dialog's grid. Columns are added by
                ' PGrid's names, then one row is filled by column index. Any error, such as no
                ' current row, closes nothing and is swallowed.
                Dim RID As Integer = PGrid.CurrentRow.Index
                Dig.DGV.DataSource = Nothing
                Dig.DGV.AllowUserToAddRows = True
                For I = 0 To PGrid.Columns.Count - 1

                    Dig.DGV.Columns.Add(PGrid.Columns(I).Name, PGrid.Columns(I).Name)
                Next
                Dig.DGV.Rows.Add()
                For I = 0 To PGrid.Columns.Count - 1

                    Dig.DGV.Rows(0).Cells(I).Value = PGrid.Rows(RID).Cells(I).Value
                Next
                Dig.TITLELabel.Text = Salestype.Text
                If Dig.ShowDialog = Windows.Forms.DialogResult.OK Then

                End If
            End Using
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Master_Purchase_SUPERMART_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        PGrid.Focus()
    End Sub

    Private Sub EditProduct_Click(sender As System.Object, e As System.EventArgs) Handles EditProduct.Click, EditBatch.Click
        Try

            ' Nothing happens on the new-row placeholder, or when there is no current row, which
            ' throws and is caught.
            If PGrid.NewRowIndex = PGrid.CurrentRow.Index Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try


        ' Both menu items share this handler, and the menu item's Name picks the action. After a
        ' batch edit, the batch is added again to the grid with the row's quantity.
        Dim MenuName As String = sender.Name
        If MenuName = "EditProduct" Then
            General_Class.Goto_Info("EditProduct", PGrid.CurrentRow.Cells("Product").Value, Val(BTN_Local_UserID.Tag), 0)
        ElseIf MenuName = "EditBatch" Then
            General_Class.Goto_Info("EditBatch", PGrid.CurrentRow.Cells("BatchNo").Value, Val(BTN_Local_UserID.Tag), Val(PGrid.CurrentRow.Cells("BatchNo").Tag))
            Grid_Row_BatchAdd_Only(PGrid.CurrentRow.Cells("BatchNo").Tag, "Grid", Val(PGrid.CurrentRow.Cells("Quantity").Value))
        End If

    End Sub

    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.Click
        ' ADMIN may always change the date. Other users are blocked when
        ' SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER is 1, unless they are OFFICE users and
        ' ALLOW_OFFICE_DATE_CHANGE is 1.
        If Not MAINFORM.Usertype.Caption = "ADMIN" Then

            If MAINFORM.GENERAL_OPTIONS_1("SET_DISABLE_USERDATE_CHANGE_ONLY_CASHIER") = 1 Then
                If MAINFORM.GENERAL_OPTIONS_1("ALLOW_OFFICE_DATE_CHANGE") = 1 And MAINFORM.Usertype.Caption = "OFFICE" Then

                Else
                    Exit Sub
                End If
            End If
        End If
        Using D As New DATESEARCH
            If D.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TDate.Text = Format(D.MCalender.SelectionStart.Date, "dddd,  dd , MMMM,  yyyy")
                ' DateValue keeps the date part only, and this is what the search filter and the
                ' barcode dates use.
                DateValue = D.MCalender.SelectionStart.Date
            End If
        End Using
    End Sub

    Private Sub TAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAccount.Click
        Using Dig As New frmSEARCHDIALOG
            Dig.Tag = "ACCOUNT"
            ' The search is limited to account type 4. For a name with no matching account,
            ' EDIT_ACCOUNT is opened for TAccount as "SUPPLIER" with the typed name.
            Dig.AccessibleDescription = " AND accounttype IN (4)"
            If Dig.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If General_Class.SingleInteger("Select Id from Master_Account Where Name='" & Dig.SEARCHTXT.Text.Replace("'", "''") & "'", False) = 0 Then
                    General_Class.EDIT_ACCOUNT(TAccount, 0, "SUPPLIER", 4, Dig.SEARCHTXT.Text, "")
                Else
                    TAccount.Text = Dig.SEARCHTXT.Text
                    TAccount.Tag = General_Class.SingleInteger("Select Id from Master_Account Where Name='" & Dig.SEARCHTXT.Text.Replace("'", "''") & "'", False)
                End If

                ' The info label gets three lines here: FullName, Address1 and City. This differs
                ' from the two-line layout in Accountinfor.
                LAcccountinformation.Text = General_Class.SingleString("Select FullName from Master_Account Where ID='" & TAccount.Tag & "'") + vbNewLine
                LAcccountinformation.Text += General_Class.SingleString("Select Address1 from Master_Account Where ID='" & TAccount.Tag & "'") + vbNewLine
                LAcccountinformation.Text += General_Class.SingleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'") + vbNewLine

            End If
        End Using
    End Sub

    Private Sub Message_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F6_Message.Click, TMessage.Click
        Dim DESC As String = TMessage.Text
        ' InputBox returns an empty string on Cancel, so cancelling clears the message.
        Dim NEWDESC As String = InputBox("Enter Message:", "Message", DESC)
        TMessage.Text = NEWDESC

    End Sub

    Private Sub BTN_Newinvoice_Click(sender As Object, e As System.EventArgs) Handles BTN_Newinvoice.Click
        If PASSWORDFORM.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Any ADMIN or MANAGER whose password matches authorises a new voucher number. The old
            ' number is replaced only after a second confirmation.
            If General_Class.SingleInteger("select Count(*) from Master_User Where UserType IN ('ADMIN','MANAGER') And Password='" & PASSWORDFORM.TextBox1.Text.Replace("'", "''") & "'", False) <> 0 Then
                If MsgBox("Confirm To Assign New Voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    TInvoice.Text = General_Class.InvoiceID(Salestype.Text, TABLE & "_Header", "", "", 0, "", "")
                End If
            Else
                MsgBox("Wrong Password! Can't New Invoice")
            End If
        End If
    End Sub

    Private Sub InsertLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsertLineToolStripMenuItem.Click
        Try
            ' A blank row is inserted above the current one. With no current row the error is
            ' swallowed.
            PGrid.Rows.Insert(PGrid.CurrentRow.Index)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CashDiscounttxt_Click(sender As Object, e As EventArgs) Handles CashDiscounttxt.Click, Label29.Click
        Try
            Dim d As New frmdiscount
            d.TopMost = True
            ' Val turns non-numeric text into 0. On OK the new discount is stored and the totals
            ' recomputed; the form is disposed explicitly afterwards.
            d.Nametxt.Text = Val(CashDiscounttxt.Text)
            If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
                CashDiscounttxt.Text = Val(d.Nametxt.Text)
                Summations("")
            End If
            d.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridAdjustmentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GridAdjustmentToolStripMenuItem.Click
        ' Layout settings are keyed by "SM_" plus the Salestype text.
        General_Class.GridAdjust("SM_" & Salestype.Text, sender, e, "Rep_Grid")
    End Sub

    Private Sub F4_Invoicedetails_Click(sender As Object, e As EventArgs) Handles F4_Invoicedetails.Click
        Dim Dig As New Purchaseform
        Dig.TBillNo.Focus()
        Dig.TBillNo.Text = RefVNO.Text
        ' RefDate.Tag holds the "yyyy-MM-dd" form for the date editor, and RefDate.Text holds
        ' "dd/MM/yyyy" for display. With no reference date set, today's date is offered.
        If RefDate.Text <> "" Then
            Dig.TDate.EditValue = RefDate.Tag
        Else
            Dig.TDate.EditValue = Format(Now.Date, "yyyy-MM-dd")
        End If

        Dig.TAmount.Text = EstNetamountLBL.Text
        Dig.TType.Text = CommodityCode.Text

        ' On OK the bill number, both date forms, the amount and the type are copied back. On
        ' cancel they stay unchanged.
        If Dig.ShowDialog() = Windows.Forms.DialogResult.OK Then
            RefVNO.Text = Dig.TBillNo.Text
            RefDate.Tag = Format(CDate(Dig.TDate.EditValue), "yyyy-MM-dd")
            RefDate.Text = Format(CDate(Dig.TDate.EditValue), "dd/MM/yyyy")
            EstNetamountLBL.Text = Dig.TAmount.Text
            CommodityCode.Text = Dig.TType.Text
        End If
        Dig.Dispose()
    End Sub

End Class
