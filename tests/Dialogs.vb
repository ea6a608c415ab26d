Imports System.Reflection

''' <summary>
''' Answers the program's modal windows as a user would: message boxes by their text, other dialogs by a test's
''' own handler. A timer on the UI thread looks at the open windows while a modal loop runs; each answer is posted
''' to the window's queue, so an answer that opens another modal window can be answered in turn.
''' </summary>
Public Module Dialogs

    Private Class Handler
        Public Type As Type
        Public Ready As Func(Of Form, Boolean)
        Public Act As Action(Of Form)
    End Class

    Private ReadOnly answers As New List(Of KeyValuePair(Of String, String))
    Private ReadOnly handlers As New List(Of Handler)
    Private ReadOnly answered As New HashSet(Of Form)
    Private timer As Timer
    ''' <summary>The text of every message box answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>A message box whose text contains textPart is answered with the button captioned button.</summary>
    Public Sub Answer(textPart As String, button As String)
        Start()
        answers.Add(New KeyValuePair(Of String, String)(textPart, button))
    End Sub

    ''' <summary>The next dialog of type T that is ready gets the action, once.</summary>
    Public Sub OnDialog(Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing)
        Start()
        handlers.Add(New Handler With {.Type = GetType(T), .Act = Sub(f) act(DirectCast(f, T)),
                                       .Ready = Function(f) ready Is Nothing OrElse ready(DirectCast(f, T))})
    End Sub

    Public Sub Clear()
        answers.Clear()
        handlers.Clear()
        Messages.Clear()
    End Sub

    Private Sub Start()
        If timer IsNot Nothing Then Return
        timer = New Timer With {.Interval = 100}
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Function MessageText(f As Form) As String
        Dim texts As New List(Of String)
        For Each fi In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If fi.FieldType Is GetType(String) Then
                Dim v = TryCast(fi.GetValue(f), String)
                If Not String.IsNullOrEmpty(v) Then texts.Add(v)
            End If
        Next
        Return String.Join(" | ", texts)
    End Function

    Private Sub Tick(sender As Object, e As EventArgs)
        ' A dialog that was hidden (a default instance shown again later) is answered anew.
        answered.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse answered.Contains(f) Then Continue For
            If f.GetType().Name.Contains("MessageBox") Then
                Dim text = MessageText(f)
                Dim button = "OK"
                For Each a In answers
                    If text.Contains(a.Key) Then button = a.Value : Exit For
                Next
                Messages.Add(text)
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                Dim target = If(buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = button), buttons.FirstOrDefault())
                answered.Add(f)
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    If target IsNot Nothing Then target.PerformClick() Else f.Close()
                                                End Sub))
                Return
            End If
            For Each h In handlers.ToList()
                If h.Type.IsInstanceOfType(f) AndAlso h.Ready(f) Then
                    handlers.Remove(h)
                    answered.Add(f)
                    f.BeginInvoke(New MethodInvoker(Sub() h.Act(f)))
                    Return
                End If
            Next
        Next
    End Sub

End Module
