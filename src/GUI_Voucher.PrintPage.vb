' Renders one page of a voucher onto the print graphics, driven by layout rows stored in the
' database, as the PrintPage handler of PrintDocument1. Each call first draws the page background,
' border and shapes from Gui_Page_Settings. It then draws the HEADER lines, the BODY lines
' repeated once per BodyTable row, and the FOOTER lines from GUI_Line_Settings, each line laying
' out its GUI_Field_Settings fields from left to right. A vertical cursor starts at the page's top
' margin and moves down by each line's height, so the stored line order decides the vertical
' layout. State kept on the form carries pagination between calls: P_CPages counts pages, P_Rows
' marks the first unprinted body row, and P_Pages_List decides through OnPage which lines and
' fields appear on each page.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.views
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Columns.GridColumn
Imports DevExpress.XtraGrid.GridControl
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.Utils
Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm

    'Printing Start
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' LineTable holds the page-level settings, ALine holds the lines of the section being
        ' drawn, and FieldName holds the fields of the current line; ALine and FieldName are
        ' reloaded for each section and each line.
        Dim LineTable As New DataTable
        Dim ALine As New DataTable
        Dim FieldName As New DataTable
        Dim CPage As Integer = 0

        ' CPage is a snapshot of P_CPages taken on entry. The body pass can advance P_CPages
        ' partway through the page, but every OnPage test and every Get_HeaderTable call below
        ' uses CPage, so the header, body and footer all agree on which page is being printed.
        CPage = P_CPages
        ' The bill ID goes into the SQL with each single quote doubled, so it stays inside the
        ' string literal. If several rows match, each one draws its own background and shapes, and
        ' the sizes and margins of the last row are the ones used later.
        LineTable = General_Class.Get_Datatable("Select ID as Bill_ID,BillFor,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType,BackColor,BackImage,Border,BorderColor,BorderStyle,BorderWidth,MAll,MLeft,MRight,MTop,MBottom,Height,Width from Gui_Page_Settings Where ID='" & Replace(_PBillID, "'", "''") & "'")
        Dim AllBorder As Boolean = False
        Dim ALLBorderColor As Color = Color.White
        Dim ALLBorderStyle As String = ""
        Dim AllBorderWidth As Integer = 0
        Dim PageBackColor As String = ""

        Dim AllPen As Pen
        Dim AllShape As String = ""
        Dim AllShapeX As Integer = 0
        Dim AllShapeY As Integer = 0
        Dim AllShapeX1 As Integer = 0
        Dim AllShapeY1 As Integer = 0

        Dim PageBackType As String = ""
        Dim PageBackColor1 As Color = Color.White
        Dim PageBackImage As Image = My.Resources.success
        Dim PageAllHeight As Integer = 0
        Dim PageAllWidth As Integer = 0
        Dim PageMRight As Integer = 0
        Dim PageMTop As Integer = 0

        Dim PageMLeft As Integer = 0
        Dim PageMBottom As Integer = 0
        Dim PageAllBorderStyle As String = ""
        Dim PageAllBorderWidth As Integer = 0


        ' Page-level drawing uses absolute coordinates measured from the page origin. The margins
        ' do not offset it, unlike the line and field drawing further down.
        For R As Integer = 0 To LineTable.Rows.Count - 1
            PageAllHeight = LineTable.Rows(R)("Height")
            PageAllWidth = LineTable.Rows(R)("Width")

            PageMRight = LineTable.Rows(R)("MRight")
            PageMLeft = LineTable.Rows(R)("MLeft")
            PageMTop = LineTable.Rows(R)("MTop")
            PageMBottom = LineTable.Rows(R)("MBottom")

            ' Border is read straight into a Boolean, so the column must hold a value that
            ' converts to True or False.
            AllBorder = LineTable.Rows(R)("Border")

            PageBackType = LineTable.Rows(R)("BackType")
            AllShape = LineTable.Rows(R)("Shape")
            AllShapeX = LineTable.Rows(R)("ShapeX")
            AllShapeY = LineTable.Rows(R)("ShapeY")
            AllShapeX1 = LineTable.Rows(R)("ShapeX1")
            AllShapeY1 = LineTable.Rows(R)("ShapeY1")

            ' BackType picks the background. Color fills the full Width by Height box from the
            ' top-left corner, and Image stretches the stored picture over the same box; any other
            ' value leaves the page unpainted.
            If PageBackType = "Color" Then


                Dim BrushInfo As SolidBrush = Draw_BrushInfo(LineTable.Rows(R)("BackColor"))
                e.Graphics.FillRectangle(BrushInfo, New Rectangle(0, 0, PageAllWidth, PageAllHeight))

            ElseIf PageBackType = "Image" Then
                ' A DBNull image is skipped, and IsImage is checked before decoding. Any exception
                ' from reading or drawing the picture is swallowed, so a bad image only leaves the
                ' background blank and the rest of the page still prints.
                If Not IsDBNull(LineTable.Rows(R)("BackImage")) Then
                    Try
                        If General_Class.IsImage(LineTable.Rows(R)("BackImage")) = True Then
                            e.Graphics.DrawImage(General_Class.Get_Image(LineTable.Rows(R)("BackImage")), New Rectangle(0, 0, PageAllWidth, PageAllHeight))
                        End If
                    Catch ex As Exception

                    End Try

                End If
            End If

            ' The border is drawn after the background so the outline lies on top of the fill. Its
            ' pen is built by Draw_PenInfo from the row's border color, width and style.
            If AllBorder = True Then
                PageAllBorderStyle = LineTable.Rows(R)("BorderStyle")
                PageAllBorderWidth = LineTable.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(LineTable.Rows(R)("BorderColor"), PageAllBorderWidth, PageAllBorderStyle)
                e.Graphics.DrawRectangle(AllPen, New Rectangle(0, 0, PageAllWidth, PageAllHeight))

            End If

            ' The four Shape coordinates mean different things per shape. Line runs horizontally
            ' from (ShapeX, ShapeY) to (ShapeX1, ShapeY), so ShapeY1 is not read. Verticalline
            ' treats ShapeY1 as a length. Rectangle and the ellipse shapes treat ShapeX1 and
            ' ShapeY1 as width and height.
            If AllShape = "Line" Then

                PageAllBorderStyle = LineTable.Rows(R)("BorderStyle")
                PageAllBorderWidth = LineTable.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(LineTable.Rows(R)("BorderColor"), PageAllBorderWidth, PageAllBorderStyle)
                e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX1, AllShapeY)

            ElseIf AllShape = "Verticalline" Then

                PageAllBorderStyle = LineTable.Rows(R)("BorderStyle")
                PageAllBorderWidth = LineTable.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(LineTable.Rows(R)("BorderColor"), PageAllBorderWidth, PageAllBorderStyle)
                ' Example: ShapeX 50, ShapeY 100 and ShapeY1 200 draw a vertical stroke from
                ' (50,100) down to (50,300).
                e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX, AllShapeY + AllShapeY1)


            ElseIf AllShape = "Rectangle" Then
                PageAllBorderStyle = LineTable.Rows(R)("BorderStyle")
                PageAllBorderWidth = LineTable.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(LineTable.Rows(R)("BorderColor"), PageAllBorderWidth, PageAllBorderStyle)
                ' Example: ShapeX 10, ShapeY 20, ShapeX1 300 and ShapeY1 40 outline the box from
                ' (10,20) to (310,60).
                e.Graphics.DrawRectangle(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))

            ElseIf AllShape = "Ellipse" Then
                PageAllBorderStyle = LineTable.Rows(R)("BorderStyle")
                PageAllBorderWidth = LineTable.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(LineTable.Rows(R)("BorderColor"), PageAllBorderWidth, PageAllBorderStyle)
                e.Graphics.DrawEllipse(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))

            ElseIf AllShape = "FillEllipse" Then

                ' FillEllipse paints a solid ellipse in BackColor inside the box given by ShapeX,
                ' ShapeY, ShapeX1 and ShapeY1.
                Dim BrushInfo As SolidBrush = Draw_BrushInfo(LineTable.Rows(R)("BackColor"))
                PageAllBorderStyle = LineTable.Rows(R)("BorderStyle")
                PageAllBorderWidth = LineTable.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(LineTable.Rows(R)("BorderColor"), PageAllBorderWidth, PageAllBorderStyle)
                e.Graphics.FillEllipse(BrushInfo, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))
            End If

        Next

        ' These are working values for the three line passes. AllMLeft and AllMTop form the layout
        ' cursor, which carries over from header to body to footer; the other values are
        ' reassigned from each line or field row as it is read.
        Dim AllHeight As Integer = 0
        Dim AllWidth As Integer = 0
        Dim AllMRight As Integer = 0
        Dim AllMTop As Integer = 0
        Dim AllMLeft As Integer = 0
        Dim AllMBottom As Integer = 0

        Dim AllLine_ID As Integer = 0
        Dim AllPages As String = ""
        Dim PBorderStyle As String = ""
        Dim PBorderWidth As Integer = 0

        Dim AllFieldType As String = ""
        Dim BorderStyle As String = ""
        Dim BorderWidth As Integer = 0
        Dim FieldName_x As Integer = 0
        Dim FieldName_Y As Integer = 0

        Dim HeadLine As String = ""

        Dim SNo As Integer = False
        Dim SNo_Name As String = ""
        Dim aCount As Integer
        Dim bCount As Integer

        Dim FieldID As Integer = 0
        Dim AllFieldname As String = ""
        Dim FieldHeight As Integer = 0
        Dim FieldWidth As Integer = 0
        Dim FieldBackType As String = ""
        Dim FieldBorder As Boolean = False

        Dim FieldBorderStyle As String = ""
        Dim FieldBorderWidth As Integer = 0
        Dim FieldShape As String = ""
        Dim FieldShapeX As Integer = 0
        Dim FieldShapeY As Integer = 0
        Dim FieldShapeX1 As Integer = 0
        Dim FieldShapeY1 As Integer = 0
        Dim FieldFormula As Boolean = False
        Dim FieldFormulaType As String = ""
        Dim FieldFormulaExpression As String = ""

        ' This font is only a starting value; Draw_FontInfo replaces it for every field before any
        ' text is drawn.
        Dim FieldFont As Font = New Font("Times New Roman", 12, FontStyle.Regular)
        Dim NumberWord As String = ""
        Dim fileNamecheck As String = ""
        Dim FieldNames As String = ""

        Dim PrintString As String = ""
        Dim CalBack_Name As String = ""

        Dim CalBack_ReturnName As String = ""
        Dim FieldFunctions As String = ""
        Dim FieldTotal As Boolean = False
        Dim FieldPages As String = ""

        Dim Prefix As String = ""
        Dim Suffix As String = ""
        Dim decimalplace As Integer = 0
        Dim Gold_Status As Boolean = False
        Dim Gold_CarMaking As String = ""


        aCount = 0
        bCount = 0

        ' Loads the visible HEADER lines of this bill, ordered by dbo.REMOVECHAR on LINENAME. That
        ' order becomes the top-to-bottom order on the page, because each line is placed directly
        ' under the previous one.
        ALine = General_Class.Get_Datatable(" Select ID as Line_ID,Height,Width,Condition,Border,BorderColor,BorderStyle,BorderWidth,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType ,BackColor ,BackImage ,OnPage  From GUI_Line_Settings Where Visible =1 And LineHead ='HEADER' AND Bill_ID='" & Replace(_PBillID, "'", "''") & "'  Order By dbo.REMOVECHAR(LINENAME)")
        ' The cursor starts at the left and top margins from the page settings. If there is no
        ' page-settings row, both stay 0 and drawing starts at the page corner.
        AllMLeft = PageMLeft
        AllMTop = PageMTop

        For R As Integer = 0 To ALine.Rows.Count - 1

            AllLine_ID = ALine.Rows(R)("Line_ID")

            AllPages = ALine.Rows(R)("OnPage")
            AllHeight = ALine.Rows(R)("Height")
            AllWidth = ALine.Rows(R)("Width")
            AllBorder = ALine.Rows(R)("Border")
            PageBackType = ALine.Rows(R)("BackType")
            AllShape = ALine.Rows(R)("Shape")
            AllShapeX = ALine.Rows(R)("ShapeX")
            AllShapeY = ALine.Rows(R)("ShapeY")
            AllShapeX1 = ALine.Rows(R)("ShapeX1")
            AllShapeY1 = ALine.Rows(R)("ShapeY1")

            AllPages = ALine.Rows(R)("OnPage")

            ' A Condition that contains the word select, in any case, is run as a query after
            ' #vno# is replaced by the quoted voucher number T_VNo. A result of 0 jumps to
            ' NextLine and so skips the cursor advance, which means a suppressed line takes no
            ' vertical space. A Condition without select is ignored.
            If ALine.Rows(R)("Condition").ToString().ToLower().Contains("select") Then
                Dim X As Integer
                X = General_Class.SingleInteger(ALine.Rows(R)("Condition").ToString().Replace("#vno#", "'" & Replace(T_VNo, "'", "''") & "'"), False)
                If X = 0 Then
                    GoTo NextLine
                End If
            End If

            ' The line is drawn when the current page's entry in P_Pages_List contains the OnPage
            ' text as a substring, when OnPage is All, or on Roll paper. A line filtered out here
            ' still advances the cursor afterwards, so it leaves a blank band of its own height.
            If P_Pages_List(CPage).ToString().Contains(AllPages) Or AllPages = "All" Or _PPaperType = "Roll" Then

                If PageBackType = "Color" Then

                    ' The line's background covers its own Width by Height box at the cursor, not
                    ' the whole page.
                    Dim BrushInfo As SolidBrush = Draw_BrushInfo(ALine.Rows(R)("BackColor"))
                    e.Graphics.FillRectangle(BrushInfo, New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))

                ElseIf PageBackType = "Image" Then

                    If Not IsDBNull(ALine.Rows(R)("BackImage")) Then
                        Try
                            If General_Class.IsImage(ALine.Rows(R)("BackImage")) = True Then
                                e.Graphics.DrawImage(General_Class.Get_Image(ALine.Rows(R)("BackImage")), New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))
                            End If
                        Catch ex As Exception
                        End Try
                    End If

                End If

                ' The line border uses the same box as the background, so a line whose Border is
                ' set is outlined at its full size.
                If AllBorder = True Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawRectangle(AllPen, New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))
                End If

                ' Line shapes are placed relative to the line's top-left corner: ShapeX and ShapeY
                ' are shifted by the cursor, while ShapeX1 and ShapeY1 are used as given. Example:
                ' with the cursor at (20,150), ShapeX 0 and ShapeY 5 put the start of a Line at
                ' (20,155).
                AllShapeX = AllShapeX + AllMLeft
                AllShapeY = AllShapeY + AllMTop


                If AllShape = "Line" Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX1, AllShapeY)
                ElseIf AllShape = "Verticalline" Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX, AllShapeY + AllShapeY1)


                ElseIf AllShape = "Rectangle" Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawRectangle(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))


                ElseIf AllShape = "Ellipse" Then

                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawEllipse(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))
                End If

                ' The fields start at the line's left edge and top, and each field is placed right
                ' after the one before it.
                FieldName_x = AllMLeft
                FieldName_Y = AllMTop

                ' Loads the fields of this line, ordered by dbo.RemoveChar on FieldName. This
                ' order fixes their left-to-right placement, because x advances by each field's
                ' Width.
                FieldName = General_Class.Get_Datatable("Select ID As Field_ID,FieldName,FieldType,Visible,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType,BackColor,BackImage,Border,BorderColor,BorderStyle,BorderWidth,Height,Width,Direction,Horizantal,Vertical,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,WordWrap,FontColor,FontName,Formula,FormulaType,FormulaExpression " & _
                 ",Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition " & _
                 "  From GUI_Field_Settings Where Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID=" & AllLine_ID & " Order By dbo.RemoveChar (FieldName)")

                Dim FieldPen As Pen
                For a As Integer = 0 To FieldName.Rows.Count - 1

                    FieldID = FieldName.Rows(a)("Field_ID")
                    FieldPages = FieldName.Rows(a)("OnPage")
                    FieldHeight = FieldName.Rows(a)("Height")
                    FieldWidth = FieldName.Rows(a)("Width")
                    FieldBorder = FieldName.Rows(a)("Border")
                    FieldBackType = FieldName.Rows(a)("BackType")
                    FieldShape = FieldName.Rows(a)("Shape")

                    FieldShapeX = FieldName.Rows(a)("ShapeX")
                    FieldShapeY = FieldName.Rows(a)("ShapeY")
                    FieldShapeX1 = FieldName.Rows(a)("ShapeX1")
                    FieldShapeY1 = FieldName.Rows(a)("ShapeY1")

                    FieldFormula = FieldName.Rows(a)("Formula")
                    FieldFormulaType = FieldName.Rows(a)("FormulaType")
                    FieldFormulaExpression = FieldName.Rows(a)("FormulaExpression")
                    NumberWord = FieldName.Rows(a)("Numbertoword")

                    ' Fields use the same page test as lines, so a field can be hidden on some
                    ' pages while its line still shows.
                    If P_Pages_List(CPage).ToString().Contains(FieldPages) Or FieldPages = "All" Or _PPaperType = "Roll" Then

                        'Page&Pages Print Start


                        If FieldBackType = "Color" Then

                            Dim BrushInfo As SolidBrush = Draw_BrushInfo(FieldName.Rows(a)("BackColor"))
                            e.Graphics.FillRectangle(BrushInfo, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))

                        ElseIf FieldBackType = "Image" Then
                            If Not IsDBNull(FieldName.Rows(a)("BackImage")) Then
                                Try
                                    If General_Class.IsImage(FieldName.Rows(a)("BackImage")) = True Then
                                        e.Graphics.DrawImage(General_Class.Get_Image(FieldName.Rows(a)("BackImage")), New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        End If

                        ' Field shapes are relative to the field's own box, in the same way that
                        ' line shapes are relative to the line.
                        FieldShapeX = FieldShapeX + FieldName_x
                        FieldShapeY = FieldShapeY + FieldName_Y
                        If FieldBorder = True Then
                            FieldBorderStyle = FieldName.Rows(a)("BorderStyle")
                            FieldBorderWidth = FieldName.Rows(a)("BorderWidth")
                            FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), FieldBorderWidth, FieldBorderStyle)
                            e.Graphics.DrawRectangle(FieldPen, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                        End If

                        ' Field shapes follow the same rules as line shapes, and also allow
                        ' FillEllipse and FillRectangle, which paint a solid BackColor shape using
                        ' ShapeX1 and ShapeY1 as width and height.
                        If FieldShape = "Line" Then
                            BorderStyle = FieldName.Rows(a)("BorderStyle")
                            BorderWidth = FieldName.Rows(a)("BorderWidth")
                            FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawLine(FieldPen, FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY)
                        Else
                            If FieldShape = "Verticalline" Then
                                BorderStyle = FieldName.Rows(a)("BorderStyle")
                                BorderWidth = FieldName.Rows(a)("BorderWidth")
                                FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                                e.Graphics.DrawLine(FieldPen, FieldShapeX, FieldShapeY, FieldShapeX, FieldShapeY + FieldShapeY1)


                            ElseIf FieldShape = "Rectangle" Then
                                BorderStyle = FieldName.Rows(a)("BorderStyle")
                                BorderWidth = FieldName.Rows(a)("BorderWidth")
                                FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                                e.Graphics.DrawRectangle(FieldPen, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))


                            ElseIf FieldShape = "Ellipse" Then
                                BorderStyle = FieldName.Rows(a)("BorderStyle")
                                BorderWidth = FieldName.Rows(a)("BorderWidth")
                                FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                                e.Graphics.DrawEllipse(FieldPen, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))


                            ElseIf FieldShape = "FillEllipse" Then

                                BorderStyle = FieldName.Rows(a)("BorderStyle")
                                BorderWidth = FieldName.Rows(a)("BorderWidth")
                                Dim BrushInfo As SolidBrush = Draw_BrushInfo(FieldName.Rows(a)("BackColor"))
                                e.Graphics.FillEllipse(BrushInfo, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))

                            ElseIf FieldShape = "FillRectangle" Then

                                BorderStyle = FieldName.Rows(a)("BorderStyle")
                                BorderWidth = FieldName.Rows(a)("BorderWidth")
                                Dim BrushInfo As SolidBrush = Draw_BrushInfo(FieldName.Rows(a)("BackColor"))
                                e.Graphics.FillRectangle(BrushInfo, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))


                            End If
                        End If
                        Dim FieldBrush As SolidBrush
                        ' The text brush comes from the FontColor column and the font from
                        ' FontName; both are rebuilt for each field.
                        FieldBrush = Draw_BrushInfo(FieldName.Rows(a)("FontColor"))
                        FieldFont = Draw_FontInfo(FieldName.Rows(a)("FontName"))
                        ' There are three ways to render a field. An Image data type draws the
                        ' value returned by Get_HeaderTable as a picture, but only if IsImage
                        ' accepts it. A field flagged for number-to-word converts its value into
                        ' words. Every other field prints the formatted string Get_HeaderTable
                        ' returns for the current page.
                        If FieldName.Rows(a)("DataType") = "Image" Then
                            Dim HeaderImage As Object
                            HeaderImage = Get_HeaderTable(FieldID, FieldName.Rows(a)("DataType"), Val(FieldName.Rows(a)("DecimalPlace")), FieldName.Rows(a)("DateFormat"), FieldName.Rows(a)("Prefix"), FieldName.Rows(a)("Suffix"), FieldName.Rows(a)("Find1"), FieldName.Rows(a)("Replace1"), FieldName.Rows(a)("Find2"), FieldName.Rows(a)("Replace2"), FieldFormula, FieldFormulaType, FieldFormulaExpression, "", CPage)
                            If General_Class.IsImage(HeaderImage) = True Then
                                e.Graphics.DrawImage(General_Class.Get_Image(HeaderImage), New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                            End If
                        ElseIf NumberWord = True Then

                            Dim HeaderValue_Str1_Num_to_Word As String
                            ' Prefix and Suffix are passed as empty strings so the value comes
                            ' back bare for NumberToWord, and they are added afterwards. The raw
                            ' Prefix is also passed to NumberToWord, while the printed prefix has
                            ' the text TAMIL removed, so that text never appears on the page.
                            HeaderValue_Str1_Num_to_Word = Get_HeaderTable(FieldID, FieldName.Rows(a)("DataType"), Val(FieldName.Rows(a)("DecimalPlace")), FieldName.Rows(a)("DateFormat"), "", "", FieldName.Rows(a)("Find1"), FieldName.Rows(a)("Replace1"), FieldName.Rows(a)("Find2"), FieldName.Rows(a)("Replace2"), FieldFormula, FieldFormulaType, FieldFormulaExpression, NumberWord, CPage)
                            Gold_CarMaking = FieldName.Rows(a)("Prefix").ToString().Replace("TAMIL", "") & NumberToWord(HeaderValue_Str1_Num_to_Word, FieldName.Rows(a)("Prefix")) & FieldName.Rows(a)("Suffix")

                            ' The text is laid out inside the field's box, with alignment and
                            ' direction taken from the Horizantal, Vertical and Direction settings
                            ' through Stringformat.
                            e.Graphics.DrawString(Gold_CarMaking, FieldFont, FieldBrush, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight), Stringformat(FieldName.Rows(a)("Horizantal"), FieldName.Rows(a)("Vertical"), FieldName.Rows(a)("Direction")))

                        Else
                            Dim HeaderValue_Str1 As String
                            HeaderValue_Str1 = Get_HeaderTable(FieldID, FieldName.Rows(a)("DataType"), Val(FieldName.Rows(a)("DecimalPlace")), FieldName.Rows(a)("DateFormat"), FieldName.Rows(a)("Prefix"), FieldName.Rows(a)("Suffix"), FieldName.Rows(a)("Find1"), FieldName.Rows(a)("Replace1"), FieldName.Rows(a)("Find2"), FieldName.Rows(a)("Replace2"), FieldFormula, FieldFormulaType, FieldFormulaExpression, NumberWord, CPage)
                            e.Graphics.DrawString(HeaderValue_Str1, FieldFont, FieldBrush, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight), Stringformat(FieldName.Rows(a)("Horizantal"), FieldName.Rows(a)("Vertical"), FieldName.Rows(a)("Direction")))
                        End If

                    End If

                    ' The x cursor advances by the field's Width even when the field is not shown
                    ' on this page. Hidden fields therefore keep their slot, and the fields after
                    ' them stay aligned from page to page.
                    FieldName_x = FieldName_x + FieldWidth
                Next
            End If
            ' Moves to the next line's top. Example: a top margin of 30 with header lines of
            ' height 40 and 25 leaves the cursor at 95 for the first body line.
            AllMTop = AllMTop + AllHeight

NextLine:
        Next


        ' BODY lines have no Condition check and no line-level OnPage test, so their background,
        ' border and shape are always drawn at the cursor; only their fields are filtered by page.
        ALine = General_Class.Get_Datatable(" Select ID as Line_ID,Height,Width,Border,BorderColor,BorderStyle,BorderWidth,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType ,BackColor ,BackImage ,OnPage  From GUI_Line_Settings Where Visible =1 And LineHead ='BODY' AND Bill_ID='" & Replace(_PBillID, "'", "''") & "'  Order By dbo.REMOVECHAR(LINENAME)")


        For R As Integer = 0 To ALine.Rows.Count - 1

            AllLine_ID = ALine.Rows(R)("Line_ID")

            AllPages = ALine.Rows(R)("OnPage")
            AllHeight = ALine.Rows(R)("Height")
            AllWidth = ALine.Rows(R)("Width")
            AllBorder = ALine.Rows(R)("Border")
            PageBackType = ALine.Rows(R)("BackType")
            AllShape = ALine.Rows(R)("Shape")
            AllShapeX = ALine.Rows(R)("ShapeX")
            AllShapeY = ALine.Rows(R)("ShapeY")
            AllShapeX1 = ALine.Rows(R)("ShapeX1")
            AllShapeY1 = ALine.Rows(R)("ShapeY1")


            If PageBackType = "Color" Then

                Dim BrushInfo As SolidBrush = Draw_BrushInfo(ALine.Rows(R)("BackColor"))
                e.Graphics.FillRectangle(BrushInfo, New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))

            ElseIf PageBackType = "Image" Then

                If Not IsDBNull(ALine.Rows(R)("BackImage")) Then
                    Try
                        If General_Class.IsImage(ALine.Rows(R)("BackImage")) = True Then
                            e.Graphics.DrawImage(General_Class.Get_Image(ALine.Rows(R)("BackImage")), New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))
                        End If
                    Catch ex As Exception
                    End Try
                End If

            End If

            If AllBorder = True Then
                BorderStyle = ALine.Rows(R)("BorderStyle")
                BorderWidth = ALine.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                e.Graphics.DrawRectangle(AllPen, New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))
            End If


            ' As in the header, only the start point of a body line's shape is shifted by the
            ' cursor.
            AllShapeX = AllShapeX + AllMLeft
            AllShapeY = AllShapeY + AllMTop
            If AllShape = "Line" Then
                BorderStyle = ALine.Rows(R)("BorderStyle")
                BorderWidth = ALine.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX1, AllShapeY)

            ElseIf AllShape = "Verticalline" Then
                BorderStyle = ALine.Rows(R)("BorderStyle")
                BorderWidth = ALine.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX, AllShapeY + AllShapeY1)

            ElseIf AllShape = "Rectangle" Then
                BorderStyle = ALine.Rows(R)("BorderStyle")
                BorderWidth = ALine.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                e.Graphics.DrawRectangle(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))

            ElseIf AllShape = "Ellipse" Then
                BorderStyle = ALine.Rows(R)("BorderStyle")
                BorderWidth = ALine.Rows(R)("BorderWidth")
                AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                e.Graphics.DrawEllipse(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))
            End If

            ' The field cursor is set here, but each body row resets it again after it is drawn.
            FieldName_x = AllMLeft
            FieldName_Y = AllMTop

            ' Field row i describes column i of BodyTable, but each value is fetched by the
            ' field's name, so both the position and the name must line up with the table.
            FieldName = General_Class.Get_Datatable("Select ID As Field_ID,FieldName,FieldType,Shape,Visible,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType,BackColor,BackImage,Border,BorderColor,BorderStyle,BorderWidth,Height,Width,Direction,Horizantal,Vertical,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,WordWrap,FontColor,FontName,Formula,FormulaType,FormulaExpression " & _
                 ",Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition " & _
                 "  From GUI_Field_Settings Where Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID=" & AllLine_ID & " Order By dbo.RemoveChar (FieldName)")

            ' With no body rows, the remaining body lines are skipped and the footer follows the
            ' header directly. P_CPages is then advanced at the end of the page instead.
            If BodyTable Is Nothing Then
                GoTo PrintFooter
            End If
            If BodyTable.Rows.Count = 0 Then
                GoTo PrintFooter
            End If

            ' P_Rows is the first BodyTable row not yet printed. It persists between PrintPage
            ' calls, so each page resumes where the previous page stopped.
            Dim LoopEnd As Integer = P_Rows
            For LoopStart As Integer = LoopEnd To BodyTable.Rows.Count - 1

                Dim SNo1 As Boolean = False
                ' The loop visits every column except the last. A field row must exist for each
                ' index visited, so the line needs at least Columns.Count - 1 fields.
                For i As Integer = 0 To BodyTable.Columns.Count - 2

                    ' With no fields, every column jumps to NextColumn, which comes after the x
                    ' advance, so nothing is drawn and x does not move.
                    If FieldName.Rows.Count = 0 Then GoTo NextColumn

                    ' OnPage and Width are read before the page test, so a column hidden on this
                    ' page still advances x by its width below.
                    FieldPages = FieldName.Rows(i)("OnPage")
                    FieldWidth = FieldName.Rows(i)("Width")

                    If P_Pages_List(CPage).ToString().Contains(FieldPages) Or FieldPages = "All" Or _PPaperType = "Roll" Then
                        FieldID = FieldName.Rows(i)("Field_ID")
                        AllFieldname = FieldName.Rows(i)("Fieldname")
                        ' A field whose Prefix is SNO, in any case, reads the BodyTable column
                        ' named by that Prefix text instead of its FieldName.
                        CalBack_ReturnName = FieldName.Rows(i)("Prefix")

                        If CalBack_ReturnName.ToUpper = "SNO" Then
                            SNo1 = True
                            AllFieldname = CalBack_ReturnName
                        End If
                        If i = BodyTable.Columns.Count - 1 Then
                            If SNo1 = False Then
                                GoTo NextColumn
                            End If
                        End If

                        FieldPages = FieldName.Rows(i)("OnPage")
                        FieldHeight = FieldName.Rows(i)("Height")
                        FieldWidth = FieldName.Rows(i)("Width")

                        FieldShape = FieldName.Rows(i)("Shape")
                        FieldBorder = FieldName.Rows(i)("Border")
                        FieldBackType = FieldName.Rows(i)("BackType")

                        FieldShapeX = FieldName.Rows(i)("ShapeX")
                        FieldShapeY = FieldName.Rows(i)("ShapeY")
                        FieldShapeX1 = FieldName.Rows(i)("ShapeX1")
                        FieldShapeY1 = FieldName.Rows(i)("ShapeY1")

                        FieldFormula = FieldName.Rows(i)("Formula")
                        FieldFormulaType = FieldName.Rows(i)("FormulaType")
                        FieldFormulaExpression = FieldName.Rows(i)("FormulaExpression")
                        NumberWord = FieldName.Rows(i)("Numbertoword")
                        ' The cell background and border use the field's box at the row's current
                        ' top, so every row repeats the same cell decoration.
                        If FieldBackType = "Color" Then
                            Dim BrushInfo As SolidBrush = Draw_BrushInfo(FieldName.Rows(i)("BackColor"))
                            e.Graphics.FillRectangle(BrushInfo, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))

                        ElseIf FieldBackType = "Image" Then
                            If Not IsDBNull(FieldName.Rows(i)("BackImage")) Then
                                Try
                                    If General_Class.IsImage(FieldName.Rows(i)("BackImage")) = True Then
                                        e.Graphics.DrawImage(General_Class.Get_Image(FieldName.Rows(i)("BackImage")), New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        End If

                        ' Shape coordinates are offset by the cell's corner, so the same shape
                        ' repeats on each row.
                        FieldShapeX = FieldShapeX + FieldName_x
                        FieldShapeY = FieldShapeY + FieldName_Y

                        If FieldBorder = True Then
                            BorderStyle = FieldName.Rows(i)("BorderStyle")
                            BorderWidth = FieldName.Rows(i)("BorderWidth")
                            AllPen = Draw_PenInfo(FieldName.Rows(i)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawRectangle(AllPen, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                        End If


                        If FieldShape = "Line" Then
                            BorderStyle = FieldName.Rows(i)("BorderStyle")
                            BorderWidth = FieldName.Rows(i)("BorderWidth")
                            AllPen = Draw_PenInfo(FieldName.Rows(i)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawLine(AllPen, FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY)

                        ElseIf FieldShape = "Verticalline" Then
                            BorderStyle = FieldName.Rows(i)("BorderStyle")
                            BorderWidth = FieldName.Rows(i)("BorderWidth")
                            AllPen = Draw_PenInfo(FieldName.Rows(i)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawLine(AllPen, FieldShapeX, FieldShapeY, FieldShapeX, FieldShapeY + FieldShapeY1)
                        ElseIf FieldShape = "Rectangle" Then
                            BorderStyle = FieldName.Rows(i)("BorderStyle")
                            BorderWidth = FieldName.Rows(i)("BorderWidth")

                            AllPen = Draw_PenInfo(FieldName.Rows(i)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawRectangle(AllPen, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))
                        ElseIf FieldShape = "Ellipse" Then
                            BorderStyle = FieldName.Rows(i)("BorderStyle")
                            BorderWidth = FieldName.Rows(i)("BorderWidth")

                            AllPen = Draw_PenInfo(FieldName.Rows(i)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawEllipse(AllPen, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))

                        End If
                        Dim FieldBrush As SolidBrush
                        FieldBrush = Draw_BrushInfo(FieldName.Rows(i)("FontColor"))
                        FieldFont = Draw_FontInfo(FieldName.Rows(i)("FontName"))

                        ' Image cells read the picture directly from the body row by column name,
                        ' unlike header and footer images, which come from Get_HeaderTable.
                        If FieldName.Rows(i)("DataType") = "Image" Then

                            Dim FieldImage_Str As Object

                            FieldImage_Str = BodyTable.Rows(LoopStart)(AllFieldname)
                            If General_Class.IsImage(FieldImage_Str) = True Then
                                e.Graphics.DrawImage(General_Class.Get_Image(FieldImage_Str), New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                            End If
                        Else
                            ' A DBNull cell prints as an empty string.
                            If IsDBNull(BodyTable.Rows(LoopStart)(AllFieldname)) = False Then
                                PrintString = BodyTable.Rows(LoopStart)(AllFieldname)
                            Else
                                PrintString = ""
                            End If

                            Try
                                ' #br# in cell text marks a line break. It is changed to a
                                ' backtick, the text is split on backticks, and the parts are
                                ' joined again with newlines. Example: A#br#B becomes A, a
                                ' newline, then B. A value with no marker has one part and ends
                                ' with a trailing newline. A backtick already in the data also
                                ' splits the text. Errors here are swallowed and whatever text was
                                ' built is printed.
                                PrintString = PrintString.Replace("#br#", "`")

                                Dim PrintString1() As String = PrintString.Split("`")
                                For None As Integer = 0 To PrintString1.Length - 1
                                    If None = 0 Then
                                        PrintString = PrintString1(None) & vbNewLine
                                    ElseIf None = PrintString1.Length - 1 Then
                                        PrintString = PrintString & PrintString1(None)
                                    Else
                                        PrintString = PrintString & PrintString1(None) & vbNewLine
                                    End If
                                Next
                            Catch ex As Exception

                            End Try

                            e.Graphics.DrawString(PrintString, FieldFont, FieldBrush, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight), Stringformat(FieldName.Rows(i)("Horizantal"), FieldName.Rows(i)("Vertical"), FieldName.Rows(i)("Direction")))

                        End If

                    End If
                    ' The x cursor advances by the column's width whether or not the column
                    ' printed on this page.
                    FieldName_x = FieldName_x + FieldWidth
NextColumn:
                Next



                ' Each body row moves the cursor down by the body line's Height and returns x to
                ' the left edge, so every row reuses the same field layout one step lower.
                AllMTop = AllMTop + AllHeight
                FieldName_x = AllMLeft
                FieldName_Y = AllMTop

                ' Standard paper paginates by row count, fitting _PPaperRows rows on each page.
                ' Roll paper skips this block and prints every remaining row in this one call.
                If _PPaperType = "Standard" Then
                    Dim LastCount As Integer = 0
                    ' LastCount is the row number counted from 1, modulo _PPaperRows, and is 0
                    ' when this row fills the page. Example: with 12 rows per page, row index 11
                    ' gives 12 mod 12 = 0.
                    Math.DivRem(LoopStart + 1, CInt(_PPaperRows), LastCount)
                    ' On the last body row, the page counter advances and the cursor is padded by
                    ' the empty row slots left on the page. This puts the footer at the same
                    ' height as on a full page. Example: 12 rows per page and 15 rows in all; the
                    ' last index, 14, gives LastCount 3 and 9 blank row heights.
                    If LoopStart >= BodyTable.Rows.Count - 1 Then
                        P_CPages += 1
                        ' When the last row exactly fills the page, LastCount is 0 and no padding
                        ' is added.
                        If Not LastCount = 0 Then
                            Dim balrow As Integer = _PPaperRows - LastCount
                            For ll As Integer = 1 To balrow
                                AllMTop = AllMTop + AllHeight
                            Next
                        End If
                        Exit For
                    End If

                    ' When the page is full and rows remain, the next row index is stored in
                    ' P_Rows, the page counter advances, and the loop stops. The footer is still
                    ' drawn on this page, and the next call resumes at P_Rows. Example: index 11
                    ' stores 12.
                    If LastCount = 0 Then
                        P_Rows = LoopStart + 1
                        P_CPages += 1

                        Exit For

                    End If

                End If

            Next

        Next

PrintFooter:
        ' Loads the FOOTER lines. IsNull turns a missing Condition into an empty string, so the
        ' select test below always has a string to read.
        ALine = General_Class.Get_Datatable(" Select ID as Line_ID,Height,Width,Border,BorderColor,BorderStyle,BorderWidth,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,BackType ,BackColor ,BackImage ,OnPage,IsNull(Condition,'') as Condition  From GUI_Line_Settings Where Visible =1 And LineHead ='FOOTER' AND Bill_ID='" & Replace(_PBillID, "'", "''") & "'  Order By dbo.REMOVECHAR(LINENAME)")


        For R As Integer = 0 To ALine.Rows.Count - 1

            AllLine_ID = ALine.Rows(R)("Line_ID")

            AllPages = ALine.Rows(R)("OnPage")


            AllHeight = ALine.Rows(R)("Height")
            AllWidth = ALine.Rows(R)("Width")
            AllBorder = ALine.Rows(R)("Border")
            PageBackType = ALine.Rows(R)("BackType")
            AllShape = ALine.Rows(R)("Shape")
            AllShapeX = ALine.Rows(R)("ShapeX")
            AllShapeY = ALine.Rows(R)("ShapeY")
            AllShapeX1 = ALine.Rows(R)("ShapeX1")
            AllShapeY1 = ALine.Rows(R)("ShapeY1")
            AllPages = ALine.Rows(R)("OnPage")
            ' This works the same as the header Condition: a 0 result skips the line and its
            ' height, so the footer lines below it move up.
            If ALine.Rows(R)("Condition").ToString().ToLower().Contains("select") Then
                Dim X As Integer
                X = General_Class.SingleInteger(ALine.Rows(R)("Condition").ToString().Replace("#vno#", "'" & Replace(T_VNo, "'", "''") & "'"), False)
                If X = 0 Then
                    GoTo NextLine1
                End If
            End If


            ' The page test matches the header's, using CPage, so footer lines appear on the page
            ' being drawn even if the body already advanced P_CPages.
            If P_Pages_List(CPage).ToString().Contains(AllPages) Or AllPages = "All" Or _PPaperType = "Roll" Then

                If PageBackType = "Color" Then

                    Dim BrushInfo As SolidBrush = Draw_BrushInfo(ALine.Rows(R)("BackColor"))
                    ' The footer line fill is pulled in by one unit at the top and at the right
                    ' edge, while the image and the border below use the full box.
                    e.Graphics.FillRectangle(BrushInfo, New Rectangle(AllMLeft, AllMTop + 1, AllWidth - 1, AllHeight - 1))

                ElseIf PageBackType = "Image" Then

                    If Not IsDBNull(ALine.Rows(R)("BackImage")) Then
                        Try
                            If General_Class.IsImage(ALine.Rows(R)("BackImage")) = True Then
                                e.Graphics.DrawImage(General_Class.Get_Image(ALine.Rows(R)("BackImage")), New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))
                            End If
                        Catch ex As Exception
                        End Try
                    End If

                End If

                If AllBorder = True Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawRectangle(AllPen, New Rectangle(AllMLeft, AllMTop, AllWidth, AllHeight))
                End If


                ' Only the start point of a footer line's shape is shifted by the cursor, as in
                ' the header.
                AllShapeX = AllShapeX + AllMLeft
                AllShapeY = AllShapeY + AllMTop

                If AllShape = "Line" Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX1, AllShapeY)

                ElseIf AllShape = "Verticalline" Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawLine(AllPen, AllShapeX, AllShapeY, AllShapeX, AllShapeY + AllShapeY1)

                ElseIf AllShape = "Rectangle" Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawRectangle(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))


                ElseIf AllShape = "Ellipse" Then
                    BorderStyle = ALine.Rows(R)("BorderStyle")
                    BorderWidth = ALine.Rows(R)("BorderWidth")
                    AllPen = Draw_PenInfo(ALine.Rows(R)("BorderColor"), BorderWidth, BorderStyle)
                    e.Graphics.DrawEllipse(AllPen, New Rectangle(AllShapeX, AllShapeY, AllShapeX1, AllShapeY1))
                End If

                ' Footer fields start at the line's left edge and at the cursor's height after the
                ' body and any padding.
                FieldName_x = AllMLeft
                FieldName_Y = AllMTop

                ' The footer fields are ordered by dbo.RemoveChar on FieldName, which sets their
                ' left-to-right order, as in the header.
                FieldName = General_Class.Get_Datatable("Select ID As Field_ID,FieldName,FieldType,Shape,ShapeX,ShapeY,ShapeX1,ShapeY1,Visible,BackType,BackColor,BackImage,Border,BorderColor,BorderStyle,BorderWidth,Height,Width,Direction,Horizantal,Vertical,DataType,DecimalPlace,Numbertoword,DateFormat,Prefix,Suffix,Find1,Replace1,Find2,Replace2,RemoveChar,WordWrap,FontColor,FontName,Formula,FormulaType,FormulaExpression " & _
                 ",Functions,PageTotal,OnPage,BaseTable,BaseField,Table1,Field1,Show1,Table2,Field2,Show2,Table3,Field3,Show3,Table4,Field4,Show4,Condition " & _
                 "  From GUI_Field_Settings Where Bill_ID='" & Replace(_PBillID, "'", "''") & "' And Line_ID=" & AllLine_ID & " Order By dbo.RemoveChar (FieldName)")

                Dim FieldPen As Pen

                For a As Integer = 0 To FieldName.Rows.Count - 1
                    FieldID = FieldName.Rows(a)("Field_ID")
                    FieldPages = FieldName.Rows(a)("OnPage")
                    FieldHeight = FieldName.Rows(a)("Height")
                    FieldWidth = FieldName.Rows(a)("Width")
                    FieldBorder = FieldName.Rows(a)("Border")
                    FieldBackType = FieldName.Rows(a)("BackType")
                    FieldShape = FieldName.Rows(a)("Shape")

                    FieldShapeX = FieldName.Rows(a)("ShapeX")
                    FieldShapeY = FieldName.Rows(a)("ShapeY")
                    FieldShapeX1 = FieldName.Rows(a)("ShapeX1")
                    FieldShapeY1 = FieldName.Rows(a)("ShapeY1")

                    FieldFormula = FieldName.Rows(a)("Formula")
                    FieldFormulaType = FieldName.Rows(a)("FormulaType")
                    FieldFormulaExpression = FieldName.Rows(a)("FormulaExpression")
                    NumberWord = FieldName.Rows(a)("Numbertoword")

                    FieldPages = FieldName.Rows(a)("OnPage")

                    If P_Pages_List(CPage).ToString().Contains(FieldPages) Or FieldPages = "All" Or _PPaperType = "Roll" Then
                        'Footer Part
                        If FieldBackType = "Color" Then

                            Dim BrushInfo As SolidBrush = Draw_BrushInfo(FieldName.Rows(a)("BackColor"))
                            ' The footer field fill is one unit narrower and one unit shorter than
                            ' the box used by the field's image and border.
                            e.Graphics.FillRectangle(BrushInfo, New Rectangle(FieldName_x, FieldName_Y, FieldWidth - 1, FieldHeight - 1))

                        ElseIf FieldBackType = "Image" Then
                            If Not IsDBNull(FieldName.Rows(a)("BackImage")) Then


                                Try
                                    If General_Class.IsImage(FieldName.Rows(a)("BackImage")) = True Then
                                        e.Graphics.DrawImage(General_Class.Get_Image(FieldName.Rows(a)("BackImage")), New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                                    End If
                                Catch ex As Exception
                                End Try

                            End If
                        End If

                        FieldShapeX = FieldShapeX + FieldName_x
                        FieldShapeY = FieldShapeY + FieldName_Y
                        If FieldBorder = True Then
                            FieldBorderStyle = FieldName.Rows(a)("BorderStyle")
                            FieldBorderWidth = FieldName.Rows(a)("BorderWidth")
                            FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), FieldBorderWidth, FieldBorderStyle)
                            e.Graphics.DrawRectangle(FieldPen, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                        End If


                        If FieldShape = "Line" Then
                            BorderStyle = FieldName.Rows(a)("BorderStyle")
                            BorderWidth = FieldName.Rows(a)("BorderWidth")
                            FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawLine(FieldPen, FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY)

                        ElseIf FieldShape = "Verticalline" Then
                            BorderStyle = FieldName.Rows(a)("BorderStyle")
                            BorderWidth = FieldName.Rows(a)("BorderWidth")
                            FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawLine(FieldPen, FieldShapeX, FieldShapeY, FieldShapeX, FieldShapeY + FieldShapeY1)

                        ElseIf FieldShape = "Rectangle" Then
                            BorderStyle = FieldName.Rows(a)("BorderStyle")
                            BorderWidth = FieldName.Rows(a)("BorderWidth")
                            FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawRectangle(FieldPen, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))

                        ElseIf FieldShape = "Ellipse" Then
                            BorderStyle = FieldName.Rows(a)("BorderStyle")
                            BorderWidth = FieldName.Rows(a)("BorderWidth")
                            FieldPen = Draw_PenInfo(FieldName.Rows(a)("BorderColor"), BorderWidth, BorderStyle)
                            e.Graphics.DrawEllipse(FieldPen, New Rectangle(FieldShapeX, FieldShapeY, FieldShapeX1, FieldShapeY1))
                        End If


                        Dim FieldBrush As SolidBrush
                        FieldBrush = Draw_BrushInfo(FieldName.Rows(a)("FontColor"))
                        FieldFont = Draw_FontInfo(FieldName.Rows(a)("FontName"))

                        If FieldName.Rows(a)("DataType") = "Image" Then
                            Dim HeaderImage As Object
                            ' For footer images the number-to-word flag is passed as an empty
                            ' string, so only the image value is requested.
                            HeaderImage = Get_HeaderTable(FieldID, FieldName.Rows(a)("DataType"), Val(FieldName.Rows(a)("DecimalPlace")), FieldName.Rows(a)("DateFormat"), FieldName.Rows(a)("Prefix"), FieldName.Rows(a)("Suffix"), FieldName.Rows(a)("Find1"), FieldName.Rows(a)("Replace1"), FieldName.Rows(a)("Find2"), FieldName.Rows(a)("Replace2"), FieldFormula, FieldFormulaType, FieldFormulaExpression, "", CPage)
                            If General_Class.IsImage(HeaderImage) = True Then
                                e.Graphics.DrawImage(General_Class.Get_Image(HeaderImage), New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight))
                            End If
                        Else
                            Dim HeaderValue_Str1 As String

                            ' In the footer, Get_HeaderTable receives Prefix and Suffix, so the
                            ' formatted value can come back with them attached.
                            HeaderValue_Str1 = Get_HeaderTable(FieldID, FieldName.Rows(a)("DataType"), Val(FieldName.Rows(a)("DecimalPlace")), FieldName.Rows(a)("DateFormat"), FieldName.Rows(a)("Prefix"), FieldName.Rows(a)("Suffix"), FieldName.Rows(a)("Find1"), FieldName.Rows(a)("Replace1"), FieldName.Rows(a)("Find2"), FieldName.Rows(a)("Replace2"), FieldFormula, FieldFormulaType, FieldFormulaExpression, NumberWord, CPage)

                            ' For number-to-word, Prefix and Suffix are first removed with
                            ' Replace, which removes every occurrence anywhere in the text. The
                            ' bare value is then converted by NumberToWord and the two are added
                            ' back around the words. Unlike the header, the printed prefix keeps
                            ' its full text. Example: prefix Rs. and value Rs. 120 print Rs.
                            ' followed by the words for 120.
                            If NumberWord = True Then
                                Suffix = FieldName.Rows(a)("Suffix")
                                Prefix = FieldName.Rows(a)("Prefix")
                                If Not Prefix = "" Then
                                    HeaderValue_Str1 = HeaderValue_Str1.Replace(Prefix, "")
                                End If

                                If Not Suffix = "" Then
                                    HeaderValue_Str1 = HeaderValue_Str1.Replace(Suffix, "")
                                End If

                                HeaderValue_Str1 = NumberToWord(HeaderValue_Str1, FieldName.Rows(a)("Prefix"))
                                HeaderValue_Str1 = Prefix & HeaderValue_Str1 & Suffix
                            End If


                            e.Graphics.DrawString(HeaderValue_Str1, FieldFont, FieldBrush, New Rectangle(FieldName_x, FieldName_Y, FieldWidth, FieldHeight), Stringformat(FieldName.Rows(a)("Horizantal"), FieldName.Rows(a)("Vertical"), FieldName.Rows(a)("Direction")))
                        End If

                    End If
                    ' As in the header, x advances by the field's Width even when the field is
                    ' hidden on this page.
                    FieldName_x = FieldName_x + FieldWidth
                Next

            End If
            ' Footer lines stack below the body, and the body's final cursor already includes any
            ' blank-row padding.
            AllMTop = AllMTop + AllHeight


NextLine1:
        Next

        ' Page bookkeeping runs after the footer. On Standard paper, if the body pass did not
        ' advance P_CPages, for example because there were no body rows, it is advanced here so
        ' every call moves forward at least one page.
        If _PPaperType = "Standard" Then
            If P_CPages = CPage Then
                P_CPages += 1
            End If
            ' Another page is requested while the advanced counter is at most P_Pages. The new
            ' page number is also added to TSPage, and any error from that control is ignored so
            ' that it cannot stop printing.
            If P_CPages <= P_Pages Then
                e.HasMorePages = True
                Try
                    TSPage.Items.Add(P_CPages)
                Catch ex As Exception
                End Try
            Else
                e.HasMorePages = False
            End If
        Else
            ' Roll paper is a single page: all body rows and the footer were drawn in this one
            ' call.
            e.HasMorePages = False
        End If
    End Sub
End Class
