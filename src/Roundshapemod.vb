Imports System.Drawing.Drawing2D

''' <summary>
''' Gives a control rounded corners: its Region becomes a rounded rectangle of its own size. The dashboards
''' and report panels call it from their Resize handlers, so the shape follows the control's size.
''' </summary>
Module Roundshapemod
    ''' <summary>Rounds the corners of Ctl; Radius is the width of the corner arc (48 gives 24-pixel corners).</summary>
    Public Sub RoundShape(ByVal Ctl As Control, ByVal Radius As Integer)
        Dim D As Integer = Math.Min(Radius, Math.Min(Ctl.Width, Ctl.Height))
        If D <= 0 Then Exit Sub
        Dim Path As New GraphicsPath
        Path.StartFigure()
        Path.AddArc(0, 0, D, D, 180, 90)
        Path.AddArc(Ctl.Width - D, 0, D, D, 270, 90)
        Path.AddArc(Ctl.Width - D, Ctl.Height - D, D, D, 0, 90)
        Path.AddArc(0, Ctl.Height - D, D, D, 90, 90)
        Path.CloseFigure()
        Ctl.Region = New Region(Path)
    End Sub
End Module
