' Sets up the grid fonts and the reset and validation steps of the physical stock entry form.
' Setfont reads header and body font settings from MAINFORM.GENERAL_OPTIONS_1 and applies them to
' PGrid, and applies a font one size smaller to CGrid. NewSales_Click may ask the user to confirm,
' then sets Mode to "NEW", sets the entry date and calls Clear, which empties the grid and resets
' the invoice number and totals. Check_Relationship checks rows before saving. AssignInfo
' normalises the TAX and BatchNo cell tags of one row through ASSINGNULLVALUE.
Imports SelnoNix.General_Class
Imports System.IO.File
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Drawing
Partial Public Class Master_Physicalstock_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Setfont()
        Dim ColHeaderFont As Font
        Try
            ' The setting must have three comma-separated parts, "name,size,style". For example,
            ' "Arial,10,1" gives bold Arial at size 10. Any other part count, or an exception
            ' while reading the setting or building the font, leaves the font Nothing, and the
            ' grid keeps its current header font.
            Dim Str() As String = MAINFORM.GENERAL_OPTIONS_1.Item("GRIDHEADERFONT").ToString().Split(",")
            If Str.Length = 3 Then
                Dim Name As String = Str(0)
                Dim Size As Single = Val(Str(1))
                Dim Style As FontStyle
                ' Val turns a non-numeric style part into 0, which is FontStyle.Regular.
                Style = CInt(Val(Str(2)))
                ColHeaderFont = New Font(Name, Size, Style)
            Else
                ColHeaderFont = Nothing
            End If
        Catch ex As Exception
            ColHeaderFont = Nothing
        End Try
        Dim ColBodyFont As Font
        Try
            Dim Str() As String = MAINFORM.GENERAL_OPTIONS_1.Item("GRIDBODYFONT").ToString().Split(",")
            If Str.Length = 3 Then
                Dim Name As String = Str(0)
                Dim Size As Single = Val(Str(1))
                Dim Style As FontStyle
                Style = CInt(Val(Str(2)))
                ColBodyFont = New Font(Name, Size, Style)
            Else
                ColBodyFont = Nothing
            End If
        Catch ex As Exception
            ColBodyFont = Nothing
        End Try

        If ColHeaderFont IsNot Nothing Then
            PGrid.ColumnHeadersDefaultCellStyle.Font = ColHeaderFont
            Try
                ' CGrid gets the header font at one size smaller and with no style, so a 10-point
                ' header becomes 9 points. If that font cannot be built, CGrid gets the same font
                ' as PGrid.
                ColHeaderFont = New Font(ColHeaderFont.Name, ColHeaderFont.Size - 1)
            Catch ex As Exception
            End Try
            CGrid.ColumnHeadersDefaultCellStyle.Font = ColHeaderFont
        End If

        If ColBodyFont IsNot Nothing Then
            PGrid.DefaultCellStyle.Font = ColBodyFont
            PGrid.RowsDefaultCellStyle.Font = ColBodyFont
            ' This construction is outside any Try, so an exception here propagates to the caller.
            ColBodyFont = New Font(ColBodyFont.Name, ColBodyFont.Size - 1)
            Try
                CGrid.RowsDefaultCellStyle.Font = ColBodyFont
            Catch ex As Exception
            End Try
            CGrid.DefaultCellStyle.Font = ColBodyFont
        End If
    End Sub
    Private Sub NewSales_Click(sender As Object, e As EventArgs, Optional ByVal End_Of_Sales As Boolean = True, Optional ByVal ManualVNo As Boolean = False)
        Dim DR As Integer = 0
        Dim btnttag As String = sender.Name
        ' Only the BTNNew sender asks for confirmation, and only when the grid has more than one
        ' row. Any other sender resets without asking. The sender must expose a Name member.
        If btnttag = "BTNNew" Then
            If PGrid.RowCount <> 1 Then
                If MsgBox("Confirm To Clear Data?", MsgBoxStyle.YesNo, "NEW") = MsgBoxResult.Yes Then
                    Mode = "NEW"
                    DR = 1
                End If
            End If
        Else
            Mode = "NEW"
            DR = 1
        End If
        If DR = 0 Then Exit Sub
        BTNDELETE.Visible = False

        BTNReprint.Visible = False
        Mode = "NEW"

        Try
            ' The entry date is capped at MAINFORM.ValidDate: when today is later, the valid date
            ' is used. If ValidDate cannot be converted, the date is left unchanged.
            If Now.Date > CDate(MAINFORM.ValidDate) Then
                DateValue = CDate(MAINFORM.ValidDate)
                TDate.Text = Format(CDate(MAINFORM.ValidDate), "dddd,  dd , MMMM,  yyyy")
            Else
                DateValue = Now
                TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
            End If
        Catch ex As Exception
        End Try
        Clear()
    End Sub
    Public Sub SetCurrentCell()

        Dim PId As Integer
        Dim BId As Integer
        ' Focus goes to whichever of Product or BatchNO comes first in display order. Product wins
        ' a tie.
        PId = PGrid.Columns("Product").DisplayIndex
        BId = PGrid.Columns("BatchNO").DisplayIndex
        If PId <= BId Then
            PGrid.CurrentCell = PGrid.Rows(0).Cells("Product")
        Else
            PGrid.CurrentCell = PGrid.Rows(0).Cells("BatchNO")
        End If
        PGrid.CurrentCell.Style.SelectionBackColor = Color.Goldenrod

    End Sub
    Public Sub Clear()
        TInvoice.Text = InvoiceID(Salestype.Text, TABLE & "_Header", "", "", 0, "", "")
        PricelistS = "STANDARD"
        PGrid.Rows.Clear()
        TMessage.Text = ""
        CashDiscounttxt.Text = CStr(0)
        VNoId = 0

        LTaxable.Text = CStr(0)
        LTax.Text = CStr(0)

        LQty.Text = CStr(0)
        DiscountLBL.Text = CStr(0)
        LInvoiceamount.Text = CStr(0)
        LInvoicevalue.Text = "0.00"
    End Sub
    Public Function Check_Relationship() As Boolean
        Dim I As Integer = 0
        ' The loop stops at Count - 2, so the last row is not checked. The first row with error
        ' text is reported by its 1-based number.
        For I = 0 To PGrid.Rows.Count - 2
            If PGrid.Rows(I).ErrorText <> "" Then
                MsgBox("Error In " & I + 1 & " Row.")
                Return False
            End If
        Next
        ' A grid with one row or none counts as empty.
        If PGrid.RowCount - 1 = 0 Or PGrid.RowCount = 0 Then
            MsgBox("No Rows Found")
            Return False
        End If
        Return True
    End Function
    Public Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        Dim AR As Boolean = False
        ' A tag counts as empty when it is Nothing, DBNull, or evaluates to 0 through Val. Text
        ' tags with no leading digits also evaluate to 0.
        If PGrid.Rows(I).Cells(COLNAME).Tag Is Nothing Then
            AR = True
        End If
        If AR = False Then If IsDBNull(PGrid.Rows(I).Cells(COLNAME).Tag) Then AR = True
        If AR = False Then If Val(PGrid.Rows(I).Cells(COLNAME).Tag) = 0 Then AR = True
        If AR = True Then
            PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
            ' An empty TAX tag becomes the ID of the account with type 50 and tax rate 0, when the
            ' query returns a non-zero ID. Otherwise the tag stays "Null".
            If COLNAME = "TAX" Then
                Dim tI As Integer = SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                If tI = 0 Then
                    PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
                Else
                    PGrid.Rows(I).Cells(COLNAME).Tag = SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                End If
            End If
        End If
    End Sub
    Public Sub AssignInfo(ByVal I As Integer)
        ASSINGNULLVALUE(I, "TAX")
        ASSINGNULLVALUE(I, "BatchNo")
    End Sub
End Class
