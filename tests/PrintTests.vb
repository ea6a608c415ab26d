Imports System.ComponentModel
Imports System.Reflection
Imports DevExpress.XtraBars

''' <summary>Bill layouts, the printing of saved vouchers to the PDF queue and their previews, the text print preview.</summary>
Public Class PrintTests
    Implements IDisposable

    Private Shared db As String
    Private ReadOnly main As SelnoNix.MAINFORM

    Public Sub New()
        If db Is Nothing Then
            ' A stand-in left running by an earlier run answers on the port although ours did not start.
            Try
                db = SqlStandIn.NewCompany("PRINT_PRT")
            Catch ex As Exception When ex.Message.Contains("did not start")
                db = SqlStandIn.NewCompany("PRINT_PRT")
            End Try
        End If
        main = App.Main()
        If main.Menu_Logout.Visibility <> BarItemVisibility.Always OrElse
           Not SelnoNix.My.MySettings.Default.ConnectionString.Contains(db) Then
            Session.Login(db, "ADMIN", "admin")
        End If
        Dialogs.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In main.MdiChildren.ToList()
            Try
                Dim s = TryCast(f, SelnoNix.MASTER_SALES_JWELLS)
                If s IsNot Nothing Then s.PGrid.Rows.Clear()
                f.Close()
            Catch
            End Try
        Next
        App.Pump()
        Dialogs.Clear()
    End Sub

    Private Function Q(sql As String) As Object
        Return SqlStandIn.Scalar(db, sql)
    End Function

    ''' <summary>Clicks a control as the mouse does (labels used as buttons have no PerformClick).</summary>
    Private Shared Sub ClickOn(c As Object)
        If TypeOf c Is ToolStripItem Then
            DirectCast(c, ToolStripItem).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        End If
        App.Pump()
    End Sub

    ''' <summary>Edits one row of a property grid as the user does: the row is selected, its value set, the change raised.</summary>
    Friend Shared Sub EditProperty(grid As PropertyGrid, label As String, value As Object)
        App.Pump()
        Dim root = grid.SelectedGridItem
        While root.Parent IsNot Nothing
            root = root.Parent
        End While
        Dim item = Find(root, label)
        Assert.True(item IsNot Nothing, "no property " & label)
        Dim old = item.Value
        item.PropertyDescriptor.SetValue(grid.SelectedObject, value)
        grid.SelectedGridItem = item
        GetType(PropertyGrid).GetMethod("OnPropertyValueChanged", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New PropertyValueChangedEventArgs(item, old)})
        App.Pump()
    End Sub

    Private Shared Function Find(item As GridItem, label As String) As GridItem
        If item.Label = label Then Return item
        For Each c As GridItem In item.GridItems
            Dim r = Find(c, label)
            If r IsNot Nothing Then Return r
        Next
        Return Nothing
    End Function

    ''' <summary>The pages a print preview control shows, once it has painted them (Mono keeps them in page_infos).</summary>
    Private Shared Function PreviewPages(c As PrintPreviewControl) As Drawing.Image()
        c.Refresh()
        App.Pump()
        Dim infos = CType(GetType(PrintPreviewControl).GetField("page_infos", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(c), Drawing.Printing.PreviewPageInfo())
        Return infos.Select(Function(i) i.Image).ToArray()
    End Function

    ''' <summary>How many pixels of a page image, or of an area of it, are inked (not paper white).</summary>
    Private Shared Function InkedPixels(page As Drawing.Image, Optional area As Drawing.Rectangle = Nothing) As Integer
        Dim n = 0
        If area.IsEmpty Then area = New Drawing.Rectangle(0, 0, page.Width, page.Height)
        Using bmp As New Drawing.Bitmap(page)
            For x = area.Left To area.Right - 1
                For y = area.Top To area.Bottom - 1
                    Dim c = bmp.GetPixel(x, y)
                    If c.R < 200 OrElse c.G < 200 OrElse c.B < 200 Then n += 1
                Next
            Next
        End Using
        Return n
    End Function

    ''' <summary>A form's control by its name, private or not.</summary>
    Private Shared Function Ctl(f As Object, name As String) As Control
        Const all = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase
        Dim p = f.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return CType(p.GetValue(f), Control)
        Return CType(f.GetType().GetField(name, all).GetValue(f), Control)
    End Function

    ''' <summary>Types a value into a grid cell as the user does: edit, type, leave.</summary>
    Private Shared Sub TypeCell(g As DataGridView, row As Integer, col As Integer, text As String)
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        App.Pump()
        g.EditingControl.Text = text
        App.Pump()
        g.EndEdit()
        App.Pump()
    End Sub

    ''' <summary>Answers the next input box (Interaction.InputBox) with a text.</summary>
    Private Shared Sub AnswerInput(text As String)
        Dialogs.OnDialog(Of Form)(
            Sub(f)
                Dim box = AllControls(f).OfType(Of TextBox)().First()
                box.Text = text
                Dim ok = AllControls(f).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "OK")
                ok.PerformClick()
            End Sub,
            Function(f) f.GetType().Assembly IsNot GetType(SelnoNix.MAINFORM).Assembly AndAlso
                        Not f.GetType().Name.Contains("MessageBox") AndAlso AllControls(f).OfType(Of TextBox)().Any())
    End Sub

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>Answers the next bill preview: notes the voucher and layout shown, then closes it.</summary>
    Private Shared Sub OnPreview(seen As List(Of String))
        Dialogs.OnDialog(Of SelnoNix.PRINT_PREVIEWDIALOG)(
            Sub(p)
                Try
                    seen.Add(p.BTN_VNO.Text & "|" & p.LPRODUCT.Text)
                Finally
                    ClickOn(p.BTN_Close)
                End Try
            End Sub)
    End Sub

    ''' <summary>The sales return's layouts, which the designer test changes (the sales invoice keeps the template's).</summary>
    Private Function ReturnFor() As String
        Return "SALESRETURN_" & CStr(Q("Select ID From Master_Account Where AccountType=102"))
    End Function

    ''' <summary>A saved sales invoice, as the sales form leaves its header.</summary>
    Private Sub SavedSale(vno As String, amount As Integer)
        If CInt(Q("Select Count(*) From Sales_Header Where VNo='" & vno & "'")) > 0 Then Return
        Q("Insert Into Sales_Header(VNo,Date,Account,Contra,Company,Taxable,NetAmount,InvoiceValue,CashReceipt) Values('" & vno & "','2026-06-15',(Select ID From Master_Account Where Name='CASH'),(Select ID From Master_Account Where AccountType=101),1," & amount & "," & amount & "," & amount & "," & amount & ")")
    End Sub

    ''' <summary>Designs a bill with one header line whose field prints the voucher number; returns its ID.</summary>
    Private Function DesignBill(name As String, billFor As String, baseTable As String, Optional condition As String = "") As Integer
        App.Click(main.MENU_Design_Graphics_BILL)
        Dim designer = SelnoNix.My.MyProject.Forms.GUI_Voucher
        Dialogs.OnDialog(Of SelnoNix.Newvoucher)(
            Sub(f)
                f.NewBillName.Text = name
                f.BillFor.Text = billFor
                f.OK_Button.PerformClick()
            End Sub)
        designer.CMINewbill.PerformClick()
        App.Pump()
        Dim id = CInt(Q("Select ID From GUI_Page_Settings Where BillName='" & name & "'"))
        EditProperty(designer.PropertyGrid1, "P20_BaseTable", baseTable)
        EditProperty(designer.PropertyGrid1, "P21_BaseField", "VNo")
        If condition <> "" Then EditProperty(designer.PropertyGrid1, "P23_Condition", condition)
        ' A line in the header, and a field in it.
        designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("HEADER")
        App.Pump()
        designer.CMINewline.PerformClick()
        App.Pump()
        designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("HEADER").Nodes(0)
        App.Pump()
        designer.CMINewfield.PerformClick()
        App.Pump()
        EditProperty(designer.PropertyGrid1, "F43_Table", baseTable)
        EditProperty(designer.PropertyGrid1, "F44_Field", "VNo")
        EditProperty(designer.PropertyGrid1, "F25_Prefix", "Bill No: ")
        Return id
    End Function

    <Fact>
    Public Sub Bill_layout_is_designed_previewed_and_printed_for_a_saved_sale()
        SavedSale("SI-7", 5150)
        Dim id = DesignBill("PRTINVOICE", ReturnFor(), "Sales_Header")
        Assert.Equal(1, CInt(Q("Select Count(*) From GUI_Page_Settings Where ID=" & id & " And BaseTable='Sales_Header' And BaseField='VNo'")))
        Assert.Equal(1, CInt(Q("Select Count(*) From GUI_Line_Settings Where Bill_ID=" & id & " And LineHead='HEADER'")))
        Assert.Equal(1, CInt(Q("Select Count(*) From GUI_Field_Settings Where Bill_ID=" & id & " And BaseTable='Sales_Header' And BaseField='VNo' And Prefix='Bill No: '")))

        ' Preview in the designer's own panel, then Print: the layout names no printer, so after the program's
        ' warning the bill goes to the default printer, the PDF queue.
        Dim designer = SelnoNix.My.MyProject.Forms.GUI_Voucher
        designer.TVNo.Text = "SI-7"
        ClickOn(designer.Preview)
        Dim pages = PreviewPages(designer.PREVIEWPANEL.Controls.OfType(Of PrintPreviewControl)().Single())
        Assert.Equal(1, pages.Length)
        Assert.True(InkedPixels(pages(0)) > 50)
        Dim t0 = Date.Now
        ClickOn(designer.PRINTING)
        Assert.Contains(Dialogs.Messages, Function(m) m.Contains("Not Connected Properly"))
        Assert.Single(Printer.Printed(t0, "Bill No: SI-7"))
        For Each f In main.MdiChildren.ToList()
            f.Close()
        Next
        App.Pump()

        ' Graphics_Bill: the sales returns' defaults are unset, then this layout is previewed for the bill and set as the default.
        Dim tabPages As Integer = -1
        Dim nav = Function(f As SelnoNix.frmSET_GUI_BILL) f.AC.Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().
                      First(Function(x) x.Text = ReturnFor().ToUpper()).Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().
                      First(Function(x) x.Text.StartsWith("PRTINVOICE"))
        Dialogs.Answer("Confirm to UNSet All", "Yes")
        Dialogs.Answer("Confirm to DEFAULT BILL", "Yes")
        Dialogs.OnDialog(Of SelnoNix.frmSET_GUI_BILL)(
            Sub(f)
                Try
                    AnswerInput("SI-7")
                    f.AC.PerformElementClick(nav(f))
                    App.Pump()
                    ClickOn(f.UnSET_All_Bill)
                    AnswerInput("SI-7")
                    f.AC.PerformElementClick(nav(f))
                    App.Pump()
                    Dim prev = f.PanelControl1.Controls.OfType(Of SelnoNix.frmPreviewdialog)().Single()
                    tabPages = PreviewPages(prev.PrintPreviewControl1).Length
                    ClickOn(prev.BTN_DEFAULT_BILL)
                Finally
                    f.Close()
                End Try
            End Sub)
        App.Click(main.Menu_Graphics_Bill)
        Assert.Equal(1, tabPages)
        Assert.Equal(1, CInt(Q("Select Count(*) From GUI_Page_Settings Where BillFor='" & ReturnFor() & "' And SetDefault=1")))
        Assert.Equal(1, CInt(Q("Select Count(*) From GUI_Page_Settings Where BillName='PRTINVOICE' And SetDefault=1")))
    End Sub

    ''' <summary>The sales form reprints a saved bill with the template's default layout: its number, then a row per line.</summary>
    <Fact>
    Public Sub Sales_invoice_is_reprinted_to_the_PDF_queue_with_a_row_per_line()
        SavedSale("SI-8", 7210)
        If CInt(Q("Select Count(*) From Master_Product Where Name='RING 22K'")) = 0 Then Q("Insert Into Master_Product(Name) Values('RING 22K')")
        If CInt(Q("Select Count(*) From Sales_Body Where VNo='SI-8'")) = 0 Then
            For i = 1 To 2
                Q("Insert Into Sales_Body(VNo,Product,Weight,NetAmount,Company) Values('SI-8',(Select ID From Master_Product Where Name='RING 22K')," & (4 + i) & "," & (3600 + i) & ",1)")
            Next
        End If
        App.Click(main.SI_SALES_INVOICE)
        Dim frm = main.MdiChildren.OfType(Of SelnoNix.MASTER_SALES_JWELLS)().Last()
        ' The saved bill is found with Search, then reprinted.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
            Sub(d)
                d.SEARCHTXT.Text = "SI-8"
                d.DialogResult = DialogResult.OK
            End Sub)
        ClickOn(Ctl(frm, "BTNSearch"))
        Dim t0 = Date.Now
        ClickOn(Ctl(frm, "BTNReprint"))
        Dim lines = Printer.Printed(t0, "Bill No: SI-8").Single().Split(CChar(vbLf)).Where(Function(l) l.Trim() <> "").ToList()
        Dim rows = lines.Where(Function(l) l.Contains("RING 22K")).ToList()
        Assert.Equal(2, rows.Count)
        Assert.Matches("RING 22K +5\.0+ +3601", rows(0))
        Assert.Matches("RING 22K +6\.0+ +3602", rows(1))
        ' The template's layout ends the bill with its total, then the amount the bill charges.
        Assert.Equal(rows(1), lines(lines.Count - 3))
        Assert.Matches("Total: 7210\.00$", lines(lines.Count - 2).Trim())
        Assert.Matches("Invoice Value: 7210\.00$", lines.Last().Trim())
    End Sub

    <Fact>
    Public Sub Accounts_entry_receipt_is_saved_printed_and_reprinted()
        Q("Insert Into Master_Account(Name,Fullname,AccountType,IsGroup) Values('SELVI TRADERS','SELVI TRADERS',3,0)")
        App.Click(main.AC_ACCOUNTSENTRY)
        Dim f = main.MdiChildren.OfType(Of SelnoNix.MASTER_Accountentry)().Last()
        ' The template's default layout for the screen's voucher type prints it.
        Dim bill = CStr(Q("Select BillName From GUI_Page_Settings Where SetDefault=1 And BillFor='" & f.TSType.Text & "'"))
        Assert.Equal("RECEIPT", bill)
        Dim g As DataGridView = f.PGrid
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
        App.Pump()
        Dim cg As DataGridView = f.CGRID
        Dim r = cg.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells("Name").Value) = "SELVI TRADERS").Index
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(cg, {New DataGridViewCellEventArgs(1, r)})
        App.Pump()
        TypeCell(g, 0, 2, "2500")
        Dim vno = f.TVNo.Text
        ' Save and print: the receipt is stored, then its bill printed to the PDF queue.
        Dim t0 = Date.Now
        ClickOn(Ctl(f, "BTNPrint"))
        Assert.Equal(2500.0, Convert.ToDouble(Q("Select Debit From Cash_Header Where VNo='" & vno & "'")))
        Dim printed = Printer.Printed(t0, "Bill No: " & vno).Single()
        Assert.Matches("SELVI TRADERS +.*2500", printed)
        ' Reprint: the voucher is found again and its bill printed once more.
        Dialogs.OnDialog(Of SelnoNix.frmSEARCHDIALOG)(
            Sub(s)
                s.SEARCHTXT.Text = vno
                s.DialogResult = DialogResult.OK
            End Sub)
        ClickOn(f.BTNSearch)
        t0 = Date.Now
        ClickOn(f.BTNReprint)
        Assert.Equal({printed}, Printer.Printed(t0, "Bill No: " & vno))
    End Sub

    ''' <summary>Set_PrintInfo: the layout's condition decides whether a voucher's bill comes out; a print gives each copy, a reprint one (to the preview, the layout's print type).</summary>
    <Theory>
    <InlineData("SI-8", False, 2)>
    <InlineData("SI-8", True, 1)>
    <InlineData("SI-7", False, 0)>
    Public Sub Layout_condition_and_copies_decide_the_previews(vno As String, reprint As Boolean, expected As Integer)
        SavedSale("SI-7", 5150)
        SavedSale("SI-8", 7210)
        If CInt(Q("Select Count(*) From GUI_Page_Settings Where BillName='PRTCOND'")) = 0 Then
            ' Only bills above 6000 are printed with this layout, in two copies.
            DesignBill("PRTCOND", "PRTCOND", "Sales_Header", "Select Count(*) From Sales_Header Where VNo='#field#' And InvoiceValue>6000")
            For Each f In main.MdiChildren.ToList()
                f.Close()
            Next
            App.Pump()
            Q("Update GUI_Page_Settings Set Copy=2,PrintType='PreviewOnDialog' Where BillName='PRTCOND'")
        End If
        Dim seen As New List(Of String)
        For i = 1 To 3
            OnPreview(seen)
        Next
        SelnoNix.General_Class.Set_PrintInfo("PRTCOND", vno, reprint, "")
        App.Pump()
        Dialogs.Clear()
        Assert.Equal(expected, seen.Count)
        Assert.All(seen, Sub(x) Assert.Equal("VNo:" & vno & "|PRTCOND", x))
    End Sub

    <Fact>
    Public Sub Text_bill_is_designed_and_printed_to_the_printer_picked_for_it()
        SavedSale("SI-7", 5150)
        ' Printers: the PDF queue is listed and picked as printer 1.
        Dim listed As String() = Nothing
        Dialogs.OnDialog(Of SelnoNix.PRINTERFORM)(
            Sub(f)
                listed = f.PRINTER1.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToArray()
                f.PRINTER1.Text = "PDF"
                f.BTNSAVE.PerformClick()
                If f.Visible Then f.Close()
            End Sub)
        App.Click(main.BTNPrinters)
        Assert.Contains("PDF", listed)
        ' A text layout for printer 1 with a header line whose field prints the voucher number.
        App.Click(main.MENU_Design_Text_BILL)
        Dim designer = SelnoNix.My.MyProject.Forms.EVSANO_Voucher
        Dialogs.OnDialog(Of SelnoNix.Newvoucher)(
            Sub(f)
                f.NewBillName.Text = "PRTTEXT"
                f.BillFor.Text = "PRTTEXT_1"
                f.OK_Button.PerformClick()
            End Sub)
        designer.CMINewbill.PerformClick()
        App.Pump()
        EditProperty(designer.PropertyGrid1, "P18_Printername", "Printer1")
        EditProperty(designer.PropertyGrid1, "P20_BaseTable", "Sales_Header")
        EditProperty(designer.PropertyGrid1, "P21_BaseField", "VNo")
        Assert.Equal(1, CInt(Q("Select Count(*) From EVSANO_Page_Settings Where BillName='PRTTEXT' And PrinterName='Printer1' And BaseTable='Sales_Header' And BaseField='VNo'")))
        designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("HEADER")
        App.Pump()
        designer.CMINewline.PerformClick()
        App.Pump()
        designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("HEADER").Nodes(0)
        App.Pump()
        designer.CMINewfield.PerformClick()
        App.Pump()
        EditProperty(designer.PropertyGrid1, "F43_Table", "Sales_Header")
        EditProperty(designer.PropertyGrid1, "F44_Field", "VNo")
        EditProperty(designer.PropertyGrid1, "F25_Prefix", "Bill No: ")
        EditProperty(designer.PropertyGrid1, "F17_Size", New Drawing.Size(20, 20))
        ' Print from the designer: the bill's text goes to printer 1, the PDF queue.
        designer.TVNo.Text = "SI-7"
        Dim t0 = Date.Now
        ClickOn(designer.PRINTING)
        Assert.Single(Printer.Printed(t0, "Bill No: SI-7"))
        ' Move Down on the tree's last node, a footer line and then its field, leaves each where it is.
        designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("FOOTER")
        App.Pump()
        designer.CMINewline.PerformClick()
        App.Pump()
        Dim footerLine = designer.TreeView.Nodes(0).Nodes("FOOTER").Nodes(0)
        designer.TreeView.SelectedNode = footerLine
        App.Pump()
        designer.CMILMovedown.PerformClick()
        designer.CMINewfield.PerformClick()
        App.Pump()
        footerLine.Expand()
        designer.TreeView.SelectedNode = footerLine.Nodes(0)
        App.Pump()
        designer.CMIFMovedown.PerformClick()
        App.Pump()
        Assert.Equal("Line1|Field1", CStr(Q("Select l.LineName+'|'+f.FieldName From EVSANO_Line_Settings l Join EVSANO_Field_Settings f On f.Line_ID=l.ID Join EVSANO_Page_Settings p On p.ID=l.Bill_ID Where p.BillName='PRTTEXT' And l.LineHead='FOOTER'")))
        ' Move Up on a second footer line swaps the two lines' names, and the footer lists both again.
        designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("FOOTER")
        App.Pump()
        designer.CMINewline.PerformClick()
        designer.TreeView.SelectedNode = designer.TreeView.Nodes(0).Nodes("FOOTER").Nodes("Line2")
        App.Pump()
        designer.CMILMoveup.PerformClick()
        App.Pump()
        Assert.Equal("Line2|Field1", CStr(Q("Select l.LineName+'|'+f.FieldName From EVSANO_Line_Settings l Join EVSANO_Field_Settings f On f.Line_ID=l.ID Join EVSANO_Page_Settings p On p.ID=l.Bill_ID Where p.BillName='PRTTEXT' And l.LineHead='FOOTER'")))
        Assert.Equal({"Line1", "Line2"}, designer.TreeView.Nodes(0).Nodes("FOOTER").Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())

        ' Text_Bill: the layout's text for the bill.
        Dim billText As String = Nothing
        Dialogs.OnDialog(Of SelnoNix.frmSET_EVSANO_BILL)(
            Sub(f)
                Try
                    Dim el = f.AC.Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().
                        First(Function(x) x.Text = "PRTTEXT_1").Elements.Cast(Of DevExpress.XtraBars.Navigation.AccordionControlElement)().First()
                    AnswerInput("SI-7")
                    f.AC.PerformElementClick(el)
                    App.Pump()
                    billText = f.PRINTTEXT.Text
                Finally
                    f.Close()
                End Try
            End Sub)
        App.Click(main.Menu_Text_Bill)
        Assert.Contains("Bill No: SI-7", billText)
    End Sub

    <Fact>
    Public Sub Text_bill_named_with_an_apostrophe_keeps_the_printer_picked_for_it()
        App.Click(main.MENU_Design_Text_BILL)
        Dim designer = SelnoNix.My.MyProject.Forms.EVSANO_Voucher
        Dialogs.OnDialog(Of SelnoNix.Newvoucher)(
            Sub(f)
                f.NewBillName.Text = "O'NEIL TEXT"
                f.BillFor.Text = "PRTQUOTE_1"
                f.OK_Button.PerformClick()
            End Sub)
        designer.CMINewbill.PerformClick()
        App.Pump()
        EditProperty(designer.PropertyGrid1, "P18_Printername", "Printer1")
        Assert.Equal("Printer1", CStr(Q("Select PrinterName From EVSANO_Page_Settings Where BillName='O''NEIL TEXT'")))
    End Sub

    <Fact>
    Public Sub Daily_report_preview_shows_the_days_rows_and_prints_them()
        SavedSale("SI-7", 5150)
        SavedSale("SI-8", 7210)
        App.Click(main.SI_DAILY_REPORT)
        Dim frm = main.MdiChildren.OfType(Of SelnoNix.Daily_Generate)().Last()
        Dialogs.OnDialog(Of SelnoNix.frmMonthCalender)(
            Sub(f)
                f.MCalender.SetDate(#6/15/2026#)
                f.btnOk.PerformClick()
            End Sub)
        ClickOn(frm.tdate)
        Dim grid = CType(Ctl(frm.CPanel.Controls.OfType(Of SelnoNix.Daily_Analysis)().Single(), "DGV"), DataGridView)
        Assert.Equal("12360.00", CStr(grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "CASH BILLS").Cells("Amount").Value))
        ' Preview: the print dialog lists the PDF queue; the page shows the grid's rows, each with its text, and none below.
        Dim listed = Printer.AnswerPrintDialog()
        ClickOn(frm.BTN_Print)
        Assert.Contains("PDF", listed)
        Dim pr = frm.CPanel.Controls.OfType(Of SelnoNix.PRINT_Preview_Control)().Single()
        Dim page = PreviewPages(pr.Panel2.Controls.OfType(Of PrintPreviewControl)().Single()).Single()
        Dim u = page.Width / 827
        Dim rowInk = Function(i As Integer) InkedPixels(page, New Drawing.Rectangle(CInt(65 * u), CInt((112 + 20 * i) * u), CInt(100 * u), CInt(16 * u)))
        Assert.All(Enumerable.Range(0, grid.Rows.Count), Sub(i) Assert.True(rowInk(i) > 0, "row " & i))
        Assert.Equal(0, rowInk(grid.Rows.Count))
        ' Print: the same page goes to the PDF queue.
        Dim t0 = Date.Now
        Printer.AnswerPrintDialog()
        ClickOn(pr.LPrint)
        Assert.Matches("CASH BILLS +12360\.00", Printer.Printed(t0, "DAILY REPORT : 15/06/2026").Single())
        ' Print range Selection (the page shown): that one page, with its rows and no extra page after it.
        t0 = Date.Now
        Printer.AnswerPrintDialog(range:="&Selection")
        ClickOn(pr.LPrint)
        Dim shown = Printer.Printed(t0, "DAILY REPORT : 15/06/2026").Single()
        Assert.Matches("CASH BILLS +12360\.00", shown)
        Assert.Equal(1, shown.Count(Function(c) c = ControlChars.FormFeed))
    End Sub

    ''' <summary>Reports > Sales Bill Summary for the financial year, with the saved bills SI-7 and SI-8.</summary>
    Private Function SalesSummary() As SelnoNix.MASTER_REPORT2
        SavedSale("SI-7", 5150)
        SavedSale("SI-8", 7210)
        App.Click(main.SI_SALES_BILL_SUMMARY)
        Dim rep = main.MdiChildren.OfType(Of SelnoNix.MASTER_REPORT2)().Last()
        rep.TQuick.SelectedItem = "7.Financial Year"
        rep.OK_BUTTON.PerformClick()
        App.Pump()
        Return rep
    End Function

    ''' <summary>A report's preview prints what it shows: the title, the bills and the total line.</summary>
    <Fact>
    Public Sub Report_preview_prints_its_title_rows_and_totals()
        Dim rep = SalesSummary()
        rep.barDockControlTop.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Preview").PerformClick()
        App.Pump()
        Dim preview = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Text = "Print Preview")
        Dim t0 = Date.Now
        ClickOn(preview.Controls.OfType(Of ToolStrip)().Single().Items("Print"))
        preview.Close()
        Dim printed = Printer.Printed(t0, "Sales Summary From").Single()
        Assert.Matches("SI-7 .* 5150\.00 ", printed)
        Assert.Matches("SI-8 .* 7210\.00 ", printed)
        Assert.Matches("0\.00 +12360\.00 +12360\.00", printed)
    End Sub

    ''' <summary>A report's Export writes a PDF and .xls and .xlsx workbooks holding its headers, rows and total line.</summary>
    <Fact>
    Public Sub Report_exports_its_rows_to_PDF_and_Excel()
        Dim rep = SalesSummary()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "prt-export-" & Guid.NewGuid().ToString("N"))
        For Each item In {rep.BTN_ExpPDF, rep.BTN_ExpExcel, rep.Btn_ExpExcelX}
            TaxBackupPrintTests.AnswerFileDialog(file)
            App.Click(item)
        Next
        Dim pdf = Printer.PdfText(file & ".pdf")
        Assert.Matches("SI-7 .* 5150\.00 ", pdf)
        Assert.Matches("0\.00 +12360\.00 +12360\.00", pdf)
        For Each ext In {".xls", ".xlsx"}
            Dim sheet = NPOI.SS.UserModel.WorkbookFactory.Create(file & ext).GetSheetAt(0)
            Dim net = sheet.GetRow(0).Cells.FindIndex(Function(c) c.StringCellValue = "NetAmount")
            Assert.Equal({"VNo", "SI-7", "SI-8"}, {0, 1, 2}.Select(Function(r) sheet.GetRow(r).GetCell(0).StringCellValue))
            Assert.Equal({5150.0, 7210.0, 12360.0}, {1, 2, 3}.Select(Function(r) sheet.GetRow(r).GetCell(net).NumericCellValue))
        Next
    End Sub

End Class
