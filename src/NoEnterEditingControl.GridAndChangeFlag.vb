' Supplies a TextBox-based DataGridView editing control with a reference to its grid and a flag
' for edited values. Both are held in plain fields, with no other effect when they are set. The
' grid assigns itself through EditingControlDataGridView, and the flag is read and reset through
' EditingControlValueChanged.
Partial Public Class NoEnterEditingControl
    Inherits System.Windows.Forms.TextBox
    Implements IDataGridViewEditingControl

    Private dataGridViewControl As DataGridView
    ''' <summary>
    ''' Stays False until a value is assigned through EditingControlValueChanged.
    ''' </summary>
    Private valueIsChanged As Boolean




    ''' <summary>
    ''' Leaves the text, selection and caret as they are when an edit starts, so selectAll has no
    ''' effect.
    ''' </summary>
    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        ' ไม่มีอะไีอะไร
    End Sub
    ''' <summary>
    ''' Shows this TextBox's own Cursor over the editing panel, so it follows any change to that
    ''' Cursor.
    ''' </summary>
    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get

    End Property


    ''' <summary>
    ''' False tells the grid not to reposition the control after its value changes.
    ''' </summary>
    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            Return False
        End Get
    End Property

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return dataGridViewControl
        End Get
        Set(ByVal value As DataGridView)
            dataGridViewControl = value
        End Set
    End Property

    Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return valueIsChanged
        End Get
        Set(ByVal value As Boolean)
            valueIsChanged = value
        End Set
    End Property

End Class
