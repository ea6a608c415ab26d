' Code-behind for a jewellery purchase entry form built around the PGrid data grid. Loading
' applies user-type limits, calls Template and Clear, then calls Goto_Edit; starting a new entry
' fixes the date, calls Clear, then resets the default account through Account_Default_Values and
' Accountinfor. Check_Relationship validates the account and rows before use, and AssignInfo turns
' empty TAX and BatchNo cell tags into "Null" or a zero-rate tax ID. Shared state includes
' TAccount.Tag, Mode, FRMCLOSED and DataView, and several checks count the grid's trailing new-row
' placeholder.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonEdit
Imports DevExpress.Utils
Partial Public Class Master_Purchase_Jwellary
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' When DataView is True, every row is renumbered, which suits bulk loading; otherwise only the
    ''' added row and the new-row placeholder get numbers. For example, adding at index 1 labels it
    ''' "2", and a placeholder at index 2 gets "3".
    ''' </summary>
    Private Sub PGrid_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles PGrid.RowsAdded
        HeaderIn = False


        If DataView = True Then
            For i As Integer = 0 To PGrid.Rows.Count - 1
                PGrid.Rows(i).HeaderCell.Value = (i + 1).ToString
            Next

        Else
            PGrid.Rows(e.RowIndex).HeaderCell.Value = (e.RowIndex + 1).ToString
            If PGrid.Rows.Count > 1 Then
                PGrid.Rows(PGrid.NewRowIndex).HeaderCell.Value = (PGrid.NewRowIndex + 1).ToString
            End If
        End If

    End Sub
    ''' <summary>
    ''' Closing is allowed only when RowCount is 1, meaning just the new-row placeholder is left.
    ''' Otherwise the close is cancelled and focus goes back to the grid.
    ''' </summary>
    Private Sub Master_Purchase_Jwellary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If PGrid.RowCount = 1 Then
            FRMCLOSED = True
        Else
            e.Cancel = True
            MsgBox("Please data not cleared in " & Me.Text)
            PGrid.Focus()
        End If

    End Sub
    ''' <summary>
    ''' For non-admin users, search can be disabled by an option and re-enabled for OFFICE users by
    ''' another. Errors from these option lookups are swallowed, so the button keeps its current
    ''' state.
    ''' </summary>
    Private Sub Master_Sales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal Refresh As Boolean = False)
        Try
            If Not MAINFORM.Usertype.Caption = "ADMIN" Then
                If MAINFORM.GENERAL_OPTIONS_1("DISABLE_SEARCH_EXCEPT_ADMIN") = 1 Then BTNSearch.Enabled = False
                If MAINFORM.GENERAL_OPTIONS_1("ALLOW_OFFICE_SEARCH") = 1 And MAINFORM.Usertype.Caption = "OFFICE" Then BTNSearch.Enabled = True
            End If
        Catch ex As Exception
        End Try
        Try
            ' Takes the text before the first underscore in lower case, so "Purchase_Gold" gives
            ' "purchase". If this fails, the old value stays.
            TransactionType = Salestype.Text.Split("_")(0).ToLower
        Catch ex As Exception
        End Try
        MAINFORM.Username.Tag = Val(MAINFORM.Username.Tag)
        MAINFORM.Username.Caption = MAINFORM.Username.Caption
        MAINFORM.CompanyName.Tag = Val(MAINFORM.CompanyName.Tag)
        MAINFORM.CompanyName.Caption = MAINFORM.CompanyName.Caption
        ' The new-row placeholder must exist, because the closing check, NewSales_Click and
        ' Check_Relationship all count it in RowCount.
        PGrid.AllowUserToAddRows = True
        FRMCLOSED = False
        Template()

        Clear()
        ' Set after Clear, so it affects rows created later from the template.
        PGrid.RowTemplate.Height = MAINFORM.GENERAL_OPTIONS_1("GRID_ROW_HEIGHT")

        Goto_Edit(sender, e)
    End Sub

    ''' <summary>
    ''' Each option is read as "name,size,style" with exactly three parts, and style is cast from a
    ''' number to FontStyle. For example, "Arial,10,1" gives Arial 10 Bold. A wrong part count or a
    ''' parse error leaves that grid font unchanged.
    ''' </summary>
    Sub Setfont()
        Dim FONT As Font
        Dim GRIDHEADERFONT() As String
        Try
            GRIDHEADERFONT = MAINFORM.GENERAL_OPTIONS_1("GRIDHEADERFONT").ToString.Split(",")
            If GRIDHEADERFONT.Length = 3 Then
                FONT = New Font(GRIDHEADERFONT(0), CSng(Val(GRIDHEADERFONT(1))), CType(Val(GRIDHEADERFONT(2)), FontStyle))
            Else
                FONT = Nothing
            End If
        Catch ex As Exception
            FONT = Nothing
        End Try
        Dim FONTBODY As Font
        Dim GBFONT() As String
        Try
            GBFONT = MAINFORM.GENERAL_OPTIONS_1("GRIDBODYFONT").ToString.Split(",")
            If GBFONT.Length = 3 Then
                FONTBODY = New Font(GBFONT(0), CSng(Val(GBFONT(1))), CType(Val(GBFONT(2)), FontStyle))
            Else
                FONTBODY = Nothing
            End If
        Catch ex As Exception
            FONTBODY = Nothing
        End Try
        If Not FONT Is Nothing Then
            PGrid.ColumnHeadersDefaultCellStyle.Font = FONT
            Try
                FONT = New Font(FONT.Name, FONT.Size - 1)
            Catch ex As Exception

            End Try
        End If
        If Not FONTBODY Is Nothing Then
            PGrid.DefaultCellStyle.Font = FONTBODY
            PGrid.RowsDefaultCellStyle.Font = FONTBODY
            FONTBODY = New Font(FONTBODY.Name, FONTBODY.Size - 1)
        End If

    End Sub
    ''' <summary>
    ''' With BTNNew, confirmation is asked only when data rows exist. With an empty grid (RowCount
    ''' 1), Continues stays 0 and nothing happens. Any other sender resets without asking, but it
    ''' must expose a Name member because it is read late-bound.
    ''' </summary>
    Private Sub NewSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal End_Of_Sales As Boolean = True, Optional ByVal ManualVNo As Boolean = False)
        Dim Continues As Integer = 0


        Dim BTN As String = sender.Name


        If BTN = "BTNNew" Then
            If Not PGrid.RowCount = 1 Then
                If MsgBox("Confirm To Clear Data?", vbYesNo, "NEW") = MsgBoxResult.Yes Then
                    Mode = "NEW"
                    Continues = 1
                End If
            End If
        Else
            Mode = "NEW"
            Continues = 1


        End If

        If Continues = 0 Then Exit Sub
        BTNDELETE.Visible = False
        BTNReprint.Visible = False
        Mode = "NEW"

        Try
            ' Today's date is capped at MAINFORM.ValidDate, so a later date is replaced by
            ' ValidDate.
            If Now.Date > MAINFORM.ValidDate Then
                DateValue = MAINFORM.ValidDate
                TDate.Text = Format(CDate(MAINFORM.ValidDate), "dddd,  dd , MMMM,  yyyy")
            Else
                DateValue = Now()
                TDate.Text = Format(DateValue, "dddd,  dd , MMMM,  yyyy")
            End If


        Catch ex As Exception

        End Try
        Clear()
        Account_Default_Values()
    End Sub


    ''' <summary>
    ''' If the current account is not AccountType 1, Tag is set to 0 so Accountinfor falls back to
    ''' the lowest cash account. The displayed name is then replaced with that account's Name.
    ''' </summary>
    Sub Account_Default_Values()
        If General_Class.SingleInteger("Select AccountType From Master_Account Where ID='" & TAccount.Tag & "'", False) <> 1 Then
            TAccount.Tag = 0
            Accountinfor()

            TAccount.Text = General_Class.SingleString("Select Name From Master_Account Where ID='" & TAccount.Tag & "'")

        End If

    End Sub

    ''' <summary>
    ''' Whichever of Product and BatchNO has the lower display index in row 0 becomes current and is
    ''' highlighted. Row 0 must exist.
    ''' </summary>
    Sub SetCurrentCell()
        Dim RN As Integer
        Dim X As Integer = PGrid.Columns("Product").DisplayIndex
        RN = PGrid.Columns("BatchNO").DisplayIndex
        If X > RN Then

            PGrid.CurrentCell = PGrid.Rows(0).Cells("BatchNO")
        Else

            PGrid.CurrentCell = PGrid.Rows(0).Cells("Product")
        End If

        PGrid.CurrentCell.Style.SelectionBackColor = Color.Goldenrod


    End Sub
    Sub Accountinfor()
        Try

            ' Tag 0 and Tag 37 are both treated as "no party". The smallest non-group AccountType
            ' 1 ID is used, and the company's own details are shown instead of a party's. Any
            ' query error leaves the labels partly filled.
            If (Val(TAccount.Tag) = 0) Or Val(TAccount.Tag) = 37 Then
                TAccount.Tag = General_Class.SingleInteger("Select min(id) Id From Master_Account Where AccountType=1 and isgroup=0", False)

                TAccount.Text = "Cash"


                LFullName.Text = General_Class.SingleString("Select Name From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'")
                LAddress.Text = General_Class.SingleString("Select Address1 From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'")
                LCity.Text = General_Class.SingleString("Select City From Master_Company Where ID='" & MAINFORM.CompanyName.Tag & "'")
                LPhone.Text = ""

            Else

                TAccount.Text = General_Class.SingleString("Select ShortName From Master_Account Where ID='" & TAccount.Tag & "'")
                LFullName.Text = General_Class.SingleString("Select FullName From Master_Account Where ID='" & TAccount.Tag & "'")
                ' A line break is appended after the address.
                LAddress.Text = General_Class.SingleString("Select Address1 from Master_Account Where ID='" & TAccount.Tag & "'") & vbNewLine
                LCity.Text = General_Class.SingleString("Select City from Master_Account Where ID='" & TAccount.Tag & "'")
                LPhone.Text = General_Class.SingleString("Select Phone1 from Master_Account Where ID='" & TAccount.Tag & "'")
            End If



        Catch EX As Exception


        End Try

    End Sub

    Sub Clear()

        ' A new invoice number comes from General_Class.InvoiceID for the current Salestype and
        ' the TABLE_Header table.
        TInvoice.Text = General_Class.InvoiceID(Salestype.Text, TABLE & "_Header", "", "", 0, "", "")
        PricelistS = "STANDARD"
        LTerm.Text = "Cash"
        LAccount.Tag = 37
        ' Because AllowUserToAddRows is True, the placeholder row remains, leaving RowCount at 1.
        PGrid.Rows.Clear()
        CashDiscounttxt.Text = 0
        VNoId = 0
        EstLInvoiceamount.Text = 0
        LTaxable.Text = 0
        RefDate.Tag = ""
        LTax.Text = 0
        TMessage.Text = ""

        RefVNO.Text = ""
        CommodityCode.Text = "0.00"


        RefDate.Text = ""

        LQty.Text = 0
        DiscountLBL.Text = 0
        LInvoiceamount.Text = 0
        LInvoicevalue.Text = "0.00"

        BillPcs.Text = "0"
        BillWeight.Text = "0.00"
        LPRODUCTTYPE.Text = "GOLD"

    End Sub
    ''' <summary>
    ''' TAccount.Tag values of DBNull, Nothing or "Null" are first normalised to 0. If no account is
    ''' set and the field is hidden, Tag becomes "Null" and validation goes on. If the field is
    ''' visible, TAccount_Click may be triggered and False is returned.
    ''' </summary>
    Function Check_Relationship() As Boolean

        If IsDBNull(TAccount.Tag) Then TAccount.Tag = 0

        PricelistS = "STANDARD"

        If TAccount.Tag Is Nothing Then TAccount.Tag = 0
        If TAccount.Tag.ToString = "Null" Then TAccount.Tag = 0

        If TAccount.Tag = 0 Or TAccount.Text.Replace(" ", "") = "" Then

            If TAccount.Visible = False Then
                TAccount.Tag = "Null"
            Else

                ' Single quotes in the typed name are doubled before it is placed in the query.
                If General_Class.SingleInteger("Select ID From Master_Account Where Name='" & TAccount.Text.Replace("'", "''") & "'", False) = Val(TAccount.Tag) Then TAccount_Click(Nothing, Nothing)
                Return False
            End If


        End If

        ' The last index is skipped because it is the new-row placeholder. The first row with
        ' ErrorText stops validation.
        For ROW As Integer = 0 To PGrid.Rows.Count - 2
            If Not PGrid.Rows(ROW).ErrorText = "" Then
                MsgBox("Error In " & ROW + 1 & " Row.")
                Return False
            End If
        Next


        ' Fails when only the placeholder or no row at all exists.
        If PGrid.RowCount - 1 = 0 Or PGrid.RowCount = 0 Then
            MsgBox("No Rows Found")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' A cell tag that is Nothing, DBNull or evaluates to 0 becomes "Null". For TAX, it is then
    ''' replaced by the ID of a type-50 account with TAXRATE 0 when one exists. For example, tag "0"
    ''' becomes "Null", then becomes 12 if that account's ID is 12.
    ''' </summary>
    Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        Dim BN As Boolean = False
        If PGrid.Rows(I).Cells(COLNAME).Tag Is Nothing Then BN = True
        If BN = False Then
            If IsDBNull(PGrid.Rows(I).Cells(COLNAME).Tag) Then BN = True
        End If
        If BN = False Then
            If Val(PGrid.Rows(I).Cells(COLNAME).Tag) = 0 Then BN = True
        End If

        If BN = True Then
            PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
            If COLNAME = "TAX" Then
                Dim ID As Integer = General_Class.SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                If ID = 0 Then
                    PGrid.Rows(I).Cells(COLNAME).Tag = "Null"
                Else
                    PGrid.Rows(I).Cells(COLNAME).Tag = General_Class.SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50 AND TAXRATE=0", False)
                End If


            End If

        End If

    End Sub
    Sub AssignInfo(ByVal I As Integer)

        ASSINGNULLVALUE(I, "TAX")
        ASSINGNULLVALUE(I, "BatchNo")

    End Sub


End Class
