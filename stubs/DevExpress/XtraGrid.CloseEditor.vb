' Stand-in for GridView.CloseEditor of DevExpress: ends the cell edit in progress and posts its value to the row, as
' the real view does (the opening balance window calls it before it saves the grid).

Namespace DevExpress.XtraGrid.Views.Grid

    Partial Public Class GridView

        Public Sub CloseEditor()
            Dim g As System.Windows.Forms.DataGridView = Grid
            If g IsNot Nothing AndAlso g.IsCurrentCellInEditMode Then g.EndEdit()
        End Sub

    End Class

End Namespace
