' Stand-in for DevExpress.XtraBars.Ribbon.BackstageViewControl.ItemPressed: raised when any item of the left pane (a
' button or a tab) is pressed, after a pressed tab has become the selected one.

Namespace DevExpress.XtraBars.Ribbon

    Partial Public Class BackstageViewControl

        Public Event ItemPressed As BackstageViewItemEventHandler

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            ' The pane's item buttons carry their item in Tag (see RebuildItems).
            Dim item As BackstageViewItemBase = TryCast(e.Control.Tag, BackstageViewItemBase)
            If item IsNot Nothing AndAlso TypeOf e.Control Is Button Then
                AddHandler e.Control.Click, Sub(s, a) RaiseEvent ItemPressed(Me, New BackstageViewItemEventArgs(item))
            End If
        End Sub
    End Class

End Namespace
