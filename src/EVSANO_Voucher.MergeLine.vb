' Pads one line of text to a fixed width. MergeLine first collapses each run of spaces to a single
' space. It then adds spaces to reach the requested length, aligned right, centred or left.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Len is a string used as a number. Text already longer than Len comes back unpadded and
    ''' untrimmed, because a negative gap runs no padding loop.
    ''' </summary>
    Public Function MergeLine(MergeType As String, Str As String, Len As String) As String
        Dim s As String
        Dim i, j, n As Integer
        MergeLine = ""
        n = 0
        s = ""
        ' n counts consecutive spaces, so only the first space of a run is kept: "a   b" becomes
        ' "a b".
        For i = 0 To Str.Length - 1
            If Str(i) = " " Then
                n = n + 1
            Else
                n = 0
            End If
            If n >= 2 Then
                s = ""
            Else
                s = Str(i)
            End If
            MergeLine = MergeLine & s
        Next
        j = Len - MergeLine.Length
        If MergeType = "Right" Then
            For i = 0 To j - 1
                MergeLine = " " & MergeLine
            Next
        ElseIf MergeType = "Center" Then
            ' Center puts half the gap, rounded down, before the text and the rest after it: a gap
            ' of 5 adds 2 spaces before and 3 after.
            For i = 0 To j \ 2 - 1
                MergeLine = " " & MergeLine
            Next
            j = Math.Ceiling(j / 2)
            For i = 0 To j - 1
                MergeLine = MergeLine & " "
            Next
        Else
            ' Any MergeType other than "Right" or "Center" pads on the right, which aligns the
            ' text left.
            For i = 0 To j - 1
                MergeLine = MergeLine & " "
            Next
        End If

        Return MergeLine
    End Function

End Class
