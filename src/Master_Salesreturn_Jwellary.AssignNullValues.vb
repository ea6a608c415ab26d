' Rewrites the Tag of chosen PGrid cells to the text "Null" when it is Nothing, DBNull or
' numerically zero, applied per row to three fixed columns.
Partial Public Class Master_Salesreturn_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        Dim ASSGN As Boolean = False
        If PGrid.Rows(I).Cells(COLNAME).Tag Is Nothing Then
            ASSGN = True
        End If
        If ASSGN = False Then
            If IsDBNull(PGrid.Rows(I).Cells(COLNAME).Tag) = True Then
                ASSGN = True
            End If
        End If
        If ASSGN = False Then
            ' Val yields 0 for text without a leading number, so a Tag of "abc" also becomes
            ' "Null" while "12" is kept.
            If Val(PGrid.Rows(I).Cells(COLNAME).Tag) = 0 Then
                ASSGN = True
            End If
        End If
        If ASSGN = True Then
            PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
        End If
    End Sub
    Sub AssignInfo(ByVal I As Integer)
        ''''IF CELL HAVE NULL VALUE ASSIGN NULL VALUE 
        ASSINGNULLVALUE(I, "TAX")
        ASSINGNULLVALUE(I, "Salesman")
        ASSINGNULLVALUE(I, "BatchNo")
    End Sub
End Class
