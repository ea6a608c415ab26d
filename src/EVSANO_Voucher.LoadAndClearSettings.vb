''' <summary>
''' Loading and clearing of the text bill designer's page, line and field settings, over the
''' EVSANO_Page_Settings, EVSANO_Line_Settings and EVSANO_Field_Settings tables. Each Load
''' copies one stored row into the _P, _L or _F fields that the property grid wrappers edit.
''' </summary>
Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds the tree as the INVOICE root with its HEADER, BODY and FOOTER heads.
    ''' </summary>
    Sub LoadTree()
        ' The root goes in first so that it is Nodes(0); LoadLineTree and LoadFieldTree reach
        ' every head through TreeView.Nodes(0).
        TreeView.Nodes.Clear()
        CMIPasteline.Enabled = False
        Dim BillNode As New TreeNode()
        ' Each node's Name is the key that later lookups such as Nodes("HEADER") use, so these
        ' names must match the LineHead values stored for lines.
        BillNode.Name = "INVOICE"
        BillNode.Text = "INVOICE"
        BillNode.ContextMenuStrip = CMIBill
        ' ImageIndex follows the tree level across this file: 0 for the root, 1 for the heads, 2
        ' for lines and 3 for fields.
        BillNode.ImageIndex = 0
        TreeView.Nodes.Add(BillNode)
        Dim HeaderNode As New TreeNode()
        HeaderNode.Name = "HEADER"
        HeaderNode.Text = "HEADER"
        HeaderNode.ImageIndex = 1
        HeaderNode.ContextMenuStrip = CMSHeader
        TreeView.Nodes(0).Nodes.Add(HeaderNode)
        Dim BodyNode As New TreeNode()
        BodyNode.Name = "BODY"
        BodyNode.Text = "BODY"
        BodyNode.ImageIndex = 1
        BodyNode.ContextMenuStrip = CMSHeader
        TreeView.Nodes(0).Nodes.Add(BodyNode)
        Dim FooterNode As New TreeNode()
        FooterNode.Name = "FOOTER"
        FooterNode.Text = "FOOTER"
        FooterNode.ImageIndex = 1
        FooterNode.ContextMenuStrip = CMSHeader
        TreeView.Nodes(0).Nodes.Add(FooterNode)
        ' ExpandAll runs once, after all four nodes are added, so that the three heads show open
        ' under the root.
        TreeView.ExpandAll()
    End Sub

    ''' <summary>
    ''' Writes the in-memory _P fields back to the page row with this ID, the reverse of LoadPage.
    ''' Text values go in as parameters, and the numeric and flag values are joined into the SQL
    ''' text.
    ''' </summary>
    Sub UPDatePage(ByVal ID As Integer)
        ' The condition's single quotes are swapped for the same character that LoadPage turns
        ' back into quotes, so saving and then loading gives the same text.
        General_Class.Cmd_Execute_Params("Update  EVSANO_Page_Settings Set BillFor=@BillFor,BillName=@BillName,Zoom='" & _PZoom & "',MAll='" & _PMargin.All & "',MLeft='" & _PMargin.Left & "',MRight='" & _PMargin.Right & "',MBottom='" & _PMargin.Bottom & "',MTop='" & _PMargin.Top & "',SetDefault='" & _PSetDefault & "',PaperType=@PaperType,PaperRows=@PaperRows,Height='" & _PPaperSize.Height & "',Width='" & _PPaperSize.Width & "',PrinterName=@PrinterName,Tables=@Tables,BaseTable=@BaseTable,BaseField=@BaseField,Condition=@Condition Where ID='" & ID & "' ", General_Class.Text_Param("@BillFor", _PBillFor), General_Class.Text_Param("@BillName", _PBillName), General_Class.Text_Param("@PaperType", _PPaperType), General_Class.Text_Param("@PaperRows", _PPaperRows), General_Class.Text_Param("@PrinterName", _PPrinterName), General_Class.Text_Param("@Tables", _PTableList), General_Class.Text_Param("@BaseTable", _PBaseTable), General_Class.Text_Param("@BaseField", _PBaseField), General_Class.Text_Param("@Condition", _PCondition.Replace("'", "আ")))
    End Sub

    Sub LoadLineTree(ByVal LineHead As String)
        ' The test ignores case and matches on part of the text, so "Header" and "PageFooter" both
        ' qualify. Any other head adds no nodes.
        If LineHead.ToLower.Contains("header") _
            Or LineHead.ToLower.Contains("footer") _
            Or LineHead.ToLower.Contains("body") Then
            Dim Lines As New DataTable
            ' Lines are filtered on _PBillID, so LoadPage or LoadLine must have set it first. The
            ' sort key is the database function removechar applied to the line name.
            Lines = General_Class.Get_Datatable("SELECT ID,LineName FROM EVSANO_Line_Settings WHERE Bill_ID='" & _PBillID & "' And LineHead='" & LineHead & "' Order By dbo.removechar(linename)")
            For i As Integer = 0 To Lines.Rows.Count - 1
                Dim _ID As Integer = Lines.Rows(i)("ID")
                Dim LineNode As New TreeNode()
                LineNode.Name = Lines.Rows(i)("LineName")
                LineNode.Text = Lines.Rows(i)("LineName")
                LineNode.Tag = _ID
                LineNode.ImageIndex = 2
                LineNode.ContextMenuStrip = CMSLine
                ' The parent is found by name, so LineHead must equal one of the head node names.
                ' If no node has that name, Nodes(LineHead) returns Nothing and the Add call
                ' fails.
                TreeView.Nodes(0).Nodes(LineHead).Nodes.Add(LineNode)
                ' Each line's fields load right after its own node is added, so the line node can
                ' be found by name in LoadFieldTree.
                LoadFieldTree(_ID, _PBillID, LineHead, Lines.Rows(i)("LineName"))
            Next
        End If
    End Sub

    Sub LoadFieldTree(ByVal LID As String, ByVal BID As String, ByVal LinehEAD As String, ByVal LineName As String)
        ' Returns without adding anything when the currently selected node already has children.
        ' The check needs a selected node, whatever line is being filled.
        If TreeView.SelectedNode.Nodes.Count <> 0 Then
            Exit Sub
        End If
        Dim Fields As New DataTable
        ' Descript is "B:" plus the border, the prefix, then "." and a table.show pair taken from
        ' the highest-numbered non-empty Show. For example, Border 1, prefix "Rs", Show2 "Name"
        ' with Table2 "Customer" and Show3/Show4 empty gives "B:1,Rs,.Customer.Name". Under SQL
        ' Server's default null handling, a NULL part makes the whole text NULL, and the tooltip
        ' is then empty.
        Fields = General_Class.Get_Datatable("SELECT ID,FieldName,'B:'+Convert(varchar(20),Border)+','+Prefix+','+'.'+(Case When Show4<>'' Then Table4+'.'+Show4 When Show3<>'' Then Table3+'.'+Show3 When Show2<>'' Then Table2+'.'+Show2 When Show1<>'' Then Table1+'.'+Show1 Else BaseTable+'.'+BaseField End) AS Descript FROM EVSANO_Field_Settings WHERE Bill_ID='" & BID & "' And Line_ID='" & LID & "' Order By dbo.removechar(FieldName)")
        For i As Integer = 0 To Fields.Rows.Count - 1
            Dim _ID As Integer = Fields.Rows(i)("ID")
            Dim FieldNode As New TreeNode()
            FieldNode.Name = Fields.Rows(i)("FieldName")
            FieldNode.Text = Fields.Rows(i)("FieldName")
            FieldNode.Tag = _ID
            FieldNode.ToolTipText = Fields.Rows(i)("Descript").ToString
            FieldNode.ImageIndex = 3
            FieldNode.ContextMenuStrip = CMSField
            ' The path root → head → line is resolved by name. With two lines of the same name
            ' under one head, Nodes(LineName) returns the first one, and both lines' fields land
            ' there.
            TreeView.Nodes(0).Nodes(LinehEAD).Nodes(LineName).Nodes.Add(FieldNode)
        Next
    End Sub

    Public Sub LoadPage(ByVal id As String)
        Dim dt As New DataTable
        ' Only the first matching row is read. When no row matches, every _P field keeps its
        ' earlier value.
        dt = General_Class.Get_Datatable("SELECT * FROM EVSANO_Page_Settings WHERE ID='" + id + "'")
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim ind As Integer = 0
        ' This makes the loaded page the current bill. LoadLineTree filters on _PBillID, and
        ' ClearField also reads it.
        _PBillID = dt.Rows(ind)("ID")
        _PBillFor = dt.Rows(ind)("BillFor").ToString
        _PBillName = dt.Rows(ind)("BillName").ToString
        _PZoom = dt.Rows(ind)("Zoom").ToString
        ' All sets the four sides at once. The side assignments after it override it.
        _PMargin.All = Val(dt.Rows(ind)("MAll").ToString)
        _PMargin.Left = Val(dt.Rows(ind)("MLeft").ToString)
        _PMargin.Right = Val(dt.Rows(ind)("MRight").ToString)
        _PMargin.Bottom = Val(dt.Rows(ind)("MBottom").ToString)
        _PMargin.Top = Val(dt.Rows(ind)("MTop").ToString)
        ' A NULL SetDefault reads as False, not as an error.
        _PSetDefault = Not IsDBNull(dt.Rows(ind)("SetDefault")) AndAlso CBool(dt.Rows(ind)("SetDefault"))
        _PPaperType = dt.Rows(ind)("PaperType").ToString
        _PPaperRows = dt.Rows(ind)("PaperRows").ToString
        ' Val turns non-numeric or empty text into 0, so a bad size loads as 0 rather than
        ' raising.
        _PPaperSize.Height = Val(dt.Rows(ind)("Height").ToString)
        _PPaperSize.Width = Val(dt.Rows(ind)("Width").ToString)
        _PPrinterName = dt.Rows(ind)("PrinterName").ToString
        _PTableList = dt.Rows(ind)("Tables").ToString
        _PBaseTable = dt.Rows(ind)("BaseTable").ToString
        _PBaseField = dt.Rows(ind)("BaseField").ToString
        ' Tables are stored joined by "+", e.g. "Sales+Customer" gives two entries.
        Dim StrAry As String() = _PTableList.Split("+")
        ' The list is emptied first so that loading a second page does not add to the first page's
        ' tables. An empty Tables value still leaves one empty entry, because Split returns one
        ' element.
        _PTableArrayList.Clear()
        For i As Integer = 0 To StrAry.Length - 1
            _PTableArrayList.Add(StrAry(i))
        Next
        ' Reset here so that a NULL condition gives "" and not the condition of the page loaded
        ' before.
        _PCondition = ""
        If Not IsDBNull(dt.Rows(ind)("Condition")) Then
            ' The stored text holds "আ" where a single quote belongs.
            _PCondition = dt.Rows(ind)("Condition").Replace("আ", "'")
        End If
    End Sub

    Public Sub LoadLine(ByVal ID As String)
        Dim dt As New DataTable
        dt = General_Class.Get_Datatable("SELECT * FROM EVSANO_Line_Settings WHERE ID='" + ID + "'")
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim ind As Integer = 0
        ' Total width of all fields already on this line, used to check room for new fields.
        _LTFWidth = General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" + ID + "' ", False)
        _LLineID = dt.Rows(ind)("ID")
        ' Loading a line also switches _PBillID to that line's bill.
        _PBillID = dt.Rows(ind)("Bill_ID")
        _LLineHead = dt.Rows(ind)("LineHead").ToString
        _LLineName = dt.Rows(ind)("LineName").ToString
        ' Visible counts only a nonzero number as true. Val("True") is 0, while Border below also
        ' accepts the text "True".
        _LVisible = Val(dt.Rows(ind)("Visible").ToString) <> 0
        _LBorder = dt.Rows(ind)("Border").ToString.ToUpper = "TRUE" Or Val(dt.Rows(ind)("Border").ToString) <> 0
        _LBorderStyle = dt.Rows(ind)("BorderStyle").ToString
        _LMergeLine = dt.Rows(ind)("MergeLine").ToString
        _LSize.Width = Val(dt.Rows(ind)("Width").ToString)
        _LSize.Height = Val(dt.Rows(ind)("Height").ToString)
        _LOnPage = dt.Rows(ind)("OnPage").ToString
    End Sub

    Public Sub LoadField(ByVal ID As String)
        Dim dt As New DataTable
        dt = General_Class.Get_Datatable("SELECT * FROM EVSANO_Field_Settings WHERE ID='" + ID + "'")
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim ind As Integer = 0
        ' The sum covers every field on this field's line, the field itself included.
        _LTFWidth = General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" + dt.Rows(ind)("Line_ID").ToString + "' ", False)
        _FFieldID = dt.Rows(ind)("ID")
        _PBillID = dt.Rows(ind)("Bill_ID")
        _LLineID = dt.Rows(ind)("Line_ID")
        _FFieldName = dt.Rows(ind)("FieldName").ToString
        ' Needs a selected tree node. Its caption is kept in step with the stored field name.
        TreeView.SelectedNode.Text = _FFieldName
        _FFieldType = dt.Rows(ind)("FieldType").ToString
        _FVisible = Val(dt.Rows(ind)("Visible").ToString) <> 0
        _FBorder = dt.Rows(ind)("Border").ToString.ToUpper = "TRUE" Or Val(dt.Rows(ind)("Border").ToString) <> 0
        _FBorderStyle = dt.Rows(ind)("BorderStyle").ToString
        _FSize.Height = Val(dt.Rows(ind)("Height").ToString)
        _FSize.Width = Val(dt.Rows(ind)("Width").ToString)
        _FHorizantal = dt.Rows(ind)("Horizantal").ToString
        _FDataType = dt.Rows(ind)("DataType").ToString
        _FDecimalPlace = Val(dt.Rows(ind)("DecimalPlace").ToString)
        ' NumberToWord and Formula are true only for the text "TRUE" in any case; a numeric 1
        ' reads as False. PageTotal, below, accepts either form.
        _FNumberToWord = dt.Rows(ind)("Numbertoword").ToString.ToUpper = "TRUE"
        _FDateFormat = dt.Rows(ind)("DateFormat").ToString
        _FPrefix = dt.Rows(ind)("Prefix").ToString
        _FSuffix = dt.Rows(ind)("Suffix").ToString
        _FFindI = dt.Rows(ind)("Find1").ToString
        _FReplaceI = dt.Rows(ind)("Replace1").ToString
        _FFindII = dt.Rows(ind)("Find2").ToString
        _FReplaceII = dt.Rows(ind)("Replace2").ToString
        _FRemoveChar = dt.Rows(ind)("RemoveChar").ToString
        _FFormula = dt.Rows(ind)("Formula").ToString.ToUpper = "TRUE"
        _FFormulaType = dt.Rows(ind)("FormulaType").ToString
        ' Same quote restoring as the page condition.
        _FFormulaExpression = dt.Rows(ind)("FormulaExpression").ToString.Replace("আ", "'")
        _FSort = dt.Rows(ind)("Sort").ToString
        _FFunctions = dt.Rows(ind)("Functions").ToString
        _FPageTotal = dt.Rows(ind)("PageTotal").ToString.ToUpper = "TRUE" Or Val(dt.Rows(ind)("PageTotal").ToString) <> 0
        _FOnPage = dt.Rows(ind)("OnPage").ToString
        _FBaseTable = dt.Rows(ind)("BaseTable").ToString
        _FBaseField = dt.Rows(ind)("BaseField").ToString
        _FTable1 = dt.Rows(ind)("Table1").ToString
        _FField1 = dt.Rows(ind)("Field1").ToString
        _FShow1 = dt.Rows(ind)("Show1").ToString
        _FTable2 = dt.Rows(ind)("Table2").ToString
        _FField2 = dt.Rows(ind)("Field2").ToString
        _FShow2 = dt.Rows(ind)("Show2").ToString
        _FTable3 = dt.Rows(ind)("Table3").ToString
        _FField3 = dt.Rows(ind)("Field3").ToString
        _FShow3 = dt.Rows(ind)("Show3").ToString
        _FTable4 = dt.Rows(ind)("Table4").ToString
        _FField4 = dt.Rows(ind)("Field4").ToString
        _FShow4 = dt.Rows(ind)("Show4").ToString
        ' Unlike the page condition, this text is used as stored, with no quote restoring.
        _FCondition = dt.Rows(ind)("Condition").ToString
    End Sub

    ''' <summary>
    ''' Puts every _P field back to the defaults for a new bill.
    ''' </summary>
    Public Sub ClearBill()
        ' The ID is a string, so this stores "0".
        _PBillID = 0
        _PBillFor = ""
        _PBillName = ""
        ' For the text bill the zoom is the font size of the preview text (held as text).
        _PZoom = 9
        _PMargin.All = 0
        _PMargin.Left = 0
        _PMargin.Right = 0
        _PMargin.Bottom = 0
        _PMargin.Top = 0
        ' New bills start marked as the default.
        _PSetDefault = True
        _PPaperType = "Standard"
        _PPaperName = ""
        ' The row count is held as text, like the value LoadPage reads.
        _PPaperRows = "15"
        _PPaperSize.Height = 600
        _PPaperSize.Width = 800
        _PPrinterName = ""
        _PTableList = ""
        _PBaseTable = ""
        _PBaseField = ""
        _PCondition = ""
    End Sub

    ''' <summary>
    ''' Uses the current _PPaperSize and _PMargin, so the page must be loaded or cleared first.
    ''' Otherwise the default width comes from whatever page was last in memory.
    ''' </summary>
    Public Sub ClearLine()
        ' 0 is the line ID while nothing is stored for it.
        _LLineID = 0
        ' Needs a selected tree node. The new line's head takes that node's text.
        _LLineHead = TreeView.SelectedNode.Text
        _LLineName = ""
        _LVisible = True
        _LBorder = False
        _LBorderStyle = "None"
        _LMergeLine = "None"
        ' The line fills the printable width. With the defaults, 800 - (0 + 0) = 800.
        _LSize.Width = _PPaperSize.Width - (_PMargin.Left + _PMargin.Right)
        ' A new line starts one unit high, and ClearField copies this height to each new field.
        _LSize.Height = 1
        _LOnPage = "All"
    End Sub

    ''' <summary>
    ''' Returns "" on success, or the message text after showing it in a box.
    ''' </summary>
    Public Function ClearField()
        ' str stays "" unless the line is already full. The caller reads this returned text.
        Dim str As String = ""
        _FFieldID = 0
        _FFieldName = ""
        _FFieldType = "Table"
        _FVisible = True
        _FBorder = False
        _FBorderStyle = "None"
        ' A new field takes the height of the current line, so ClearLine or LoadLine must have set
        ' _LSize.
        _FSize.Height = _LSize.Height
        ' When fields on this line and bill already use the full line width, the message is set.
        If _LSize.Width <= General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" + _LLineID + "' And Bill_ID='" + _PBillID + "'", False) Then
            str = "Can't Add New Field"
        End If
        ' A new field gets the remaining width of the line.
        _FSize.Width = _LSize.Width - General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" + _LLineID + "' And Bill_ID='" + _PBillID + "'", False)
        ' Unlike the two sums above, this one has no Bill_ID filter and counts every field on the
        ' line, the same way as LoadLine and LoadField.
        _LTFWidth = General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" + _LLineID + "' ", False)
        ' The default alignment is the text "0.Left".
        _FHorizantal = "0.Left"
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
        ' The message box comes only after every _F field is reset, so the fields are cleared even
        ' when the new field is refused.
        If str <> "" Then
            MsgBox(str)
        End If
        Return str
    End Function
End Class
