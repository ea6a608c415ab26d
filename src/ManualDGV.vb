Imports System.Windows.Forms.Keys
''' <summary>
''' Enter on key-down is taken before the grid sees it, so focus leaves the grid for the next
''' tab-stop control on the form, wrapping at the end.
''' </summary>
Public Class ManualDGV
    Inherits DataGridView
    Const WM_KEYDOWN = &H100
    Const WM_KEYUP = &H101
    Const WM_CHAR = &H102
    Public Overrides Function PreProcessMessage(ByRef msg As System.Windows.Forms.Message) As Boolean
        Dim key As System.Windows.Forms.Keys
        ' The low 16 bits of WParam hold the virtual-key code, so the mask gives a plain Keys
        ' value.
        key = msg.WParam.ToInt32 And &HFFFF
        If (msg.Msg = WM_KEYDOWN AndAlso _
            key = Windows.Forms.Keys.Enter) Then
            Me.FindForm.SelectNextControl(Me, True, True, False, True)
            Return True
        End If
        Return MyBase.PreProcessMessage(msg)
    End Function
    Private Sub ManualDGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Down Then
            Dim S As Integer = 0
        End If
    End Sub
End Class
