' Loads the stored settings of a bill page, a line or a field into the form's _P, _L and _F
' fields, and resets those fields to the defaults for a new bill, line or field. Each Load method
' reads the first row with the given ID, copies its columns one by one, and returns without
' changing anything when no row matches. The groups share state: LoadLine and LoadField also
' replace _PBillID, LoadField replaces _LLineID, and both recompute _LTFWidth. ClearLine depends
' on the current page size and margins, and ClearField depends on the current line size and IDs.
Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    'Field Property
    ''Line Property
    ''end
    Public Sub LoadPage(ByVal id As String)
        Dim dt As New DataTable
        ' Only the first returned row (index 0) is read, and an empty result leaves every page
        ' field as it was.
        dt = Get_Datatable("SELECT * FROM GUI_Page_Settings WHERE ID='" + id + "'")
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim ind As Integer = 0
        _PBillID = dt.Rows(ind)("ID")
        _PBillFor = dt.Rows(ind)("BillFor")
        _PBillName = dt.Rows(ind)("BillName")
        _PShape = dt.Rows(ind)("Shape")
        _PShapeAxis.Left = dt.Rows(ind)("ShapeX")
        _PShapeAxis.Top = dt.Rows(ind)("ShapeY")
        _PShapeAxis.Right = dt.Rows(ind)("ShapeX1")
        _PShapeAxis.Bottom = dt.Rows(ind)("ShapeY1")
        _PBackType = dt.Rows(ind)("BackType")
        ' BackColor is stored as an ARGB integer that Color.FromArgb turns back into a colour; for
        ' example, -1 gives opaque white.
        _PBackColor = Color.FromArgb(dt.Rows(ind)("BackColor"))
        _PBorder = dt.Rows(ind)("Border")
        _PZoom = dt.Rows(ind)("Zoom")
        ' Val turns the stored border colour into a number first, so text that does not start with
        ' digits gives 0, which is fully transparent black.
        _PBorderColor = Color.FromArgb(Val(dt.Rows(ind)("BorderColor")))
        _PBorderStyle = dt.Rows(ind)("BorderStyle")
        _PBorderWidth = dt.Rows(ind)("BorderWidth")
        ' All is assigned before the four sides, so the per-side columns decide the final margins.
        _PMargin.All = dt.Rows(ind)("MAll")
        _PMargin.Left = dt.Rows(ind)("MLeft")
        _PMargin.Right = dt.Rows(ind)("MRight")
        _PMargin.Bottom = dt.Rows(ind)("MBottom")
        _PMargin.Top = dt.Rows(ind)("MTop")
        _PSetDefault = dt.Rows(ind)("SetDefault")
        _PPaperType = dt.Rows(ind)("PaperType")
        _PPaperRows = dt.Rows(ind)("PaperRows")
        ' PaperName is the only page column checked for DBNull here, and a null becomes an empty
        ' string.
        If Not IsDBNull(dt.Rows(ind)("PaperName")) = True Then
            _PPaperName = dt.Rows(ind)("PaperName")
        Else
            _PPaperName = ""
        End If
        _PPaperSize.Height = dt.Rows(ind)("Height")
        _PPaperSize.Width = dt.Rows(ind)("Width")
        _PPrinterName = dt.Rows(ind)("PrinterName")
        _PTableList = dt.Rows(ind)("Tables")
        _PBaseTable = dt.Rows(ind)("BaseTable")
        _PBaseField = dt.Rows(ind)("BaseField")
        ' Cleared first so a page without an image does not keep the previous page's image.
        _PBackImage = Nothing
        If IsImage(dt.Rows(ind)("BackImage")) = True Then
            _PBackImage = Get_Image(dt.Rows(ind)("BackImage"))
        End If
        ' The Tables column holds table names joined with '+', so "Sales+Items" becomes two
        ' entries. The list is cleared first so that names from a previously loaded page do not
        ' remain. An empty string still gives one empty entry.
        Dim StrAry As String() = _PTableList.Split("+")
        _PTableArrayList.Clear()
        For i As Integer = 0 To StrAry.Length - 1
            _PTableArrayList.Add(StrAry(i))
        Next
        _PCondition = ""
        If Not IsDBNull(dt.Rows(ind)("Condition")) Then
            ' Each occurrence of that character in the stored condition becomes a single quote
            ' before the text is kept.
            _PCondition = dt.Rows(ind)("Condition").Replace("আ", "'")
        End If

        ' The assignment is wrapped so that any exception from the main form is ignored and
        ' loading still counts as complete.
        Try
            MAINFORM.Preview_TAB_BILLLID = _PBillID
        Catch ex As Exception

        End Try
    End Sub

    Public Sub LoadLine(ByVal ID As String)
        Dim dt As New DataTable
        dt = Get_Datatable("SELECT * FROM GUI_Line_Settings WHERE ID='" + ID + "'")

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim ind As Integer = 0
        ' This is the total width of all fields stored under this line ID, taken before the line
        ' row itself is read.
        _LTFWidth = SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" + ID + "' ", False)
        _LLineID = dt.Rows(ind)("ID")
        ' Loading a line also switches the shared bill ID to the bill that owns the line.
        _PBillID = dt.Rows(ind)("Bill_ID")
        _LShape = dt.Rows(ind)("Shape")
        _lShapeAxis.Left = dt.Rows(ind)("ShapeX")
        _lShapeAxis.Top = dt.Rows(ind)("ShapeY")
        _lShapeAxis.Right = dt.Rows(ind)("ShapeX1")
        _lShapeAxis.Bottom = dt.Rows(ind)("ShapeY1")
        _LLineHead = dt.Rows(ind)("LineHead")
        _LLineName = dt.Rows(ind)("LineName")
        ' A null Condition is replaced in the DataTable row itself, so the assignment below always
        ' receives a string.
        If IsDBNull(dt.Rows(ind)("Condition")) = True Then
            dt.Rows(ind)("Condition") = ""
        End If
        _LCondition = dt.Rows(ind)("Condition")
        _LVisible = dt.Rows(ind)("Visible")
        _LBackType = dt.Rows(ind)("BackType")
        _LBackColor = Color.FromArgb(dt.Rows(ind)("BackColor"))
        _LBorder = dt.Rows(ind)("Border")
        _LBorderColor = Color.FromArgb(dt.Rows(ind)("BorderColor"))
        _LBorderStyle = dt.Rows(ind)("BorderStyle")
        _LBorderWidth = dt.Rows(ind)("BorderWidth")
        _LSize.Width = dt.Rows(ind)("Width")
        _LSize.Height = dt.Rows(ind)("Height")
        _LOnPage = dt.Rows(ind)("OnPage")
        _LBackImage = Nothing
        If IsImage(dt.Rows(ind)("BackImage")) = True Then
            _LBackImage = Get_Image(dt.Rows(ind)("BackImage"))
        End If
    End Sub

    Public Sub LoadField(ByVal ID As String)
        Dim dt As New DataTable
        dt = Get_Datatable("SELECT * FROM GUI_Field_Settings WHERE ID='" + ID + "'")
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim ind As Integer = 0
        ' Sums the field widths of the line this field belongs to, taken from this row.
        _LTFWidth = SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" + dt.Rows(ind)("Line_ID").ToString + "' ", False)
        _FFieldID = dt.Rows(ind)("ID")
        ' Loading a field switches the shared bill and line IDs to the field's owners, which
        ' ClearField later uses in its width queries.
        _PBillID = dt.Rows(ind)("Bill_ID")
        _LLineID = dt.Rows(ind)("Line_ID")
        _FFieldName = dt.Rows(ind)("FieldName")
        ' This renames the selected tree node to the stored field name, so a node must be selected
        ' before this is called.
        TreeView.SelectedNode.Text = _FFieldName
        _FFieldType = dt.Rows(ind)("FieldType")
        _FShape = dt.Rows(ind)("Shape")
        _FVisible = dt.Rows(ind)("Visible")
        _FShape = dt.Rows(ind)("Shape")
        _fShapeAxis.Left = dt.Rows(ind)("ShapeX")
        _fShapeAxis.Top = dt.Rows(ind)("ShapeY")
        _fShapeAxis.Right = dt.Rows(ind)("ShapeX1")
        _fShapeAxis.Bottom = dt.Rows(ind)("ShapeY1")
        _FBackType = dt.Rows(ind)("BackType")
        _FBackColor = Color.FromArgb(dt.Rows(ind)("BackColor"))
        _FBorder = dt.Rows(ind)("Border")
        _FBorderColor = Color.FromArgb(dt.Rows(ind)("BorderColor"))
        _FBorderStyle = dt.Rows(ind)("BorderStyle")
        _FBorderWidth = dt.Rows(ind)("BorderWidth")
        _FSize.Height = dt.Rows(ind)("Height")
        _FSize.Width = dt.Rows(ind)("Width")
        _FDirection = dt.Rows(ind)("Direction")
        _FHorizantal = dt.Rows(ind)("Horizantal")
        _FVertical = dt.Rows(ind)("Vertical")
        _FDataType = dt.Rows(ind)("DataType")
        _FDecimalPlace = dt.Rows(ind)("DecimalPlace")
        _FNumberToWord = dt.Rows(ind)("Numbertoword")
        _FDateFormat = dt.Rows(ind)("DateFormat")
        _FPrefix = dt.Rows(ind)("Prefix")
        _FSuffix = dt.Rows(ind)("Suffix")
        _FFindI = dt.Rows(ind)("Find1")
        _FReplaceI = dt.Rows(ind)("Replace1")
        _FFindII = dt.Rows(ind)("Find2")
        _FReplaceII = dt.Rows(ind)("Replace2")
        _FRemoveChar = dt.Rows(ind)("RemoveChar")
        _FWordWrap = dt.Rows(ind)("WordWrap")
        _FFontColor = Color.FromArgb(dt.Rows(ind)("FontColor"))
        _FFormula = dt.Rows(ind)("Formula")
        _FFormulaType = dt.Rows(ind)("FormulaType")
        ' As with the page condition, each occurrence of that character in the expression becomes
        ' a single quote.
        _FFormulaExpression = dt.Rows(ind)("FormulaExpression").Replace("আ", "'")
        _FSort = dt.Rows(ind)("Sort")
        _FFunctions = dt.Rows(ind)("Functions")
        _FPageTotal = dt.Rows(ind)("PageTotal")
        _FOnPage = dt.Rows(ind)("OnPage")
        _FBaseTable = dt.Rows(ind)("BaseTable")
        _FBaseField = dt.Rows(ind)("BaseField")
        _FTable1 = dt.Rows(ind)("Table1")
        _FField1 = dt.Rows(ind)("Field1")
        _FShow1 = dt.Rows(ind)("Show1")
        _FTable2 = dt.Rows(ind)("Table2")
        _FField2 = dt.Rows(ind)("Field2")
        _FShow2 = dt.Rows(ind)("Show2")
        _FTable3 = dt.Rows(ind)("Table3")
        _FField3 = dt.Rows(ind)("Field3")
        _FShow3 = dt.Rows(ind)("Show3")
        _FTable4 = dt.Rows(ind)("Table4")
        _FField4 = dt.Rows(ind)("Field4")
        _FShow4 = dt.Rows(ind)("Show4")
        _FCondition = dt.Rows(ind)("Condition")
        _FBackImage = Nothing

        If IsImage(dt.Rows(ind)("BackImage")) = True Then
            _FBackImage = Get_Image(dt.Rows(ind)("BackImage"))
        End If
        ' FontName is stored as name, size and style separated by commas. For example,
        ' "Arial,10,1" gives Arial 10 pt Bold. Any other number of parts leaves the previous font
        ' in _FFontName.
        Dim StrAry As String() = dt.Rows(ind)("FontName").ToString.Split(",")
        If StrAry.Length = 3 Then
            Dim Fon As String = StrAry(0)
            Dim Siz As Single = Val(StrAry(1))
            Dim Fonst As FontStyle = Val(StrAry(2))
            _FFontName = New Font(Fon, Siz, Fonst)

        End If
    End Sub
    ''' <summary>
    ''' Resets the page values to the defaults for a new bill: 800 by 600 paper, margins of 25, zoom
    ''' 0.5, a white background and no tables or condition. The background image, printer name and
    ''' table list are not touched.
    ''' </summary>
    Public Sub ClearBill()
        _PBillID = 0
        _PBillFor = ""
        _PBillName = ""
        _PBackType = "None"
        _PBackColor = Color.White
        _PBorder = False
        _PZoom = 0.5
        _PBorderColor = Color.Black
        _PBorderStyle = "0.Solid"
        _PBorderWidth = 1
        _PMargin.All = 25
        _PMargin.Left = 25
        _PMargin.Right = 25
        _PMargin.Bottom = 25
        _PMargin.Top = 25
        _PSetDefault = True
        _PPaperType = "Standard"
        _PPaperName = ""
        _PPaperRows = "15"
        _PPaperSize.Height = 600
        _PPaperSize.Width = 800
        _PShapeAxis.All = 0
        _PShapeAxis.Left = 0
        _PShapeAxis.Right = 0
        _PShapeAxis.Top = 0
        _PShapeAxis.Bottom = 0
        _PTableList = ""
        _PBaseTable = ""
        _PBaseField = ""
        _PCondition = ""
    End Sub
    Public Sub ClearLine()
        _LLineID = 0
        ' The line heading comes from the selected tree node, so a node must be selected when a
        ' new line is prepared.
        _LLineHead = TreeView.SelectedNode.Text
        _LLineName = ""
        _LCondition = ""
        _LVisible = True
        _LBackType = "None"
        _LBackColor = Color.White
        _LBorder = False
        _LBorderColor = Color.Black
        _LBorderStyle = "0.Solid"
        _LBorderWidth = 1
        ' A new line spans the paper width inside the left and right margins. With the ClearBill
        ' defaults that is 800 - (25 + 25) = 750.
        _LSize.Width = _PPaperSize.Width - (_PMargin.Left + _PMargin.Right)
        _LSize.Height = 20
        _LShape = "None"
        _lShapeAxis.All = 0
        _lShapeAxis.Left = 0
        _lShapeAxis.Right = 0
        _lShapeAxis.Top = 0
        _lShapeAxis.Bottom = 0
        _LOnPage = "All"
    End Sub
    ''' <summary>
    ''' Returns "Can't Add New Field" when the existing fields already fill the line, and also shows
    ''' that text in a message box. Otherwise it returns an empty string. The field defaults are
    ''' reset in both cases.
    ''' </summary>
    Public Function ClearField()
        Dim str As String = ""
        _FFieldID = 0
        _FFieldName = ""
        _FFieldType = "Table"
        _FShape = ""
        _FVisible = True
        _FBackType = "None"
        _FBackColor = Color.White
        _FBorder = False
        _FBorderColor = Color.White
        _FBorderStyle = "0.Solid"
        _FBorderWidth = 1
        ' A new field takes the height of the current line.
        _FSize.Height = _LSize.Height
        ' The existing field widths are summed for this line and bill. Once that sum reaches the
        ' line width, no room is left.
        If _LSize.Width <= SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" + _LLineID + "' And Bill_ID='" + _PBillID + "'", False) Then
            str = "Can't Add New Field"
        End If
        ' The new field gets whatever width remains. For example, a line of 750 with fields
        ' totalling 600 leaves 150, and a full line leaves zero or less.
        _FSize.Width = _LSize.Width - SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" + _LLineID + "' And Bill_ID='" + _PBillID + "'", False)
        ' Unlike the two queries above, this total counts every field with this Line_ID whatever
        ' its bill.
        _LTFWidth = SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" + _LLineID + "' ", False)
        _FDirection = "None"
        _FHorizantal = "0.Left"
        _FVertical = "1.Middle"
        _FDataType = "Text"
        _FDecimalPlace = 0
        _FNumberToWord = False
        _FDateFormat = ""
        _FPrefix = ""
        _FSuffix = ""
        _FFindI = ""
        _FReplaceI = ""
        _FFindII = ""
        _FReplaceII = ""
        _FRemoveChar = ""
        _FWordWrap = False
        _FFontColor = Color.Black
        ' The default font is 12 pt regular; LoadField replaces it only when the stored font text
        ' has three parts.
        _FFontName = New Font("Microsoft Sans Serif", 12, FontStyle.Regular)
        _FFormula = False
        _FFormulaType = "Text"
        _FFormulaExpression = ""
        _FSort = ""
        _FFunctions = ""
        _FPageTotal = False
        _FOnPage = "All"
        _FBaseTable = ""
        _FBaseField = ""
        _FTable1 = ""
        _FField1 = ""
        _FShow1 = ""
        _FTable2 = ""
        _FField2 = ""
        _FShow2 = ""
        _FTable3 = ""
        _FField3 = ""
        _FShow3 = ""
        _FTable4 = ""
        _FField4 = ""
        _FShow4 = ""
        _FCondition = ""
        _FShape = "None"
        _fShapeAxis.All = 0
        _fShapeAxis.Left = 0
        _fShapeAxis.Right = 0
        _fShapeAxis.Top = 0
        _fShapeAxis.Bottom = 0
        If str <> "" Then
            MsgBox(str)
        End If
        Return str
    End Function


    ''' <summary>
    ''' One handler serves all the listed context-menu items, and the clicked item is told apart by
    ''' its name.
    ''' </summary>
    Private Sub CMSRight_Click(sender As Object, e As System.EventArgs) Handles CMIDeletefield.Click, _
            CMIDuplicatefield.Click, CMIFMoveup.Click, CMIFMovedown.Click, CMINewline.Click, CMIPasteline.Click, _
            CMINewbill.Click, CMIOpenbill.Click, CMIDuplicateBill.Click, CMIRefresh.Click, CMIDeletebill.Click, CMIZoomin.Click, CMIZoomout.Click, CMIExit.Click, _
            CMINewfield.Click, CMIDuplicateline.Click, CMIDeleteline.Click, CMICopyline.Click, CMILMoveup.Click, CMILMovedown.Click, CMIUnSetExceptthis.Click, _
            CMIExportto.Click, CMIImportfrom.Click, CMIReplace.Click, CMIImportlines.Click
        Dim tmp As String
        ' Removes the "CMI" prefix from the item name, so CMIZoomin becomes "Zoomin". That key is
        ' passed to CMIClickItems with the original sender and event arguments.
        tmp = sender.Name.ToString.Replace("CMI", "")
        CMIClickItems(tmp, sender, e)
    End Sub
End Class
