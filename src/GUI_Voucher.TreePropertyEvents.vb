Imports System.Data.SqlClient
Imports SelnoNix.General_Class
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports System.Math

Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ' Line settings

    Private Sub GUI_Voucher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadTree1 runs before the images are registered. The nodes' ImageIndex values 0 to 3
        ' refer to the four images added below, in the order they are added.
        LoadTree1()
        Mode = ""
        ' The order of these Adds fixes the indexes: 0 is used by INVOICE, 1 by HEADER, BODY and
        ' FOOTER, 2 by line nodes and 3 by field nodes.
        ImageList.Images.Add(My.Resources.CIcon)
        ImageList.Images.Add(My.Resources.TIcon)
        ImageList.Images.Add(My.Resources.tax)
        ImageList.Images.Add(My.Resources.KICon)
        TreeView.ImageList = ImageList
    End Sub
    ''' <summary>
    ''' Adds only the root INVOICE node, not the section nodes that LoadTree adds, and fills the
    ''' digit-to-word maps. The Paste line menu item starts disabled.
    ''' </summary>
    Sub LoadTree1()
        CMIPasteline.Enabled = False
        Dim BillNode As New TreeNode()
        BillNode.Name = "INVOICE"
        BillNode.Text = "INVOICE"
        BillNode.ContextMenuStrip = CMIBill
        BillNode.ImageIndex = 0
        TreeView.Nodes.Add(BillNode)
        MoneyList.Clear()
        ' Each digit character is keyed to its English word, so "5" gives "Five". The decimal
        ' point maps to itself.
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
        '=== Tamil Money List
        TMoneyList.Add("1", "ஒன்று")
        ' Uses the same keys as MoneyList, mapped to Tamil number words. The decimal point again
        ' maps to itself.
        TMoneyList.Add("2", "இரண்டு")
        TMoneyList.Add("3", "மூன்று")
        TMoneyList.Add("4", "நான்கு")
        TMoneyList.Add("5", "ஐந்து")
        TMoneyList.Add("6", "ஆறு")
        TMoneyList.Add("7", "ஏழு")
        TMoneyList.Add("8", "எட்டு")
        TMoneyList.Add("9", "ஒன்பது")
        TMoneyList.Add("0", "பூஜ்ஜியம்")
        TMoneyList.Add(".", ".")
    End Sub
    ''' <summary>
    ''' Rebuilds the tree from scratch: INVOICE with exactly three children named HEADER, BODY and
    ''' FOOTER. LoadLineTree and LoadFieldTree look nodes up by these Name values, so renaming them
    ''' breaks their lookups.
    ''' </summary>
    Sub LoadTree()
        TreeView.Nodes.Clear()
        CMIPasteline.Enabled = False
        Dim BillNode As New TreeNode()
        BillNode.Name = "INVOICE"
        BillNode.Text = "INVOICE"
        BillNode.ContextMenuStrip = CMIBill
        BillNode.ImageIndex = 0
        TreeView.Nodes.Add(BillNode)
        Dim HeaderNode As New TreeNode()
        HeaderNode.Name = "HEADER"
        HeaderNode.Text = "HEADER"
        HeaderNode.ImageIndex = 1
        HeaderNode.ContextMenuStrip = CMSHeader
        ' Nodes(0) is the INVOICE node just added, because Clear emptied the collection.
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
        ' Only the three sections become visible here. Line nodes are added later, when a section
        ' is selected in Open mode.
        TreeView.ExpandAll()


    End Sub
    ''' <summary>
    ''' Routes the edit by the first letter of the property label: F updates the field row, L the
    ''' line row and P the page row.
    ''' </summary>
    Private Sub PropertyGrid1_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles PropertyGrid1.PropertyValueChanged
        ' Upper-casing the label lets UPDateLine and UPDateField test Cur_Field for "LINENAME" and
        ' "FIELDNAME".
        Cur_Field = PropertyGrid1.SelectedGridItem.Label.ToString.ToUpper()
        Try
            If Cur_Field.StartsWith("F") Then
                UPDateField(_FFieldID)
            ElseIf Cur_Field.StartsWith("L") Then
                UPDateLine(_LLineID)
            ElseIf Cur_Field.StartsWith("P") Then
                UPDatePage(_PBillID)
            End If
            ' =========== Back Image =================
            IO.Directory.CreateDirectory(Application.StartupPath & "\Img")
            Dim imgPath As String = Application.StartupPath & "\Img\img.jpg"
            ' "And" evaluates both sides. ToLower makes the letter and "backimage" tests
            ' independent of case.
            If Cur_Field.ToLower.StartsWith("p") And Cur_Field.ToLower.Contains("backimage") Then
                ' The jpg in the path is swapped for the extension from Get_ImgExtension, so a png
                ' extension gives img.png.
                imgPath = imgPath.Replace("jpg", Get_ImgExtension(_PBackImage))
                _PBackImage.Save(imgPath)
                WriteImage(imgPath, "BackImage", "ID='" & _PBillID & "'", "GUI_Page_Settings", False, 512000L)
            ElseIf Cur_Field.ToLower.StartsWith("l") And Cur_Field.ToLower.Contains("backimage") Then
                imgPath = imgPath.Replace("jpg", Get_ImgExtension(_LBackImage))
                _LBackImage.Save(imgPath)
                WriteImage(imgPath, "BackImage", "ID='" & _LLineID & "'", "GUI_Line_Settings", False, 512000L)
            ElseIf Cur_Field.ToLower.StartsWith("f") And Cur_Field.ToLower.Contains("backimage") Then
                imgPath = imgPath.Replace("jpg", Get_ImgExtension(_FBackImage))
                _FBackImage.Save(imgPath)
                WriteImage(imgPath, "BackImage", "ID='" & _FFieldID & "'", "GUI_Field_Settings", False, 512000L)
            End If
            '========== Remove the temporary image folder ============
            Try
                ' Any failure while removing the folder, such as it still holding the saved file,
                ' is swallowed here so it never reaches the outer Catch.
                If IO.Directory.Exists(Application.StartupPath & "\Img") Then
                    IO.Directory.Delete(Application.StartupPath & "\Img")
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception
            ' A failed update or image save clears Cur_Field.
            Cur_Field = ""
        End Try
    End Sub

    ''' <summary>
    ''' The node kind is chosen from its Text, tested in this order: exactly INVOICE, then
    ''' containing header, body or footer, then line, then field. A line or field whose name
    ''' contains an earlier keyword takes the earlier branch.
    ''' </summary>
    Private Sub TreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView.AfterSelect
        If TreeView.SelectedNode.Text = "INVOICE" Then
            ' The page grid appears only when both the bill name and the bill-for value are set.
            ' Otherwise the grid keeps its previous object.
            If _PBillName <> "" And _PBillFor <> "" Then
                LoadPage(_PBillID)
                Dim PageG As New GUI_Page_Property
                PropertyGrid1.SelectedObject = PageG
            End If
        ElseIf TreeView.SelectedNode.Text.ToLower.Contains("header") Or _
        TreeView.SelectedNode.Text.ToLower.Contains("body") Or _
        TreeView.SelectedNode.Text.ToLower.Contains("footer") Then
            ' Remembers the chosen section, so later line and field work knows its LineHead.
            _LLineHead = TreeView.SelectedNode.Text
            ' The section's line count and summed line height are stored before the
            ' GuI_Head_Property object is created.
            _HTotalLines = SingleInteger("SELECT Count(*) FROM GUI_Line_Settings WHERE Bill_ID='" & _PBillID & "' And LineHead='" & TreeView.SelectedNode.Text & "'", False)
            _HTotalHeight = SingleInteger("SELECT SUM(HEIGHT) FROM GUI_Line_Settings WHERE Bill_ID='" & _PBillID & "' And LineHead='" & TreeView.SelectedNode.Text & "'", False)
            Dim HeadG As New GuI_Head_Property
            PropertyGrid1.SelectedObject = HeadG
            ' Lines are loaded only in Open mode, and only while the section has no child nodes,
            ' so they load at most once.
            If Mode = "Open" Then
                If TreeView.SelectedNode.Nodes.Count = 0 Then
                    LoadLineTree(TreeView.SelectedNode.Text)
                End If
            End If
        ElseIf TreeView.SelectedNode.Text.ToLower.Contains("line") Then
            _LTFWidth = SingleInteger("Select Sum(Width) From GUI_Field_Settings Where Line_ID='" & _LLineID & "' ", False)
            If _PBillID <> "" Then
                ' Tag holds the row ID that LoadLineTree stored.
                LoadLine(TreeView.SelectedNode.Tag)
                Dim LineG As New GuI_Line_Propery
                PropertyGrid1.SelectedObject = LineG
                LoadFieldTree(TreeView.SelectedNode.Tag, _PBillID, _LLineHead, _LLineName)
            End If
        ElseIf TreeView.SelectedNode.Text.ToLower.Contains("field") Then
            ' Only BODY fields take the page's base table, set here before LoadField runs.
            If _LLineHead = "BODY" Then
                _FBaseTable = _PBaseTable
            End If
            If _PBillID <> "" And _LLineID <> "" Then
                LoadField(TreeView.SelectedNode.Tag)
                Dim FieldG As New GuI_Field_Propery
                PropertyGrid1.SelectedObject = FieldG
            End If
        End If
        ' The label shows the node's tooltip: the field summary for a line, the descriptor for a
        ' field, and empty for nodes given none.
        BTNToolTip.Text = TreeView.SelectedNode.ToolTipText
    End Sub
    ''' <summary>
    ''' Writes every page property to the row with this ID. Free-text values go through named
    ''' parameters, and single quotes in the condition are replaced by a substitute character.
    ''' Colors are stored as ARGB integers, and the shape rectangle's Left, Top, Right and Bottom go
    ''' to ShapeX, ShapeY, ShapeX1 and ShapeY1.
    ''' </summary>
    Sub UPDatePage(ByVal ID As Integer)
        Cmd_Execute_Params("Update  GUI_Page_Settings Set Papername=@PaperName,BillFor=@BillFor,BillName=@BillName,Shape='" & _PShape & "',ShapeX='" & _PShapeAxis.Left & "',ShapeY='" & _PShapeAxis.Top & "',ShapeX1='" & _PShapeAxis.Right & "',ShapeY1='" & _PShapeAxis.Bottom & "',BackType='" & _PBackType & "',BackColor='" & _PBackColor.ToArgb() & "',Border='" & _PBorder & "',Zoom='" & _PZoom & "',BorderColor='" & _PBorderColor.ToArgb & "',BorderStyle='" & _PBorderStyle & "',BorderWidth='" & _PBorderWidth & "',MAll='" & _PMargin.All & "',MLeft='" & _PMargin.Left & "',MRight='" & _PMargin.Right & "',MBottom='" & _PMargin.Bottom & "',MTop='" & _PMargin.Top & "',SetDefault='" & _PSetDefault & "',PaperType='" & _PPaperType & "',PaperRows='" & _PPaperRows & "',Height='" & _PPaperSize.Height & "',Width='" & _PPaperSize.Width & "',PrinterName=@PrinterName,Tables=@Tables,BaseTable=@BaseTable,BaseField=@BaseField,Condition=@Condition Where ID='" & ID & "' ",
            Text_Param("@PaperName", _PPaperName), Text_Param("@BillFor", _PBillFor), Text_Param("@BillName", _PBillName), Text_Param("@PrinterName", _PPrinterName), Text_Param("@Tables", _PTableList), Text_Param("@BaseTable", _PBaseTable), Text_Param("@BaseField", _PBaseField), Text_Param("@Condition", _PCondition.Replace("'", "আ")))
    End Sub
    Sub UPDateLine(ByVal ID As Integer)
        ' When the name itself was edited and another line in the same bill and section already
        ' has the new name, the method exits. In that case both the database write and the tree
        ' rename are skipped.
        If Cur_Field.Contains("LINENAME") Then
            If Single_Integer_Params("Select COUNT(*) From GUI_Line_Settings Where Bill_ID='" & _PBillID & "' And LineHead=@LineHead And LineName =@LineName", Text_Param("@LineHead", _LLineHead), Text_Param("@LineName", _LLineName)) >= 1 Then
                Exit Sub
            End If
        End If
        ' The node is renamed before the command runs, so it shows the new name even if the update
        ' then fails.
        TreeView.SelectedNode.Text = _LLineName
        Cmd_Execute_Params("Update  GUI_Line_Settings Set Bill_ID='" & _PBillID & "',LineHead=@LineHead,LineName=@LineName,Visible='" & _LVisible & "',Shape='" & _LShape & "',ShapeX='" & _lShapeAxis.Left & "',ShapeY='" & _lShapeAxis.Top & "',ShapeX1='" & _lShapeAxis.Right & "',ShapeY1='" & _lShapeAxis.Bottom & "',BackType='" & _LBackType & "',BackColor='" & _LBackColor.ToArgb() & "',Border='" & _LBorder & "',BorderColor='" & _LBorderColor.ToArgb & "',BorderStyle='" & _LBorderStyle & "',BorderWidth='" & _LBorderWidth & "',Width='" & _LSize.Width & "',Height='" & _LSize.Height & "',OnPage='" & _LOnPage & "' ,Condition=@Condition Where ID='" & ID & "' ",
            Text_Param("@LineHead", _LLineHead), Text_Param("@LineName", _LLineName), Text_Param("@Condition", _LCondition))
    End Sub
    Sub UPDateField(ByVal ID As Integer)
        ' Uses the same duplicate-name guard as UPDateLine, scoped to this bill and line.
        If Cur_Field.Contains("FIELDNAME") Then
            If Single_Integer_Params("Select COUNT(*) From GUI_Field_Settings Where  Bill_ID='" & _PBillID & "' And Line_ID='" & _LLineID & "' And Fieldname =@FieldName", Text_Param("@FieldName", _FFieldName)) >= 1 Then
                Exit Sub
            End If
        End If
        ' The font is stored as one "Name,Size,Style" string. For example, Arial at size 10 gives
        ' "Arial,10," followed by the style value.
        Dim FontN As String = _FFontName.Name & "," & _FFontName.Size & "," & _FFontName.Style
        ' Single quotes in the formula expression get the same substitute character as the page
        ' condition.
        Cmd_Execute_Params("Update  GUI_Field_Settings Set Bill_ID='" & _PBillID & "',Line_ID='" & _LLineID & "',FieldName=@FieldName,FieldType='" & _FFieldType & "',Shape='" & _FShape & "',ShapeX='" & _fShapeAxis.Left & "',ShapeY='" & _fShapeAxis.Top & "',ShapeX1='" & _fShapeAxis.Right & "',ShapeY1='" & _fShapeAxis.Bottom & "',Visible='" & _FVisible & "',BackType='" & _FBackType & "',BackColor='" & _FBackColor.ToArgb() & "',Border='" & _FBorder & "',BorderColor='" & _FBorderColor.ToArgb & "',BorderStyle='" & _FBorderStyle & "',BorderWidth='" & _FBorderWidth & "',Height='" & _FSize.Height & "',Width='" & _FSize.Width & "',Direction='" & _FDirection & "',Horizantal='" & _FHorizantal & "',Vertical='" & _FVertical & "',DataType='" & _FDataType & "',DecimalPlace='" & _FDecimalPlace & "',Numbertoword='" & _FNumberToWord & "',DateFormat=@DateFormat,Prefix=@Prefix,Suffix=@Suffix,Find1=@Find1,Replace1=@Replace1,Find2=@Find2,Replace2=@Replace2,RemoveChar=@RemoveChar,WordWrap='" & _FWordWrap & "',FontColor='" & _FFontColor.ToArgb & "',FontName=@FontName,Formula='" & _FFormula & "',FormulaType='" & _FFormulaType & "',FormulaExpression=@FormulaExpression,Sort=@Sort,Functions=@Functions,PageTotal='" & _FPageTotal & "',OnPage='" & _FOnPage & "',BaseTable=@BaseTable,BaseField=@BaseField,Table1=@Table1,Field1=@Field1,Show1=@Show1,Table2=@Table2,Field2=@Field2,Show2=@Show2,Table3=@Table3,Field3=@Field3,Show3=@Show3,Table4=@Table4,Field4=@Field4,Show4=@Show4,Condition=@Condition Where ID='" & ID & "' ",
            Text_Param("@FieldName", _FFieldName), Text_Param("@DateFormat", _FDateFormat), Text_Param("@Prefix", _FPrefix), Text_Param("@Suffix", _FSuffix), Text_Param("@Find1", _FFindI), Text_Param("@Replace1", _FReplaceI), Text_Param("@Find2", _FFindII), Text_Param("@Replace2", _FReplaceII), Text_Param("@RemoveChar", _FRemoveChar), Text_Param("@FontName", FontN), Text_Param("@FormulaExpression", _FFormulaExpression.Replace("'", "আ")), Text_Param("@Sort", _FSort), Text_Param("@Functions", _FFunctions),
            Text_Param("@BaseTable", _FBaseTable), Text_Param("@BaseField", _FBaseField), Text_Param("@Table1", _FTable1), Text_Param("@Field1", _FField1), Text_Param("@Show1", _FShow1), Text_Param("@Table2", _FTable2), Text_Param("@Field2", _FField2), Text_Param("@Show2", _FShow2), Text_Param("@Table3", _FTable3), Text_Param("@Field3", _FField3), Text_Param("@Show3", _FShow3), Text_Param("@Table4", _FTable4), Text_Param("@Field4", _FField4), Text_Param("@Show4", _FShow4), Text_Param("@Condition", _FCondition))
    End Sub

    Sub LoadLineTree(ByVal LineHead As String)
        ' Acts only on a section name. For each line of the bill in that section, sorted by
        ' dbo.removechar(linename), it adds a node under the section and then tries to load that
        ' line's fields.
        If LineHead.ToLower.Contains("header") _
            Or LineHead.ToLower.Contains("footer") _
            Or LineHead.ToLower.Contains("body") Then
            Dim Fields As New DataTable
            Fields = Get_Datatable("SELECT ID,LineName FROM GUI_Line_Settings WHERE Bill_ID='" & _PBillID & "' And LineHead='" & LineHead & "' Order By dbo.removechar(linename)") 'GUI_Line_Settings
            For i As Integer = 0 To Fields.Rows.Count - 1
                Dim _ID As Integer = Fields.Rows(i)("ID")
                Dim LineNode As New TreeNode()
                ' The line name is used as the node key, which LoadFieldTree later looks up
                ' through Nodes(LineName).
                LineNode.Name = Fields.Rows(i)("LineName")
                LineNode.Text = Fields.Rows(i)("LineName")
                LineNode.Tag = _ID
                ' The tooltip lists the line's fields, one per text line.
                LineNode.ToolTipText = LINEDetails(_ID)
                LineNode.ImageIndex = 2
                LineNode.ContextMenuStrip = CMSLine
                TreeView.Nodes(0).Nodes(LineHead).Nodes.Add(LineNode)
                ' Here the selected node is the section, which already holds the line node just
                ' added. LoadFieldTree therefore returns at once, and field nodes appear only when
                ' the line itself is selected.
                LoadFieldTree(_ID, _PBillID, LineHead, Fields.Rows(i)("LineName"))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Returns one "FieldName:Descript" entry per field row, each ended by CRLF, or "" when the
    ''' line has no fields. Descript is "B:" and the border, then a comma, prefix and shape, then
    ''' ",." and the last filled lookup pair checked from Show4 down to Show1, else
    ''' BaseTable.BaseField. For example, border 1, empty prefix, shape Rect and Show2 Name in
    ''' Table2 Cust give "B:1,Rect,.Cust.Name".
    ''' </summary>
    Function LINEDetails(ByVal LineID As Integer) As String
        Dim LineString As String = ""
        Dim LTable As New DataTable
        LTable = Get_Datatable("SELECT FieldName,'B:'+Convert(varchar(20),Border)+','+Prefix+Shape+','+'.'+(Case When Show4<>'' Then Table4+'.'+Show4 When Show3<>'' Then Table3+'.'+Show3 When Show2<>'' Then Table2+'.'+Show2 When Show1<>'' Then Table1+'.'+Show1 Else BaseTable+'.'+BaseField End) AS Descript FROM GUI_Field_Settings Where Line_ID='" & LineID & "'")
        For i As Integer = 0 To LTable.Rows.Count - 1
            LineString &= LTable.Rows(i)(0) & ":" & LTable.Rows(i)(1) & vbCrLf
        Next
        Return LineString
    End Function
    Sub LoadFieldTree(ByVal LID As String, ByVal BID As String, ByVal LinehEAD As String, ByVal LineName As String)
        ' The guard checks the selected node, not the line being filled, so any child under the
        ' selection stops the load.
        If TreeView.SelectedNode.Nodes.Count <> 0 Then
            Exit Sub
        End If
        Dim Fields As New DataTable
        Fields = Get_Datatable("SELECT ID,FieldName,'B:'+Convert(varchar(20),Border)+','+Prefix+Shape+','+'.'+(Case When Show4<>'' Then Table4+'.'+Show4 When Show3<>'' Then Table3+'.'+Show3 When Show2<>'' Then Table2+'.'+Show2 When Show1<>'' Then Table1+'.'+Show1 Else BaseTable+'.'+BaseField End) AS Descript FROM GUI_Field_Settings WHERE Bill_ID='" & BID & "' And Line_ID='" & LID & "' Order By dbo.removechar(FieldName)") 'GUI_Field_Settings
        For i As Integer = 0 To Fields.Rows.Count - 1
            Dim _ID As Integer = Fields.Rows(i)("ID")
            Dim FieldNode As New TreeNode()
            FieldNode.Name = Fields.Rows(i)("FieldName")
            FieldNode.Text = Fields.Rows(i)("FieldName")
            FieldNode.Tag = _ID
            ' Uses the same descriptor expression as LINEDetails, here stored per field as its
            ' tooltip.
            FieldNode.ToolTipText = Fields.Rows(i)("Descript")
            FieldNode.ImageIndex = 3
            FieldNode.ContextMenuStrip = CMSField
            ' The line node must already exist under INVOICE, LinehEAD and LineName. The string
            ' indexer returns Nothing for a missing key, and the Add on it would then throw.
            TreeView.Nodes(0).Nodes(LinehEAD).Nodes(LineName).Nodes.Add(FieldNode)
        Next

    End Sub

End Class
