Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.IO
Imports System.Drawing.Drawing2D
Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs one menu command, picked by the Field key. Each branch reads the node selected in
    ''' TreeView and the form's _P (bill), _L (line) and _F (field) values. It then writes to the
    ''' EVSANO_Page_Settings, EVSANO_Line_Settings and EVSANO_Field_Settings tables and rebuilds the
    ''' tree or property grid to match. Sender and e are not read, and a key that matches no branch
    ''' does nothing.
    ''' </summary>
    Public Sub CMIClickItems(ByVal Field As String, ByVal Sender As Object, ByVal e As System.EventArgs)
        ' This check stands apart from the If/ElseIf chain below, so a "Copyline" request runs
        ' both it and the later "Copyline" branch.
        If Field = "Copyline" Then
            CMIPasteline.Enabled = True
        End If
        If Field = "Newbill" Then
            Dim Page As EVSANO_Page_Property
            ' ClearBill runs before the dialog, so the insert below uses the page values as they
            ' stand after ClearBill.
            Call ClearBill()
            Newvoucher.AccessibleDescription = "EVSANO"
            If Newvoucher.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call LoadTree()
                _PBillName = Newvoucher.NewBillName.Text
                _PBillFor = Newvoucher.BillFor.Text
                ' Bill names must be unique across the whole table, whatever the BillFor. A name
                ' already in use stops the branch before any insert. Single quotes are doubled for
                ' the SQL literal, so A'B is sent as A''B.
                If General_Class.SingleInteger("Select Count(*) From EVSANO_Page_Settings Where BillName='" & _PBillName.Replace("'", "''") & "'", False) <> 0 Then
                    MsgBox("Already Exist", MsgBoxStyle.Information)
                    Return
                End If
                ' Writes the page row from the current _P values. Condition goes in as an N''
                ' (Unicode) literal and the other values as plain quoted strings.
                Process = General_Class.Cmd_Execute("Insert Into EVSANO_Page_Settings (BillFor,BillName,Zoom,MAll,MLeft,MRight,MBottom,MTop,SetDefault,PaperType,PaperRows,Height,Width,PrinterName,Tables,BaseTable,BaseField,Condition) Values('" & _PBillFor.Replace("'", "''") & "','" & _PBillName.Replace("'", "''") & "','" & _PZoom & "','" & _PMargin.All & "','" & _PMargin.Left & "','" & _PMargin.Right & "','" & _PMargin.Bottom & "','" & _PMargin.Top & "','" & _PSetDefault & "','" & _PPaperType & "','" & _PPaperRows & "','" & _PPaperSize.Height & "','" & _PPaperSize.Width & "','" & _PPrinterName & "','" & _PTableList & "','" & _PBaseTable & "','" & _PBaseField & "',N'" & _PCondition & "')")
                If Process Then
                    Call LoadTree()
                    ' The new bill's ID is taken as the highest ID in the table, so the insert
                    ' above must be the latest one for the right row to be picked.
                    _PBillID = General_Class.SingleInteger("Select Max(ID) From EVSANO_Page_Settings", False)
                    Page = New EVSANO_Page_Property
                    PropertyGrid1.SelectedObject = Page
                    Mode = "New"
                End If
            End If
        ElseIf Field = "Openbill" Then
            Dim Page As EVSANO_Page_Property
            Call ClearBill()
            Searchvoucher.AccessibleDescription = "EVSANO"
            If Searchvoucher.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call LoadTree()
                _PBillName = Searchvoucher.NewBillName.Text
                _PBillFor = Searchvoucher.BillFor.Text
                BTN_BILLNAME.Text = _PBillName
                ' The ID is looked up by both name and BillFor. A result of 0 means no match, and
                ' the branch stops with the tree reloaded but no page loaded.
                _PBillID = General_Class.SingleInteger("SELECT ID FROM EVSANO_Page_Settings WHERE BillName='" & _PBillName.Replace("'", "''") & "' And BillFor='" & _PBillFor.Replace("'", "''") & "'", False)
                If _PBillID = 0 Then Return
                Call LoadTree()
                Call LoadPage(_PBillID)
                Dim Table() As String
                ' After LoadPage, _PTableList holds table names joined by "+". For example,
                ' "Sales+Items" becomes the two entries Sales and Items. The list is cleared first
                ' so that tables of an earlier bill do not remain, and an empty string gives one
                ' empty entry.
                Table = _PTableList.Split("+")
                _PTableArrayList.Clear()
                For i As Integer = 0 To Table.Length - 1
                    _PTableArrayList.Add(Table(i).ToString)
                Next
                Page = New EVSANO_Page_Property
                PropertyGrid1.SelectedObject = Page
                Mode = "Open"
            End If
        ElseIf Field = "Newline" Then
            ' A line can be added only while a section node is selected, meaning its text contains
            ' HEADER, BODY or FOOTER. On any other node the branch returns.
            Dim LineHead As String = TreeView.SelectedNode.Text
            Dim Line As EVSANO_Line_Propery
            If LineHead.Contains("HEADER") = True Or LineHead.Contains("BODY") = True Or LineHead.Contains("FOOTER") = True Then
            Else
                Return
            End If
            ' Stops when no bill is loaded.
            If _PBillID = "" Then
                Return
            End If
            Call ClearLine()
            ' The next free line name is computed from the LineName values of this bill in the
            ' section held in _LLineHead. The new node is placed under the section keyed by the
            ' selected node's text.
            _LLineName = General_Class.Get_NextVNumber("EVSANO_line_settings", "LineName", "Line", " And (Bill_ID='" & _PBillID & "' And LineHead='" & _LLineHead & "') ")
            Process = General_Class.Cmd_Execute("Insert Into EVSANO_Line_Settings (Bill_ID,LineHead,LineName,Visible,Border,BorderStyle,MergeLine,Width,Height,OnPage) Values('" & _PBillID & "','" & _LLineHead & "','" & _LLineName & "','" & _LVisible & "','" & _LBorder & "','" & _LBorderStyle & "','" & _LMergeLine & "','" & _LSize.Width & "','" & _LSize.Height & "','" & _LOnPage & "')")
            If Process Then
                Dim LineNode As New TreeNode
                ' As with bills, the new line's ID is the table's highest ID. The node keeps it in
                ' Tag, which the copy, duplicate, delete and move branches read as the row key.
                ' ImageIndex 2 is used for lines and 3 for fields.
                _LLineID = General_Class.SingleInteger("Select Max(ID) From EVSANO_Line_Settings", False)
                LineNode.Name = _LLineName
                LineNode.Text = _LLineName
                LineNode.Tag = _LLineID
                LineNode.ContextMenuStrip = CMSLine
                LineNode.ImageIndex = 2
                ' Nodes(0) is the root. Section nodes under it are found by key, here the selected
                ' node's text.
                TreeView.Nodes(0).Nodes(LineHead).Nodes.Add(LineNode)
                Line = New EVSANO_Line_Propery
                PropertyGrid1.SelectedObject = Line
            End If
        ElseIf Field = "DuplicateBill" Then
            Dim OLDname As String = ""
            Dim Ccomp As String = ""
            Newvoucher.Tag = "New"
            Newvoucher.AccessibleDescription = "EVSANO"
            If Newvoucher.ShowDialog = Windows.Forms.DialogResult.OK Then
                OLDname = Newvoucher.NewBillName.Text
                Ccomp = Newvoucher.BillFor.Text
                ' Get_Duplicate_Table_Row receives the table, a list holding ID, and
                ' "Column^value" pairs whose values are already SQL literals, such as
                ' BillName^'Copy'. The row to copy is chosen by the Where clause. For the page
                ' row, "BillFor" and the new BillFor text are also passed.
                Dim DataFields As New ArrayList
                DataFields.Add("ID")
                Dim DataCheckfields As New ArrayList
                DataCheckfields.Add("BillName^" & "'" & OLDname.Replace("'", "''") & "'")
                If General_Class.Get_Duplicate_Table_Row("evsano_page_settings", DataFields, DataCheckfields, " Where ID='" & _PBillID & "'", "BillFor", Ccomp) Then
                    Dim Resullid As Integer
                    ' The copy's page ID is the highest page ID. Every line of the source bill
                    ' (_PBillID) is then copied one by one with Bill_ID set to that ID.
                    Resullid = General_Class.SingleInteger("Select Max(ID) From evsano_Page_Settings", False)
                    Dim dt3 As New DataTable
                    dt3 = General_Class.Get_Datatable("Select ID From evsano_Line_Settings Where Bill_ID='" & _PBillID & "'")
                    ' A source bill with no lines skips this loop and is still reported as
                    ' duplicated.
                    For j As Integer = 0 To dt3.Rows.Count - 1
                        DataFields.Clear()
                        DataCheckfields.Clear()
                        DataFields.Add("ID")
                        DataCheckfields.Add("Bill_ID^" & "'" & Resullid & "'")
                        ' Each copied line's new ID is again the highest line ID. The source
                        ' line's fields are copied with both Bill_ID and Line_ID pointing at the
                        ' new bill and line. A failure at either step deletes the new page row and
                        ' all line and field rows that carry the new bill ID, then exits.
                        If General_Class.Get_Duplicate_Table_Row("evsano_line_settings", DataFields, DataCheckfields, " Where ID='" & dt3.Rows(j).Item(0) & "'", "", "") Then
                            Dim ResulLine As Integer
                            ResulLine = General_Class.SingleInteger("Select Max(ID) From evsano_Line_Settings ", False)
                            DataFields.Clear()
                            DataCheckfields.Clear()
                            DataFields.Add("ID")
                            DataCheckfields.Add("Bill_ID^" & "'" & Resullid & "'")
                            DataCheckfields.Add("Line_ID^" & "'" & ResulLine & "'")
                            If General_Class.Get_Duplicate_Table_Row("evsano_field_settings", DataFields, DataCheckfields, " Where Line_ID='" & dt3.Rows(j).Item(0) & "'", "", "") Then
                            Else
                                General_Class.Cmd_Execute("Delete From evsano_Page_Settings Where ID='" & Resullid & "'")
                                General_Class.Cmd_Execute("Delete From evsano_Line_Settings Where Bill_ID='" & Resullid & "'")
                                General_Class.Cmd_Execute("Delete From evsano_Field_Settings Where Bill_ID='" & Resullid & "'")
                                MsgBox("Duplication Failed")
                                Exit Sub
                            End If
                        Else
                            General_Class.Cmd_Execute("Delete From evsano_Page_Settings Where ID='" & Resullid & "'")
                            General_Class.Cmd_Execute("Delete From evsano_Line_Settings Where Bill_ID='" & Resullid & "'")
                            General_Class.Cmd_Execute("Delete From evsano_Field_Settings Where Bill_ID='" & Resullid & "'")
                            MsgBox("Duplication Failed")
                            Exit Sub
                        End If
                    Next
                    MsgBox("Duplicate Successfull", MsgBoxStyle.OkOnly)
                    Call LoadTree()
                    ' The grid is emptied, and _PBillID still refers to the source bill, not the
                    ' copy.
                    PropertyGrid1.SelectedObject = Nothing
                End If
            End If
        ElseIf Field = "Deletebill" Then
            ' Deletes the page row, then the bill's lines and fields by Bill_ID. The three deletes
            ' run independently, their results are not checked, and _PBillID keeps the deleted ID.
            General_Class.Cmd_Execute("delete from EVSANO_Page_Settings Where ID='" & _PBillID & "'")
            General_Class.Cmd_Execute("delete from EVSANO_Line_Settings Where Bill_ID='" & _PBillID & "'")
            General_Class.Cmd_Execute("delete from EVSANO_Field_Settings Where Bill_ID='" & _PBillID & "'")
            Call LoadTree()
            PropertyGrid1.SelectedObject = Nothing
            MsgBox("Refresh Successfully", MsgBoxStyle.OkOnly)
        ElseIf Field = "UnSetExceptthis" Then
            ' Sets this bill as the default and clears the flag on every other row, whatever its
            ' BillFor, so at most the current bill is left with SetDefault=1.
            General_Class.Cmd_Execute("UPDATE EVSANO_Page_Settings SET SetDefault =1 WHERE ID='" & _PBillID & "'")
            General_Class.Cmd_Execute("UPDATE EVSANO_Page_Settings SET SetDefault =0 WHERE ID<>'" & _PBillID & "'")
        ElseIf Field = "Refresh" Then
            ' Renumbers the current bill section by section. Lines in a section are sorted by
            ' dbo.removechar(linename) and renamed Line1, Line2 and so on in that order, so three
            ' lines become Line1, Line2 and Line3 whatever names they had. Fields are renamed
            ' Field1, Field2 and so on, restarting for each line.
            Dim LineHead As New ArrayList
            LineHead.Add("HEADER")
            LineHead.Add("BODY")
            LineHead.Add("FOOTER")
            For i As Integer = 0 To LineHead.Count - 1
                'Find Line Record
                Dim dt2 As DataTable, dt As New DataTable
                dt = General_Class.Get_Datatable("Select ID From EVSANO_Line_Settings Where LineHead='" & LineHead(i) & "' And Bill_ID='" & _PBillID & "' Order By dbo.removechar(linename)")
                For k As Integer = 0 To dt.Rows.Count - 1
                    General_Class.Cmd_Execute("Update EVSANO_Line_Settings Set LineName='Line" & (k + 1) & "' Where ID='" & dt.Rows(k).Item(0) & "'")
                    dt2 = New DataTable
                    dt2 = General_Class.Get_Datatable("Select ID From EVSANO_Field_Settings Where Bill_ID='" & _PBillID & "' And Line_ID='" & dt.Rows(k).Item(0) & "'  Order By dbo.removechar(FieldName)")
                    For j As Integer = 0 To dt2.Rows.Count - 1
                        General_Class.Cmd_Execute("Update EVSANO_Field_Settings Set FieldName='Field" & (j + 1) & "' Where ID='" & dt2.Rows(j).Item(0) & "'")
                    Next
                Next
            Next
            Call LoadTree()
            'LoadBill
            If _PBillID = 0 Then Return
            Call LoadTree()
            Call LoadPage(_PBillID)
            Dim page As New EVSANO_Page_Property
            PropertyGrid1.SelectedObject = page
            Mode = "Open"
            MsgBox("Refresh Successfully", MsgBoxStyle.OkOnly)
        ElseIf Field = "Copyline" Then
            Dim LineHead As String
            Dim Linename As String
            ' Copy needs a line node, whose parent is a section. Only the line's ID is kept, in
            ' the Paste item's Tag, so Paste copies the line as it is in the database at paste
            ' time, not at copy time.
            LineHead = TreeView.SelectedNode.Parent.Text
            Linename = TreeView.SelectedNode.Text
            If LineHead.Contains("HEADER") = True Or LineHead.Contains("BODY") = True Or LineHead.Contains("FOOTER") = True Then
            Else
                Return
            End If
            CMIPasteline.Tag = TreeView.SelectedNode.Tag
            CMIPasteline.Enabled = True
        ElseIf Field = "Pasteline" Then
            Dim LineHead As String
            ' The paste target is the selected section node. The copy gets the next free line name
            ' in that section, and LineHead is overridden to that section, so a line can be pasted
            ' into a different section than it came from. Bill_ID is not overridden, so the copy
            ' keeps the source line's Bill_ID.
            LineHead = TreeView.SelectedNode.Text
            If LineHead.Contains("HEADER") = True Or LineHead.Contains("BODY") = True Or LineHead.Contains("FOOTER") = True Then
            Else
                Return
            End If

            Dim Resulls As New ArrayList
            Dim DataFields As New ArrayList
            Resulls.Clear()
            DataFields.Clear()
            Dim Nextlinename As String
            Nextlinename = General_Class.Get_NextVNumber("EVSANO_line_settings", "LineName", "Line", " And (Bill_ID='" & _PBillID & "' And LineHead='" & LineHead & "') ")
            DataFields.Add("LineName" & "^" & "'" & Nextlinename & "'")
            DataFields.Add("LineHead" & "^" & "'" & LineHead & "'")
            Resulls.Add("ID")
            If General_Class.Get_Duplicate_Table_Row("EVSANO_line_settings", Resulls, DataFields, " Where ID='" & CMIPasteline.Tag & "'", "", "") Then
                Dim dt3 As New DataTable
                dt3 = General_Class.Get_Datatable("Select ID From EVSANO_Field_Settings Where Line_ID='" & CMIPasteline.Tag & "'")
                Dim ResulLine As Integer
                ' The new line's ID is read once, as the highest line ID, before the field loop.
                ' Each source field is copied with Line_ID set to it. If a field copy fails, the
                ' new line and any fields already copied are deleted and the sub exits without
                ' reloading.
                ResulLine = General_Class.SingleInteger("Select Max(ID) From EVSANO_Line_Settings", False)
                For j As Integer = 0 To dt3.Rows.Count - 1
                    Resulls.Clear()
                    DataFields.Clear()
                    Resulls.Add("ID")
                    DataFields.Add("Line_ID" & "^" & "'" & ResulLine & "'")
                    If General_Class.Get_Duplicate_Table_Row("EVSANO_Field_settings", Resulls, DataFields, " Where ID='" & dt3.Rows(j).Item(0) & "'", "", "") Then
                    Else
                        General_Class.Cmd_Execute("Delete From EVSANO_Line_Settings Where ID='" & ResulLine & "'")
                        General_Class.Cmd_Execute("Delete From EVSANO_Field_Settings Where Line_ID='" & ResulLine & "'")
                        MsgBox("Paste Failed")
                        Exit Sub
                    End If
                Next
            End If
            ' Reloads the tree and then the whole bill so the pasted line and its fields appear.
            Call LoadTree()
            'LoadBill
            If _PBillID = 0 Then Return
            Call LoadTree()
            Call LoadPage(_PBillID)
            Dim page As New EVSANO_Page_Property
            PropertyGrid1.SelectedObject = page
            Mode = "Open"
            MsgBox("Pasted Successfully", MsgBoxStyle.OkOnly)
        ElseIf Field = "Duplicateline" Then
            Dim Resulls As New ArrayList
            Dim DataFields As New ArrayList
            Resulls.Add("ID")
            Dim NextLinename As String
            ' Duplicates the selected line within its own section (_LLineHead) under the next free
            ' line name. Only LineName is overridden.
            NextLinename = General_Class.Get_NextVNumber("EVSANO_line_settings", "LineName", "Line", " And (Bill_ID='" & _PBillID & "' And LineHead='" & _LLineHead & "') ")
            DataFields.Add("LineName" & "^" & "'" & NextLinename & "'")
            If General_Class.Get_Duplicate_Table_Row("EVSANO_line_settings", Resulls, DataFields, " Where ID='" & TreeView.SelectedNode.Tag & "'", "", "") Then
                Dim LineNode As New TreeNode
                Dim LLineTag As Integer
                ' The copy's ID is found by bill, section and the new name rather than by the
                ' highest ID.
                _LLineID = General_Class.SingleInteger("Select ID From EVSANO_Line_Settings Where Bill_ID='" & _PBillID & "' And LineHead='" & _LLineHead & "' And LineName='" & NextLinename & "'", False)
                LineNode.Name = NextLinename
                LineNode.Text = NextLinename
                ' The source line's ID is saved here because SelectedNode is switched to the new
                ' node further down, after which its Tag is the copy's ID.
                LLineTag = TreeView.SelectedNode.Tag
                LineNode.Tag = _LLineID
                LineNode.ContextMenuStrip = CMSLine
                LineNode.ImageIndex = 2
                TreeView.Nodes(0).Nodes(_LLineHead).Nodes.Add(LineNode)
                Call LoadLine(_LLineID)
                TreeView.SelectedNode = LineNode
                Dim Line = New EVSANO_Line_Propery
                PropertyGrid1.SelectedObject = Line
                Resulls.Clear()
                DataFields.Clear()
                Resulls.Add("ID")
                DataFields.Add("Line_ID" & "^" & "'" & _LLineID & "'")
                ' All fields of the source line are copied in one call with Line_ID set to the
                ' copy. The result is not checked, and LoadFieldTree then reads the copy's ID from
                ' the now-selected node.
                General_Class.Get_Duplicate_Table_Row("EVSANO_field_settings", Resulls, DataFields, " Where Line_ID='" & LLineTag & "'", "", "")
                LoadFieldTree(TreeView.SelectedNode.Tag, _PBillID, _LLineHead, _LLineName)
                MsgBox(NextLinename & " Successfully Duplicated")
            Else
                MsgBox("Duplication Failed")
            End If
        ElseIf Field = "Duplicatefield" Then
            If _LSize.Width <= General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" & _LLineID & "' And Bill_ID='" & _PBillID & "'", False) Then
                MsgBox("Can't Add Duplicate Field")
                Return
            End If
            _FSize.Width = _LSize.Width - General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" & _LLineID & "' And Bill_ID='" & _PBillID & "'", False)
            Dim Resulls As New ArrayList
            Dim DataFields As New ArrayList
            Dim NextField As String
            Resulls.Add("ID")
            NextField = General_Class.Get_NextVNumber("EVSANO_field_settings", "FieldName", "Field", " And (Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "') ")
            DataFields.Add("FieldName" & "^" & "'" & NextField & "'")
            ' Copies the selected field row with only FieldName changed, to the next free Field
            ' name in this line. The copy's ID is looked up by bill, line and that name, and its
            ' node goes under the line found by _LLineHead and _LLineName.
            If General_Class.Get_Duplicate_Table_Row("EVSANO_field_settings", Resulls, DataFields, " Where ID='" & TreeView.SelectedNode.Tag & "'", "", "") Then
                Dim FieldNode As New TreeNode
                Dim MSFieldid As Integer
                _FFieldID = General_Class.SingleInteger("Select ID From EVSANO_field_settings Where Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "' And FieldName='" & NextField & "'", False)
                FieldNode.Name = NextField
                FieldNode.Text = NextField
                MSFieldid = TreeView.SelectedNode.Tag
                FieldNode.Tag = _FFieldID
                FieldNode.ContextMenuStrip = CMSField
                FieldNode.ImageIndex = 3
                TreeView.Nodes(0).Nodes(_LLineHead).Nodes(_LLineName).Nodes.Add(FieldNode)
                Call LoadField(_FFieldID)
                TreeView.SelectedNode = FieldNode
                Dim FieldProperty = New EVSANO_Field_Propery
                PropertyGrid1.SelectedObject = FieldProperty
                MsgBox(NextField & " Successfully Duplicated")
            Else
                MsgBox("Duplication Failed")
            End If
        ElseIf Field = "Newfield" Then
            ' ClearField returns a string. A non-empty result stops the branch before anything is
            ' read or inserted.
            If Me.ClearField <> "" Then Return
            Dim LineHead As String
            Dim Line As String
            LineHead = TreeView.SelectedNode.Parent.Text
            Line = TreeView.SelectedNode.Text
            ' A field can go only on a line node: the parent must be a section, and the node text
            ' must contain LINE in any case. Without a loaded bill and line the branch returns.
            If LineHead.Contains("HEADER") = True Or LineHead.Contains("BODY") = True Or LineHead.Contains("FOOTER") = True Then
            Else
                Return
            End If
            If Line.ToUpper.Contains("LINE") = False Then Return
            If _PBillID = "" Or _LLineID = "" Then
                Return
            End If
            _FFieldName = General_Class.Get_NextVNumber("EVSANO_field_settings", "Fieldname", "Field", " And (Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "') ")
            ' Fields in BODY lines take the page's base table. In other sections _FBaseTable keeps
            ' whatever value it has.
            If _LLineHead = "BODY" Then
                _FBaseTable = _PBaseTable
            End If
            ' Only BaseTable is sent as a parameter (@BaseTable). Every other column is written
            ' inline from the current _F values.
            Process = General_Class.Cmd_Execute_Params("Insert Into EVSANO_Field_Settings (FieldName,Bill_ID,Line_ID,Visible,Border,BorderStyle,Height,Width,Horizantal,FieldType,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,Formula,FormulaType,FormulaExpression,Sort,Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition) Values('" & _FFieldName & "','" & _PBillID & "','" & _LLineID & "','" & _FVisible & "','" & _FBorder & "','" & _FBorderStyle & "','" & _FSize.Height & "','" & _FSize.Width & "','" & _FHorizantal & "','" & _FFieldType & "','" & _FDataType & "','" & _FDecimalPlace & "','" & _FNumberToWord & "','" & _FDateFormat & "','" & _FPrefix & "','" & _FSuffix & "','" & _FFindI & "','" & _FReplaceI & "','" & _FFindII & "','" & _FReplaceII & "','" & _FRemoveChar & "','" & _FFormula & "','" & _FFormulaType & "','" & _FFormulaExpression & "','" & _FSort & "','" & _FFunctions & "','" & _FPageTotal & "','" & _FOnPage & "',@BaseTable,'" & _FBaseField & "','" & _FTable1 & "','" & _FField1 & "','" & _FShow1 & "','" & _FTable2 & "','" & _FField2 & "','" & _FShow2 & "','" & _FTable3 & "','" & _FField3 & "','" & _FShow3 & "','" & _FTable4 & "','" & _FField4 & "','" & _FShow4 & "','" & _FCondition & "')", General_Class.Text_Param("@BaseTable", _FBaseTable))
            If Process Then
                ' The new field's ID is the highest field ID within this line.
                _FFieldID = General_Class.SingleInteger("Select Max(ID) From EVSANO_Field_Settings Where Line_ID='" & _LLineID & "'", False)
                Dim FieldNode As New TreeNode
                FieldNode.Name = _FFieldName
                FieldNode.Text = _FFieldName
                FieldNode.Tag = _FFieldID
                FieldNode.ImageIndex = 3
                FieldNode.ContextMenuStrip = CMSField
                TreeView.Nodes(0).Nodes(LineHead).Nodes(Line).Nodes.Add(FieldNode)
                Dim FieldProperty As New EVSANO_Field_Propery
                PropertyGrid1.SelectedObject = FieldProperty
            End If
        ElseIf Field = "Deleteline" Then
            ' A node with child nodes in the tree cannot be deleted, so a line showing fields
            ' needs its fields deleted first. After a Yes, the row whose ID is in the node's Tag
            ' is deleted. The node is removed only if the delete reports success.
            If TreeView.SelectedNode.Nodes.Count <> 0 Then
                MsgBox("Can't Delete,Having Sub Data")
                Return
            End If
            If MsgBox("Wants To Delete " & TreeView.SelectedNode.Text & " IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If General_Class.Cmd_Execute("Delete From EVSANO_Line_Settings  Where ID='" & TreeView.SelectedNode.Tag & "'") Then
                    TreeView.SelectedNode.Remove()
                    MsgBox("Deleted Successfully", MsgBoxStyle.OkOnly)
                Else
                    MsgBox("Can't Delete ", MsgBoxStyle.OkOnly)
                End If
            Else
                MsgBox("Deletion Cancelled", MsgBoxStyle.OkOnly)
            End If
        ElseIf Field = "Deletefield" Then
            ' Same rule as deleting a line: no child nodes, a confirmation, and the node is
            ' removed only after a successful delete of the row in its Tag.
            If TreeView.SelectedNode.Nodes.Count <> 0 Then
                MsgBox("Can't Delete,Having Sub Data")
                Return
            End If
            If MsgBox("Wants To Delete " & TreeView.SelectedNode.Text & " IT?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If General_Class.Cmd_Execute("Delete From EVSANO_Field_Settings Where ID='" & TreeView.SelectedNode.Tag & "'") Then
                    TreeView.SelectedNode.Remove()
                    MsgBox("Deleted Successfully", MsgBoxStyle.OkOnly)
                Else
                    MsgBox("Can't Delete", MsgBoxStyle.OkOnly)
                End If
            Else
                MsgBox("Deletion Cancelled", MsgBoxStyle.OkOnly)
            End If
        ElseIf Field = "Zoomin" Then
            ' Zoom moves in steps of 0.5, is used directly as PRINTTEXT's font size, and is saved
            ' through UPDatePage. Any value at or below 0 is reset to 1.
            _PZoom = _PZoom + 0.5
            If _PZoom <= 0 Then
                _PZoom = 1
            End If
            PRINTTEXT.Font = New System.Drawing.Font(PRINTTEXT.Font.Name.ToString, CSng(_PZoom), FontStyle.Regular)
            Call UPDatePage(_PBillID)
        ElseIf Field = "Zoomout" Then
            ' With the same floor, 1 goes to 0.5, and 0.5 goes to 0, which is reset to 1. Repeated
            ' zooming out therefore alternates between 1 and 0.5.
            _PZoom = _PZoom - 0.5
            If _PZoom <= 0 Then
                _PZoom = 1
            End If
            PRINTTEXT.Font = New System.Drawing.Font(PRINTTEXT.Font.Name.ToString, CSng(_PZoom), FontStyle.Regular)
            Call UPDatePage(_PBillID)
        ElseIf Field = "LMoveup" Then
            Dim Tid As String
            Dim Tname As String
            Dim Bid As String
            Dim Bname As String
            ' If the node above is a field, the line above is expanded. Toggling that field's
            ' parent collapses it, so PrevVisibleNode below becomes that line.
            If TreeView.SelectedNode.PrevVisibleNode.Name.ToLower.Contains("field") = True Then
                TreeView.SelectedNode.PrevVisibleNode.Parent.Toggle()
            End If
            Bname = TreeView.SelectedNode.PrevVisibleNode.Name
            Tname = TreeView.SelectedNode.Name
            Bid = TreeView.SelectedNode.PrevVisibleNode.Tag
            Tid = TreeView.SelectedNode.Tag
            ' A move swaps the two LineName values in the database. For example, with Line3
            ' selected below Line2, Line2's row becomes "Line3" and the selected row becomes
            ' "Line2". If either name lacks "line", nothing changes. The section's children are
            ' then cleared and rebuilt by LoadLineTree, and the section is left selected.
            If Bname.ToLower.Contains("line") = True And Tname.ToLower.Contains("line") = True Then
                Call General_Class.Cmd_Execute("Update EVSANO_Line_Settings Set LineName='" & Tname & "' Where ID='" & Bid & "'")
                Call General_Class.Cmd_Execute("Update EVSANO_Line_Settings Set LineName='" & Bname & "' Where ID='" & Tid & "'")
                If TreeView.SelectedNode.Parent.Text.ToLower.Contains("header") = True Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("footer") = True Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("body") = True Then
                    TreeView.SelectedNode = TreeView.SelectedNode.Parent
                    TreeView.SelectedNode.Nodes.Clear()
                    Call LoadLineTree(TreeView.SelectedNode.Text)
                End If
            End If
        ElseIf Field = "LMovedown" Then
            Dim Tid As String
            Dim Tname As String
            Dim Bid As String
            Dim Bname As String
            ' At the end of the tree there is nothing to swap with. Below an expanded line the
            ' next visible node is its first field, which fails the "line" name check, so nothing
            ' changes.
            If TreeView.SelectedNode.NextVisibleNode Is Nothing Then Return
            Bname = TreeView.SelectedNode.NextVisibleNode.Name
            Tname = TreeView.SelectedNode.Name
            Bid = TreeView.SelectedNode.NextVisibleNode.Tag
            Tid = TreeView.SelectedNode.Tag
            If Bname.ToLower.Contains("line") = True And Tname.ToLower.Contains("line") = True Then
                Call General_Class.Cmd_Execute("Update EVSANO_Line_Settings Set LineName='" & Tname & "' Where ID='" & Bid & "'")
                Call General_Class.Cmd_Execute("Update EVSANO_Line_Settings Set LineName='" & Bname & "' Where ID='" & Tid & "'")
                If TreeView.SelectedNode.Parent.Text.ToLower.Contains("header") = True Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("footer") = True Or TreeView.SelectedNode.Parent.Text.ToLower.Contains("body") = True Then
                    TreeView.SelectedNode = TreeView.SelectedNode.Parent
                    TreeView.SelectedNode.Nodes.Clear()
                    Call LoadLineTree(TreeView.SelectedNode.Text)
                End If
            End If
        ElseIf Field = "FMoveup" Then
            Dim Tid As String
            Dim Tname As String
            Dim Bid As String
            Dim Bname As String
            Bname = TreeView.SelectedNode.PrevVisibleNode.Name
            Tname = TreeView.SelectedNode.Name
            Bid = TreeView.SelectedNode.PrevVisibleNode.Tag
            Tid = TreeView.SelectedNode.Tag
            ' Swaps the two FieldName values, passed as parameters. Both names must contain
            ' "field", so at the first or last field of a line, where the neighbour is not a
            ' field, nothing changes. The line's field nodes are then cleared and rebuilt, and the
            ' line is left selected.
            If Bname.ToLower.Contains("field") = True And Tname.ToLower.Contains("field") = True Then
                Call General_Class.Cmd_Execute_Params("Update EVSANO_Field_Settings Set FieldName=@FieldName Where ID='" & Bid & "'", General_Class.Text_Param("@FieldName", Tname))
                Call General_Class.Cmd_Execute_Params("Update EVSANO_Field_Settings Set FieldName=@FieldName Where ID='" & Tid & "'", General_Class.Text_Param("@FieldName", Bname))
                If TreeView.SelectedNode.Parent.Text.ToLower.Contains("line") = True Then
                    Dim LineTag As Integer
                    Dim Name As String
                    Dim LineHead As String
                    ' LoadFieldTree receives the line ID, the bill, the section name (held in
                    ' Name) and the line name (held in LineHead). This matches the order used when
                    ' a line is duplicated.
                    LineTag = TreeView.SelectedNode.Parent.Tag
                    LineHead = TreeView.SelectedNode.Parent.Name
                    Name = TreeView.SelectedNode.Parent.Parent.Name
                    TreeView.SelectedNode = TreeView.SelectedNode.Parent
                    TreeView.SelectedNode.Nodes.Clear()
                    Call LoadFieldTree(LineTag, _PBillID, Name, LineHead)
                End If
            End If
        ElseIf Field = "FMovedown" Then
            Dim Tid As String
            Dim Tname As String
            Dim Bid As String
            Dim Bname As String
            ' At the last visible node there is nothing to swap with.
            If TreeView.SelectedNode.NextVisibleNode Is Nothing Then Return
            Bname = TreeView.SelectedNode.NextVisibleNode.Name
            Tname = TreeView.SelectedNode.Name
            Bid = TreeView.SelectedNode.NextVisibleNode.Tag
            Tid = TreeView.SelectedNode.Tag
            If Bname.ToLower.Contains("field") = True And Tname.ToLower.Contains("field") = True Then
                Call General_Class.Cmd_Execute_Params("Update EVSANO_Field_Settings Set FieldName=@FieldName Where ID='" & Bid & "'", General_Class.Text_Param("@FieldName", Tname))
                Call General_Class.Cmd_Execute_Params("Update EVSANO_Field_Settings Set FieldName=@FieldName Where ID='" & Tid & "'", General_Class.Text_Param("@FieldName", Bname))
                If TreeView.SelectedNode.Parent.Text.ToLower.Contains("line") = True Then
                    Dim LineTag As Integer
                    Dim Name As String
                    Dim LineHead As String
                    LineTag = TreeView.SelectedNode.Parent.Tag
                    LineHead = TreeView.SelectedNode.Parent.Name
                    Name = TreeView.SelectedNode.Parent.Parent.Name
                    TreeView.SelectedNode = TreeView.SelectedNode.Parent
                    TreeView.SelectedNode.Nodes.Clear()
                    Call LoadFieldTree(LineTag, _PBillID, Name, LineHead)
                End If
            End If
        ElseIf Field = "Exportto" Then
            Dim DataList As New ArrayList
            ' Export shows its own Searchvoucher instance, disposed by Using, and passes only the
            ' chosen bill name to exportcuibill.
            Using SearchForm As New Searchvoucher
                SearchForm.Tag = "Open"
                SearchForm.AccessibleDescription = "evsaNo"
                If SearchForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim Name As String
                    Name = SearchForm.NewBillName.Text
                    General_Class.exportcuibill(Name)
                End If
            End Using
        ElseIf Field = "Importfrom" Then
            Try
                Newvoucher.AccessibleDescription = "EVSANO"
                If Newvoucher.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim Billfor, Newname As String
                    'Check Bill Name Some one else have it
                    Newname = Newvoucher.NewBillName.Text
                    Billfor = Newvoucher.BillFor.Text
                    ' Same uniqueness rule as a new bill: the import stops if the name is already
                    ' used under any BillFor.
                    If General_Class.SingleInteger("Select Count(*) From EVSANO_Page_Settings Where BillName='" & Newname.Replace("'", "''") & "'", False) <> 0 Then
                        MsgBox("Already Exist", MsgBoxStyle.Information)
                        Return
                    End If
                    Dim ofd As New OpenFileDialog

                    If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Dim f As New System.IO.StreamReader(ofd.FileName)
                        Dim Content As String
                        Content = f.ReadToEnd
                        f.Close()
                        If Content <> "" Then
                            Dim Sql() As String
                            Dim Sqlcmd As String
                            Dim Res As Boolean = False
                            ' The file is a script with placeholders. Quoted '#NBName#' and
                            ' '#Billfor#' are replaced first with the quoted new values, then any
                            ' bare #NBName# or #Billfor# gets quotes added, so both forms end up
                            ' as one literal such as 'Sales'. Doing the bare form first would turn
                            ' the quoted form into ''Sales''. The script is then split at each
                            ' carriage return (Chr(13)).
                            Sql = Content.Replace("'#NBName#'", "'" & Newname.Replace("'", "''") & "'").Replace("'#Billfor#'", "'" & Billfor.Replace("'", "''") & "'").Replace("#NBName#", "'" & Newname.Replace("'", "''") & "'").Replace("#Billfor#", "'" & Billfor.Replace("'", "''") & "'").ToString.Split(Chr(13))
                            For i As Integer = 0 To Sql.Length - 1
                                ' Only pieces that are completely empty are skipped. With CRLF
                                ' line endings, each later piece keeps a leading line feed.
                                ' Execution stops at the first command that fails, and earlier
                                ' commands stay applied.
                                If Sql(i) = "" Then

                                Else
                                    Sqlcmd = Sql(i)
                                    Res = General_Class.Cmd_Execute(Sqlcmd)
                                    If Not Res Then Exit For
                                End If
                            Next
                            ' Res holds the result of the last command executed. A file whose
                            ' pieces are all empty leaves it False and reports failure, and an
                            ' empty file shows no message.
                            If Res Then
                                MsgBox("Imported successfully", MsgBoxStyle.OkOnly)
                            Else
                                MsgBox("Import Failed", MsgBoxStyle.OkOnly)
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        ElseIf Field = "Replace" Then
            ' Replaces text in the current bill only. In its fields this covers FormulaExpression,
            ' BaseTable, Table1 to Table4 and Condition; in its page row, Tables, BaseTable and
            ' Condition. For example, replacing Sales with Orders turns Tables "Sales+Items" into
            ' "Orders+Items".
            Dim Findword, Replace As String
            Dim Res As Boolean
            Findword = InputBox("Enter Find Word")
            Replace = InputBox("Enter Replace Word For " & Findword)
            If MsgBox("Can I Replace The " & Findword & " Into " & Replace, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Findword = Findword.Replace("'", "''")
                Replace = Replace.Replace("'", "''")
                Res = General_Class.Cmd_Execute("Update Evsano_Field_Settings Set FormulaExpression =Replace(FormulaExpression ,'" & Findword & "','" & Replace & "'),BaseTable=Replace(BaseTable,'" & Findword & "','" & Replace & "'),Table1=Replace(Table1 ,'" & Findword & "','" & Replace & "'),Table2 =Replace(Table2,'" & Findword & "','" & Replace & "'),Table3=Replace(Table3,'" & Findword & "','" & Replace & "'),Table4=Replace(Table4,'" & Findword & "','" & Replace & "'),Condition=Replace(Condition,'" & Findword & "','" & Replace & "') Where Bill_ID='" & _PBillID & "'")
                ' Res is reassigned here, so the message reflects only the page row update.
                Res = General_Class.Cmd_Execute("Update Evsano_Page_Settings Set [Tables]=REPLACE ([Tables],'" & Findword & "','" & Replace & "'),BaseTable=REPLACE ([BASETABLE],'" & Findword & "','" & Replace & "'),Condition=REPLACE (Condition,'" & Findword & "','" & Replace & "') Where ID='" & _PBillID & "'")
                If Res Then MsgBox("REPLACED SUCCEEDED")
            Else
                MsgBox("REPLACE ABORTED")
            End If
        End If
    End Sub
End Class
