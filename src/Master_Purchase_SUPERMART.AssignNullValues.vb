' Prepares one purchase grid row for saving. Tags on the TAX, FreeProduct and BatchNo cells that
' are empty, DBNull or zero become the text "Null". For TAX, the tag instead takes the ID of a
' zero-rate tax account (accounttype 50) if one exists. A DBNull FreeProductQty value becomes 0.
Partial Public Class Master_Purchase_SUPERMART
    Inherits DevExpress.XtraEditors.XtraForm

    Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        Dim NULLVALUE As Boolean = False
        Dim TAXID As Integer
        If PGrid.Rows(I).Cells(COLNAME).Tag Is Nothing Then NULLVALUE = True
        If NULLVALUE = False Then If IsDBNull(PGrid.Rows(I).Cells(COLNAME).Tag) Then NULLVALUE = True
        ' Val returns 0 for text without a leading number, so such tags, including an earlier
        ' "Null", also count as empty.
        If NULLVALUE = False Then If Val(PGrid.Rows(I).Cells(COLNAME).Tag) = 0 Then NULLVALUE = True
        If NULLVALUE = True Then
            PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
            If COLNAME = "TAX" Then
                TAXID = General_Class.SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                If TAXID = 0 Then
                    PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
                Else
                    PGrid.Rows(I).Cells(COLNAME).Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                End If
            End If
        End If
    End Sub
    Sub AssignInfo(ByVal I As Integer)
        ASSINGNULLVALUE(I, "TAX")
        ASSINGNULLVALUE(I, "FreeProduct")
        ASSINGNULLVALUE(I, "BatchNo")
        ' This replaces only DBNull; a value of Nothing stays as it is.
        If IsDBNull(PGrid.Rows(I).Cells("FreeProductQty").Value) Then PGrid.Rows(I).Cells("FreeProductQty").Value = 0
    End Sub
End Class
