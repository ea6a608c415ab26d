''' <summary>
''' Jewel line-item dialog. The caller fills the boxes from one bill row and reads them back on OK.
''' TTaxrate.Tag holds the tax account ID, TTaxrate.Text its rate and TTaxrate.AccessibleName its name.
''' </summary>
Public Class frmJwelldata

    ''' <summary>
    ''' True until the dialog loads, so the values the caller fills in do not recalculate each other.
    ''' </summary>
    Dim Loading As Boolean = True

    Private Sub frmJwelldata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If Val(TTaxrate.Tag) <> 0 Then
                TTaxrate.AccessibleName = General_Class.SingleString("Select Name From Master_Account Where ID='" & Val(TTaxrate.Tag) & "'")
            End If
        Catch ex As Exception
        End Try
        Loading = False
        Calculate()
    End Sub

    Private Sub frmJwelldata_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        tweight.Focus()
        tweight.SelectAll()
    End Sub

    ''' <summary>
    ''' Wastage weight follows the wastage percent of the weight, e.g. 10 g at 8 % gives 0.8.
    ''' </summary>
    Private Sub twastage_TextChanged(sender As Object, e As EventArgs) Handles twastage.TextChanged, tweight.TextChanged
        If Loading Then Exit Sub
        Loading = True
        TwastageRate.Text = Math.Round(Val(tweight.Text) * Val(twastage.Text) / 100, 3)
        Loading = False
        Calculate()
    End Sub

    ''' <summary>
    ''' A typed wastage weight gives back the percent of the weight.
    ''' </summary>
    Private Sub TwastageRate_TextChanged(sender As Object, e As EventArgs) Handles TwastageRate.TextChanged
        If Loading Then Exit Sub
        Loading = True
        If Val(tweight.Text) <> 0 Then
            twastage.Text = Math.Round(Val(TwastageRate.Text) / Val(tweight.Text) * 100, 3)
        End If
        Loading = False
        Calculate()
    End Sub

    ''' <summary>
    ''' A changed tax percent picks the tax account (AccountType 50) with that rate.
    ''' </summary>
    Private Sub TTaxrate_TextChanged(sender As Object, e As EventArgs) Handles TTaxrate.TextChanged
        If Loading Then Exit Sub
        Try
            Dim TaxID As Integer = General_Class.SingleInteger("Select Min(ID) From Master_Account Where AccountType=50 And IsGroup=0 And TaxRate='" & Val(TTaxrate.Text) & "'", False)
            If TaxID <> 0 Then
                TTaxrate.Tag = TaxID
                TTaxrate.AccessibleName = General_Class.SingleString("Select Name From Master_Account Where ID='" & TaxID & "'")
            End If
        Catch ex As Exception
        End Try
        Calculate()
    End Sub

    Private Sub Values_TextChanged(sender As Object, e As EventArgs) Handles TQty.TextChanged, tmakingcharge.TextChanged, tdiscount.TextChanged, trate.TextChanged
        If Loading Then Exit Sub
        Calculate()
    End Sub

    ''' <summary>
    ''' Tax on (weight + wastage weight) x rate + making charge - discount; a line without weight is
    ''' priced by quantity.
    ''' </summary>
    Sub Calculate()
        Try
            Dim Taxable As Decimal
            If Val(tweight.Text) <> 0 Then
                Taxable = (Val(tweight.Text) + Val(TwastageRate.Text)) * Val(trate.Text)
            Else
                Taxable = Val(TQty.Text) * Val(trate.Text)
            End If
            Taxable = Taxable + Val(tmakingcharge.Text) - Val(tdiscount.Text)
            TTaxamount.Text = Math.Round(Taxable * Val(TTaxrate.Text) / 100, 2)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTNOk_Click(sender As Object, e As EventArgs) Handles BTNOk.Click
        Calculate()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(sender As Object, e As EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmJwelldata_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then BTNCancel_Click(sender, e)
    End Sub

End Class
