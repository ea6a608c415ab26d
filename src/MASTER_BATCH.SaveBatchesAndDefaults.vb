' Saves the rows of the batch grid DGV into Master_BatchList and stores the grid's column layout
' as a template. BTN_CHANGE_Click picks its path from the form's AccessibleDescription. In "EDIT"
' it updates orange-marked rows by the ID held in each row's Tag; in "NEW" it inserts every row
' after checking that the batch number is not already used. Before either statement is built,
' AssignInfo fills missing lookup Tags with defaults or "Null" and missing rate cells with 0, and
' SqlText and SqlNumber turn cell values into SQL literals. Inserted IDs are written back to row
' Tags and gathered in BATCHTXT, and DialogResult reports the outcome to the caller.
Partial Public Class MASTER_BATCH
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, for example
    ''' O'Neil becomes O''Neil. Nothing and DBNull give an empty string.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
        Return Value.ToString.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Returns an unquoted numeric literal or the keyword Null. Val reads only the leading number,
    ''' so "12.5kg" gives 12.5, while "abc", "0" and the text "Null" all give 0 and therefore Null.
    ''' Invariant culture keeps the decimal point as a dot whatever the machine's locale.
    ''' </summary>
    Private Function SqlNumber(ByVal Value As Object) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return "Null"
        Dim Number As Double = Val(Value.ToString)
        If Number = 0 Then Return "Null"
        Return Number.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub BTN_CHANGE_Click(sender As Object, e As EventArgs) Handles BTN_CHANGE.Click
        Dim STR As String = ""
        Dim struser As String = ""
        Try
            For IV As Integer = 0 To DGV.Rows.Count - 1
                Try
                    ' The value "a" (spaces removed), "." or "stopenter" in any row, in any letter
                    ' case, stops the whole save before anything is written. A row whose BatchNo
                    ' value is Nothing throws here and is passed over by the inner Catch.
                    If DGV.Rows(IV).Cells(BatchNo.Name).Value.ToString.Replace(" ", "").ToLower = "a" Or DGV.Rows(IV).Cells(BatchNo.Name).Value.ToString.ToLower = "." Or DGV.Rows(IV).Cells(BatchNo.Name).Value.ToString.ToLower = "stopenter" Then
                        MsgBox("a,.(dot),stopenter are not supported")
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
                struser = struser & DGV.Rows(IV).ErrorText
            Next
        Catch ex As Exception

        End Try
        ' Starts at 1 and is cleared as soon as one orange row is found. It drives the "No Chages
        ' Made" branch below.
        Dim HIGHLIGHT As Integer = 1
        ' AccessibleDescription serves as the mode flag. Any value other than "EDIT" or "NEW"
        ' makes the button do nothing after the check above.
        If Me.AccessibleDescription = "EDIT" Then
            Dim Result As Boolean = False
            For IV As Integer = 0 To DGV.Rows.Count - 1
                ' Only rows whose header cell is orange are updated. HIGHLIGHT stays 1 only when
                ' no row is.
                If DGV.Rows(IV).HeaderCell.Style.BackColor <> Color.Orange Then
                    Continue For
                Else
                    HIGHLIGHT = 0
                End If
                ' Must run before the UPDATE is built, so that lookup Tags hold an ID or "Null"
                ' and SqlNumber writes NULL for them.
                AssignInfo(IV)
                ' A highlighted row without a stored ID is skipped, yet it still counts as a
                ' change for HIGHLIGHT.
                If Val(DGV.Rows(IV).Tag) = 0 Then Continue For
                ' StoneWeight and DISCOUNT pass through Val and are written quoted, so text such
                ' as "abc" becomes '0'. The lookup columns come from cell Tags, not cell text.
                STR = "UPDATE Master_BatchList SET Purity='" & SqlText(DGV.Rows(IV).Cells("Purity").Value) & "',BDescription='" & SqlText(DGV.Rows(IV).Cells("BDescription").Value) & "',BWeight='" & SqlText(DGV.Rows(IV).Cells("BWeight").Value) & "',HUID='" & SqlText(DGV.Rows(IV).Cells(HUID.Name).Value) & "',Wastages='" & SqlText(DGV.Rows(IV).Cells("Wastages").Value) & "',MakingCharge='" & SqlText(DGV.Rows(IV).Cells(MakingCharges.Name).Value) & "',StoneWeight='" & Val(DGV.Rows(IV).Cells("StoneWeight").Value) & "',SALESRATE='" & SqlText(DGV.Rows(IV).Cells("BSALESRATE").Value) & "',PURCHASERATE='" & SqlText(DGV.Rows(IV).Cells("BPURCHASERATE").Value) & "',MRP='" & SqlText(DGV.Rows(IV).Cells("BMRP").Value) & "',PTAX=" & SqlNumber(DGV.Rows(IV).Cells("BPTAX").Tag) & ",DISCOUNT='" & Val(DGV.Rows(IV).Cells("BDISCOUNT").Value) & "',MANUFACTURER=" & SqlNumber(DGV.Rows(IV).Cells("BManufacturer").Tag) & ",SIZE=" & SqlNumber(DGV.Rows(IV).Cells("BSize").Tag) & ",PATTERN=" & SqlNumber(DGV.Rows(IV).Cells("BPattern").Tag) & ",STYLE=" & SqlNumber(DGV.Rows(IV).Cells("BStyle").Tag) & " ,Supplier=" & SqlNumber(DGV.Rows(IV).Cells(BSupplier.Name).Tag) & " ,Location=" & SqlNumber(DGV.Rows(IV).Cells(Location.Name).Tag) & "   WHERE ID='" & Val(DGV.Rows(IV).Tag) & "'"

                ' Result is True once any executed row succeeds.
                Result = Cmd_Execute(STR) Or Result
            Next
            If Result = True Then
                MsgBox("Update Successfully")
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
            ' Runs only when no row was orange, and then sets Cancel. When rows were orange but no
            ' update succeeded, neither message is shown.
            If HIGHLIGHT = 1 Then
                MsgBox("No Chages Made..")
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
        ElseIf Me.AccessibleDescription = "NEW" Then
            Dim Result As Boolean = False
            ' Writes the text "Null" back into CompanyID and UserID, so SqlNumber emits the NULL
            ' keyword for them in the INSERT.
            If Val(CompanyID) = 0 Then CompanyID = "Null"
            If Val(UserID) = 0 Then UserID = "Null"
            For IV As Integer = 0 To DGV.Rows.Count - 1
                AssignInfo(IV)
                ' A duplicate ends the sub at once. Rows earlier in the loop have already been
                ' inserted by then.
                Dim EXISTID As Integer = SingleInteger("Select ID From Master_BatchList Where BatchNo=N'" & SqlText(DGV.Rows(IV).Cells("BATCHNO").Value) & "'", False)
                If EXISTID <> 0 Then
                    MsgBox(DGV.Rows(IV).Cells("BATCHNO").Value & " Already Exist")
                    Exit Sub
                End If

                ' PRODUCT comes from LID.Text for every row, and BatchDate uses the server's
                ' current date without a time part.
                STR = "INSERT INTO Master_BatchList(BATCHNO,PRODUCT,HUID,BWeight,Wastages,MakingCharge,StoneWeight,BDescription,SALESRATE,PURCHASERATE,MRP,PTAX,DISCOUNT,MANUFACTURER,SIZE,PATTERN,STYLE,CompanyName,UserName,VNo,BatchDate,Purity,Location)VALUES('" & SqlText(DGV.Rows(IV).Cells("BATCHNO").Value) & "','" & Val(LID.Text) & "','" & SqlText(DGV.Rows(IV).Cells(HUID.Name).Value) & "','" & Val(DGV.Rows(IV).Cells("BWeight").Value) & "','" & Val(DGV.Rows(IV).Cells("Wastages").Value) & "','" & Val(DGV.Rows(IV).Cells("MakingCharges").Value) & "','" & Val(DGV.Rows(IV).Cells("StoneWeight").Value) & "','" & SqlText(DGV.Rows(IV).Cells("BDescription").Value) & "','" & SqlText(DGV.Rows(IV).Cells("BSALESRATE").Value) & "','" & SqlText(DGV.Rows(IV).Cells("BPURCHASERATE").Value) & "','" & SqlText(DGV.Rows(IV).Cells("BMRP").Value) & "'," & SqlNumber(DGV.Rows(IV).Cells("BPTAX").Tag) & ",'" & Val(DGV.Rows(IV).Cells("BDISCOUNT").Value) & "'," & SqlNumber(DGV.Rows(IV).Cells("BManufacturer").Tag) & "," & SqlNumber(DGV.Rows(IV).Cells("BSize").Tag) & "," & SqlNumber(DGV.Rows(IV).Cells("BPattern").Tag) & "," & SqlNumber(DGV.Rows(IV).Cells("BStyle").Tag) & "," & SqlNumber(CompanyID) & "," & SqlNumber(UserID) & ",'" & SqlText(VNo) & "',Convert(Date,Getdate()),'" & SqlText(DGV.Rows(IV).Cells(Purity.Name).Value) & "'," & SqlNumber(DGV.Rows(IV).Cells(Location.Name).Tag) & " )"
                ' Result is overwritten on each row, so the final message reflects only the last
                ' row's insert.
                Result = Cmd_Execute(STR)
                If Result = True Then
                    ' Reads the new ID back by batch number and keeps it in the row Tag, which
                    ' EDIT mode later uses in its WHERE clause.
                    DGV.Rows(IV).Tag = SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE BATCHNO= '" & SqlText(DGV.Rows(IV).Cells("BATCHNO").Value) & "'", False)
                    GridSearch = True
                    BATCHTXT.Text = DGV.Rows(IV).Cells("BATCHNO").Value
                    BATCHTXT.Tag = DGV.Rows(IV).Tag
                    ' Builds a comma-separated list of the new IDs, for example "15,16,".
                    BATCHTXT.AccessibleName &= Val(DGV.Rows(IV).Tag).ToString & ","
                    GridSearch = False
                    ' An image is stored only when TImage.Tag holds a path. The 512000 byte limit
                    ' is passed on to WriteImage.
                    If TImage.Tag <> "" Then WriteImage(TImage.Tag, "Image", "ID=" & DGV.Rows(IV).Tag, "Master_Batchlist", False, 512000L)
                End If
            Next
            Try
                ' Removes the trailing comma, so "15,16," becomes "15,16". On an empty list
                ' Substring throws and the Catch leaves it empty.
                BATCHTXT.AccessibleName = BATCHTXT.AccessibleName.Substring(0, BATCHTXT.AccessibleName.Length - 1)
            Catch ex As Exception
            End Try
            If Result = True Then
                MsgBox("Stored Successfully")
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    ''' <summary>
    ''' Treats a Tag as missing when it is Nothing, DBNull or numerically 0. BPTAX then defaults to
    ''' the ID of a type-50 account with TAXRATE 0, and Location defaults to the first ID
    ''' Master_Location returns. Any lookup still at 0, and any other missing column, becomes the
    ''' text "Null".
    ''' </summary>
    Public Sub ASSINGNULLVALUE(ByVal I As Integer, ByVal COLNAME As String)
        Dim NEWBOOL As Boolean = False
        If DGV.Rows(I).Cells(COLNAME).Tag Is Nothing Then
            NEWBOOL = True
        End If
        If NEWBOOL = False Then
            If IsDBNull(DGV.Rows(I).Cells(COLNAME).Tag) Then
                NEWBOOL = True
            End If
        End If
        If NEWBOOL = False Then
            If Val(DGV.Rows(I).Cells(COLNAME).Tag) = 0 Then
                NEWBOOL = True
            End If
        End If
        If COLNAME = "BPTAX" Then
            If NEWBOOL Then DGV.Rows(I).Cells(COLNAME).Tag = SingleInteger("SELECT ID FROM MASTER_account WHERE accounttype=50  AND TAXRATE=0", False)
            If Val(DGV.Rows(I).Cells(COLNAME).Tag) = 0 Then DGV.Rows(I).Cells(COLNAME).Tag = "Null"
        ElseIf UCase(COLNAME) = "LOCATION" Then
            If NEWBOOL Then DGV.Rows(I).Cells(COLNAME).Tag = SingleInteger("SELECT ID FROM Master_Location", False)
            If Val(DGV.Rows(I).Cells(COLNAME).Tag) = 0 Then DGV.Rows(I).Cells(COLNAME).Tag = "Null"
        Else
            If NEWBOOL Then DGV.Rows(I).Cells(COLNAME).Tag = "Null"
        End If


    End Sub

    ''' <summary>
    ''' Sets Nothing, DBNull, zero and non-numeric text such as "abc" all to 0. Any value Val reads
    ''' as non-zero is left as it is.
    ''' </summary>
    Public Sub ASSIGNZEROVALUE(ByVal I As Integer, ByVal COLNAME As String)
        If DGV.Rows(I).Cells(COLNAME).Value Is Nothing Then
            DGV.Rows(I).Cells(COLNAME).Value = 0
        ElseIf IsDBNull(DGV.Rows(I).Cells(COLNAME).Value) Then
            DGV.Rows(I).Cells(COLNAME).Value = 0
        ElseIf Val(DGV.Rows(I).Cells(COLNAME).Value) = 0 Then
            DGV.Rows(I).Cells(COLNAME).Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Called by both save paths for one row index before its SQL is built. Lookup columns get Tag
    ''' defaults and rate columns get zero values.
    ''' </summary>
    Public Sub AssignInfo(ByVal I As Integer)
        ASSINGNULLVALUE(I, "BPTAX")

        ASSINGNULLVALUE(I, "BSupplier")


        ASSINGNULLVALUE(I, "Location")


        ASSINGNULLVALUE(I, "BStyle")


        ASSINGNULLVALUE(I, "BPattern")


        ASSINGNULLVALUE(I, "BSize")


        ASSINGNULLVALUE(I, "BManufacturer")


        ASSIGNZEROVALUE(I, "BSalesrate")


        ASSIGNZEROVALUE(I, "BPurchaserate")


        ASSIGNZEROVALUE(I, "BMrp")


        ASSIGNZEROVALUE(I, "BDiscount")

    End Sub

    ''' <summary>
    ''' In NEW mode every row added to the grid is given a batch number through NEWBATCHNO, using
    ''' the index of the first added row.
    ''' </summary>
    Private Sub DGV_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded
        If Me.AccessibleDescription = "NEW" Then
            NEWBATCHNO(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Releasing the label's mouse capture and sending WM_NCLBUTTONDOWN with HTCAPTION makes
    ''' Windows treat the press as a click on the title bar, so dragging the label moves the form.
    ''' </summary>
    Private Sub TITLELabel_MouseDown(sender As Object, e As MouseEventArgs) Handles LProduct.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            LProduct.Capture = False
            Const WM_NCLBUTTONDOWN As Int32 = &HA1
            Const HTCAPTION As Int32 = 2
            Dim msg As System.Windows.Forms.Message = _
                Windows.Forms.Message.Create(Me.Handle, _
                                     WM_NCLBUTTONDOWN, _
                                     New IntPtr(HTCAPTION), _
                                     IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    Private Sub Btn_updatetemplate_Click(sender As Object, e As EventArgs) Handles BTN_UpTempate.Click

        Dim Success As Boolean = False
        ' The delete uses GridName before it is defaulted. When GridName is empty, existing
        ' MASTERBATCH rows survive and are reached by the Update branch, which changes only Width.
        Cmd_Execute("Delete From GridAdjustment Where GridName='" & SqlText(GridName) & "'")
        If GridName = "" Then GridName = "MASTERBATCH"
        For I As Integer = 0 To DGV.ColumnCount - 1

            If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & SqlText(DGV.Columns(I).Name) & "' And GridName='" & SqlText(GridName) & "'", False) = 0 Then
                Success = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & SqlText(GridName) & "','" & SqlText(DGV.Columns(I).Name) & "','" & DGV.Columns(I).Width & "','" & SqlText(DGV.Columns(I).HeaderText) & "','" & DGV.Columns(I).Visible & "','" & DGV.Columns(I).DisplayIndex & "')")
            Else
                Success = Cmd_Execute("Update GridAdjustment Set Width='" & DGV.Columns(I).Width & "' Where Field='" & SqlText(DGV.Columns(I).Name) & "' And GridName='" & SqlText(GridName) & "'")

            End If
        Next
        ' Success holds the result of the last column's statement only.
        If Success Then
            MsgBox("Stored successfully")
        Else
            MsgBox("Stored failed")
        End If
    End Sub
End Class
