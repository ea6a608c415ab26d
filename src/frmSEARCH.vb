''' <summary>
''' Generic lookup: the caller gives a whole query in Query, in which #values# stands for the
''' text typed; the picked row's first column comes back in QuotaID and its second in Quota.
''' It is frmSEARCHDIALOG in its "MANUAL" mode (same search box, grid and keys).
''' </summary>
Public Class frmSEARCH
    Inherits frmSEARCHDIALOG

    Private _Quota As String = ""
    Private _QuotaID As Integer = 0

    ''' <summary>
    ''' The query, with #values# (any case) where the search text goes. frmSEARCHDIALOG fills
    ''' the marker written as #VALUES#.
    ''' </summary>
    Public Property Query As String
        Get
            Return ManualQuery
        End Get
        Set(value As String)
            Me.Tag = "MANUAL"
            ManualQuery = Replace(value, "#values#", "#VALUES#", 1, -1, CompareMethod.Text)
        End Set
    End Property

    ''' <summary>The second column (the name) of the picked row.</summary>
    Public ReadOnly Property Quota As String
        Get
            Return _Quota
        End Get
    End Property

    ''' <summary>The first column (the ID) of the picked row.</summary>
    Public ReadOnly Property QuotaID As Integer
        Get
            Return _QuotaID
        End Get
    End Property

    ''' <summary>
    ''' Takes the pick from the grid's current row when the dialog closes with OK; with no row
    ''' the typed text is kept as the name and the ID is 0.
    ''' </summary>
    Private Sub frmSEARCH_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            If Not DGV.CurrentRow Is Nothing Then
                _QuotaID = Val(Convert.ToString(DGV.CurrentRow.Cells(0).Value))
                _Quota = Convert.ToString(DGV.CurrentRow.Cells(1).Value)
            Else
                _QuotaID = Val(Convert.ToString(SEARCHTXT.Tag))
                _Quota = SEARCHTXT.Text
            End If
        Catch ex As Exception
            _QuotaID = Val(Convert.ToString(SEARCHTXT.Tag))
            _Quota = SEARCHTXT.Text
        End Try
    End Sub
End Class
