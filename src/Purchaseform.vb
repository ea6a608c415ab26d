' A modal dialog collects purchase header details: supplier, cost center, bill number, date,
' amount, tax type, transaction type, weight, pieces, verifier and salesman. The caller may set
' purchasetype before showing it, and "ESTIMATE PURCHASE" swaps the TType choices on load. Enter
' moves focus along a fixed field order that ends at OK, and F5 on Supplier or CostCenter opens
' the account search. OK returns DialogResult.OK and Cancel returns Abort.
Imports DevExpress.XtraEditors.Controls

Public Class Purchaseform
    ''' <summary>
    ''' Load compares this value literally, so it must be set before the form loads. The empty
    ''' default leaves the designer's TType items unchanged.
    ''' </summary>
    Public purchasetype As String = ""
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_BTN.Click
        ' Cancel reports Abort rather than Cancel, so callers must test for OK or Abort.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub

    Private Sub Purchaseform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            If purchasetype = "ESTIMATE PURCHASE" Then
                TType.Properties.Items.Clear()
                TType.Properties.Items.Add("Cash")
                TType.Properties.Items.Add("Exchange")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Purchaseform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Today's date is filled in only when the field is empty, so a date preset by the
            ' caller is kept.
            If TDate.Text = "" Then
                TDate.EditValue = Now.Date
            End If
        Catch ex As Exception

        End Try
        ' Focus starts on the supplier, the first field in the Enter chain.
        Supplier.Focus()
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TType.KeyDown, TBillNo.KeyDown, TDate.KeyDown, TWEIGHT.KeyDown, TAmount.KeyDown, Supplier.KeyDown, TPCS.KeyDown, CostCenter.KeyDown, Taxtype.KeyDown, TVerified.KeyDown, TSalesman.KeyDown
        If e.KeyCode = Keys.F5 Then
            Dim name As String
            ' Controls are told apart by Name through a late-bound call, so each handled control
            ' must have a distinct Name.
            name = sender.Name
            If name = Me.Supplier.Name Then
                ' F5 reuses the button handlers, and passing Nothing works because they never read
                ' e.
                Supplier_ButtonClick(sender, Nothing)
            End If
            If name = Me.CostCenter.Name Then
                CostCenter_ButtonClick(sender, Nothing)
            End If

        End If
        If e.KeyCode = Keys.Enter Then
            Dim name As String
            name = sender.Name
            If name = Me.Supplier.Name Then
                Me.CostCenter.Focus()
            ElseIf name = CostCenter.Name Then
                Me.TBillNo.Focus()
            ElseIf name = TBillNo.Name Then
                Me.TDate.Focus()
            ElseIf name = TDate.Name Then
                Me.TAmount.Focus()
            ElseIf name = TAmount.Name Then
                Me.Taxtype.Focus()
            ElseIf name = Taxtype.Name Then
                Me.TType.Focus()
            ElseIf name = TType.Name Then
                Me.TWEIGHT.Focus()
            ElseIf name = TWEIGHT.Name Then
                Me.TPCS.Focus()
            ElseIf name = Me.TPCS.Name Then
                Me.TVerified.Focus()
            ElseIf name = Me.TVerified.Name Then
                ' Tag gets the Id of the accounttype 6 account whose shortname matches the typed
                ' text. Text is then replaced by that account's full Name. The Id lookup must run
                ' first because the next line overwrites the short name it searches by. Single
                ' quotes are doubled so they stay inside the SQL literal.
                Me.TVerified.Tag = General_Class.SingleString("Select Id from Master_account where shortname='" + Replace(Me.TVerified.Text, "'", "''") + "' and accounttype=6")
                Me.TVerified.Text = General_Class.SingleString("Select Name from Master_account where shortname='" + Replace(Me.TVerified.Text, "'", "''") + "'  and accounttype=6")
                Me.TSalesman.Focus()
            ElseIf name = Me.TSalesman.Name Then
                Me.TSalesman.Tag = General_Class.SingleString("Select Id from Master_account where shortname='" + Replace(Me.TSalesman.Text, "'", "''") + "' and accounttype=6")
                Me.TSalesman.Text = General_Class.SingleString("Select Name from Master_account where shortname='" + Replace(Me.TSalesman.Text, "'", "''") + "'  and accounttype=6")

                Me.OK_Button.Focus()
            End If
        End If
    End Sub

    Private Sub Supplier_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Supplier.ButtonClick
        Using frmsearch = New frmSEARCHDIALOG
            frmsearch.Tag = "ACCOUNT"
            frmsearch.Text = "ACCOUNTS"
            frmsearch.AccessibleDescription = " AND accounttype IN (4)"
            If frmsearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The pick is accepted only if some Master_Account row has exactly that Name with
                ' a nonzero Id. This check does not filter by account type. The Tag is copied from
                ' the search box.
                If General_Class.SingleInteger("Select Id from Master_Account Where Name='" + Replace(frmsearch.SEARCHTXT.Text, "'", "''") + "'", False) <> 0 Then
                    Supplier.Text = frmsearch.SEARCHTXT.Text
                    Supplier.Tag = frmsearch.SEARCHTXT.Tag
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The cost center uses the same account search as the supplier, also limited to accounttype 4.
    ''' </summary>
    Private Sub CostCenter_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles CostCenter.ButtonClick
        Using frmsearch = New frmSEARCHDIALOG
            frmsearch.Tag = "ACCOUNT"
            frmsearch.Text = "ACCOUNTS"
            frmsearch.AccessibleDescription = " AND accounttype IN (4)"
            If frmsearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                If General_Class.SingleInteger("Select Id from Master_Account Where Name='" + Replace(frmsearch.SEARCHTXT.Text, "'", "''") + "'", False) <> 0 Then
                    CostCenter.Text = frmsearch.SEARCHTXT.Text
                    CostCenter.Tag = frmsearch.SEARCHTXT.Tag
                End If
            End If
        End Using
    End Sub

End Class
