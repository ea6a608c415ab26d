' Runs the purchase entry form: when it loads, it either reloads a stored record or prepares a new
' one. For a new one it picks a default location, sets the term to CREDIT and builds an invoice
' number from prefix settings. Either way, Accountinfor then fills in the party, location and
' cost-centre details from the IDs kept in the controls' Tag values. Calculation rebuilds the
' footer totals from the grid rows. Function keys and Ctrl shortcuts call the existing click
' handlers. Save and Print share one handler that saves, may print, sends an SMS and then closes
' with OK.
Partial Public Class frmPurchaseinfo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each label's text is the running total, so every step reads it back with Val. Val also turns
    ''' a blank or non-numeric cell into 0. Example: two rows with Netvalue 100.4 and 200.3 give
    ''' LNetvalue 300.7 and LInvoicevalue 301.
    ''' </summary>
    Sub Calculation()
        Try
            ' The totals start from 0 on every call, so calling this again after a grid edit does
            ' not double-count.
            LTaxable.Text = 0
            LTax.Text = 0
            LHMCharge.Text = 0
            LTCS.Text = 0
            LHMTax.Text = 0
            LNetamount.Text = 0
            LNetvalue.Text = 0
            LInvoicevalue.Text = 0
            LQty.Text = 0
            LWeight.Text = 0
            LNETWeight.Text = 0

            For i As Integer = 0 To PGrid.Rows.Count - 1
                LQty.Text = Val(LQty.Text) + Val(PGrid.Rows(i).Cells(Quantity.Name).Value)
                LWeight.Text = Val(LWeight.Text) + Val(PGrid.Rows(i).Cells(GrsWt.Name).Value)
                LNETWeight.Text = Val(LNETWeight.Text) + Val(PGrid.Rows(i).Cells(NetWt.Name).Value)
                LTaxable.Text = Val(LTaxable.Text) + Val(PGrid.Rows(i).Cells(Taxable.Name).Value)
                LTax.Text = Val(LTax.Text) + Val(PGrid.Rows(i).Cells(Taxamount.Name).Value)
                LHMCharge.Text = Val(LHMCharge.Text) + Val(PGrid.Rows(i).Cells(HMGross.Name).Value)
                LTCS.Text = Val(LTCS.Text) + Val(PGrid.Rows(i).Cells(TCSAmt.Name).Value)
                LHMTax.Text = Val(LHMTax.Text) + Val(PGrid.Rows(i).Cells(HMTaxamount.Name).Value)
                LNetamount.Text = Val(LNetamount.Text) + Val(PGrid.Rows(i).Cells(Netamount.Name).Value)
                LNetvalue.Text = Val(LNetvalue.Text) + Val(PGrid.Rows(i).Cells(Netvalue.Name).Value)
                ' The rounding runs again on each row, so only the last row's result stays. With
                ' no rows, the value stays 0.
                LInvoicevalue.Text = Math.Round(Val(LNetvalue.Text), 0)
            Next

        Catch ex As Exception

        End Try
    End Sub
    Sub Accountinfor()
        Try
            ' A Tag of 0 or 37 switches to the cash account, which is the lowest non-group id with
            ' AccountType 1. The party details then come from the current company record instead
            ' of the account.
            If Val((TAccount.Tag)) = 0 Or Val((TAccount.Tag)) = 37 Then
                TAccount.Tag = (SingleInteger("Select min(id) Id From Master_Account Where AccountType=1 and isgroup=0", False))
                TAccount.Text = "Cash"
                LFullName.Text = (SingleString("Select Name From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'"))
                LAddress.Text = (SingleString("Select Address1 From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'"))
                LCity.Text = (SingleString("Select City From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'"))
                LPhone.Text = ""
            Else
                TAccount.Text = (SingleString("Select Name From Master_Account Where ID='" & TAccount.Tag & "'"))
                LFullName.Text = (SingleString("Select FullName From Master_Account Where ID='" & TAccount.Tag & "'"))
                ' The address gets a trailing line break that the other labels do not have.
                LAddress.Text = (SingleString("Select Address1 from Master_Account Where ID='" & TAccount.Tag & "'")) & vbCrLf
                LCity.Text = (SingleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'"))
                LPhone.Text = (SingleString("Select Phone1 from Master_Account Where ID='" & TAccount.Tag & "'"))
            End If
            ' Val turns an empty location or cost-centre Tag into 0 before the lookup.
            Location.Text = (SingleString("Select Name From Master_Location Where ID='" & (Val(Location.Tag)) & "'"))
            TCostcenter.Text = (SingleString("Select Name From Master_Account Where ID='" & (Val(TCostcenter.Tag)) & "'"))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmPurchaseinfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F3 Then LTerm_Click(sender, e)
        If e.KeyCode = Keys.F2 Then TDate_Click(sender, e)
        If e.KeyCode = Keys.F7 Then Location_Click(sender, e)
        ' N and S only act while Ctrl is held. F2, F3 and F7 act whether or not Ctrl is down.
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then BTNNEw_Click(sender, e)
            If e.KeyCode = Keys.S Then BTNSave_Click(sender, e)
        End If
    End Sub

    Private Sub frmPurchaseinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        datevalue = Format(Date.Today, "yyyy-MM-dd")
        ' Clearing ID sends a converted estimate through the new-entry branch below, so it gets a
        ' fresh invoice number instead of loading a stored record.
        ' A converted estimate / order brings its lines from PURCHASEORDER before it becomes a new purchase.
        If (est2purchase Or order2purchase) And ID <> 0 Then Loaddata()
        ' The lines loaded for the conversion have their Tag cleared. The title is OLDPURCHASE
        ' here, but if both flags are set, the block below changes it to PURCHASE.
        If est2purchase Then
            Me.Text = "OLDPURCHASE"
            TABLE = "PURCHASE"
            ID = 0
            For i As Integer = 0 To PGrid.Rows.Count - 1
                PGrid.Rows(i).Tag = 0
            Next
        End If
        If order2purchase Then
            Me.Text = "PURCHASE"
            TABLE = "PURCHASE"
            ID = 0
            For i As Integer = 0 To PGrid.Rows.Count - 1
                PGrid.Rows(i).Tag = 0
            Next
        End If
        If ID <> 0 Then
            Loaddata()
        Else
            ' A new entry defaults to the location with the highest ID.
            Location.Tag = SingleInteger("Select Max(ID) from Master_Location ", False)
            Location.Text = SingleString("Select Name from Master_Location Where ID='" & (Val(Location.Tag)) & "'")
            LabelControl2.Text = Text
            LTerm.Text = "CREDIT"
            Try
                Enable_Gold_Silver_Prefix_Sales_And_Pure = Val(MAINFORM.GENERAL_OPTIONS_1("Enable_Gold_Silver_Prefix_Sales_And_Pure"))
            Catch ex As Exception
            End Try
            ' VF is only read from settings when the title is PURCHASE; otherwise it keeps
            ' whatever value it already had.
            If Me.Text = "PURCHASE" Then
                VF = SingleString("Select Value1 From General_Settings Where DESCRIPTION='New_Purchase_Prefix'")
            End If
            Dim CC As String = ""
            ' Example: with the option on and VF "P", the prefix passed to InvoiceID is "GP".
            If Enable_Gold_Silver_Prefix_Sales_And_Pure = 1 Then CC = "G"
            CC &= VF
            TInvoice.Text = InvoiceID(Salestype_Text, TABLE & "_Header", "", "", 0, "", CC)
        End If
        ' This runs on both paths, so the labels match the Tags after a load as well as for a new
        ' entry.
        Accountinfor()
    End Sub

    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click, BTNSave.Click
        ' Print is only requested when the sender is the Print button. The SMS and the OK result
        ' follow any successful save, and the OK result closes the form when it was shown as a
        ' dialog.
        If SaveHeader() Then
            If sender.Name = BTNPrint.Name Then Set_PrintInfo(Salestype_Text, TInvoice.Text, False, "")
            Send_sms(Salestype_Text, Action, TInvoice.Text)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
