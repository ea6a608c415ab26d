''' <summary>
''' Edits three pawn settings kept as rows of General_Settings keyed by DESCRIPTION, each value held
''' in Value1. Load fills the three text boxes from those rows, Enter moves focus from box to box
''' and then to OK, and OK writes each value back. The dialog closes with OK only when every write
''' reports success.
''' </summary>
Public Class frmPawnSettings

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim Updated As Boolean = False
        ' Counting first picks insert or update, so each DESCRIPTION keeps a single row; both
        ' branches set Value2 to Value4 to 0.
        If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='PAWN_INTEREST'", False) = 0 Then
            ' Val reads the leading number of the text, so "12.5%" is saved as 12.5 and an empty
            ' or non-numeric box is saved as 0.
            Updated = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('" & Val(PAWN_INTEREST.Text) & "','0','0','0','PAWN_INTEREST')")
        Else
            Updated = General_Class.Cmd_Execute("UPDATE General_Settings SET Value1='" & Val(PAWN_INTEREST.Text) & "',Value2='0',Value3='0',Value4='0' WHERE DESCRIPTION='PAWN_INTEREST'")
        End If

        If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='PAWN_RETURN_MONTH'", False) = 0 Then
            ' And does not short-circuit, so this write runs even after an earlier failure, and
            ' Updated stays True only if every write so far succeeded.
            Updated = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('" & Val(PAWN_RETURN_MONTH.Text) & "','0','0','0','PAWN_RETURN_MONTH')") And Updated
        Else
            Updated = General_Class.Cmd_Execute("UPDATE General_Settings SET Value1='" & Val(PAWN_RETURN_MONTH.Text) & "',Value2='0',Value3='0',Value4='0' WHERE DESCRIPTION='PAWN_RETURN_MONTH'") And Updated
        End If

        If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='PAWN_RATE'", False) = 0 Then
            Updated = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('" & Val(PAWN_RATE.Text) & "','0','0','0','PAWN_RATE')") And Updated
        Else
            Updated = General_Class.Cmd_Execute("UPDATE General_Settings SET Value1='" & Val(PAWN_RATE.Text) & "',Value2='0',Value3='0',Value4='0' WHERE DESCRIPTION='PAWN_RATE'") And Updated
        End If

        If Not Updated Then
            MessageBox.Show("The settings could not be saved.")
            ' On failure the form stays open with the typed values, so the user can retry.
            Exit Sub
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub frmPawnSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PAWN_INTEREST.Text = General_Class.SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_INTEREST'")
        PAWN_RETURN_MONTH.Text = General_Class.SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_RETURN_MONTH'")
        PAWN_RATE.Text = General_Class.SingleDecimal("Select Value1 From General_Settings WHERE DESCRIPTION='PAWN_RATE'")
    End Sub

    Private Sub frmPawnSettings_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        PAWN_INTEREST.Focus()
    End Sub
    Private Sub TBillno_KeyDown(sender As Object, e As KeyEventArgs) Handles PAWN_INTEREST.KeyDown, PAWN_RETURN_MONTH.KeyDown, PAWN_RATE.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' sender is Object, so Name is read late-bound.
            Dim Name As String = sender.Name
            If Name = PAWN_INTEREST.Name Then
                PAWN_RETURN_MONTH.Focus()
            ElseIf Name = PAWN_RETURN_MONTH.Name Then
                PAWN_RATE.Focus()
            ElseIf Name = PAWN_RATE.Name Then
                OK_Button.Focus()
            End If
        End If
    End Sub
End Class
