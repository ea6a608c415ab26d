Imports DevExpress.XtraBars
Imports System.IO
Imports System.IO.File
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Data.SqlClient
Imports SelnoNix.General_Class
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraLayout
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters


Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Event"
    ''' <summary>
    ''' Carries out each context-menu command of the bill layout designer, choosing a branch by the
    ''' Field string. Layouts live in three tables. GUI_Page_Settings holds one row per bill,
    ''' GUI_Line_Settings holds lines tied to it by Bill_ID and LineHead (HEADER, BODY or FOOTER),
    ''' and GUI_Field_Settings holds fields tied by Bill_ID and Line_ID. The TreeView mirrors this
    ''' as root, then band nodes, then line nodes, then field nodes, and each line or field node
    ''' keeps its row ID in Tag. Branches share the form state _PBillID, _LLineID, _LLineHead and
    ''' _LLineName, and many end by reloading the tree and putting a property object into
    ''' PropertyGrid1. Copyline must run before Pasteline, because the copied line ID is passed
    ''' along in CMIPasteline.Tag.
    ''' </summary>
    Public Sub CMIClickItems(ByVal Field As String, ByVal Sender As Object, ByVal e As System.EventArgs)


        ' Paste is enabled as soon as Copyline is chosen, before that branch checks whether the
        ' selected node sits under a band.
        If Field = "Copyline" Then CMIPasteline.Enabled = True

        If Field = "Newbill" Then
            ' The form's bill state is cleared before the dialog opens, so an existing bill's
            ' values do not mix into the new one.
            ClearBill() : Newvoucher.AccessibleDescription = "GUI"
            If Newvoucher.ShowDialog() = Windows.Forms.DialogResult.OK Then
                LoadTree() : _PBillName = Newvoucher.NewBillName.Text : _PBillFor = Newvoucher.BillFor.Text
                ' The duplicate check matches on BillName alone, so a name already in use under a
                ' different BillFor is still refused.
                If Single_Integer_Params("Select Count(*) From GUI_Page_Settings Where BillName=@BillName", Text_Param("@BillName", _PBillName)) <> 0 Then
                    MsgBox("Already Exist", MsgBoxStyle.Information) : Exit Sub
                End If
                ' The new page row takes its layout values from the current _P* form fields; only
                ' the name, bill-for, printer, table and condition values go in as parameters.
                Process = Cmd_Execute_Params("Insert Into GUI_Page_Settings (BillFor,BillName,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType,BackColor,Border,Zoom,BorderColor,BorderStyle,BorderWidth,MAll,MLeft,MRight,MBottom,MTop,SetDefault,PaperType,PaperRows,Height,Width,PrinterName,Tables,BaseTable,BaseField,Condition) Values(@BillFor,@BillName,'" & _PShape & "','" & _PShapeAxis.Left & "','" & _PShapeAxis.Top & "','" & _PShapeAxis.Right & "','" & _PShapeAxis.Bottom & "','" & _PBackType & "','" & _PBackColor.ToArgb & "','" & _PBorder & "','" & _PZoom & "','" & _PBorderColor.ToArgb & "','" & _PBorderStyle & "','" & _PBorderWidth & "','" & _PMargin.All & "','" & _PMargin.Left & "','" & _PMargin.Right & "','" & _PMargin.Bottom & "','" & _PMargin.Top & "','" & _PSetDefault & "','" & _PPaperType & "','" & _PPaperRows & "','" & _PPaperSize.Height & "','" & _PPaperSize.Width & "',@PrinterName,@Tables,@BaseTable,@BaseField,@Condition)",
                    Text_Param("@BillFor", _PBillFor), Text_Param("@BillName", _PBillName), Text_Param("@PrinterName", _PPrinterName), Text_Param("@Tables", _PTableList), Text_Param("@BaseTable", _PBaseTable), Text_Param("@BaseField", _PBaseField), Text_Param("@Condition", _PCondition))

                If Process Then
                    ' The new bill's ID is taken as the largest ID in the table after the insert,
                    ' which assumes no other row was inserted in between.
                    LoadTree() : _PBillID = SingleInteger("Select Max(ID) From GUI_Page_Settings", False)
                    ' Mode "New" marks the grid as editing a bill that was just created, as
                    ' opposed to "Open".
                    Dim PSetProp As New GUI_Page_Property : PropertyGrid1.SelectedObject = PSetProp : Mode = "New"
                End If
            End If
        ElseIf Field = "Openbill" Then
            ' SearchedBill will hold the '+'-separated table list of the opened bill.
            ClearBill() : Dim SearchedBill() As String
            Using SearchForm As New Searchvoucher
                SearchForm.Tag = "Open" : SearchForm.AccessibleDescription = "GUI"
                If SearchForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The bill ID is looked up by both BillName and BillFor; if no row matches,
                    ' the lookup returns 0 and the branch stops below.
                    LoadTree() : _PBillName = SearchForm.NewBillName.Text : _PBillFor = SearchForm.BillFor.Text : _PBillID = Single_Integer_Params("SELECT ID FROM GUI_Page_Settings WHERE BillName=@BillName And BillFor=@BillFor", Text_Param("@BillName", _PBillName), Text_Param("@BillFor", _PBillFor))
                    If _PBillID = 0 Then Exit Sub
                    ' LoadPage(_PBillID) fills the page state, including _PTableList, which the
                    ' following lines read.
                    LoadTree() : LoadPage(_PBillID)
                    ' The table list is stored as one string joined by '+'; for example
                    ' "Sales+Customers" splits into "Sales" and "Customers".
                    SearchedBill = _PTableList.Split(New Char() {"+"})
                    ' The list is cleared first so tables from a bill opened earlier do not
                    ' remain.
                    _PTableArrayList.Clear()
                    For i = 0 To SearchedBill.Length - 1
                        _PTableArrayList.Add(SearchedBill(i).ToString)
                    Next
                    Dim PSetProp As New GUI_Page_Property : PropertyGrid1.SelectedObject = PSetProp : Mode = "Open"
                End If
            End Using

        ElseIf Field = "UnSetExceptthis" Then
            ' Flags the current bill as default; the next statement clears the flag on every other
            ' bill, so only this ID is left with SetDefault = 1.
            Cmd_Execute("UPDATE GUI_Page_Settings SET SetDefault =1 WHERE ID='" & _PBillID & "'")
            Cmd_Execute("UPDATE GUI_Page_Settings SET SetDefault =0 WHERE ID<>'" & _PBillID & "'")
        ElseIf Field = "Newline" Then
            ' A new line can only be added while a band node (HEADER, BODY or FOOTER) is selected;
            ' any other selection leaves the branch.
            Dim PNode As String = TreeView.SelectedNode.Text
            If PNode.Contains("HEADER") Or PNode.Contains("BODY") Or PNode.Contains("FOOTER") Then
            Else
                Exit Sub
            End If
            If _PBillID = "" Then Exit Sub
            ClearLine()
            ' The next free name of the form "LineN" is generated within this bill and band, for
            ' example Line3 when Line1 and Line2 already exist.
            _LLineName = Get_NextVNumber("gui_line_settings", "LineName", "Line", " And (Bill_ID='" & _PBillID & "' And LineHead='" & _LLineHead & "') ")
            ' The insert takes its values from the _L* line defaults that ClearLine has just
            ' reset.
            Process = Cmd_Execute("Insert Into GUI_Line_Settings (Bill_ID,LineHead,LineName,Visible,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType,BackColor,Border,BorderColor,BorderStyle,BorderWidth,Width,Height,OnPage,Condition) Values('" & _PBillID & "','" & _LLineHead & "','" & _LLineName & "','" & _LVisible & "','" & _LShape & "','" & _lShapeAxis.Left & "','" & _lShapeAxis.Top & "','" & _lShapeAxis.Right & "','" & _lShapeAxis.Bottom & "','" & _LBackType & "','" & _LBackColor.ToArgb & "','" & _LBorder & "','" & _LBorderColor.ToArgb & "','" & _LBorderStyle & "','" & _LBorderWidth & "','" & _LSize.Width & "','" & _LSize.Height & "','" & _LOnPage & "','" & _LCondition & "')")
            If Process Then
                Dim TN As New TreeNode
                ' The new line's ID comes from Max(ID) and is stored in both _LLineID and the new
                ' tree node's Tag.
                _LLineID = SingleInteger("Select Max(ID) From GUI_Line_Settings", False)
                ' The band node is found by key under the root node, which relies on band nodes
                ' being named by their band text.
                TN.Name = _LLineName : TN.Text = _LLineName : TN.Tag = _LLineID : TN.ContextMenuStrip = CMSLine : TN.ImageIndex = 2 : TreeView.Nodes.Item(0).Nodes.Item(PNode).Nodes.Add(TN)
                Dim PSetProp As New GuI_Line_Propery : PropertyGrid1.SelectedObject = PSetProp
            End If
        ElseIf Field = "DuplicateBill" Then
            ' Duplicating a bill copies the page row, then each line row, then the field rows of
            ' each line, and gives every copy the new parent IDs.
            Dim NewBillName As String = "" : Dim NewBillFor As String = ""
            Newvoucher.Tag = "New" : Newvoucher.AccessibleDescription = "GUI"
            If Newvoucher.ShowDialog() = Windows.Forms.DialogResult.OK Then
                NewBillName = Newvoucher.NewBillName.Text : NewBillFor = Newvoucher.BillFor.Text
                Dim Numfield As New ArrayList : Dim Strfield As New ArrayList
                ' Each string override is written as "Column^'value'"; the bill name has its
                ' single quotes doubled so it stays inside the quoted literal.
                Numfield.Add("ID") : Strfield.Add("BillName^'" & NewBillName.Replace("'", "''") & "'")
                Dim Find As String = "" : Dim Replace As String = ""
                ' The optional Find/Replace pair is passed to the line and field copies below. A
                ' blank Find skips the Replace prompt.
                Find = InputBox("Find What", "Find", "") : Replace = ""
                If Find.Replace(" ", "") <> "" Then
                    Replace = InputBox(Find & " Replace To", "Find", "")
                Else
                    Find = ""
                End If
                ' If the replacement is blank, both values are cleared, so for example Find
                ' "Sales" with an empty Replace results in no substitution at all.
                If Replace.Replace(" ", "") = "" Then Find = "" : Replace = ""
                ' The page row is copied with ID in the numeric list and BillName overridden, and
                ' "BillFor" and the new bill-for value are passed as the last two arguments.
                If Get_Duplicate_Table_Row("gui_page_settings", Numfield, Strfield, " Where ID='" & _PBillID & "'", "BillFor", NewBillFor) Then
                    Dim NewBillID As Integer = SingleInteger("Select Max(ID) From Gui_Page_Settings", False)

                    ' Only the source bill's line IDs are read; each one is copied on its own so
                    ' that its fields can be pointed at the matching new line.
                    Dim DTLine As New DataTable : DTLine = Get_Datatable("Select ID From Gui_Line_Settings Where Bill_ID='" & _PBillID & "'")
                    For i = 0 To DTLine.Rows.Count - 1
                        Numfield.Clear() : Strfield.Clear() : Numfield.Add("ID") : Strfield.Add("Bill_ID^'" & NewBillID & "'")
                        If Get_Duplicate_Table_Row("gui_line_settings", Numfield, Strfield, " Where ID='" & DTLine.Rows(i).Item(0) & "'", Find, Replace) Then
                            ' The new line's ID, found as the current Max(ID), becomes the Line_ID
                            ' of its copied fields, and Bill_ID is set to the new bill.
                            Dim NewLineID As Integer = SingleInteger("Select Max(ID) From Gui_Line_Settings ", False) : Numfield.Clear() : Strfield.Clear() : Numfield.Add("ID") : Strfield.Add("Bill_ID^'" & NewBillID & "'") : Strfield.Add("Line_ID^'" & NewLineID & "'")
                            If Get_Duplicate_Table_Row("gui_field_settings", Numfield, Strfield, " Where Line_ID='" & DTLine.Rows(i).Item(0) & "'", Find, Replace) Then
                            Else
                                ' If a field copy fails, every row already written for the new
                                ' bill (page, lines and fields) is deleted before the branch
                                ' exits.
                                Cmd_Execute("Delete From Gui_Page_Settings Where ID='" & NewBillID & "'") : Cmd_Execute("Delete From Gui_Line_Settings Where Bill_ID='" & NewBillID & "'") : Cmd_Execute("Delete From Gui_Field_Settings Where Bill_ID='" & NewBillID & "'") : MsgBox("Duplication Failed") : Exit Sub
                            End If
                        Else
                            ' If a line copy fails, the same rollback is done: all three tables
                            ' are purged of the new bill's ID.
                            Cmd_Execute("Delete From Gui_Page_Settings Where ID='" & NewBillID & "'") : Cmd_Execute("Delete From Gui_Line_Settings Where Bill_ID='" & NewBillID & "'") : Cmd_Execute("Delete From Gui_Field_Settings Where Bill_ID='" & NewBillID & "'") : MsgBox("Duplication Failed") : Exit Sub
                        End If
                    Next
                    MsgBox("Duplicate Successfull") : LoadTree() : PropertyGrid1.SelectedObject = Nothing
                End If
            End If
        ElseIf Field = "Deletebill" Then
            ' Rows are removed in the order page, lines, fields, all keyed by the current bill ID,
            ' and nothing asks for confirmation first.
            Cmd_Execute("delete from GUI_Page_Settings Where ID='" & _PBillID & "'")
            Cmd_Execute("delete from GUI_Line_Settings Where Bill_ID='" & _PBillID & "'")
            Cmd_Execute("delete from GUI_Field_Settings Where Bill_ID='" & _PBillID & "'")
            LoadTree() : PropertyGrid1.SelectedObject = Nothing : MsgBox("Refresh Successfully")
        ElseIf Field = "Refresh" Then
            ' Refresh renumbers the names of lines within each band, and of fields within each
            ' line, so they run without gaps from 1.
            Dim LineHeads As New ArrayList : LineHeads.Add("HEADER") : LineHeads.Add("BODY") : LineHeads.Add("FOOTER")

            For i = 0 To LineHeads.Count - 1
                ' Lines of one band are read in the order produced by dbo.removechar on LineName;
                ' that order decides which line becomes Line1, Line2 and so on.
                Dim UpdateLine As New DataTable : UpdateLine = Get_Datatable("Select ID From GUI_Line_Settings Where LineHead='" & LineHeads(i) & "' And Bill_ID='" & _PBillID & "' Order By dbo.removechar(linename)")
                For k = 0 To UpdateLine.Rows.Count - 1
                    ' The k-th line in that order is renamed "Line" & (k + 1); for example, three
                    ' lines become Line1, Line2 and Line3.
                    Cmd_Execute("Update GUI_Line_Settings Set LineName='" & "Line" & k + 1 & "' Where ID='" & UpdateLine.Rows(k).Item(0) & "'")
                    ' The fields of this line are read in the same way, ordered by dbo.removechar
                    ' on FieldName.
                    Dim UpdateField As New DataTable : UpdateField = Get_Datatable("Select ID From GUI_Field_Settings Where Bill_ID='" & _PBillID & "' And Line_ID='" & UpdateLine.Rows(k).Item(0) & "'  Order By dbo.removechar(FieldName)")
                    For v = 0 To UpdateField.Rows.Count - 1
                        ' Fields are renamed Field1, Field2 and so on, in that order within their
                        ' line.
                        Cmd_Execute("Update GUI_Field_Settings Set FieldName='" & "Field" & v + 1 & "' Where ID='" & UpdateField.Rows(v).Item(0) & "'")
                    Next
                Next
            Next
            LoadTree() : If _PBillID = 0 Then Exit Sub
            ' The page is reloaded from the database so that the tree and the property grid show
            ' the new names.
            LoadTree() : LoadPage(_PBillID)
            Dim PSetProp As New GUI_Page_Property : PropertyGrid1.SelectedObject = PSetProp : Mode = "Open" : MsgBox("Refresh Successfully")
        ElseIf Field = "Copyline" Then
            ' Copying is allowed only for a node whose parent is a band node, which means a line
            ' node.
            Dim PPNode As String = TreeView.SelectedNode.Parent.Text
            Dim PNode As String = TreeView.SelectedNode.Text
            If PPNode.Contains("HEADER") Or PPNode.Contains("BODY") Or PPNode.Contains("FOOTER") Then
            Else
                Exit Sub
            End If
            ' The copied line's row ID is kept in the Paste item's Tag for the Pasteline branch to
            ' read.
            CMIPasteline.Tag = TreeView.SelectedNode.Tag : CMIPasteline.Enabled = True
        ElseIf Field = "Pasteline" Then
            ' Pasting needs a band node to be selected; the copy goes into that band even if it
            ' differs from the source line's band.
            Dim PNode As String = TreeView.SelectedNode.Text
            If PNode.Contains("HEADER") Or PNode.Contains("BODY") Or PNode.Contains("FOOTER") Then
            Else
                Exit Sub
            End If
            Dim LnumericFields As New ArrayList : Dim LstrFields As New ArrayList
            ' The pasted line gets the next free "LineN" name within the target band of the
            ' current bill.
            LnumericFields.Clear() : LstrFields.Clear() : Dim LLineName As String = Get_NextVNumber("gui_line_settings", "LineName", "Line", " And (Bill_ID='" & _PBillID & "' And LineHead='" & PNode & "') ")
            ' LineName and LineHead are overridden so the copy belongs to the selected band; ID is
            ' listed as a numeric field.
            LstrFields.Add("LineName^'" & LLineName & "'") : LstrFields.Add("LineHead^'" & PNode & "'") : LnumericFields.Add("ID")
            If Get_Duplicate_Table_Row("gui_line_settings", LnumericFields, LstrFields, " Where ID='" & CMIPasteline.Tag & "'", "", "") Then
                ' The source line's field IDs are collected, and the new line's ID is taken as
                ' Max(ID) right after the line copy.
                Dim FNo As New DataTable : FNo = Get_Datatable("Select ID From Gui_Field_Settings Where Line_ID='" & CMIPasteline.Tag & "'") : Dim NewLine As Integer = SingleInteger("Select Max(ID) From Gui_Line_Settings", False)
                For K = 0 To FNo.Rows.Count - 1
                    ' Each field copy keeps its own values except Line_ID, which is set to the new
                    ' line.
                    LnumericFields.Clear() : LstrFields.Clear() : LnumericFields.Add("ID") : LstrFields.Add("Line_ID^'" & NewLine & "'")
                    If Get_Duplicate_Table_Row("Gui_Field_settings", LnumericFields, LstrFields, " Where ID='" & FNo.Rows(K).Item(0) & "'", "", "") Then
                    Else
                        ' If any field copy fails, the new line and the fields already copied to
                        ' it are deleted and the paste is abandoned.
                        Cmd_Execute("Delete From Gui_Line_Settings Where ID='" & NewLine & "'") : Cmd_Execute("Delete From Gui_Field_Settings Where Line_ID='" & NewLine & "'") : MsgBox("Paste Failed") : Exit Sub
                    End If
                Next
            End If
            LoadTree() : If _PBillID = 0 Then Exit Sub
            LoadTree() : LoadPage(_PBillID)
            Dim PSetProp As New GUI_Page_Property : PropertyGrid1.SelectedObject = PSetProp : MsgBox("Pasted Successfully")
        ElseIf Field = "Importlines" Then
        ElseIf Field = "Duplicateline" Then
            ' Duplicateline copies the selected line within its current band (_LLineHead) and then
            ' copies its fields.
            Dim LnumericFields As New ArrayList : Dim LstrFields As New ArrayList : LnumericFields.Add("ID")
            Dim LLineName As String = Get_NextVNumber("gui_line_settings", "LineName", "Line", " And (Bill_ID='" & _PBillID & "' And LineHead='" & _LLineHead & "') ") : LstrFields.Add("LineName^'" & LLineName & "'")
            If Get_Duplicate_Table_Row("gui_line_settings", LnumericFields, LstrFields, " Where ID='" & TreeView.SelectedNode.Tag & "'", "", "") Then
                ' The new line's ID is found by bill, band and the new name instead of Max(ID).
                Dim TN As New TreeNode : _LLineID = SingleInteger("Select ID From GUI_Line_Settings Where Bill_ID='" & _PBillID & "' And LineHead='" & _LLineHead & "' And LineName='" & LLineName & "'", False)
                ' Copyno keeps the source line's ID before the selection moves to the new node,
                ' because the field copy below needs it.
                TN.Name = LLineName : TN.Text = LLineName : Dim Copyno As Integer = TreeView.SelectedNode.Tag : TN.Tag = _LLineID : TN.ContextMenuStrip = CMSLine : TN.ImageIndex = 2 : TreeView.Nodes.Item(0).Nodes.Item(_LLineHead).Nodes.Add(TN) : LoadLine(_LLineID) : TreeView.SelectedNode = TN
                Dim PSetProp As New GuI_Line_Propery : PropertyGrid1.SelectedObject = PSetProp

                ' Every field row whose Line_ID is the source line is copied, with Line_ID changed
                ' to the new line.
                LnumericFields.Clear() : LstrFields.Clear() : LnumericFields.Add("ID") : LstrFields.Add("Line_ID^'" & _LLineID & "'") : Get_Duplicate_Table_Row("gui_field_settings", LnumericFields, LstrFields, " Where Line_ID='" & Copyno & "'", "", "")
                ' LoadFieldTree fills the new line node with its copied fields, using the Tag of
                ' the node just selected.
                LoadFieldTree(TreeView.SelectedNode.Tag, _PBillID, _LLineHead, _LLineName) : MsgBox(LLineName & " Successfully Duplicated")
            Else : MsgBox("Duplication Failed")
            End If
        ElseIf Field = "Duplicatefield" Then
            If _LSize.Width <= SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" & _LLineID & "' And Bill_ID='" & _PBillID & "'", False) Then
                MsgBox("Can't Add Duplicate Field") : Exit Sub
            Else
                ' The copy is sized to fill the remaining width; with a line width of 500 and
                ' fields adding up to 420, _FSize.Width becomes 80.
                _FSize.Width = _LSize.Width - SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" & _LLineID & "' And Bill_ID='" & _PBillID & "'", False)
            End If
            Dim FnumericFields As New ArrayList : Dim FstrFields As New ArrayList : FnumericFields.Add("ID")
            ' The next free "FieldN" name is generated within the current bill and line.
            Dim FFieldName As String = Get_NextVNumber("gui_field_settings", "FieldName", "Field", " And (Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "') ") : FstrFields.Add("FieldName^'" & FFieldName & "'")
            If Get_Duplicate_Table_Row("gui_field_settings", FnumericFields, FstrFields, " Where ID='" & TreeView.SelectedNode.Tag & "'", "", "") Then
                ' The new field's ID is found by bill, line and the generated name.
                Dim TN As New TreeNode : _FFieldID = SingleInteger("Select ID From gui_field_settings Where Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "' And FieldName='" & FFieldName & "'", False)
                TN.Name = FFieldName : TN.Text = FFieldName : Dim Copyno As Integer = TreeView.SelectedNode.Tag : TN.Tag = _FFieldID : TN.ContextMenuStrip = CMSField : TN.ImageIndex = 3
                ' The new node is added under the current band and line nodes by key, which relies
                ' on _LLineHead and _LLineName matching those node names.
                TreeView.Nodes.Item(0).Nodes.Item(_LLineHead).Nodes.Item(_LLineName).Nodes.Add(TN) : LoadField(_FFieldID) : TreeView.SelectedNode = TN : Dim PSetProp As New GuI_Field_Propery : PropertyGrid1.SelectedObject = PSetProp : MsgBox(FFieldName & " Successfully Duplicated")
            Else : MsgBox("Duplication Failed")
            End If
        ElseIf Field = "Newfield" Then

            ' ClearField returns a string; any value other than empty stops the branch.
            If ClearField() <> "" Then Exit Sub
            Dim PFNode As String = TreeView.SelectedNode.Parent.Text
            Dim PFSNode As String = TreeView.SelectedNode.Text
            ' The selected node must be a line, meaning its parent is a band node and its own text
            ' contains "LINE" (checked below).
            If PFNode.Contains("HEADER") Or PFNode.Contains("BODY") Or PFNode.Contains("FOOTER") Then
            Else
                Exit Sub
            End If
            If PFSNode.ToUpper.Contains("LINE") = False Then Exit Sub
            If _PBillID = "" Or _LLineID = "" Then Exit Sub
            ' The font is stored as one string made of its name, size and style, separated by
            ' commas.
            Dim Bfont As String = _FFontName.Name & "," & _FFontName.Size & "," & _FFontName.Style
            _FFieldName = Get_NextVNumber("gui_field_settings", "Fieldname", "Field", " And (Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "') ")
            ' Fields in the BODY band take the page's base table; fields in other bands keep the
            ' current _FBaseTable.
            If _LLineHead = "BODY" Then _FBaseTable = _PBaseTable
            Process = Cmd_Execute_Params("Insert Into GUI_Field_Settings (FieldName,Bill_ID,Line_ID,Visible,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType,BackColor,Border,BorderColor,BorderStyle,BorderWidth,Height,Width,Direction,Horizantal,Vertical,FieldType,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,WordWrap,FontColor,FontName,Formula,FormulaType,FormulaExpression,Sort,Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition) Values('" & _FFieldName & "','" & _PBillID & "','" & _LLineID & "','" & _FVisible & "','" & _FShape & "','" & _fShapeAxis.Left & "','" & _fShapeAxis.Top & "','" & _fShapeAxis.Right & "','" & _fShapeAxis.Bottom & "','" & _FBackType & "','" & _FBackColor.ToArgb & "','" & _FBorder & "','" & _FBorderColor.ToArgb & "','" & _FBorderStyle & "','" & _FBorderWidth & "','" & _FSize.Height & "','" & _FSize.Width & "','" & _FDirection & "','" & _FHorizantal & "','" & _FVertical & "','" & _FFieldType & "','" & _FDataType & "','" & _FDecimalPlace & "','" & _FNumberToWord & "','" & _FDateFormat & "','" & _FPrefix & "','" & _FSuffix & "','" & _FFindI & "','" & _FReplaceI & "','" & _FFindII & "','" & _FReplaceII & "','" & _FRemoveChar & "','" & _FWordWrap & "','" & _FFontColor.ToArgb & "','" & Bfont & "','" & _FFormula & "','" & _FFormulaType & "','" & _FFormulaExpression & "','" & _FSort & "','" & _FFunctions & "','" & _FPageTotal & "','" & _FOnPage & "',@BaseTable,'" & _FBaseField & "','" & _FTable1 & "','" & _FField1 & "','" & _FShow1 & "','" & _FTable2 & "','" & _FField2 & "','" & _FShow2 & "','" & _FTable3 & "','" & _FField3 & "','" & _FShow3 & "','" & _FTable4 & "','" & _FField4 & "','" & _FShow4 & "','" & _FCondition & "')", Text_Param("@BaseTable", _FBaseTable))
            If Process Then
                ' The new field's ID is the highest ID among the fields of this line.
                _FFieldID = SingleInteger("Select Max(ID) From GUI_Field_Settings Where Line_ID='" & _LLineID & "'", False)
                Dim TN As New TreeNode : TN.Name = _FFieldName : TN.Text = _FFieldName : TN.Tag = _FFieldID : TN.ImageIndex = 3 : TN.ContextMenuStrip = CMSField
                ' The node path is built from the parent and selected node texts, which are used
                ' here as node keys.
                TreeView.Nodes.Item(0).Nodes.Item(PFNode).Nodes.Item(PFSNode).Nodes.Add(TN)
                Dim PSetProp As New GuI_Field_Propery : PropertyGrid1.SelectedObject = PSetProp
            End If

        ElseIf Field = "Deleteline" Then
            ' A node that still has child nodes in the tree cannot be deleted; its children have
            ' to be removed first.
            If TreeView.SelectedNode.Nodes.Count <> 0 Then MsgBox("Can't Delete,Having Sub Data") : Exit Sub
            If MsgBox("Wants To Delete " & TreeView.SelectedNode.Text & " IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' The tree node is removed only if the database delete reports success, so the
                ' tree and the table stay in step.
                If Cmd_Execute("Delete From GUI_Line_Settings  Where ID='" & TreeView.SelectedNode.Tag & "'") Then
                    TreeView.SelectedNode.Remove() : MsgBox("Deleted Successfully")
                Else : MsgBox("Can't Delete ")
                End If
            Else : MsgBox("Deletion Cancelled")
            End If
        ElseIf Field = "Deletefield" Then
            If TreeView.SelectedNode.Nodes.Count <> 0 Then MsgBox("Can't Delete,Having Sub Data") : Exit Sub
            If MsgBox("Wants To Delete " & TreeView.SelectedNode.Text & " IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' As with lines, the field row is deleted by the ID stored in the node's Tag.
                If Cmd_Execute("Delete From GUI_Field_Settings Where ID='" & TreeView.SelectedNode.Tag & "'") Then
                    TreeView.SelectedNode.Remove() : MsgBox("Deleted Successfully")
                Else : MsgBox("Can't Delete")
                End If
            Else : MsgBox("Deletion Cancelled")
            End If
        ElseIf Field = "Zoomin" Then
            ' Zoom goes up by 1 and down by 0.1, so, for example, 1.0 becomes 2.0 after Zoomin and
            ' 1.9 after a following Zoomout.
            _PZoom = _PZoom + 1 : P_PPControl.Zoom = _PZoom
        ElseIf Field = "Zoomout" Then
            _PZoom = _PZoom - 0.1 : P_PPControl.Zoom = _PZoom
        ElseIf Field = "LMoveup" Then
            ' If the line above is expanded, its last field is the previous visible node;
            ' collapsing that line makes the line itself the previous visible node.
            If TreeView.SelectedNode.PrevVisibleNode.Name.ToLower.Contains("field") Then TreeView.SelectedNode.PrevVisibleNode.Parent.Toggle()
            Dim PNode, CNode As String : Dim PID, CID As String
            ' Moving is done by swapping the names of the two rows; the row IDs in Tag stay the
            ' same.
            PNode = TreeView.SelectedNode.PrevVisibleNode.Name : CNode = TreeView.SelectedNode.Name : PID = TreeView.SelectedNode.PrevVisibleNode.Tag : CID = TreeView.SelectedNode.Tag
            ' The swap only happens when both neighbours are line nodes, so the first line of a
            ' band does not swap with the band node.
            If PNode.ToLower.Contains("line") And CNode.ToLower.Contains("line") Then
                Cmd_Execute("Update GUI_Line_Settings Set LineName='" & CNode & "' Where ID='" & PID & "'")
                Cmd_Execute("Update GUI_Line_Settings Set LineName='" & PNode & "' Where ID='" & CID & "'")
                If TreeView.SelectedNode.Parent.Text.ToLower.Contains("header") Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("footer") Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("body") Then
                    ' The band node is selected, its children are cleared and the lines are
                    ' reloaded, so the tree shows the new order by name.
                    TreeView.SelectedNode = TreeView.SelectedNode.Parent : TreeView.SelectedNode.Nodes.Clear() : LoadLineTree(TreeView.SelectedNode.Text)
                End If
            End If
        ElseIf Field = "LMovedown" Then
            Try
                Dim PNode, CNode As String : Dim PID, CID As String
                ' NextVisibleNode can be Nothing at the end of the tree; the Try block absorbs the
                ' resulting exception.
                PNode = TreeView.SelectedNode.NextVisibleNode.Name : CNode = TreeView.SelectedNode.Name : PID = TreeView.SelectedNode.NextVisibleNode.Tag : CID = TreeView.SelectedNode.Tag
                If PNode.ToLower.Contains("line") And CNode.ToLower.Contains("line") Then
                    Cmd_Execute("Update GUI_Line_Settings Set LineName='" & CNode & "' Where ID='" & PID & "'")
                    Cmd_Execute("Update GUI_Line_Settings Set LineName='" & PNode & "' Where ID='" & CID & "'")
                    If TreeView.SelectedNode.Parent.Text.ToLower.Contains("header") Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("footer") Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("body") Then
                        TreeView.SelectedNode = TreeView.SelectedNode.Parent : TreeView.SelectedNode.Nodes.Clear() : LoadLineTree(TreeView.SelectedNode.Text)
                    End If
                End If
            Catch ex As Exception

            End Try

        ElseIf Field = "FMoveup" Then
            Dim PNode, CNode As String : Dim PID, CID As String
            ' Fields are reordered the same way as lines, by swapping FieldName between the
            ' selected row and the one above.
            PNode = TreeView.SelectedNode.PrevVisibleNode.Name : CNode = TreeView.SelectedNode.Name : PID = TreeView.SelectedNode.PrevVisibleNode.Tag : CID = TreeView.SelectedNode.Tag
            If PNode.ToLower.Contains("field") And CNode.ToLower.Contains("field") Then
                ' The new names are passed as parameters, and the rows are chosen by the IDs
                ' stored in the nodes' Tags.
                Cmd_Execute_Params("Update GUI_Field_Settings Set FieldName=@FieldName Where ID='" & PID & "'", Text_Param("@FieldName", CNode))
                Cmd_Execute_Params("Update GUI_Field_Settings Set FieldName=@FieldName Where ID='" & CID & "'", Text_Param("@FieldName", PNode))
                If TreeView.SelectedNode.Parent.Text.ToLower.Contains("line") Then
                    ' The line's ID and name, and the band name, are read before the selection
                    ' moves up to the line node.
                    Dim P1ID As Integer = TreeView.SelectedNode.Parent.Tag : Dim F1Line As String = TreeView.SelectedNode.Parent.Name : Dim F1Band As String = TreeView.SelectedNode.Parent.Parent.Name : TreeView.SelectedNode = TreeView.SelectedNode.Parent : TreeView.SelectedNode.Nodes.Clear()
                    ' The line's field nodes are rebuilt from the database so they appear in the
                    ' swapped order.
                    LoadFieldTree(P1ID, _PBillID, F1Band, F1Line)

                End If
            End If

        ElseIf Field = "FMovedown" Then
            Dim PNode, CNode As String : Dim PID, CID As String
            ' The last node in the tree has no next node, so the branch stops instead of reading
            ' it.
            If TreeView.SelectedNode.NextVisibleNode Is Nothing Then Exit Sub
            PNode = TreeView.SelectedNode.NextVisibleNode.Name : CNode = TreeView.SelectedNode.Name : PID = TreeView.SelectedNode.NextVisibleNode.Tag : CID = TreeView.SelectedNode.Tag
            If PNode.ToLower.Contains("field") And CNode.ToLower.Contains("field") Then
                ' Same as FMoveup, with the field below taking the selected field's name and the
                ' other way round.
                Cmd_Execute_Params("Update GUI_Field_Settings Set FieldName=@FieldName Where ID='" & PID & "'", Text_Param("@FieldName", CNode))
                Cmd_Execute_Params("Update GUI_Field_Settings Set FieldName=@FieldName Where ID='" & CID & "'", Text_Param("@FieldName", PNode))
                If TreeView.SelectedNode.Parent.Text.ToLower.Contains("line") Then
                    Dim P1ID As Integer = TreeView.SelectedNode.Parent.Tag : Dim F1Line As String = TreeView.SelectedNode.Parent.Name : Dim F1Band As String = TreeView.SelectedNode.Parent.Parent.Name : TreeView.SelectedNode = TreeView.SelectedNode.Parent : TreeView.SelectedNode.Nodes.Clear()
                    LoadFieldTree(P1ID, _PBillID, F1Band, F1Line)

                End If
            End If
        ElseIf Field = "Exportto" Then

            Dim LDT As New ArrayList
            Dim FindN As String
            Dim FrmSearch As New Searchvoucher
            Using FrmSearch
                FrmSearch.Tag = "Open"
                FrmSearch.AccessibleDescription = "GUI"
                If FrmSearch.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    FindN = FrmSearch.NewBillName.Text
                    ' Only the chosen bill name is passed to General_Class.exportguibill; BillFor
                    ' is not.
                    General_Class.exportguibill(FindN)
                End If
            End Using

        ElseIf Field = "Importfrom" Then
            Try
                Dim Fstr As String

                Newvoucher.AccessibleDescription = "GUI"
                If Newvoucher.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim ImportBillName, ImportBillFor As String
                    ImportBillName = Newvoucher.NewBillName.Text
                    ImportBillFor = Newvoucher.BillFor.Text
                    ' As with Newbill, an import is refused if the new bill name is already used
                    ' under any BillFor.
                    If Single_Integer_Params("Select Count(*) From GUI_Page_Settings Where BillName=@BillName", Text_Param("@BillName", ImportBillName)) <> 0 Then
                        MsgBox("Already Exist", MsgBoxStyle.Information) : Exit Sub
                    End If
                    Dim fd As OpenFileDialog = New OpenFileDialog()
                    If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Dim objReader As New StreamReader(fd.FileName())
                        Dim ini As String = objReader.ReadToEnd()
                        objReader.Close()
                        If ini <> "" Then
                            Dim Imported As Boolean = False
                            Dim Arr() As String
                            ' Quoted placeholders are replaced before bare ones, so '#NBName#'
                            ' becomes the parameter @NBName without quotes around it. The text is
                            ' then split into separate statements.
                            Arr = ini.Replace("'#NBName#'", "@NBName").Replace("'#Billfor#'", "@Billfor").Replace("#NBName#", "@NBName").Replace("#Billfor#", "@Billfor").ToString.Split(vbCrLf)
                            For t = 0 To Arr.Length - 1
                                ' Empty entries are skipped; if every entry is empty, Imported
                                ' stays False and the result reported is "Import Failed".
                                If Arr(t) = "" Then
                                Else
                                    Fstr = Arr(t)
                                    ' Each statement runs with @NBName and @Billfor bound to the
                                    ' name and bill-for entered in the dialog.
                                    Imported = Cmd_Execute_Params(Fstr, Text_Param("@NBName", ImportBillName), Text_Param("@Billfor", ImportBillFor))
                                    ' The loop stops at the first statement that fails, and
                                    ' statements already run stay applied.
                                    If Not Imported Then Exit For
                                End If
                            Next
                            If Imported Then MsgBox("Imported successfully") Else MsgBox("Import Failed")
                        End If
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        ElseIf Field = "Replace" Then
            Dim FindN, ReplaceN As String : Dim Pro As Boolean
            FindN = InputBox("Enter Find Word") : ReplaceN = InputBox("Enter Replace Word For " & FindN)
            If MsgBox("Can I Replace The " & FindN & " Into " & ReplaceN, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Single quotes are doubled so the words can be placed inside SQL string literals;
                ' for example O'Neil becomes O''Neil.
                Dim FindS As String = FindN.Replace("'", "''") : Dim ReplaceS As String = ReplaceN.Replace("'", "''")
                ' The text replacement is applied to the formula, base table, Table1 to Table4 and
                ' condition columns of every field in the current bill.
                Pro = Cmd_Execute("Update Gui_Field_Settings Set FormulaExpression =Replace(FormulaExpression ,'" & FindS & "','" & ReplaceS & "'),BaseTable=Replace(BaseTable,'" & FindS & "','" & ReplaceS & "'),Table1=Replace(Table1 ,'" & FindS & "','" & ReplaceS & "'),Table2 =Replace(Table2,'" & FindS & "','" & ReplaceS & "'),Table3=Replace(Table3,'" & FindS & "','" & ReplaceS & "'),Table4=Replace(Table4,'" & FindS & "','" & ReplaceS & "'),Condition=Replace(Condition,'" & FindS & "','" & ReplaceS & "') Where Bill_ID='" & _PBillID & "'")
                ' The page row's table list, base table and condition get the same replacement,
                ' and Pro reports only this second update.
                Pro = Cmd_Execute("Update Gui_Page_Settings Set [Tables]=REPLACE ([Tables],'" & FindS & "','" & ReplaceS & "'),BaseTable=REPLACE ([BASETABLE],'" & FindS & "','" & ReplaceS & "'),Condition=REPLACE (Condition,'" & FindS & "','" & ReplaceS & "') Where ID='" & _PBillID & "'")
                If Pro Then MsgBox("REPLACED SUCCEEDED")
            Else : MsgBox("REPLACE ABORTED")
            End If

        End If
    End Sub
#End Region

End Class
