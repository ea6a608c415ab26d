''' <summary>
''' The text bill designer's screen events, as GUI_Voucher has them for the graphics bill: the
''' tree opens the page, line and field of the bill into the property grid, an edit in the grid
''' is written back to EVSANO_Page/Line/Field_Settings, and every right-click item runs through
''' CMIClickItems.
''' </summary>
Partial Public Class EVSANO_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the text bill designer: a single INVOICE root node, a digit-to-word table, tree
    ''' selection that loads page, head, line or field settings into the property grid, and grid
    ''' edits saved back to the settings tables. The handlers share form-level state. _PBillID,
    ''' _LLineHead, _LLineID and the _P/_L/_F value fields tie a tree selection to the later UPDATE
    ''' that saves it. Cur_Field carries the edited label from the grid event into UPDateLine and
    ''' UPDateField. Head nodes only load their line children once Mode is "Open".
    ''' </summary>
    Private Sub EVSANO_Voucher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tree is built before the images are added. The indices become usable once
        ' TreeView.ImageList is assigned at the end.
        LoadTree1()
        ' With Mode empty, selecting a head node shows its properties but does not load its child
        ' lines.
        Mode = ""
        ' The order of these Adds fixes each image's index, and the INVOICE node uses index 0.
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        ImageList.Images.Add(My.Resources.tax)
        ImageList.Images.Add(My.Resources.KICon)
        TreeView.ImageList = ImageList
    End Sub

    Sub LoadTree1()
        CMIPasteline.Enabled = False
        Dim BillNode As New TreeNode()
        BillNode.Name = "INVOICE"
        BillNode.Text = "INVOICE"
        BillNode.ContextMenuStrip = CMIBill
        BillNode.ImageIndex = 0
        TreeView.Nodes.Add(BillNode)
        ' Clearing first lets LoadTree1 run again without adding the same keys twice.
        MoneyList.Clear()
        ' Each digit character and the decimal point map to its word, so "7" maps to "Seven".
        MoneyList.Add("1", "One")
        MoneyList.Add("2", "Two")
        MoneyList.Add("3", "Three")
        MoneyList.Add("4", "Four")
        MoneyList.Add("5", "Five")
        MoneyList.Add("6", "Six")
        MoneyList.Add("7", "Seven")
        MoneyList.Add("8", "Eight")
        MoneyList.Add("9", "Nine")
        MoneyList.Add("0", "Zero")
        MoneyList.Add(".", ".")
    End Sub

    ''' <summary>
    ''' One handler serves every right-click menu item. The item's own name without "CMI" tells
    ''' CMIClickItems which command to run.
    ''' </summary>
    Private Sub CMSRight_Click(sender As Object, e As System.EventArgs) Handles CMIDeletefield.Click, _
            CMIDuplicatefield.Click, CMIFMoveup.Click, CMIFMovedown.Click, CMINewline.Click, CMIPasteline.Click, _
            CMINewbill.Click, CMIOpenbill.Click, CMIDuplicateBill.Click, CMIRefresh.Click, CMIDeletebill.Click, CMIZoomin.Click, CMIZoomout.Click, CMIExit.Click, _
            CMINewfield.Click, CMIDuplicateline.Click, CMIDeleteline.Click, CMICopyline.Click, CMILMoveup.Click, CMILMovedown.Click, CMIUnSetExceptthis.Click, _
            CMIExportto.Click, CMIImportfrom.Click, CMIReplace.Click
        Dim tmp As String
        ' Replace strips every "CMI" in the name, not only the prefix, so CMIFMoveup gives
        ' "FMoveup". Name is read late-bound from an Object sender.
        tmp = sender.Name.ToString.Replace("CMI", "")
        CMIClickItems(tmp, sender, e)
    End Sub

    Private Sub PropertyGrid1_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid1.PropertyValueChanged
        ' The first letter of the upper-cased grid label picks the table to save, so "FIELDNAME"
        ' goes to UPDateField. A label starting with any other letter saves nothing.
        Cur_Field = PropertyGrid1.SelectedGridItem.Label.ToString.ToUpper()
        Try
            If Cur_Field.StartsWith("F") Then
                UPDateField(_FFieldID)
            ElseIf Cur_Field.StartsWith("L") Then
                UPDateLine(_LLineID)
            ElseIf Cur_Field.StartsWith("P") Then
                UPDatePage(_PBillID)
            End If
        Catch ex As Exception
            ' A failed save is swallowed. Only Cur_Field is cleared, and the grid keeps the edited
            ' value unsaved.
            Cur_Field = ""
        End Try
    End Sub

    Private Sub TreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        ' Page properties appear only when both the bill name and the bill-for value are set.
        If TreeView.SelectedNode.Text = "INVOICE" Then
            If _PBillName <> "" And _PBillFor <> "" Then
                LoadPage(_PBillID)
                Dim PageG As New EVSANO_Page_Property
                PropertyGrid1.SelectedObject = PageG
            End If
        ElseIf TreeView.SelectedNode.Text.ToLower.Contains("header") Or _
        TreeView.SelectedNode.Text.ToLower.Contains("body") Or _
        TreeView.SelectedNode.Text.ToLower.Contains("footer") Then
            ' The head text is kept for later line selections, field selections (the BODY test
            ' below) and UPDateLine.
            _LLineHead = TreeView.SelectedNode.Text
            _HTotalLines = General_Class.SingleInteger("SELECT Count(*) FROM EVSANO_Line_Settings WHERE Bill_ID='" & _PBillID & "' And LineHead='" & TreeView.SelectedNode.Text & "'", False)
            _HTotalHeight = General_Class.SingleInteger("SELECT SUM(HEIGHT) FROM EVSANO_Line_Settings WHERE Bill_ID='" & _PBillID & "' And LineHead='" & TreeView.SelectedNode.Text & "'", False)
            Dim HeadG As New EvsaNo_Head_Property
            PropertyGrid1.SelectedObject = HeadG
            If Mode = "Open" Then
                ' A head that already has child nodes is not reloaded, so lines load only on its
                ' first selection in Open mode.
                If TreeView.SelectedNode.Nodes.Count = 0 Then
                    LoadLineTree(TreeView.SelectedNode.Text)
                End If
            End If
        ElseIf TreeView.SelectedNode.Text.ToLower.Contains("line") Then
            ' The head tests run first, so node text containing both "body" and "line" is handled
            ' as a head. This sum uses whatever _LLineID holds when the node is selected.
            _LTFWidth = General_Class.SingleInteger("Select Sum(Width) From EVSANO_Field_Settings Where Line_ID='" & _LLineID & "' ", False)
            If _PBillID <> "" Then
                ' The node's Tag holds the settings row ID that LoadLine and LoadFieldTree
                ' receive.
                LoadLine(TreeView.SelectedNode.Tag)
                Dim LineG As New EVSANO_Line_Propery
                PropertyGrid1.SelectedObject = LineG
                LoadFieldTree(TreeView.SelectedNode.Tag, _PBillID, _LLineHead, _LLineName)
            End If
        ElseIf TreeView.SelectedNode.Text.ToLower.Contains("field") Then
            ' Fields under the BODY head take the page's base table as their own.
            If _LLineHead = "BODY" Then
                _FBaseTable = _PBaseTable
            End If
            ' Fields load only when both a bill and a line ID are already set.
            If _PBillID <> "" And _LLineID <> "" Then
                LoadField(TreeView.SelectedNode.Tag)
                Dim FieldG As New EVSANO_Field_Propery
                PropertyGrid1.SelectedObject = FieldG
            End If
        End If
        ' The tooltip is copied for every selection, including nodes that match no branch.
        BTNToolTip.Text = TreeView.SelectedNode.ToolTipText
    End Sub

    Sub UPDateLine(ByVal ID As Integer)
        ' The duplicate check only runs when the edited label is the line name. Renaming to a name
        ' already used under the same head and bill exits before saving, so no other value is
        ' written either.
        If Cur_Field.Contains("LINENAME") Then
            If General_Class.SingleInteger("Select COUNT(*) From EVSANO_Line_Settings Where Bill_ID='" & _PBillID & "' And LineHead='" & _LLineHead & "' And LineName ='" & _LLineName & "'", False) >= 1 Then
                Exit Sub
            End If
        End If
        ' The node text changes before the UPDATE, so the tree shows the new name even if the
        ' UPDATE fails.
        TreeView.SelectedNode.Text = _LLineName
        ' Every column is rewritten from the _L fields, so they must all hold the selected line's
        ' current values, not only the edited one.
        General_Class.Cmd_Execute_Params("Update  EVSANO_Line_Settings Set Bill_ID='" & _PBillID & "',LineHead=@LineHead,LineName=@LineName,Visible='" & _LVisible & "',Border='" & _LBorder & "',BorderStyle=@BorderStyle,MergeLine=@MergeLine,Width='" & _LSize.Width & "',Height='" & _LSize.Height & "',OnPage=@OnPage Where ID='" & ID & "' ", General_Class.Text_Param("@LineHead", _LLineHead), General_Class.Text_Param("@LineName", _LLineName), General_Class.Text_Param("@BorderStyle", _LBorderStyle), General_Class.Text_Param("@MergeLine", _LMergeLine), General_Class.Text_Param("@OnPage", _LOnPage))
    End Sub

    Sub UPDateField(ByVal ID As Integer)
        ' When the edited label is the field name, a name already used on the same line and bill
        ' makes the whole save exit without writing.
        If Cur_Field.Contains("FIELDNAME") Then
            If General_Class.Single_Integer_Params("Select COUNT(*) From EVSANO_Field_Settings Where  Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "' And Fieldname =@FieldName", General_Class.Text_Param("@FieldName", _FFieldName)) >= 1 Then
                Exit Sub
            End If
        End If
        ' All field columns are overwritten from the _F fields, so every one of them must already
        ' belong to the field with this ID.
        General_Class.Cmd_Execute_Params("Update  EVSANO_Field_Settings Set Bill_ID='" & _PBillID & "',Line_ID='" & _LLineID & "',FieldName=@FieldName,FieldType=@FieldType,Visible='" & _FVisible & "',Border='" & _FBorder & "',BorderStyle=@BorderStyle,Height='" & _FSize.Height & "',Width='" & _FSize.Width & "',Horizantal=@Horizantal,DataType=@DataType,DecimalPlace='" & _FDecimalPlace & "',Numbertoword='" & _FNumberToWord & "',DateFormat=@DateFormat,Prefix=@Prefix,Suffix=@Suffix,Find1=@Find1,Replace1=@Replace1,Find2=@Find2,Replace2=@Replace2,RemoveChar=@RemoveChar,Formula='" & _FFormula & "',FormulaType=@FormulaType,FormulaExpression=@FormulaExpression,Sort=@Sort,Functions=@Functions,PageTotal='" & _FPageTotal & "',OnPage=@OnPage,BaseTable=@BaseTable,BaseField=@BaseField,Table1=@Table1,Field1=@Field1,Show1=@Show1,Table2=@Table2,Field2=@Field2,Show2=@Show2,Table3=@Table3,Field3=@Field3,Show3=@Show3,Table4=@Table4,Field4=@Field4,Show4=@Show4,Condition=@Condition Where ID='" & ID & "' ",
            General_Class.Text_Param("@FieldName", _FFieldName), General_Class.Text_Param("@FieldType", _FFieldType), General_Class.Text_Param("@BorderStyle", _FBorderStyle), General_Class.Text_Param("@Horizantal", _FHorizantal), General_Class.Text_Param("@DataType", _FDataType), General_Class.Text_Param("@DateFormat", _FDateFormat),
            General_Class.Text_Param("@Prefix", _FPrefix), General_Class.Text_Param("@Suffix", _FSuffix), General_Class.Text_Param("@Find1", _FFindI), General_Class.Text_Param("@Replace1", _FReplaceI), General_Class.Text_Param("@Find2", _FFindII), General_Class.Text_Param("@Replace2", _FReplaceII), General_Class.Text_Param("@RemoveChar", _FRemoveChar),
            General_Class.Text_Param("@FormulaType", _FFormulaType), General_Class.Text_Param("@FormulaExpression", _FFormulaExpression), General_Class.Text_Param("@Sort", _FSort), General_Class.Text_Param("@Functions", _FFunctions), General_Class.Text_Param("@OnPage", _FOnPage), General_Class.Text_Param("@BaseTable", _FBaseTable), General_Class.Text_Param("@BaseField", _FBaseField),
            General_Class.Text_Param("@Table1", _FTable1), General_Class.Text_Param("@Field1", _FField1), General_Class.Text_Param("@Show1", _FShow1), General_Class.Text_Param("@Table2", _FTable2), General_Class.Text_Param("@Field2", _FField2), General_Class.Text_Param("@Show2", _FShow2),
            General_Class.Text_Param("@Table3", _FTable3), General_Class.Text_Param("@Field3", _FField3), General_Class.Text_Param("@Show3", _FShow3), General_Class.Text_Param("@Table4", _FTable4), General_Class.Text_Param("@Field4", _FField4), General_Class.Text_Param("@Show4", _FShow4), General_Class.Text_Param("@Condition", _FCondition))
    End Sub
End Class
