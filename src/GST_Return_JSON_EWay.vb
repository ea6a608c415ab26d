' Lets the user pick a range of vouchers, loads their item rows from the E_Invoice table into the
' grid, checks them, and writes them out as an e-way bill JSON file. Month_BTN_Click_1 fills DGV
' and GST_Condition. BTNExport_Click then runs ErrorCheck on the same grid and, only if no row
' fails, turns consecutive rows sharing a No value into one bill with its item list. The JSON is
' built as one string with tildes for quotes, which are converted just before writing. GSTR_1_B_,
' run from the BW1 background worker, separately loads a table into Dt and hands off to
' GSTR_1_B_UPDATION and ExportToExcel.
Imports System.IO

Public Class GST_Return_JSON_EWay

    Dim OnlineCompanyID As Integer = 0
    Dim U_Entry As Decimal = 0
    Dim L_Entry As Decimal = 0
    Dim C_Row As Integer = 0
    Dim fromDate As String = ""
    Dim Todate As String = ""
    Dim ProcessType As String = ""
    ''' <summary>
    ''' Filled by GSTR_1_B_ from E_Invoice; the JSON export reads the grid, not this table.
    ''' </summary>
    Dim Dt As DataTable
    Dim AL As New ArrayList
    Dim NDt As New ArrayList
    Public TaxString As String = ""
    Dim St_String As String = ""
    Public Invoicevalue As String = ""
    ''' <summary>
    ''' Set by Month_BTN_Click_1 from the voucher range, e.g. SI_2_22, and appended to the default
    ''' JSON file name; it is empty until a range is loaded.
    ''' </summary>
    Public GST_Condition As String = ""
    Private Sub GST_Return_JSON_EWay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ProcessType = "Summary"

    End Sub

    ''' <summary>
    ''' Resets the entry counter and both lists, then loads every E_Invoice row, with no filter,
    ''' into Dt and calls GSTR_1_B_UPDATION. It returns Nothing on every path and swallows any
    ''' exception, so callers get no sign of failure.
    ''' </summary>
    Function GSTR_1_B_() As DataTable


        U_Entry = 0

        NDt.Clear()

        AL.Clear()

        Try
            St_String = "B2B Loading"
            Dim qry As String = " SELECT  TaxSch,SupTyp,IgstOnIntra,RegRev,Typ,No,DT " &
                ",SGstin,SLglNm,SAddr1,SAddr2,SLoc,SPin,SStcd,SPh,SEm" &
                ",BGstin,BLglNm,BAddr1,BAddr2,BLoc,BPin,BStcd,BPh,BEm" &
                ",AssVal,IgstVal,CgstVal,SgstVal,CesVal,StCesVal,Discount,OthChrg,RndOffAmt,TotInvVal" &
                ",SlNo,PrdDesc,IsServc,HsnCd,IQty,IFreeQty,IUnit,IUnitPrice,ITotAmt,IDiscount,IPreTaxVal" &
                ",IAssAmt,IGstRt,IIgstAmt,ICgstAmt,ISgstAmt,ICesRt,ICesAmt,ICesNonAdvlAmt,IStateCesRt,IStateCesAmt,IStateCesNonAdvlAmt,IOthChrg" &
                ",ITotItemVal FROM E_Invoice "

            Dt = General_Class.Get_Datatable(qry)

            GSTR_1_B_UPDATION()


        Catch ex As Exception

        End Try
        Return Nothing

    End Function

    Sub GSTR_1_B_UPDATION()




        ExportToExcel()

    End Sub
    Sub ExportToExcel()


    End Sub

   
    
    Private Sub Month_BTN_Click_1(sender As Object, e As EventArgs) Handles Month_BTN.Click
        Try
            Dim BillName As String = ""

            If Month_BTN.Text <> "Bill" Then
                BillName = Month_BTN.Text
            End If

            ' The last range entered stays in the button text, so it is offered again as the
            ' default unless the button still reads Bill.
            Dim Voucher = InputBox("Enter Voucher Like SI-2 TO SI-22", "Voucher", BillName).ToUpper

            ' JQ is everything before the first hyphen plus the hyphen, e.g. SI- for SI-2 TO
            ' SI-22.
            Dim JQ = Voucher.Split("-")(0) & "-"

            Month_BTN.Text = Voucher.ToUpper
            ' Removing the prefix and the spaces and shortening TO to T turns SI-2 TO SI-22 into
            ' 2T22.
            Dim VNo = Voucher.Replace(JQ, "").Replace(" ", "").Replace("TO", "T")

            ' Val reads the leading digits, so the range becomes 2 and 22. Input with no T makes
            ' the index 1 access throw, and the catch leaves the grid unchanged.
            Dim FNO As String = Val(VNo.Split("T")(0))
            Dim SNo As String = Val(VNo.Split("T")(1))

            ' Single quotes are doubled because the prefix is joined into SQL string literals.
            Dim SafeJQ As String = JQ.Replace("'", "''")

            ' The numeric tail of VNo is compared with Between, so SI-2 to SI-22 includes SI-10
            ' whatever its text order. The CASE columns split the item rate: with IGST only, 18
            ' stays an IGST rate of 18; with SGST only, it becomes CGST 9 and SGST 9; otherwise
            ' all three are 0. Rows with a blank buyer state code are left out.
            Dim qry As String = " SELECT  TaxSch,SupTyp,IgstOnIntra,RegRev,Typ,No,DT " &
                ",SGstin,SLglNm,SAddr1,SAddr2,SLoc,SPin,SStcd,SPh,SEm" &
                ",BGstin,BLglNm,BAddr1,BAddr2,BLoc,BPin,BStcd,BPh,BEm" &
                ",AssVal,IgstVal,CgstVal,SgstVal,CesVal,StCesVal,Discount,OthChrg,RndOffAmt,TotInvVal" &
                ",SlNo,PrdDesc,IsServc,HsnCd,PQty,PFreeQty,PUnit,PUnitPrice,Convert(decimal(15,4),PTotAmt) as PTotAmt,PDiscount,PPreTaxVal" &
                ",PAssAmt,PGstRt,PIgstAmt,PCgstAmt,PSgstAmt,PCesRt,PCesAmt,PCesNonAdvlAmt,PStateCesRt,PStateCesAmt,PStateCesNonAdvlAmt,POthChrg" &
                ",PTotItemVal,Distance,TransMode,Transin ,TransDocNo ,Transporter,VehNo,VehType,Shipping" &
                ",Case when IGstVal<>0 and SgstVal =0 then Convert(decimal(15,2),PGstRt) Else 0 end as PIGstrate" &
                ",Case when IGstVal=0 and SgstVal <>0 then Convert(decimal(15,2),PGstRt/2) Else 0 end as PCGstrate" &
                ",Case when IGstVal=0 and SgstVal <>0 then Convert(decimal(15,2),PGstRt/2) Else 0 end as PSGstrate" &
                " FROM E_Invoice " &
                 "Where  Vno Like '" & SafeJQ & "%' And Convert(Decimal(15,0),Replace(VNo,'" & SafeJQ & "','') ) Between " & FNO & " And " & SNo & " AND BStcd<>'' Order By VNo,SLNo"


            ' The export joins consecutive rows with an equal No into one bill, so this row order
            ' decides how bills and items are grouped.
            DGV.DataSource = General_Class.Get_Datatable(qry)

            GST_Condition = JQ.Replace("-", "_") & FNO & "_" & SNo

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs the E_Invoice load on the worker thread; exceptions are already caught inside
    ''' GSTR_1_B_.
    ''' </summary>
    Private Sub BW1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork


        Try
            GSTR_1_B_()


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Marks each bad cell and row in DGV and lists the failing row numbers, 1-based, in Button1's
    ''' text: rows 0 and 3 failing gives Error:,1,4. Returns True if any row fails. A GSTIN passes
    ''' only at exactly 15 characters, except that a buyer value of urp in any case is allowed. A
    ''' PQty whose Val is 0 fails, including text with no leading number.
    ''' </summary>
    Function ErrorCheck() As Boolean
        Dim SummaryError As Boolean = False
        Me.Button1.Text = "Error:"
        For i As Integer = 0 To DGV.RowCount - 1
            Dim ErrString As String = ""


            If DGV.Rows(i).Cells("No").Value = "" Then

                DGV.Rows(i).Cells("No").ErrorText = "VNo,"
                ErrString = ErrString & "VNo,"

            End If

            If DGV.Rows(i).Cells("SGstin").Value.ToString.Length <> 15 Then
                DGV.Rows(i).Cells("SGstin").ErrorText = "SGstin,"
                ErrString = ErrString & "SGstin,"
            End If

            If DGV.Rows(i).Cells("BGstin").Value.ToString.Length <> 15 And DGV.Rows(i).Cells("BGstin").Value.ToString.ToLower <> "urp" Then
                DGV.Rows(i).Cells("BGstin").ErrorText = "BGstin,"
                ErrString = ErrString & "BGstin,"
            End If

            If Val(DGV.Rows(i).Cells("PQty").Value) = 0 Then
                DGV.Rows(i).Cells("PQty").ErrorText = "PQty,"
                ErrString = ErrString & "PQty,"
            End If


            ' The row error text is overwritten on every run, so a row fixed since the last check
            ' shows no row error.
            DGV.Rows(i).ErrorText = ErrString
            If ErrString <> "" Then
                Me.Button1.Text &= "," + (i + 1).ToString
            End If


            If ErrString <> "" And SummaryError = False Then
                SummaryError = True
            End If
        Next
        Return SummaryError
    End Function

    Dim Path As String = ""

    Private Sub BTNExport_Click(sender As Object, e As EventArgs) Handles BTNExport.Click
        Try
            ' Nothing is written while any row fails; the user sees the marks in the grid and in
            ' Button1.
            If ErrorCheck() = True Then
                Exit Sub
            End If
            Dim FILE_NAME1 As New SaveFileDialog

            
            FILE_NAME1.Filter = "JSON|*.json;*.json"

            ' The default name carries the loaded range, e.g. GSTR_E-INVOICE_V2_JSON_SI_2_22.
            FILE_NAME1.FileName = "GSTR_E-INVOICE_V2_JSON_" & GST_Condition

            If FILE_NAME1.ShowDialog = Windows.Forms.DialogResult.OK Then


                Dim VNo As String = ""

                Dim QryReferance As String = " "

                Dim OrderList As Integer = 0

                For Rowindex As Integer = 0 To DGV.RowCount - 1

                    ' A change of No starts a new bill; VNo holds the voucher currently being
                    ' written.
                    If VNo <> DGV.Rows(Rowindex).Cells("No").Value Then

                        VNo = DGV.Rows(Rowindex).Cells("No").Value
                        ' Any buyer GSTIN containing urp is rewritten as URP in the grid itself
                        ' before it is copied into toGstin.
                        If DGV.Rows(Rowindex).Cells("BGstin").Value.ToString.ToLower.Contains("urp") Then
                            DGV.Rows(Rowindex).Cells("BGstin").Value = "URP"
                        End If

                        ' The first voucher opens the one object with version and billLists, and each
                        ' voucher is one bill in that list. The tilde
                        ' stands in for a double quote until the later Replace; names, addresses and
                        ' items go through JEsc first, so their quotes and tildes stay text.
                        QryReferance &= If(Rowindex = 0, " {~version~:~1.0.0421~, ~billLists~:[", "") _
                                        & "{~userGstin~:~" & DGV.Rows(Rowindex).Cells("SGstin").Value & "~,~supplyType~:~O~,~subSupplyType~:1,~subSupplyDesc~:~~,~docType~:~" & DGV.Rows(Rowindex).Cells("Typ").Value & "~,~docNo~:~" & DGV.Rows(Rowindex).Cells("No").Value & "~,~docDate~:~" & DGV.Rows(Rowindex).Cells("Dt").Value & "~,~transType~:1,~fromGstin~:~" & DGV.Rows(Rowindex).Cells("SGstin").Value & "~,~fromTrdName~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("SLglNm").Value) & "~,~fromAddr1~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("SAddr1").Value) & "~,~fromAddr2~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("SLoc").Value) & "~,~fromPlace~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("SLoc").Value) & "~,~fromPincode~:" & DGV.Rows(Rowindex).Cells("SPin").Value & ",~fromStateCode~:" & DGV.Rows(Rowindex).Cells("SStcd").Value & " ,~actualFromStateCode~:" & DGV.Rows(Rowindex).Cells("SStcd").Value & ",~toGstin~:~" & DGV.Rows(Rowindex).Cells("BGstin").Value & "~,~toTrdName~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("BLglNm").Value) & "~,~toAddr1~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("BAddr1").Value) & "~,~toAddr2~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("BAddr2").Value) & "~,~toPlace~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("BLoc").Value) & "~,~toPincode~:" & DGV.Rows(Rowindex).Cells("BPin").Value & ",~toStateCode~:" & DGV.Rows(Rowindex).Cells("BStcd").Value & ",~actualToStateCode~:" & DGV.Rows(Rowindex).Cells("BStcd").Value & ",~totalValue~:" & Val(DGV.Rows(Rowindex).Cells("AssVal").Value) & ",~cgstValue~:" & Val(DGV.Rows(Rowindex).Cells("CgstVal").Value) & ",~sgstValue~:" & Val(DGV.Rows(Rowindex).Cells("SgstVal").Value) & ",~igstValue~:" & Val(DGV.Rows(Rowindex).Cells("IgstVal").Value) & ",~cessValue~:" & Val(DGV.Rows(Rowindex).Cells("CesVal").Value) & ",~TotNonAdvolVal~:0,~OthValue~:" & Val(DGV.Rows(Rowindex).Cells("OthChrg").Value) & ",~totInvValue~:" & Val(DGV.Rows(Rowindex).Cells("TotInvVal").Value) & ",~transMode~:" & Val(DGV.Rows(Rowindex).Cells("TransMode").Value) & ",~transDistance~:" & Val(DGV.Rows(Rowindex).Cells("Distance").Value) & ",~transporterName~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("Transporter").Value) & "~,~transporterId~:~" & DGV.Rows(Rowindex).Cells("Transin").Value & "~,~transDocNo~:~~,~transDocDate~:~" & DGV.Rows(Rowindex).Cells("Dt").Value & "~,~vehicleNo~:~" & DGV.Rows(Rowindex).Cells("VehNo").Value & "~,~vehicleType~:~" & DGV.Rows(Rowindex).Cells("VehType").Value & "~,~mainHsnCode~:~" & DGV.Rows(Rowindex).Cells("HsnCd").Value & "~ ,"
                        QryReferance &= " ~itemList~:["
                    End If


                    ' This always holds after the block above, so every row becomes one item, and
                    ' OrderList numbers the items 1, 2, 3 within each bill.
                    If VNo = DGV.Rows(Rowindex).Cells("No").Value Then
                        OrderList += 1
                        QryReferance &= "  {~itemNo~:" + OrderList.ToString + ",~productName~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("PrdDesc").Value) & "~,~productDesc~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("PrdDesc").Value) & "~,~hsnCode~:~" & DGV.Rows(Rowindex).Cells("HsnCd").Value & "~,~quantity~: " & Val(DGV.Rows(Rowindex).Cells("PQty").Value) & ",~qtyUnit~:~" & General_Class.JEsc(DGV.Rows(Rowindex).Cells("PUnit").Value) & "~,~taxableAmount~:" & Val(DGV.Rows(Rowindex).Cells("PAssAmt").Value) & ",~sgstRate~:" & DGV.Rows(Rowindex).Cells("PSGstRate").Value & ",~cgstRate~:" & DGV.Rows(Rowindex).Cells("PCGstRate").Value & ",~igstRate~:" & DGV.Rows(Rowindex).Cells("PIGstRate").Value & ",~cessRate~:" & DGV.Rows(Rowindex).Cells("PCesRt").Value & ",~cessNonAdvol~:0}"
                    End If

                    ' Looking one row ahead picks the separator: a comma between items of the same
                    ' bill, or closing the bill when the voucher changes.
                    If Rowindex <> DGV.RowCount - 1 Then

                        Dim NextVNo As String = DGV.Rows(Rowindex + 1).Cells("No").Value

                        If VNo <> NextVNo Then
                            ' This closes itemList and the bill; the next voucher's bill follows in billLists.
                            ' Resetting OrderList makes itemNo restart at 1 for the next voucher.
                            QryReferance &= "  ]}, "
                            OrderList = 0
                        Else
                            QryReferance &= ","
                        End If

                    Else

                        ' The last row closes its item list, its bill, the billLists array and the
                        ' outer object. With no rows the loop never runs and only a single space
                        ' is written.
                        QryReferance &= "  ]}]} "

                    End If

                Next


                ' Every tilde left at this point becomes a double quote, including the ones placed
                ' by the templates above.
                QryReferance = QryReferance.Replace("~", Chr(34))


                Path = FILE_NAME1.FileName()

                ' Passing False overwrites an existing file instead of appending to it.
                Dim sw As StreamWriter = New StreamWriter(Path, False)

                sw.Write(QryReferance & vbCrLf)
                sw.Close()

            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' Failures here, including file write errors, are shown to the user, unlike the silent
            ' catches elsewhere.
            MsgBox(ex.Message)
        End Try


    End Sub

End Class
