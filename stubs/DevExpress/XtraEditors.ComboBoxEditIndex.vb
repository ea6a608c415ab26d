' Stand-in for DevExpress.XtraEditors.ComboBoxEdit (DevExpress WinForms suite): the part of its SelectedIndex that
' SelnoNix leans on. DevExpress ignores an index outside the item list (frmProduct sets SelectedIndex = 0 right after
' clearing a list that may stay empty), where a plain WinForms ComboBox throws.

Namespace DevExpress.XtraEditors

    Partial Public Class ComboBoxEdit

        Public Shadows Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= Items.Count Then Return
                MyBase.SelectedIndex = value
            End Set
        End Property

    End Class

End Namespace
