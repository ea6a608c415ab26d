''' <summary>The one-line Tamil-typing text box: Memotamiltxt's typing on a single line.</summary>
Public Class Tamiltxt
    Inherits Memotamiltxt

    Public Sub New()
        Multiline = False
        AcceptsReturn = False
        ScrollBars = System.Windows.Forms.ScrollBars.None
    End Sub
End Class
