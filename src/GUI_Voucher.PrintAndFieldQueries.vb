Imports System.Data.SqlClient
Imports System.Data
Imports System
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' One handler serves three buttons. The PRINTING button is mapped to "PRINT", and the other
    ''' two pass their own control Name. PRINT compares that name in lower case, so "Preview" falls
    ''' through to the embedded-panel branch and "PreviewOnTab" selects the tab branch.
    ''' </summary>
    Private Sub PREVIEW_Click(sender As Object, e As EventArgs) Handles PRINTING.Click, Preview.Click, PreviewOnTab.Click
        Dim printTypeString As String = ""
        If sender.NAME = "PRINTING" Then
            printTypeString = "PRINT"
        Else
            printTypeString = sender.Name
        End If
        PRINT(T_VNo, _PBillID, printTypeString)
    End Sub
    ''' <summary>
    ''' PRINT prepares the paging state that PrintDocument1_PrintPage reads: P_Rows, P_CPages,
    ''' P_Pages and P_Pages_List. It then sets paper size, margins and printer on PrintDocument1 and
    ''' finally prints or previews according to PRINTTYPE.
    ''' </summary>
    Sub PRINT(ByVal VNo As String, ByVal BillID As Integer, Optional ByVal PRINTTYPE As String = "PRINT")
        _PBillID = BillID
        ' The stored Condition is an SQL text that must return a number. If it returns 0, the
        ' voucher is not printed and nothing is shown. An empty Condition lets printing go ahead.
        Dim AllowCondition As String = SingleString("Select Condition from Gui_Page_settings Where ID='" & _PBillID & "'")
        If AllowCondition <> "" Then
            ' Each occurrence of the stored placeholder character becomes a single quote. #field#
            ' becomes the voucher number with its own single quotes doubled, so the number stays
            ' inside its literal.
            AllowCondition = AllowCondition.Replace("আ", "'")
            AllowCondition = AllowCondition.Replace("#field#", Replace(VNo, "'", "''"))
            If SingleInteger(AllowCondition, False) = 0 Then
                Exit Sub
            End If
        End If
        ' The Condition query above has already run with this ID before a zero ID stops the
        ' method.
        If _PBillID = 0 Then
            Exit Sub
        End If
        ' HeaderQuery, BodyQuery and the PrintPage handler read T_VNo, so it is set before the
        ' layout and body rows are loaded.
        T_VNo = VNo
        LoadPage(_PBillID)
        BodyTable = Get_BodyTable()
        Dim pSize As New System.Drawing.Printing.PaperSize
        pSize.RawKind = System.Drawing.Printing.PaperKind.Custom
        Dim PrinterName As String = ""
        Dim PrinterNameInTable As String = ""
        Dim HDTable As New DataTable
        Dim HeaderHeight As Integer = 0


        ' The values "Printer1" to "Printer5" are aliases that are resolved through My.Settings.
        ' Any other text is taken as the printer name itself.
        PrinterNameInTable = SingleString("Select PrinterName from gui_Page_settings Where ID='" & _PBillID & "'")

        If PrinterNameInTable = "Printer1" Then
            PrinterName = My.Settings.PRINTER1
        ElseIf PrinterNameInTable = "Printer2" Then
            PrinterName = My.Settings.PRINTER2
        ElseIf PrinterNameInTable = "Printer3" Then
            PrinterName = My.Settings.PRINTER3
        ElseIf PrinterNameInTable = "Printer4" Then
            PrinterName = My.Settings.PRINTER4
        ElseIf PrinterNameInTable = "Printer5" Then
            PrinterName = My.Settings.PRINTER5
        Else
            PrinterName = PrinterNameInTable
        End If
        ' The paging state is reset for each run. P_Rows is the first body row not yet printed,
        ' and P_CPages is the current page, starting at 1. TSPage restarts with that page.
        P_Rows = 0
        P_CPages = 1
        TSPage.Items.Clear()
        TSPage.Items.Add(P_CPages)
        P_Pages = 0
        ' On roll paper the whole voucher is one page, and its height is derived from the line
        ' settings rather than split into pages.
        If _PPaperType = "Roll" Then
            P_BodyHeight = SingleInteger("Select SUM(Height) from gui_Line_settings Where Bill_ID='" & _PBillID & "' And LineHead ='BODY'", False)
            HeaderHeight = SingleInteger("Select SUM(Height) from gui_Line_settings Where Bill_ID='" & _PBillID & "' And LineHead <>'BODY'", False)

            If BodyTable Is Nothing Then
                P_BodyCount = 0
            Else
                P_BodyCount = BodyTable.Rows.Count
            End If
        ElseIf _PPaperType = "Standard" Then
            Dim C_Rows As Integer = 0
            P_BodyCount = 0
            If BodyTable Is Nothing Then
            Else
                P_BodyCount = BodyTable.Rows.Count
                ' Example: 23 body rows at 10 rows per page give Ceiling(2.3) = 3 pages. A missing
                ' or empty body table leaves P_Pages at 0.
                P_Pages = System.Math.Ceiling(P_BodyCount / _PPaperRows)
            End If
        End If

        P_Pages_List.Clear()
        ' This test reduces to P_Pages = 1. PrintPage checks whether a line's OnPage text is
        ' contained in the entry for the current page. With "FirstLast", lines marked "First" and
        ' lines marked "Last" both print on the single page.
        If P_Pages = 1 And P_Pages = 1 Or P_Pages = 1 And P_Pages = 0 Then
            P_Pages_List.Add(1, "FirstLast")
            P_Pages_List.Add(0, "FirstLast")
        ElseIf P_Pages = 1 Or P_Pages = 0 Then
            P_Pages_List.Add(1, "First")
            P_Pages_List.Add(0, "First")
        Else
            ' Keys start at 1 to match P_CPages. Example: 4 pages give 1 First, 2 Middle, 3 Middle
            ' and 4 Last.
            If P_Pages = 2 Then
                P_Pages_List.Add(1, "First")
                P_Pages_List.Add(2, "Last")
            ElseIf P_Pages >= 2 Then
                P_Pages_List.Add(1, "First")
                For ip As Integer = 2 To (P_Pages - 1)
                    P_Pages_List.Add(CInt(Val(ip)), "Middle")
                Next
                P_Pages_List.Add(CInt(Val(P_Pages)), "Last")
            End If
        End If
        pSize.Width = _PPaperSize.Width
        If _PPaperType = "Roll" Then
            ' Example: 5 rows of body height 20, plus header and footer heights of 150, plus
            ' margins of 10 and 10, give a paper height of 100 + 150 + 20 = 270.
            pSize.Height = (P_BodyCount * P_BodyHeight) + (HeaderHeight) + (_PMargin.Top + _PMargin.Bottom)
        Else
            pSize.Height = _PPaperSize.Height
        End If
        Dim key As Integer = 0
        ' With no printers at all, only a real print stops here and previews still go on. A
        ' printer missing from the list only shows a message, and the document keeps whatever
        ' printer it already had.
        If MAINFORM.PrinterArrayList.Count = 0 Then
            MsgBox("No Printers Available")
            If PRINTTYPE.ToLower = "print" Then Exit Sub
        ElseIf MAINFORM.PrinterArrayList.Contains(PrinterName) = False Then
            MsgBox(PrinterName & " Not Connected Properly" & vbCrLf & "Or Accessed By Other Resource")
        Else
            Try
                ' A printer name that cannot be assigned ends the run before any page settings are
                ' changed.
                PrintDocument1.DefaultPageSettings.PrinterSettings.PrinterName = PrinterName
            Catch ex As Exception
                MsgBox(PrinterName & " Printer Not Working...")
                Exit Sub
            Finally

            End Try
        End If


        ' Page settings are applied after the printer is chosen. They use the margins and paper
        ' size that LoadPage set for the bill.
        PrintDocument1.DefaultPageSettings.PaperSize = pSize
        PrintDocument1.DefaultPageSettings.Margins.Bottom = _PMargin.Bottom
        PrintDocument1.DefaultPageSettings.Margins.Top = _PMargin.Top
        PrintDocument1.DefaultPageSettings.Margins.Right = _PMargin.Right
        PrintDocument1.DefaultPageSettings.Margins.Left = _PMargin.Left
        ' Any other _PPaperName leaves the Landscape setting as it was.
        If _PPaperName = "Portrait" Then
            PrintDocument1.DefaultPageSettings.Landscape = False
        ElseIf _PPaperName = "Landscape" Then
            PrintDocument1.DefaultPageSettings.Landscape = True
        End If
        BTN_BILLNAME.Text = _PBillName
        ' The preview dialog is handed to MAINFORM, which shows it. Rendering happens through
        ' PrintDocument1 and the paging state set above.
        If PRINTTYPE.ToLower = "previewontab" Then
            Dim PPD As New PrintPreviewDialog
            PPD.Document = PrintDocument1
            PPD.Text = _PBillName
            MAINFORM.PreviewTABOBject = PPD
        ElseIf PRINTTYPE.ToLower = "previewondialog" Then
            ' This is a modal dialog that hosts a new preview control. The dialog's result is
            ' ignored, and the dialog is disposed once it closes.
            Dim PP_Dialog As New PRINT_PREVIEWDIALOG
            P_PPControl = New PrintPreviewControl
            P_PPControl.Zoom = 1
            P_PPControl.Document = PrintDocument1
            PP_Dialog.PREVIEWPANEL.Controls.Clear()
            P_PPControl.Dock = DockStyle.Fill
            PP_Dialog.Tag = "gui"
            PP_Dialog.BTN_BILLID.Text = BillID
            PP_Dialog.BTN_VNO.Text = VNo
            PP_Dialog.LPRODUCT.Text = _PBillName
            PP_Dialog.PREVIEWPANEL.Controls.Add(P_PPControl)
            If PP_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            End If
            PP_Dialog.Dispose()
        ElseIf PRINTTYPE.ToLower = "previewonmastertab" Then
            ' This branch is the same as the dialog branch, but it also labels the dialog with
            ' ReportName and stores ReportID in BTNConfig.Tag.
            Dim PP_Dialog As New PRINT_PREVIEWDIALOG
            P_PPControl = New PrintPreviewControl
            P_PPControl.Zoom = 1
            P_PPControl.Document = PrintDocument1
            PP_Dialog.PREVIEWPANEL.Controls.Clear()
            P_PPControl.Dock = DockStyle.Fill
            PP_Dialog.Tag = "gui"
            PP_Dialog.BTN_BILLID.Text = BillID
            PP_Dialog.BTN_VNO.Text = VNo
            PP_Dialog.LPRODUCT.Text = _PBillName
            PP_Dialog.BTNConfig.Text = ReportName
            PP_Dialog.BTNConfig.Tag = ReportID
            PP_Dialog.BTN_VNO.Text = VNo
            PP_Dialog.Text = ReportName
            PP_Dialog.PREVIEWPANEL.Controls.Add(P_PPControl)
            PP_Dialog.ShowDialog()
            PP_Dialog.Dispose()

        ElseIf PRINTTYPE.ToLower = "print" Then
            ' Printed through the program's printer controller (Mono: the preview control leaves its own on the document).
            PrintDocument1.PrintController = New PrinterPageController
            PrintDocument1.Print()
        Else
            ' This is the default branch, taken for "preview" and any other unmatched type. The
            ' preview is embedded in this form's own panel, replacing whatever the panel held.
            P_PPControl = New PrintPreviewControl
            P_PPControl.Document = PrintDocument1
            ' Only the first embedded preview on this form gets _PZoom. Later previews leave the
            ' new control's zoom as it is.
            If Not PP_Preview_First Then
                PP_Preview_First = True
                P_PPControl.Zoom = _PZoom
            End If
            P_PPControl.ContextMenuStrip = CMSZoom
            PREVIEWPANEL.Controls.Clear()
            P_PPControl.Dock = DockStyle.Fill
            PREVIEWPANEL.Controls.Add(P_PPControl)
        End If
    End Sub
    ''' <summary>
    ''' Only the space character is removed. Tabs and other whitespace stay.
    ''' </summary>
    Function REMOVESPACE(ByVal STR As String) As String
        Return STR.Replace(" ", "")
    End Function
    ''' <summary>
    ''' PColor must be text that converts to a decimal Integer. It is passed to Color.FromArgb as
    ''' one ARGB value.
    ''' </summary>
    Function Draw_BrushInfo(ByVal PColor As String) As Brush
        Dim MyColor As New System.Drawing.SolidBrush(System.Drawing.Color.FromArgb(PColor))
        Return MyColor
    End Function
    ''' <summary>
    ''' FontName is read as "Name,Size,Style", and the style number is cast to FontStyle. Example:
    ''' "Arial,10,1" gives Arial 10pt with FontStyle value 1. Text with fewer than three parts
    ''' raises an error, which is caught, and Times New Roman 12 regular is returned instead.
    ''' </summary>
    Function Draw_FontInfo(ByVal FontName As String) As Font
        Dim Myfont As New Font("Times New Roman", 12, FontStyle.Regular)
        Try
            Dim SplitetString() As String = FontName.ToString.Split(",")
            Dim FontStyle As FontStyle = Val(SplitetString(2))
            Dim Fontsize As Single = Val(SplitetString(1))
            Dim Fontname1 As String = SplitetString(0)
            Myfont = New Font(Fontname1, Fontsize, FontStyle)
            Return Myfont
        Catch ex As Exception
            Return Myfont
        End Try
    End Function
    ''' <summary>
    ''' PStyle is converted with Val and used as a DashStyle number, and PWidth is converted with
    ''' Val to the pen width. The colour follows the same rule as Draw_BrushInfo.
    ''' </summary>
    Function Draw_PenInfo(ByVal PColor As String, ByVal PWidth As String, ByVal PStyle As String) As Pen
        Dim Mypen As New Pen(System.Drawing.Color.FromArgb(PColor))
        Mypen.DashStyle = Val(PStyle)
        Mypen.Width = Val(PWidth)
        Return Mypen
    End Function
    ''' <summary>
    ''' HeaderQuery builds a SELECT that follows a chain of left joins. FT.BaseField joins
    ''' T1.Field1, then T1.Show1 joins T2.Field2, and so on. The last table present supplies the
    ''' selected Show column. Example: with Table1 and Table2 set, it selects T2.Show2. #Rep1# and
    ''' #Rep2# are left around the column for the caller to replace.
    ''' </summary>
    Function HeaderQuery(ByVal ID As Integer) As String
        Dim R_Query As String = ""
        Dim DT As New DataTable
        DT = Get_Datatable("Select BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4  From GUI_Field_Settings Where BaseTable<>'' And BaseField<>'' And ID=" & ID)
        Dim BaseTable As String = ""
        Dim BaseField As String = ""
        Dim Table1 As String = ""
        Dim Field1 As String = ""
        Dim ShowField1 As String = ""
        Dim Table2 As String = ""
        Dim Field2 As String = ""
        Dim ShowField2 As String = ""
        Dim Table3 As String = ""
        Dim Field3 As String = ""
        Dim ShowField3 As String = ""
        Dim Table4 As String = ""
        Dim Field4 As String = ""
        Dim ShowField4 As String = ""
        Dim SafeVNo As String = Replace(T_VNo, "'", "''")

        ' When several settings rows match, each one overwrites R_Query and only the last query is
        ' returned. With no matching rows, the result is an empty string.
        For I = 0 To DT.Rows.Count - 1
            BaseTable = DT.Rows(I).Item("BaseTable")
            BaseField = DT.Rows(I).Item("BaseField")
            Table1 = DT.Rows(I).Item("Table1")
            Field1 = DT.Rows(I).Item("Field1")
            ShowField1 = DT.Rows(I).Item("Show1")
            Table2 = DT.Rows(I).Item("Table2")
            Field2 = DT.Rows(I).Item("Field2")
            ShowField2 = DT.Rows(I).Item("Show2")
            Table3 = DT.Rows(I).Item("Table3")
            Field3 = DT.Rows(I).Item("Field3")
            ShowField3 = DT.Rows(I).Item("Show3")
            Table4 = DT.Rows(I).Item("Table4")
            Field4 = DT.Rows(I).Item("Field4")
            ShowField4 = DT.Rows(I).Item("Show4")
            If Table4 <> "" Then
                ' The rows are filtered by the bill's _PBaseField equal to the current voucher
                ' number, with single quotes doubled.
                R_Query = "Select #Rep1#T4." & ShowField4 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Left Join " & Table2 & " T2 On T1." & ShowField1 & "=T2." & Field2 & " Left Join " & Table3 & " T3 On T2." & ShowField2 & "=T3." & Field3 & "  Left Join " & Table4 & " T4 On T3." & ShowField3 & "=T4." & Field4 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            ElseIf Table3 <> "" Then
                R_Query = "Select #Rep1#T3." & ShowField3 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Left Join " & Table2 & " T2 On T1." & ShowField1 & "=T2." & Field2 & " Left Join " & Table3 & " T3 On T2." & ShowField2 & "=T3." & Field3 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            ElseIf Table2 <> "" Then
                R_Query = "Select #Rep1#T2." & ShowField2 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Left Join " & Table2 & " T2 On T1." & ShowField1 & "=T2." & Field2 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            ElseIf Table1 <> "" Then
                R_Query = "Select #Rep1#T1." & ShowField1 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            Else
                R_Query = "Select #Rep1#FT." & BaseField & "#Rep2# From " & BaseTable & " FT Where FT." & _PBaseField & "='" & SafeVNo & "' "
            End If
        Next
        Return R_Query

    End Function
    ''' <summary>
    ''' For the same ID and voucher number, BodyQuery builds the same query text as HeaderQuery,
    ''' with the same placeholders and the same last-row-wins rule.
    ''' </summary>
    Function BodyQuery(ByVal ID As Integer) As String
        Dim R_Query As String = ""
        Dim DT As New DataTable
        DT = Get_Datatable("Select BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4  From GUI_Field_Settings Where BaseTable<>'' And BaseField<>'' And ID=" & ID)
        Dim BaseTable As String = ""
        Dim BaseField As String = ""
        Dim Table1 As String = ""
        Dim Field1 As String = ""
        Dim ShowField1 As String = ""
        Dim Table2 As String = ""
        Dim Field2 As String = ""
        Dim ShowField2 As String = ""
        Dim Table3 As String = ""
        Dim Field3 As String = ""
        Dim ShowField3 As String = ""
        Dim Table4 As String = ""
        Dim Field4 As String = ""
        Dim ShowField4 As String = ""
        Dim SafeVNo As String = Replace(T_VNo, "'", "''")

        For I = 0 To DT.Rows.Count - 1
            BaseTable = DT.Rows(I).Item("BaseTable")
            BaseField = DT.Rows(I).Item("BaseField")
            Table1 = DT.Rows(I).Item("Table1")
            Field1 = DT.Rows(I).Item("Field1")
            ShowField1 = DT.Rows(I).Item("Show1")
            Table2 = DT.Rows(I).Item("Table2")
            Field2 = DT.Rows(I).Item("Field2")
            ShowField2 = DT.Rows(I).Item("Show2")
            Table3 = DT.Rows(I).Item("Table3")
            Field3 = DT.Rows(I).Item("Field3")
            ShowField3 = DT.Rows(I).Item("Show3")
            Table4 = DT.Rows(I).Item("Table4")
            Field4 = DT.Rows(I).Item("Field4")
            ShowField4 = DT.Rows(I).Item("Show4")
            If Table4 <> "" Then
                R_Query = "Select #Rep1#T4." & ShowField4 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Left Join " & Table2 & " T2 On T1." & ShowField1 & "=T2." & Field2 & " Left Join " & Table3 & " T3 On T2." & ShowField2 & "=T3." & Field3 & "  Left Join " & Table4 & " T4 On T3." & ShowField3 & "=T4." & Field4 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            ElseIf Table3 <> "" Then
                R_Query = "Select #Rep1#T3." & ShowField3 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Left Join " & Table2 & " T2 On T1." & ShowField1 & "=T2." & Field2 & " Left Join " & Table3 & " T3 On T2." & ShowField2 & "=T3." & Field3 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            ElseIf Table2 <> "" Then
                R_Query = "Select #Rep1#T2." & ShowField2 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Left Join " & Table2 & " T2 On T1." & ShowField1 & "=T2." & Field2 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            ElseIf Table1 <> "" Then
                R_Query = "Select #Rep1#T1." & ShowField1 & "#Rep2# From " & BaseTable & " FT Left Join " & Table1 & " T1 On FT." & BaseField & "=T1." & Field1 & " Where FT." & _PBaseField & "='" & SafeVNo & "'"
            Else
                R_Query = "Select #Rep1#FT." & BaseField & "#Rep2# From " & BaseTable & " FT Where FT." & _PBaseField & "='" & SafeVNo & "' "
            End If
        Next
        Return R_Query

    End Function
End Class
