''' <summary>
''' Extra details of a customer order: sample, xerox, other details and the salesman's short
''' name. frmOrderform reads the boxes back after OK.
''' </summary>
Public Class frmOrderdetails

    Private Sub frmOrderdetails_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TSample.Focus()
    End Sub

    Private Sub Field_KeyDown(sender As Object, e As KeyEventArgs) Handles TSample.KeyDown, TXerox.KeyDown, TOtherDetails.KeyDown
        If e.KeyCode = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub

    ''' <summary>F5 lists the staff (AccountType 6) by short name.</summary>
    Private Sub TSalesman_KeyDown(sender As Object, e As KeyEventArgs) Handles TSalesman.KeyDown
        If e.KeyCode = Keys.F5 Then
            Using FRM As New frmSEARCHDIALOG
                FRM.Tag = "MANUAL"
                FRM.NameDATA = "SALESMAN"
                FRM.ManualQuery = "Select Top(50) ID,Shortname,Name from Master_Account Where AccountType=6 and IsGroup=0 and (Shortname Like '%#VALUES#%' or Name Like '%#VALUES#%') Order By Shortname"
                If FRM.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    TSalesman.Text = FRM.SEARCHTXT.Text
                End If
            End Using
        ElseIf e.KeyCode = Keys.Enter Then
            OK_Button.Focus()
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
