' Net-charge storage, screen setup and product search for a sales form. Save_Netcharges and
' Load_Netcharges share the AL_OldGold and AL_Chit arrays of ArrayLists with the rest of the form.
' Loading fills these arrays from Netcharges_Body only while their first slot is empty. Saving
' writes them back in the same column order, so a loaded line can be saved unchanged. Template
' sets up account IDs, metal rate labels, search permissions and the PGrid column layout.
' PRODUCTSEARCH and BARCODESEARCH each pass a chosen batch on to other grid routines, the first
' through two dialogs and the second through a direct batch-number lookup.
Partial Public Class MASTER_SALES_JWELLS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces every stored row for this invoice and process type with the lines in memory. Any
    ''' process type other than "Oldgold" is saved as a chit charge. Returns False when a line fails
    ''' to store; the rows saved before it stay in place and the lines stay in memory to save again.
    ''' </summary>
    Function Save_Netcharges(Process_Type As String) As Boolean
        ' Any exception is swallowed by the empty Catch, and the function then falls through to
        ' return its default value, False.
        Try
            ' Old-gold lines come from AL_OldGold and fill the Product column; every other type
            ' uses AL_Chit and fills ChitmemberID.
            If Process_Type = "Oldgold" Then
                ' An empty first slot means no lines are in memory, so the Else branch only
                ' deletes the stored rows.
                If AL_OldGold(0) IsNot Nothing Then
                    ' Deleting first makes the save a full replace, so saving twice does not
                    ' duplicate rows; single quotes are doubled to keep the SQL text valid.
                    General_Class.Cmd_Execute("Delete from Netcharges_Body Where VNo='" & Replace(TInvoice.Text & "", "'", "''") & "' And ProcessType='" & Replace(Process_Type & "", "'", "''") & "'")
                    Dim Query As String = " Insert Into Netcharges_Body(VNo,Contra,ProcessType,Account,Type,Product,Amount,Remarks1,Remarks2,Remarks3,Remarks4,Remarks5,Remarks6,Debit,Credit)"
                    Dim QTstring As String
                    Dim I, Rcnt As Integer
                    Dim Valueaddedstatus As Boolean
                    ' Lines must be packed from slot 0: the first Nothing slot ends the loop with
                    ' True, so any line after a gap is never saved.
                    For Rcnt = 0 To AL_OldGold.Length - 1
                        If AL_OldGold(Rcnt) Is Nothing Then
                            Return True
                        End If
                        ' The fixed columns are VNo, Contra from Salestype.Tag, ProcessType, and
                        ' Account as Val of TAccount.Tag, so a blank tag stores 0.
                        QTstring = " Values ('" & Replace(TInvoice.Text & "", "'", "''") & "','" & Replace(Salestype.Tag & "", "'", "''") & "','" & Replace(Process_Type & "", "'", "''") & "','" & Val(TAccount.Tag) & "'"
                        ' Each list is expected to hold nine items in column order Type, Product,
                        ' Amount, Remarks1 to Remarks6, the order Load_Netcharges reads them in;
                        ' any other length mismatches the column list and the save ends with
                        ' False.
                        For I = 0 To AL_OldGold(Rcnt).Count - 1
                            QTstring = QTstring & ",'" & Replace(AL_OldGold(Rcnt).Item(I) & "", "'", "''") & "'"
                        Next
                        ' Item 0 is Type and item 2 is Amount: Type "Less" with Amount -250 writes
                        ' Debit '0' and Credit '250', while any other type with Amount 250 writes
                        ' Debit '250' and Credit '0'.
                        If AL_OldGold(Rcnt)(0).ToString.ToLower = "less" Then
                            QTstring = QTstring & ",'0','" & Math.Abs(AL_OldGold(Rcnt)(2)) & "'"
                        Else
                            QTstring = QTstring & ",'" & Math.Abs(AL_OldGold(Rcnt)(2)) & "','0'"
                        End If
                        Valueaddedstatus = General_Class.Cmd_Execute(Query & QTstring & ")")
                        If Not Valueaddedstatus Then Return False
                    Next
                Else
                    ' With no lines in memory, clearing the stored rows leaves the invoice with no
                    ' charges of this type.
                    General_Class.Cmd_Execute("Delete from Netcharges_Body Where VNo='" & Replace(TInvoice.Text & "", "'", "''") & "'  And ProcessType='" & Replace(Process_Type & "", "'", "''") & "'")
                End If
            Else
                ' Same steps as the old-gold branch, reading AL_Chit and writing item 1 to
                ' ChitmemberID.
                If AL_Chit(0) IsNot Nothing Then
                    General_Class.Cmd_Execute("Delete from Netcharges_Body Where VNo='" & Replace(TInvoice.Text & "", "'", "''") & "' And ProcessType='" & Replace(Process_Type & "", "'", "''") & "'")
                    Dim Query As String = " Insert Into Netcharges_Body(VNo,Contra,ProcessType,Account,Type,ChitmemberID,Amount,Remarks1,Remarks2,Remarks3,Remarks4,Remarks5,Remarks6,Debit,Credit)"
                    Dim QTstring As String
                    Dim I, Rcnt As Integer
                    Dim Chitstatus As Boolean
                    For Rcnt = 0 To AL_Chit.Length - 1
                        If AL_Chit(Rcnt) Is Nothing Then
                            Return True
                        End If
                        QTstring = " Values ('" & Replace(TInvoice.Text & "", "'", "''") & "','" & Replace(Salestype.Tag & "", "'", "''") & "','" & Replace(Process_Type & "", "'", "''") & "','" & Val(TAccount.Tag) & "'"
                        For I = 0 To AL_Chit(Rcnt).Count - 1
                            QTstring = QTstring & ",'" & Replace(AL_Chit(Rcnt).Item(I) & "", "'", "''") & "'"
                        Next
                        If AL_Chit(Rcnt)(0).ToString.ToLower = "less" Then
                            QTstring = QTstring & ",'0','" & Math.Abs(AL_Chit(Rcnt)(2)) & "'"
                        Else
                            QTstring = QTstring & ",'" & Math.Abs(AL_Chit(Rcnt)(2)) & "','0'"
                        End If
                        Chitstatus = General_Class.Cmd_Execute(Query & QTstring & ")")
                        If Not Chitstatus Then Return False
                    Next
                Else
                    General_Class.Cmd_Execute("Delete from Netcharges_Body Where VNo='" & Replace(TInvoice.Text & "", "'", "''") & "'  And ProcessType='" & Replace(Process_Type & "", "'", "''") & "'")
                End If
            End If
            Return True
        Catch ex As Exception
        Finally
        End Try
    End Function
    ''' <summary>
    ''' Fills the in-memory lines for a process type from Netcharges_Body and always returns an
    ''' empty string. It loads only while slot 0 is empty, so lines already held in memory win over
    ''' the stored ones.
    ''' </summary>
    Function Load_Netcharges(Process_Type As String) As String
        Load_Netcharges = ""
        If Process_Type = "Oldgold" Then
            Try
                If AL_OldGold(0) Is Nothing Then
                    ' Clears leftover entries in later slots so that Save_Netcharges stops right
                    ' after the loaded lines.
                    Array.Clear(AL_OldGold, 0, AL_OldGold.Length)
                    Dim dt As New DataTable
                    Dim I, Row_Cnt As Integer
                    ' Columns are selected in the same order Save_Netcharges writes list items, so
                    ' a loaded line goes back unchanged.
                    dt = General_Class.Get_Datatable("Select Type,Product,Amount,Remarks1,Remarks2,Remarks3,Remarks4,Remarks5,Remarks6 From Netcharges_Body Where Vno='" & Replace(TInvoice.Text & "", "'", "''") & "'And ProcessType='" & Replace(Process_Type & "", "'", "''") & "'")
                    For I = 0 To dt.Rows.Count - 1
                        AL_OldGold(I) = New System.Collections.ArrayList
                        For Row_Cnt = 0 To dt.Columns.Count - 1
                            AL_OldGold(I).Add(dt.Rows(I).Item(Row_Cnt))
                        Next
                    Next I
                End If
            Catch ex As Exception
            Finally
            End Try
        Else
            Try
                ' Same loading rule for chit lines, with ChitmemberID in item 1.
                If AL_Chit(0) Is Nothing Then
                    Array.Clear(AL_Chit, 0, AL_Chit.Length)
                    Dim dt As New DataTable
                    Dim I, Row_Cnt As Integer
                    dt = General_Class.Get_Datatable("Select Type,ChitmemberID,Amount,Remarks1,Remarks2,Remarks3,Remarks4,Remarks5,Remarks6 From Netcharges_Body Where Vno='" & Replace(TInvoice.Text & "", "'", "''") & "' And ProcessType='" & Replace(Process_Type & "", "'", "''") & "'")
                    For I = 0 To dt.Rows.Count - 1
                        AL_Chit(I) = New System.Collections.ArrayList
                        For Row_Cnt = 0 To dt.Columns.Count - 1
                            AL_Chit(I).Add(dt.Rows(I).Item(Row_Cnt))
                        Next
                    Next I
                End If
            Catch ex As Exception
            Finally
            End Try
        End If
        Return ""
    End Function

    Sub Template()
        Try
            Try
                ' Takes the highest ID of an account named Voucher; a zero result or a failed
                ' query leaves the text "Null" instead of a number.
                Voucher = General_Class.SingleInteger("Select Max(ID) from Master_Account Where Name='Voucher'", False)
                If Val(Voucher) = 0 Then
                    Voucher = "Null"
                End If
            Catch ex As Exception
                Voucher = "Null"
            End Try

            Try
                ' Same rule for the Creditcard account.
                CreditCard = General_Class.SingleInteger("Select Max(ID) from Master_Account Where Name='Creditcard'", False)
                If Val(CreditCard) = 0 Then
                    CreditCard = "Null"
                End If
            Catch ex As Exception
                CreditCard = "Null"
            End Try
            ' Non-admin users lose the search button if either option is set; the first is
            ' compared as a number, the second as the text "1". If a lookup throws, the outer
            ' Catch skips the checks after it.
            If MAINFORM.Usertype.Caption <> "ADMIN" Then
                If MAINFORM.GENERAL_OPTIONS_1.Item("DISABLE_SEARCH_EXCEPT_ADMIN") = 1 Then
                    BTNSearch.Enabled = False
                End If
                If MAINFORM.GENERAL_OPTIONS_1.Item("SET_DISABLE_SEARCH_ONLY_CASHIER").ToString = "1" Then
                    BTNSearch.Enabled = False
                End If
            End If
        Catch ex As Exception

        End Try

        Try
            ' Only the Gold row is checked: without it, all five metal rows are seeded with zero
            ' values and the rate labels are left unchanged on this pass.
            If General_Class.SingleInteger("Select Count(*) From General_Settings WHERE DESCRIPTION='Gold'", False) = 0 Then
                Dim Result As Boolean
                Result = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('0','0','0','0','Gold')")
                Result = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('0','0','0','0','Silver')")
                Result = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('0','0','0','0','Diamond')")
                Result = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('0','0','0','0','Platinum')")
                Result = General_Class.Cmd_Execute("Insert Into General_Settings (Value1,Value2,Value3,Value4,DESCRIPTION)Values('0','0','0','0','Bronze')")
            Else
                ' Shows Value1 of each metal row on its label.
                LGold.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Gold'")
                LSilver.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Silver'")
                LDiamond.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Diamond'")
                LPlatinum.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Platinum'")
                LBronze.Text = General_Class.SingleDecimal("Select Value1 From General_Settings Where DESCRIPTION='Bronze'")
            End If
        Catch ex As Exception

        End Try




        Dim I As Integer
        ' Every column is hidden first, so only columns listed in GridAdjustment for this sales
        ' type ("JL_" plus Salestype.Text) can show.
        For I = 0 To PGrid.ColumnCount - 1
            PGrid.Columns(I).Visible = False
        Next

        Dim Dt As New DataTable
        PGrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' ISNull makes a missing visibility setting count as visible; rows come sorted by
        ' Display_At so display indexes are set in ascending order.
        Dt = General_Class.Get_Datatable("Select Field,Width,ISNull(Visiblity,'True') As Visiblity,LabelName,Display_At From GridAdjustment Where GridName='JL_" & Replace(Salestype.Text & "", "'", "''") & "' Order By Display_At")
        For I = 0 To Dt.Rows.Count - 1
            ' Each row has its own Try, so an unknown field name or bad value skips only that row,
            ' while properties already set on it stay.
            Try
                PGrid.Columns.Item(Dt.Rows(I)(0)).Visible = Dt.Rows(I)(2)
                PGrid.Columns.Item(Dt.Rows(I)(0)).HeaderText = Dt.Rows(I)(3)
                PGrid.Columns.Item(Dt.Rows(I)(0)).DisplayIndex = Val(Dt.Rows(I)(4))
                PGrid.Columns.Item(Dt.Rows(I)(0)).SortMode = DataGridViewColumnSortMode.NotSortable
                If PGrid.Columns.Item(Dt.Rows(I)(0)).Visible = True Then
                    ' In Fill mode widths act as proportional weights: widths 100 and 300 give the
                    ' second column three times the first one's share. FillWeight must be
                    ' positive, so a zero or blank width throws and the column keeps its earlier
                    ' weight.
                    PGrid.Columns.Item(Dt.Rows(I)(0)).FillWeight = Val(Dt.Rows(I)(1))
                End If
            Catch ex As Exception

            End Try
        Next

        SetFont()
    End Sub
    Sub SetFont()

    End Sub

    Function PRODUCTSEARCH(ByVal BARCODE As String, ByVal INDEXFROM As String) As Boolean

        ' Two-step pick, product first and then batch; Using disposes both dialogs even when a
        ' Return leaves early.
        Using searchdialog As New frmSEARCHDIALOG
            searchdialog.Tag = "PRODUCT"
            searchdialog.AccessibleDescription = "STOPENTER"
            If searchdialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The search dialog leaves the chosen product ID in SEARCHTXT.Tag and its name in
                ' SEARCHTXT.Text.
                Dim PRODUCTID As Integer = searchdialog.SEARCHTXT.Tag
                Using searchproduct As New MASTER_BATCH
                    searchproduct.AccessibleDescription = "NEW"
                    searchproduct.GridName = "MASTERBATCH_SALES"
                    searchproduct.Tag = PRODUCTID
                    searchproduct.AccessibleName = searchdialog.SEARCHTXT.Text
                    searchproduct.AccessibleDefaultActionDescription = BARCODE
                    If searchproduct.ShowDialog = Windows.Forms.DialogResult.OK Then
                        ' The chosen batch ID from BATCHTXT.Tag is added to the grid, with
                        ' INDEXFROM passed through.
                        Grid_Row_BatchAdd_Only(searchproduct.BATCHTXT.Tag, INDEXFROM)
                    Else
                        ' Cancelling either dialog returns False and adds nothing.
                        Return False
                    End If
                End Using


            Else
                Return False
            End If
        End Using


        Return True
    End Function
    ''' <summary>
    ''' Looks up a batch by its batch number and returns what BATCHIDSEARCH returns for its ID;
    ''' every other path returns False.
    ''' </summary>
    Function BARCODESEARCH(ByVal BARCODEVALUE As String, ByVal Indexfrom As String) As Boolean
        'STEP1
        If BARCODEVALUE = "" Then
            ' Exit Function returns the default False.
            Exit Function
        End If
        Dim BOID As Integer = General_Class.SingleInteger("SELECT ID FROM MASTER_BATCHLIST WHERE BATCHNO='" & Replace(BARCODEVALUE, "'", "''") & "'", False)
        ' An Integer compared with Nothing is compared with 0, so an unknown batch number (ID 0)
        ' ends silently with False.
        If BOID <> Nothing Then

            Dim VALCOUNT As Integer
            VALCOUNT = General_Class.SingleInteger("Select Count(*) From Master_BatchList Where ID='" & BOID & "'", False)
            ' A batch count of zero shows a message and returns False.
            If VALCOUNT = 0 Then
                MsgBox("No Batch Found")
            Else
                Return BATCHIDSEARCH("SELECT", BOID, Indexfrom)

            End If
        Else

        End If

    End Function
End Class
