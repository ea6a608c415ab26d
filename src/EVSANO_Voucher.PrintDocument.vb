' Renders a voucher as fixed-width plain-text pages and sends them to a report string, an
' on-screen preview or a raw printer. PRINTDOCUMENT reads page size and margins, the header, body
' and footer line layouts, and each line's field layout from the EVSANO settings tables keyed by
' _PBillID. It pads every line to the page width with spaces, places field values at column
' offsets, and appends the lines to one page string. Body rows come from BodyTable starting at
' P_Rows. On Standard paper, a full page stores resume state in P_Rows, P_CPages and Multipage and
' jumps back to NEXTPAGE, so output runs only after the last page is in _PageList.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Collections

Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Compared against "Standard" and "Roll" only; any other value adds no paging or padding to
    ''' the body.
    ''' </summary>
    Public _PPaperType As String
    ''' <summary>
    ''' Parsed as a number of body rows per page. For Standard paper it is a DivRem divisor, so it
    ''' must be a nonzero integer string.
    ''' </summary>
    Public _PPaperRows As String
    ''' <summary>
    ''' Key of the layout in the settings tables; every query doubles its single quotes so it stays
    ''' inside the SQL string literal.
    ''' </summary>
    Public _PBillID As String


#Region "Print Vocuher Document"
    ''' <summary>
    ''' Page counter carried across passes. It indexes P_Pages_List for the OnPage checks and
    ''' becomes the page's key in _PageList.
    ''' </summary>
    Private P_CPages As Single
    ''' <summary>
    ''' Index of the first BodyTable row that the next Standard page starts from.
    ''' </summary>
    Private P_Rows As Single
#End Region

    ''' <summary>
    ''' Holds the rendered text for preview; it is moved into the preview dialog's panel only while
    ''' that dialog is shown.
    ''' </summary>
    Friend WithEvents PRINTTEXT As System.Windows.Forms.RichTextBox
    Friend WithEvents BTN_BILLNAME As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Receives one entry per stored page index.
    ''' </summary>
    Friend WithEvents TSPage As System.Windows.Forms.ComboBox


    ''' <summary>
    ''' PRINTTYPE selects "preview", "previewondialog" or, for any other value, raw printing. A
    ''' non-empty ChosenPrinter overrides the printer stored with the page settings.
    ''' </summary>
    Private Sub PRINTDOCUMENT(ByVal PRINTTYPE As String, ByVal ChosenPrinter As String)
' Each GoTo lands here and re-runs every Dim with its initializer, so PageText, RowPos and the
' tables start empty for the new page.
NEXTPAGE:
        Dim dtPage As New DataTable
        Dim dtLines As New DataTable
        Dim dtFields As New DataTable
        Dim PageNo As Integer = 0
        Dim PHeight As Integer = 0
        Dim PWidth As Integer = 0
        Dim MLeft As Integer = 0
        Dim MRight As Integer = 0
        Dim MTop As Integer = 0
        Dim MBottom As Integer = 0
        Dim PrinterKey As String = ""
        Dim LineID As Integer = 0
        Dim RowPos As Integer = 0
        Dim LineHeight As Integer = 0
        Dim LineWidth As Integer = 0
        Dim LineBorder As Boolean = False
        Dim LineBorderStyle As String = ""
        Dim LineOnPage As String = ""
        Dim LineMerge As String = ""
        Dim ColPos As Integer = 0
        Dim LineTop As Integer = 0
        Dim FieldID As Integer = 0
        Dim FieldName As String = ""
        Dim FieldBorder As Boolean = False
        Dim FieldHeight As Integer = 0
        Dim FieldWidth As Integer = 0
        Dim NumberToWordFlag As String = ""
        Dim FieldPrefix As String = ""
        Dim IsFormula As Boolean = False
        Dim FormulaType As String = ""
        Dim FieldAlign As String = ""
        Dim FormulaExpression As String = ""
        Dim FieldOnPage As String = ""
        Dim FieldValue As String = ""
        Dim PrinterName As String = ""
        Dim PageText As String = ""
        Dim LineText As String = ""
        Dim PrintWidth As Integer = 0

        ' Snapshot of the page counter, taken before the body section can increment P_CPages on
        ' this pass.
        PageNo = CInt(P_CPages)
        dtPage = General_Class.Get_Datatable("Select ID as Bill_ID,BillFor,MAll,MLeft,MRight,MTop,MBottom,Height,Width,PrinterName from EVSANO_Page_Settings Where ID='" & Replace(_PBillID, "'", "''") & "'")
        ' If several settings rows match, the last one wins. If none match, size and margins stay
        ' 0 and PrinterKey stays "".
        For I As Integer = 0 To dtPage.Rows.Count - 1
            PHeight = CInt(dtPage.Rows(I)("Height"))
            PWidth = CInt(dtPage.Rows(I)("Width"))
            MRight = CInt(dtPage.Rows(I)("MRight"))
            MLeft = CInt(dtPage.Rows(I)("MLeft"))
            MTop = CInt(dtPage.Rows(I)("MTop"))
            MBottom = CInt(dtPage.Rows(I)("MBottom"))
            PrinterKey = If(ChosenPrinter <> "", ChosenPrinter, CStr(dtPage.Rows(I)("PrinterName")))
        Next

        ' The aliases Printer1 to Printer5 resolve to names kept in application settings; any
        ' other key is used as the printer name itself.
        If PrinterKey = "Printer1" Then
            PrinterName = My.Settings.PRINTER1
        ElseIf PrinterKey = "Printer2" Then
            PrinterName = My.Settings.PRINTER2
        ElseIf PrinterKey = "Printer3" Then
            PrinterName = My.Settings.PRINTER3
        ElseIf PrinterKey = "Printer4" Then
            PrinterName = My.Settings.PRINTER4
        ElseIf PrinterKey = "Printer5" Then
            PrinterName = My.Settings.PRINTER5
        Else
            PrinterName = PrinterKey
        End If

        ' Width available for border rules, e.g. Width 80 with MLeft 2 and MRight 3 gives 75
        ' characters.
        PrintWidth = PWidth - (MLeft + MRight)
        ' The top margin is emitted as MTop full-width blank lines.
        For I As Integer = 0 To MTop - 1
            PageText = PageText & Space(PWidth) & vbCrLf
        Next

        'Header
        dtLines = General_Class.Get_Datatable(" Select ID as Line_ID,Height,Width,Border,BorderStyle,MergeLine,OnPage  From EVSANO_Line_Settings Where Visible =1 And LineHead ='HEADER' AND Bill_ID='" & Replace(_PBillID, "'", "''") & "'  Order By dbo.REMOVECHAR(LINENAME)")
        For L As Integer = 0 To dtLines.Rows.Count - 1
            ' Every line starts as PWidth spaces, and AssignLine overwrites fields into it.
            LineText = Space(PWidth)
            LineID = CInt(dtLines.Rows(L)("Line_ID"))
            LineOnPage = CStr(dtLines.Rows(L)("OnPage"))
            LineHeight = CInt(dtLines.Rows(L)("Height"))
            LineWidth = CInt(dtLines.Rows(L)("Width"))
            LineBorder = CBool(dtLines.Rows(L)("Border"))
            LineBorderStyle = CStr(dtLines.Rows(L)("BorderStyle"))
            LineMerge = CStr(dtLines.Rows(L)("Mergeline"))
            LineOnPage = CStr(dtLines.Rows(L)("OnPage"))
            ' The page filter is a substring test on the page's entry in P_Pages_List, not an
            ' equality test; "All" shows the line on every page.
            If P_Pages_List(PageNo).ToString.Contains(LineOnPage) Or LineOnPage = "All" Then
                If LineBorder Then
                    ' A border line replaces the whole line with a drawn rule between the margins,
                    ' so the fields of that line are never queried.
                    LineText = Space(MLeft) & DrawLine(PrintWidth, LineBorderStyle) & Space(MRight)
                Else
                    ColPos = 0
                    LineTop = RowPos
                    dtFields = General_Class.Get_Datatable("Select ID As Field_ID,FieldName,FieldType,Visible,Border,BorderStyle,Height,Width,Horizantal,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,Formula,FormulaType,FormulaExpression ,Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition   From EVSANO_Field_Settings Where Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID=" & LineID & " Order By dbo.RemoveChar (FieldName)")
                    For F As Integer = 0 To dtFields.Rows.Count - 1
                        FieldID = CInt(dtFields.Rows(F)("Field_ID"))
                        FieldOnPage = CStr(dtFields.Rows(F)("OnPage"))
                        FieldHeight = CInt(dtFields.Rows(F)("Height"))
                        FieldWidth = CInt(dtFields.Rows(F)("Width"))
                        FieldAlign = CStr(dtFields.Rows(F)("Horizantal"))
                        FieldBorder = CBool(dtFields.Rows(F)("Border"))
                        NumberToWordFlag = CStr(dtFields.Rows(F)("Numbertoword"))
                        FieldOnPage = CStr(dtFields.Rows(F)("OnPage"))
                        IsFormula = CBool(dtFields.Rows(F)("Formula"))
                        FormulaType = CStr(dtFields.Rows(F)("FormulaType"))
                        FormulaExpression = CStr(dtFields.Rows(F)("FormulaExpression"))
                        If P_Pages_List(PageNo).ToString.Contains(FieldOnPage) Or FieldOnPage = "All" Then
                            ' Header values come from Get_HeaderTable, which receives the field's
                            ' datatype, decimals, date format, prefix, suffix, two find/replace
                            ' pairs, its formula settings and the current page number.
                            FieldValue = CStr(Get_HeaderTable(FieldID, CStr(dtFields.Rows(F)("DataType")), CInt(Val(dtFields.Rows(F)("DecimalPlace"))), CStr(dtFields.Rows(F)("DateFormat")), CStr(dtFields.Rows(F)("Prefix")), CStr(dtFields.Rows(F)("Suffix")), CStr(dtFields.Rows(F)("Find1")), CStr(dtFields.Rows(F)("Replace1")), CStr(dtFields.Rows(F)("Find2")), CStr(dtFields.Rows(F)("Replace2")), IsFormula, FormulaType, FormulaExpression, "", CStr(PageNo)))
                            If CBool(NumberToWordFlag) Then FieldValue = NumToWord(FieldValue)
                            ' AssignLine places the value at offset ColPos past the left margin,
                            ' across a span of FieldHeight characters, with the field's alignment.
                            LineText = General_Class.AssignLine(LineText, MLeft, FieldValue, ColPos, FieldHeight, FieldAlign)
                        End If
                        ' The offset advances even for fields hidden on this page, so hidden
                        ' fields still reserve their span and later fields keep their columns.
                        ColPos = ColPos + FieldHeight
                    Next
                End If
            End If
            RowPos = RowPos + LineHeight
            ' Merging runs even when the line was filtered out for this page, in which case it
            ' acts on a blank line.
            If LineMerge <> "None" Then LineText = MergeLine(LineMerge, LineText, CStr(PWidth))
            PageText = PageText & LineText & vbCrLf
        Next

        'Body
        dtLines = General_Class.Get_Datatable(" Select ID as Line_ID,Height,Width,Border,BorderStyle,MergeLine,OnPage  From EVSANO_Line_Settings Where Visible =1 And LineHead ='BODY' AND Bill_ID='" & Replace(_PBillID, "'", "''") & "'  Order By dbo.REMOVECHAR(LINENAME)")
        ' Each body line repeats over the BodyTable rows for this page.
        For L As Integer = 0 To dtLines.Rows.Count - 1
            LineID = CInt(dtLines.Rows(L)("Line_ID"))
            LineOnPage = CStr(dtLines.Rows(L)("OnPage"))
            LineHeight = CInt(dtLines.Rows(L)("Height"))
            LineWidth = CInt(dtLines.Rows(L)("Width"))
            LineBorder = CBool(dtLines.Rows(L)("Border"))
            LineBorderStyle = CStr(dtLines.Rows(L)("BorderStyle"))
            LineMerge = CStr(dtLines.Rows(L)("Mergeline"))
            ColPos = 0
            LineTop = RowPos
            dtFields = General_Class.Get_Datatable("Select ID As Field_ID,FieldName,FieldType,Visible,Border,BorderStyle,Height,Width,Horizantal,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,Formula,FormulaType,FormulaExpression ,Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition   From EVSANO_Field_Settings Where Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID=" & LineID & " Order By dbo.RemoveChar (FieldName)")
            ' With no body data the body section is skipped entirely and the footer follows the
            ' header directly.
            If BodyTable Is Nothing OrElse BodyTable.Rows.Count = 0 Then Exit For
            ' The row loop resumes at P_Rows, which is 0 on the first pass or the row after the
            ' last full page.
            For R As Integer = CInt(P_Rows) To BodyTable.Rows.Count - 1
                LineText = Space(PWidth)
                Dim HasSNo As Boolean = False
                ' Field settings rows are matched to body columns by position, so dtFields must
                ' list at least as many rows as the loop visits, in column order. The final column
                ' is never visited.
                For F As Integer = 0 To BodyTable.Columns.Count - 2
                    FieldOnPage = CStr(dtFields.Rows(F)("OnPage"))
                    FieldHeight = CInt(dtFields.Rows(F)("Height"))
                    If P_Pages_List(PageNo).ToString.Contains(FieldOnPage) Or FieldOnPage = "All" Then
                        FieldID = CInt(dtFields.Rows(F)("Field_ID"))
                        FieldName = CStr(dtFields.Rows(F)("FieldName"))
                        FieldPrefix = CStr(dtFields.Rows(F)("Prefix"))
                        ' A field whose prefix is "SNO" (any case) reads its value from the column
                        ' named by that prefix instead of its FieldName.
                        If FieldPrefix.ToUpper = "SNO" Then
                            HasSNo = True
                            FieldName = FieldPrefix
                        End If
                        If F = BodyTable.Columns.Count - 1 Then
                            If Not HasSNo Then Continue For
                        End If
                        FieldOnPage = CStr(dtFields.Rows(F)("OnPage"))
                        FieldHeight = CInt(dtFields.Rows(F)("Height"))
                        FieldWidth = CInt(dtFields.Rows(F)("Width"))
                        FieldBorder = CBool(dtFields.Rows(F)("Border"))
                        FieldAlign = CStr(dtFields.Rows(F)("Horizantal"))
                        ' A DBNull cell prints as an empty string. Body values are printed raw,
                        ' without the formatting that header and footer fields get.
                        If Not IsDBNull(BodyTable.Rows(R)(FieldName)) Then
                            FieldValue = CStr(BodyTable.Rows(R)(FieldName))
                        Else
                            FieldValue = ""
                        End If
                        LineText = General_Class.AssignLine(LineText, MLeft, FieldValue, ColPos, FieldHeight, FieldAlign)
                    End If
                    ColPos = ColPos + FieldHeight
                Next
                PageText = PageText & LineText & vbCrLf
                RowPos = RowPos + LineHeight
                ColPos = 0
                LineTop = RowPos
                ' Standard paper pages every _PPaperRows rows. With 10 rows per page and 23 data
                ' rows, rows 0-9 and 10-19 each end a page, and row 22 gives remainder 3.
                If _PPaperType = "Standard" Then
                    Dim RowRemainder As Integer = 0
                    Math.DivRem(R + 1, CInt(_PPaperRows), RowRemainder)
                    ' The last data row is checked before the page-full test, so an exact multiple
                    ' such as row 19 of 20 ends as the final page with Multipage "False" and no
                    ' padding.
                    If R >= BodyTable.Rows.Count - 1 Then
                        P_CPages += 1
                        Multipage = "False"
                        ' Pads the final page to a full page of body rows; the 23-row example adds
                        ' 10 - 3 = 7 blank lines so the footer lands at the same height as on full
                        ' pages.
                        If RowRemainder <> 0 Then
                            Dim BlankRows As Integer = CInt(CDbl(_PPaperRows) - RowRemainder)
                            For B As Integer = 1 To BlankRows
                                PageText = PageText & Space(PWidth) & vbCrLf
                                RowPos = RowPos + LineHeight
                            Next
                        End If
                        Exit For
                    End If
                    ' A full page saves the next start row and sets Multipage "True", which
                    ' triggers the jump to NEXTPAGE after the footer is rendered.
                    If RowRemainder = 0 Then
                        P_Rows = R + 1
                        P_CPages += 1
                        Multipage = "True"
                        Exit For
                    End If
                ElseIf _PPaperType = "Roll" Then
                    ' Roll paper never splits pages; with a nonzero row count it only pads the
                    ' end.
                    If CDbl(_PPaperRows) <> 0 Then
                        Dim RollRemainder As Integer = 1
                        Math.DivRem(R + 1, CInt(_PPaperRows), RollRemainder)
                        If R >= BodyTable.Rows.Count - 1 Then
                            ' For example, 15 configured rows and 12 data rows add 3 blank lines.
                            ' With more data rows than configured, the count is negative and
                            ' nothing is added.
                            Dim RollBlankRows As Integer = CInt(CDbl(_PPaperRows) - BodyTable.Rows.Count)
                            For B As Integer = 1 To RollBlankRows
                                PageText = PageText & Space(PWidth) & vbCrLf
                                RowPos = RowPos + LineHeight
                            Next
                        End If
                    End If
                End If
            Next
        Next

        'Footer
        dtLines = General_Class.Get_Datatable(" Select ID as Line_ID,Height,Width,Border,BorderStyle,MergeLine,OnPage  From EVSANO_Line_Settings Where Visible =1 And LineHead ='FOOTER' AND Bill_ID='" & Replace(_PBillID, "'", "''") & "'  Order By dbo.REMOVECHAR(LINENAME)")
        ' The footer is built the same way as the header, including the substring page filter and
        ' the Get_HeaderTable values.
        For L As Integer = 0 To dtLines.Rows.Count - 1
            LineText = Space(PWidth)
            LineID = CInt(dtLines.Rows(L)("Line_ID"))
            LineOnPage = CStr(dtLines.Rows(L)("OnPage"))
            LineHeight = CInt(dtLines.Rows(L)("Height"))
            LineWidth = CInt(dtLines.Rows(L)("Width"))
            LineBorderStyle = CStr(dtLines.Rows(L)("BorderStyle"))
            LineMerge = CStr(dtLines.Rows(L)("Mergeline"))
            LineBorder = CBool(dtLines.Rows(L)("Border"))
            LineOnPage = CStr(dtLines.Rows(L)("OnPage"))
            If P_Pages_List(PageNo).ToString.Contains(LineOnPage) Or LineOnPage = "All" Then
                If LineBorder Then
                    LineText = Space(MLeft) & DrawLine(PrintWidth, LineBorderStyle) & Space(MRight)
                Else
                    ColPos = 0
                    LineTop = RowPos
                    dtFields = General_Class.Get_Datatable("Select ID As Field_ID,FieldName,FieldType,Visible,Border,BorderStyle,Height,Width,Horizantal,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,Formula,FormulaType,FormulaExpression ,Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition   From EVSANO_Field_Settings Where Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID=" & LineID & " Order By dbo.RemoveChar (FieldName)")
                    For F As Integer = 0 To dtFields.Rows.Count - 1
                        FieldID = CInt(dtFields.Rows(F)("Field_ID"))
                        FieldOnPage = CStr(dtFields.Rows(F)("OnPage"))
                        FieldHeight = CInt(dtFields.Rows(F)("Height"))
                        FieldWidth = CInt(dtFields.Rows(F)("Width"))
                        FieldBorder = CBool(dtFields.Rows(F)("Border"))
                        FieldAlign = CStr(dtFields.Rows(F)("Horizantal"))
                        NumberToWordFlag = CStr(dtFields.Rows(F)("Numbertoword"))
                        FieldOnPage = CStr(dtFields.Rows(F)("OnPage"))
                        IsFormula = CBool(dtFields.Rows(F)("Formula"))
                        FormulaType = CStr(dtFields.Rows(F)("FormulaType"))
                        FormulaExpression = CStr(dtFields.Rows(F)("FormulaExpression"))
                        If P_Pages_List(PageNo).ToString.Contains(FieldOnPage) Or FieldOnPage = "All" Then
                            FieldValue = CStr(Get_HeaderTable(FieldID, CStr(dtFields.Rows(F)("DataType")), CInt(Val(dtFields.Rows(F)("DecimalPlace"))), CStr(dtFields.Rows(F)("DateFormat")), CStr(dtFields.Rows(F)("Prefix")), CStr(dtFields.Rows(F)("Suffix")), CStr(dtFields.Rows(F)("Find1")), CStr(dtFields.Rows(F)("Replace1")), CStr(dtFields.Rows(F)("Find2")), CStr(dtFields.Rows(F)("Replace2")), IsFormula, FormulaType, FormulaExpression, "", CStr(PageNo)))
                            If CBool(NumberToWordFlag) Then FieldValue = NumToWord(FieldValue)
                            LineText = General_Class.AssignLine(LineText, MLeft, FieldValue, ColPos, FieldHeight, FieldAlign)
                        End If
                        ColPos = ColPos + FieldHeight
                    Next
                End If
            End If
            RowPos = RowPos + LineHeight
            If LineMerge <> "None" Then LineText = MergeLine(LineMerge, LineText, CStr(PWidth))
            PageText = PageText & LineText & vbCrLf
        Next

        ' The bottom margin is emitted as MBottom full-width blank lines.
        For I As Integer = 0 To MBottom - 1
            PageText = PageText & Space(PWidth) & vbCrLf
        Next

        Dim PageIndex As Integer = 0
        ' A Standard pass that ended a page has already incremented P_CPages, so 1 is subtracted
        ' to key the page by the number it had while it was built. Any other Multipage value
        ' leaves the index at 0.
        If Multipage = "None" Then
            PageIndex = CInt(P_CPages)
        ElseIf Multipage = "True" Or Multipage = "False" Then
            PageIndex = CInt(P_CPages - 1)
        End If

        ' Only Standard paper can loop back, so Roll output is always a single stored page.
        If _PPaperType = "Standard" Then
            _PageList.Add(CInt(Val(PageIndex)), PageText)
            TSPage.Items.Add(CInt(Val(PageIndex)))
            If Multipage = "True" Then
                GoTo NEXTPAGE
            End If
        Else
            _PageList.Add(PageIndex, PageText)
            TSPage.Items.Add(CInt(Val(PageIndex)))
        End If

        ' Output runs once, after the last page, and reads _PageList(1) through _PageList(Count).
        If ReportGen Then
            ReportInfo = ""
            For P As Integer = 1 To _PageList.Count
                ReportInfo = ReportInfo & _PageList(P)
            Next
        Else
            ' Preview shows only the first stored page.
            If PRINTTYPE.ToLower = "preview" Then
                PRINTTEXT.Text = CStr(_PageList(1))
            ElseIf PRINTTYPE.ToLower = "previewondialog" Then
                ' PRINTTEXT is reparented into the dialog's panel for display.
                Dim PreviewDialog As New PRINT_PREVIEWDIALOG
                PRINTTEXT.Text = CStr(_PageList(1))
                PreviewDialog.PREVIEWPANEL.Tag = PRINTTEXT.Text
                PreviewDialog.PREVIEWPANEL.Controls.Add(PRINTTEXT)
                PreviewDialog.Tag = "evsano"
                PreviewDialog.LPRODUCT.Text = BTN_BILLNAME.Text
                PreviewDialog.EVSANO_PrinterName = PrinterName
                PreviewDialog.ShowDialog()
                ' PRINTTEXT is removed from the panel before Dispose, because disposing a form
                ' also disposes its child controls and this control belongs to the voucher form.
                PreviewDialog.PREVIEWPANEL.Controls.Remove(PRINTTEXT)
                PreviewDialog.Dispose()
            Else
                ' The printer list is checked again for every page, so a missing printer raises
                ' one message box per page.
                For P As Integer = 1 To _PageList.Count
                    If My.Forms.MAINFORM.PrinterArrayList.Count = 0 Then
                        MsgBox("No Printers Available")
                    ElseIf Not My.Forms.MAINFORM.PrinterArrayList.Contains(PrinterName) Then
                        MsgBox(PrinterName & " Not Connected Properly" & vbCrLf & "Or Accessed By Other Resource")
                    Else
                        Try
                            ' Each page is sent to the printer as its own raw string; a failure on
                            ' one page shows a message and the loop continues with the next page.
                            RawPrinterHelper.SendStringToPrinter(PrinterName, CStr(_PageList(P)))
                        Catch ex As Exception
                            MsgBox(PrinterName & " Printer Not Working...")
                        End Try
                    End If
                Next
            End If
        End If
    End Sub

End Class
