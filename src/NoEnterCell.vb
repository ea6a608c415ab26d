Imports System.Windows.Forms
Imports System.ComponentModel
''' <summary>
''' A text cell that edits with NoEnterEditingControl and holds string values, with an empty string
''' for the new row.
''' </summary>
Public Class NoEnterCell
    Inherits DataGridViewTextBoxCell

    Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As System.Windows.Forms.DataGridViewCellStyle)
        ' Mono's DataGridViewTextBoxCell swaps in (and disposes ours for) its own text box; there the grid has set up ours from EditType already.
        If Type.GetType("Mono.Runtime") Is Nothing Then MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)

        ' The grid builds its editing control from EditType, so the cast expects a
        ' NoEnterEditingControl.
        Dim ctl As NoEnterEditingControl = CType(DataGridView.EditingControl, NoEnterEditingControl)
        ctl.EditingControlDataGridView = DataGridView
        Try
            ' A Nothing value makes ToString throw, and the catch then leaves the editor text as
            ' it was.
            ctl.Text = Me.Value.ToString
        Catch ex As Exception

        End Try
    End Sub
    Public Overrides ReadOnly Property EditType() As System.Type
        Get
            Return GetType(NoEnterEditingControl)
        End Get
    End Property
    Public Overrides ReadOnly Property ValueType() As System.Type
        Get
            Return GetType(String)
        End Get
    End Property
    Public Overrides ReadOnly Property DefaultNewRowValue() As Object
        Get
            Return ""
        End Get
    End Property
End Class

''' <summary>
''' A column whose default cell template is a NoEnterCell.
''' </summary>
Public Class NoEnterColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New NoEnterCell)
    End Sub
    Public Overrides Property CellTemplate() As System.Windows.Forms.DataGridViewCell
        Get
            Return MyBase.CellTemplate
        End Get
        Set(ByVal value As DataGridViewCell)
            ' Only a NoEnterCell or a subclass is allowed as the template, so new cells always
            ' edit with NoEnterEditingControl. Nothing is passed on to the base.
            If value IsNot Nothing AndAlso Not GetType(NoEnterCell).IsAssignableFrom(value.GetType) Then
                Throw New InvalidCastException("Must be a NoEnterCell")
            End If
            MyBase.CellTemplate = value
        End Set

    End Property
End Class
