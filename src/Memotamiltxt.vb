''' <summary>
''' Turns typed keys into Tamil text: each printable key is suppressed and added to a pending key
''' sequence, which MAINFORM.TAMIL maps to output text. If the longer sequence still maps, the text
''' inserted for the previous key is replaced in place. Otherwise a new sequence starts at the
''' caret. Releasing Ctrl toggles the background between white and cyan.
''' </summary>
Public Class Memotamiltxt
    Inherits DevExpress.XtraEditors.MemoEdit
#Region "Memogrid"
    Dim c, ch, chr As String
    Dim nc As Boolean = False
    Dim I, L As Integer
    Dim LL, LI As Integer
    Dim sch As String = "|13|32|8|"
    Private Sub Memotamiltxt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            ' Enter, space, backspace and other control characters end the pending sequence, so
            ' the next key starts a new one.
            If sch.Contains("|" & Asc(e.KeyChar) & "|") Or Asc(e.KeyChar) < 32 Then ch = "" : Exit Sub
            I = Me.SelectionStart
            c = e.KeyChar : e.KeyChar = ""
            ch += c : chr = MAINFORM.TAMIL(ch)
            ' A first key, or a sequence with no mapping, restarts from this key alone.
            If ch = c Or chr Is Nothing Then ch = c : chr = MAINFORM.TAMIL(ch) : nc = True
            If nc = True Then
                Dim t As String = Me.Text
                t = t.Insert(I, chr)
                L = chr.Length
                Me.SelectedText = t.Substring(I, L)
                Me.SelectionStart = I + L
                LL = L
                ' LI and LL record where the last output went, so the next key can overwrite it.
                LI = I
            Else
                Dim t1, t2 As String
                t1 = Me.Text.Remove(LI, LL)
                t2 = Me.Text.Insert(LI, chr)
                Me.Select(LI, LL)
                Me.SelectedText = ""
                Me.SelectedText = t2.Substring(LI, chr.Length)
                LL = chr.Length
                Me.SelectionStart = LI + LL
            End If
        Catch ex As Exception
        Finally
        End Try
        nc = False
    End Sub
#End Region
    Private Sub Memotamiltxt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.ControlKey Then
            If Me.BackColor = Color.White Then
                Me.BackColor = Color.Cyan
            Else
                Me.BackColor = Color.White
            End If
        End If
    End Sub

End Class
