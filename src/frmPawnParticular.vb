''' <summary>
''' Saves one pawned item as a row in PawnBroker_Body, linked to the ID and VNo the caller sets
''' beforehand, and sets DialogResult to OK only when the insert succeeds.
''' </summary>
Public Class frmPawnParticular
    Public ID As Integer = 0
    Public VNo As String = ""

    Private Sub BTNSave_Click(sender As Object, e As EventArgs) Handles BTNSave.Click
        ' Val turns non-numeric weight or quantity into 0, so "abc" is saved as 0.
        If General_Class.Cmd_Execute("Insert into PawnBroker_Body(PBID,Particular,Type,Weight,Qty,LoanNo)Values('" & ID & "',N'" & Replace(TParticular.Text, "'", "''") & "','" & Replace(TType.Text, "'", "''") & "','" & Val(TWeight.Text) & "','" & Val(TQty.Text) & "','" & Replace(VNo, "'", "''") & "')") Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub frmPawnParticular_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TParticular.Focus()
    End Sub

    Private Sub TParticular_KeyDown(sender As Object, e As KeyEventArgs) Handles TWeight.KeyDown, TType.KeyDown, TQty.KeyDown, TParticular.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts like Tab and follows the form's tab order.
            SendKeys.Send("{TAB}")
        End If
    End Sub
End Class
