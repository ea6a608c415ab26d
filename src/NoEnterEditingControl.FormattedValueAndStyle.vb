Partial Public Class NoEnterEditingControl
    ''' <summary>
    ''' Row index the grid assigns while this control edits a cell. It is stored and returned
    ''' unchanged.
    ''' </summary>
    Private rowIndexNum As Integer

    ''' <summary>
    ''' The formatted value is the text box text. Setting Nothing gives empty text, and anything
    ''' else is set through ToString.
    ''' </summary>
    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            Return Me.Text
        End Get
        Set(ByVal value As Object)
            Me.Text = If(value Is Nothing, "", value.ToString)
        End Set
    End Property

    ''' <summary>
    ''' Returns the current text whatever error context the grid passes.
    ''' </summary>
    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return Me.Text
    End Function

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return rowIndexNum
        End Get
        Set(ByVal value As Integer)
            rowIndexNum = value
        End Set
    End Property

    ''' <summary>
    ''' Only the font and colours are taken from the cell style, and the other style settings are
    ''' not applied.
    ''' </summary>
    Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        Me.Font = dataGridViewCellStyle.Font
        Me.ForeColor = dataGridViewCellStyle.ForeColor
        Me.BackColor = dataGridViewCellStyle.BackColor
    End Sub
End Class
