' Sets up a batch entry form for one product and fills in new batch numbers. When the form is
' shown, it applies a one-time purchase-grid adjustment. SHOWNINFO then configures the grid by the
' mode held in AccessibleDescription (EDIT, SELECT or NEW) and loads existing rows for the first
' two. NEWBATCHNO builds the next number from a prefix and the highest numeric batch or alternate
' barcode already stored, then copies the product's default wastage, charges, purity, tax,
' location and margin into the grid row. The mode, the product ID label and
' AccessibleDefaultActionDescription are shared between these methods, so SHOWNINFO must run
' before that last value is overwritten.
Partial Public Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    ''******** Show Info
    Sub SHOWNINFO()
        ' Tag carries the product ID and AccessibleName its name; NEWBATCHNO later reads the ID
        ' back from LID.
        LID.Text = Tag
        LProduct.Text = AccessibleName
        BTN_CHANGE.Visible = False
        DGV.AllowUserToAddRows = False
        BATCHTXT.Visible = False
        BATCHTXT.Visible = False
        If AccessibleDescription = "EDIT" Then
            DGV.SelectionMode = DataGridViewSelectionMode.CellSelect
            DGV.Focus()
            BatchNo.ReadOnly = True
            BTN_CHANGE.Visible = True
        ElseIf AccessibleDescription = "SELECT" Then
            DGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            BATCHTXT.Focus()
            BATCHTXT.Visible = True
        ElseIf AccessibleDescription = "NEW" Then
            DGV.SelectionMode = DataGridViewSelectionMode.CellSelect
            DGV.Rows.Clear()
            Dim c As Boolean = False
            Try
                DGV.Rows.Add()
            Catch ex As Exception
                c = True
            End Try
            ' NEWBATCHNO(0) is reached only when DGV.Rows.Add threw; after a successful add the
            ' row gets no generated number here.
            If c = True Then
                If AccessibleDescription = "NEW" Then NEWBATCHNO(0)
            End If
            DGV.Focus()
            BTN_CHANGE.Visible = True
        End If
        ' Existing rows are loaded only after the selection mode is set; NEW mode keeps the
        ' cleared grid instead.
        If AccessibleDescription = "SELECT" Or AccessibleDescription = "EDIT" Then LOADQUERY()
    End Sub
    ''On Page Load
    Private Sub MASTER_BATCH_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any failure reading the option, such as a missing key, is swallowed and leaves the
            ' button in its designer state.
            If Val(MAINFORM.GENERAL_OPTIONS_1("ALLOW_CHANGE_BATCH_BARCODE")) = 1 Then BTN_ChangeBarcode.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MASTER_BATCH_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' FirstOpenCheck makes the width and mode change run on the first Shown event only; later
        ' showings just refresh the form.
        If FirstOpenCheck = 0 Then
            If GridName = "MASTERBATCH_PURCHASE" Then
                Width = 850
                If AccessibleDescription = "NEW" Then
                    If Not BARCODESTRING = "" Then ALTERNATE_BARCODE = BARCODESTRING
                    ' In NEW mode from the purchase grid, a known barcode turns the form into
                    ' SELECT mode, so an existing batch is looked up instead of a new one being
                    ' made.
                    If Not ALTERNATE_BARCODE = "" Then AccessibleDescription = "SELECT"
                End If
            End If
            FirstOpenCheck = 1
        End If
        BringToFront()
        Template()
        ' SHOWNINFO runs before AccessibleDefaultActionDescription is overwritten, so a NEWBATCHNO
        ' call inside it still sees the value set by the caller, such as "a".
        SHOWNINFO()
        BTN_info = AccessibleDescription
        AccessibleDefaultActionDescription = "STOPENTER"
        If Cancel_Stop_Enter = True Then AccessibleDefaultActionDescription = ""
    End Sub

    Public Sub NEWBATCHNO(ByVal I As Integer)
        Try
            If AccessibleDefaultActionDescription Is Nothing Then AccessibleDefaultActionDescription = ""
        Catch ex As Exception
        End Try
        ' VB's And does not short-circuit, so ToLower is always evaluated, which is why the null
        ' guard above is needed. Only an existing product with the "a" flag gets a generated
        ' number; otherwise the flag text itself becomes the batch number.
        If Not SingleString("SELECT count(*) FROM Master_Product WHERE ID=" & Val(LID.Text)) = 0 And AccessibleDefaultActionDescription.ToLower = "a" Then
            Dim PostFix As String = ""
            Dim FROM_BATCH, TO_BATCH As Integer
            FROM_BATCH = 0
            TO_BATCH = 99999
            Dim BarCode_Number_System As Integer = Val(MAINFORM.GENERAL_OPTIONS_1("Barcode_Number_System"))
            If BarCode_Number_System = 1 Then
                PostFix = MAINFORM.GENERAL_OPTIONS_2("Barcode_Number_System")
                FROM_BATCH = Val(MAINFORM.GENERAL_OPTIONS_3("Barcode_Number_System"))
                TO_BATCH = Val(MAINFORM.GENERAL_OPTIONS_4("Barcode_Number_System"))
                ' A stored upper bound of zero means no limit was set, so the default 99999
                ' applies.
                If TO_BATCH = 0 Then TO_BATCH = 99999
            Else
                PostFix = SingleString("SELECT Prefix FROM Master_Product WHERE ID=" & Val(LID.Text))
            End If
            ' Doubling single quotes keeps the prefix valid inside the SQL string literals below.
            Dim SqlPostFix As String = Replace(PostFix, "'", "''")
            Dim RepetitiveNo As String = ""
            If BarCode_Number_System = 1 Then
                Do While True
                    ' Widening keeps the BETWEEN range non-empty once the start has caught up with
                    ' the end.
                    If FROM_BATCH >= TO_BATCH Then
                        TO_BATCH = TO_BATCH + 1000
                    End If
                    Try
                        Dim MySql As String
                        ' The query takes the highest numeric value among batch numbers and
                        ' alternate barcodes that start with the prefix and fall in the range, or
                        ' FROM_BATCH - 1 when none do, so the result plus one is the next number.
                        ' With FROM_BATCH 1 and nothing stored it yields 0, giving 1.
                        MySql = "Select IsNull(MAX(BatchNo),'" & FROM_BATCH - 1 & "') from ("
                        MySql = MySql & " SELECT (CASE WHEN ISNUMERIC(REPLACE(BatchNO,'',' '))=1 THEN REPLACE(BatchNO,'',' ') ELSE 0 END) as BatchNo FROM "
                        MySql = MySql & " ( "
                        MySql = MySql & " Select dbo.removechar(BatchNo) as BatchNo from Master_BatchList Where IsNull(BatchNo ,'')<>'' And dbo.removechar(BatchNo) Between " & FROM_BATCH & " And " & TO_BATCH & " And Batchno Like '" & SqlPostFix & "%'"
                        MySql = MySql & " Union All "
                        MySql = MySql & " Select dbo.removechar(AlternateBarCode) from Master_BatchList Where IsNull(AlternateBarcode ,'')<>''  And dbo.removechar(AlternateBarcode) Between " & FROM_BATCH & " And " & TO_BATCH & "  And AlternateBarcode Like '" & SqlPostFix & "%'"
                        MySql = MySql & " )T)K "
                        MySql = MySql & " Where Convert(Decimal,BatchNo) Between " & FROM_BATCH & " And  " & TO_BATCH
                        RepetitiveNo = SingleInteger(MySql, False) + 1
                        ' A next number one past TO_BATCH means the range is full. Both bounds
                        ' then move up by 100, are saved to General_Settings and to the cached
                        ' options, and the search repeats; for example, 1 to 500 with 500 used
                        ' becomes 101 to 600.
                        If Val(RepetitiveNo) - 1 = TO_BATCH Then
                            Cmd_Execute("update General_Settings set Value3='" & FROM_BATCH + 100 & "',Value4='" & TO_BATCH + 100 & "' WHERE  Description ='Barcode_Number_System'")
                            MAINFORM.GENERAL_OPTIONS_3("Barcode_Number_System") = FROM_BATCH + 100
                            MAINFORM.GENERAL_OPTIONS_4("Barcode_Number_System") = TO_BATCH + 100
                            FROM_BATCH = FROM_BATCH + 100
                            TO_BATCH = TO_BATCH + 100
                        Else
                            Exit Do
                        End If
                    Catch ex As Exception
                        ' Any failure ends the search, reports the error and leaves the batch
                        ' number unset.
                        MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                        Exit Sub
                    End Try
                Loop
            Else
                ' Here the prefix is stripped and the highest purely numeric remainder plus one is
                ' used, starting at 1 when no batch matches; no range applies.
                RepetitiveNo = SingleString("SELECT ISNULL((SELECT MAX(CONVERT(BIGINT,REPLACE(BATCHNO,'" & SqlPostFix & "',''))) FROM Master_BatchList WHERE ISNUMERIC (REPLACE(BATCHNO,'" & SqlPostFix & "','') )=1 AND BATCHNO LIKE '" & SqlPostFix & "%')  ,0)+1")
            End If
            If BarCode_Number_System = 1 Then
                ' Numbers are left-padded with zeros to four digits, so 7 becomes "0007"; five or
                ' more digits stay as they are.
                If RepetitiveNo.Length = 1 Then
                    RepetitiveNo = "000" + RepetitiveNo
                ElseIf RepetitiveNo.Length = 2 Then
                    RepetitiveNo = "00" + RepetitiveNo
                ElseIf RepetitiveNo.Length = 3 Then
                    RepetitiveNo = "0" + RepetitiveNo
                End If
            End If
            ' For example, prefix "AB" and number "0042" give "AB0042".
            Dim Fast_Tran_No As String = PostFix + RepetitiveNo
            DGV.Rows(I).Cells("BatchNo").Value = Fast_Tran_No
        Else
            DGV.Rows(I).Cells("BatchNo").Value = AccessibleDefaultActionDescription
        End If

        ' Any failed lookup stops the remaining cells from being filled, without notice.
        Try
            DGV.Rows(I).Cells(BatchNo.Name).Tag = SingleString("Select Type from master_product where Id='" & Val(LID.Text) & "'")
            DGV.Rows(I).Cells(Wastages.Name).Value = SingleInteger("Select Wastage from master_product where Id='" & Val(LID.Text) & "'", False)
            DGV.Rows(I).Cells(MakingCharges.Name).Value = SingleInteger("Select MakingCharge from master_product where Id='" & Val(LID.Text) & "'", False)
            DGV.Rows(I).Cells(Purity.Name).Value = SingleString("Select Purity from master_product where Id='" & Val(LID.Text) & "'")
            DGV.Rows(I).Cells(BPTax.Name).Tag = SingleInteger("Select Tax from master_product where Id='" & Val(LID.Text) & "'", False)
            ' The account name is looked up from the tax ID just stored in the tag, so that tag
            ' must be set first.
            DGV.Rows(I).Cells(BPTax.Name).Value = SingleString("Select name from master_account where id='" & DGV.Rows(I).Cells("BPTAX").Tag & "'")
            DGV.Rows(I).Cells(Location.Name).Tag = SingleInteger("Select Location from master_Product where Id='" & Val(LID.Text) & "'", False)
            DGV.Rows(I).Cells(Location.Name).Value = SingleString("Select (Select Name from Master_Location Where id=M.Location) from master_Product m where Id='" & Val(LID.Text) & "'")
            ' The margin comes from the tax account, not from the product.
            DGV.Rows(I).Cells(Margin.Name).Value = SingleDecimal("Select Margin from master_account where id='" & DGV.Rows(I).Cells("BPTAX").Tag & "'")
        Catch ex As Exception

        End Try
    End Sub

End Class
