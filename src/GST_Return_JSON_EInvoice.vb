' Builds e-invoice JSON from rows of the E_Invoice table. The Month_BTN click asks for a voucher
' range, loads the matching rows, ordered by voucher and line, into the DGV grid and records the
' range in GST_Condition. The export button first runs ErrorCheck over the grid and, only if no
' row is flagged, groups neighbouring rows with the same No into one document, each with an item
' array. It then writes that array to the chosen .json file, so a range must be loaded into the
' grid before export. A separate path, run by the BW1 background worker, loads the whole table,
' with I-prefixed item columns, into Dt.
Imports System.IO

Public Class GST_Return_JSON_EInvoice
    Dim OnlineCompanyID As Integer = 0
    Dim U_Entry As Decimal = 0, L_Entry As Decimal = 0, C_Row As Integer = 0
    Dim fromDate As String = "", Todate As String = "", ProcessType As String = ""
    Dim Dt As DataTable
    Dim AL As New ArrayList()
    Dim NDt As New ArrayList()
    Public TaxString As String = ""
    Dim St_String As String = ""
    Public Invoicevalue As String = ""
    Public GST_Condition As String = ""

    Dim Path As String = ""

    Private Sub GST_Return_JSON_EInvoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ProcessType = "Summary"
    End Sub


    ''' <summary>
    ''' Resets U_Entry and clears the NDt and AL lists, then fills the Dt field with every E_Invoice
    ''' row and passes on to GSTR_1_B_UPDATION; any exception is dropped silently.
    ''' </summary>
    Public Function GSTR_1_B_() As DataTable
        U_Entry = 0
        NDt.Clear()
        AL.Clear()
        Try
            St_String = "B2B Loading"

            Dim st As String = " SELECT  TaxSch,SupTyp,IgstOnIntra,RegRev,Typ,No,DT ,SGstin,SLglNm,SAddr1,SAddr2,SLoc,SPin,SStcd,SPh,SEm,BGstin,BLglNm,BAddr1,BAddr2,BLoc,BPin,BStcd,BPh,BEm,AssVal,IgstVal,CgstVal,SgstVal,CesVal,StCesVal,Discount,OthChrg,RndOffAmt,TotInvVal,SlNo,PrdDesc,IsServc,HsnCd,IQty,IFreeQty,IUnit,IUnitPrice,ITotAmt,IDiscount,IPreTaxVal,IAssAmt,IGstRt,IIgstAmt,ICgstAmt,ISgstAmt,ICesRt,ICesAmt,ICesNonAdvlAmt,IStateCesRt,IStateCesAmt,IStateCesNonAdvlAmt,IOthChrg,ITotItemVal FROM E_Invoice "
            Dt = General_Class.Get_Datatable(st)
            GSTR_1_B_UPDATION()

        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    Public Sub GSTR_1_B_UPDATION()
        ExportToExcel()
    End Sub
    Public Sub ExportToExcel()

    End Sub
    Private Sub Month_BTN_Click_1(sender As System.Object, e As System.EventArgs) Handles Month_BTN.Click
        Try
            Dim voucherCondition As String = ""

            ' While the button still reads "Bill" nothing has been loaded, so the prompt starts
            ' empty; afterwards it offers the last range typed.
            If Month_BTN.Text <> "Bill" Then voucherCondition = Month_BTN.Text
            Dim MyInput As String = InputBox("Enter Voucher Like SI-2 TO SI-22", "Voucher", voucherCondition).ToUpper
            Dim VnoChar As String = MyInput.Split("-")(0) & "-"
            Month_BTN.Text = MyInput.ToUpper
            Dim Value As String = MyInput.Replace(VnoChar, "").Replace(" ", "").Replace("TO", "T")
            Dim Vno_From As String = Val(Value.Split("T")(0))
            Dim Vno_To As String = Val(Value.Split("T")(1))
            ' Doubles any single quote in the prefix so it stays inside the SQL string literals
            ' below.
            Dim SqlVnoChar As String = VnoChar.Replace("'", "''")
            Dim st As String = " SELECT  TaxSch,SupTyp,IgstOnIntra,RegRev,Typ,No,DT ,SGstin,SLglNm,SAddr1,SAddr2,SLoc,SPin,SStcd,SPh,SEm,BGstin,BLglNm,BAddr1,BAddr2,BLoc,BPin,BStcd,BPh,BEm,AssVal,IgstVal,CgstVal,SgstVal,CesVal,StCesVal,Discount,OthChrg,RndOffAmt,TotInvVal,SlNo,PrdDesc,IsServc,HsnCd,PQty,PFreeQty,PUnit,PUnitPrice,Convert(decimal(15,4),PTotAmt) as PTotAmt,PDiscount,PPreTaxVal,PAssAmt,PGstRt,PIgstAmt,PCgstAmt,PSgstAmt,PCesRt,PCesAmt,PCesNonAdvlAmt,PStateCesRt,PStateCesAmt,PStateCesNonAdvlAmt,POthChrg,PTotItemVal FROM E_Invoice "
            ' For VNo "SI-15", removing "SI-" leaves "15", which falls between 2 and 22. Rows with
            ' an empty buyer state code are left out.
            st = st + "Where  Vno Like '" & SqlVnoChar & "%' And Convert(Decimal(15,0),Replace(VNo,'" & SqlVnoChar & "','') ) Between " & Vno_From & " And " & Vno_To & " AND BStcd<>''"
            ' The export groups documents by comparing each row only with its neighbour, so rows
            ' of one voucher must stay together, which this ordering ensures.
            st += " Order By VNo,SLNo"
            DGV.DataSource = General_Class.Get_Datatable(st)
            ' Mono's grid does not apply the designed DisplayedCells auto-size to newly bound rows and draws no text
            ' in a row lower than its font (RowTemplate.Height is 17), so the rows and columns are fitted here.
            DGV.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            DGV.AutoResizeRows(DataGridViewAutoSizeRowsMode.AllCells)
            ' For the example range this gives "SI_2_22", which becomes the suffix of the default
            ' file name on export.
            GST_Condition = VnoChar.Replace("-", "_") & Vno_From & "_" & Vno_To
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs the whole-table load on the worker thread; errors are dropped.
    ''' </summary>
    Private Sub BW1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BW1.DoWork
        Try
            GSTR_1_B_()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For each row, flags an empty No, a seller or buyer GSTIN not exactly 15 characters long, and
    ''' a quantity that Val reads as 0. It sets each failing cell's ErrorText, sets the row's
    ''' ErrorText to the joined field names, and returns True if any row failed.
    ''' </summary>
    Public Function ErrorCheck() As Boolean
        Dim ES As Boolean = False
        ' Resetting the text here clears the row list from the previous check; the loop appends
        ' 1-based row numbers, e.g. "Error:,3,7".
        Button1.Text = "Error:"
        For R As Integer = 0 To DGV.RowCount - 1
            Dim RowText As String = ""
            If DGV.Rows(R).Cells("No").Value = "" Then
                DGV.Rows(R).Cells("No").ErrorText = "VNo,"
                RowText += "VNo,"
            End If
            If DGV.Rows(R).Cells("SGstin").Value.ToString.Length <> 15 Then
                DGV.Rows(R).Cells("SGstin").ErrorText = "SGstin,"
                RowText += "SGstin,"
            End If
            If DGV.Rows(R).Cells("BGstin").Value.ToString.Length <> 15 Then
                DGV.Rows(R).Cells("BGstin").ErrorText = "BGstin,"
                RowText += "BGstin,"
            End If
            If Val(DGV.Rows(R).Cells("PQty").Value) = 0 Then
                DGV.Rows(R).Cells("PQty").ErrorText = "PQty,"
                RowText += "PQty,"
            End If
            DGV.Rows(R).ErrorText = RowText

            If RowText <> "" Then
                Button1.Text += "," & R + 1
            End If

            ' Once one row fails, ES stays True for the rest of the loop.
            If RowText <> "" And ES = False Then ES = True

        Next
        Return ES
    End Function

    Private Sub BTNExport_Click(sender As System.Object, e As System.EventArgs) Handles BTNExport.Click
        Try
            ' Any flagged row stops the export before the save dialog appears.
            If ErrorCheck() = True Then Exit Sub

            Dim ThisExcel2_sfd As New SaveFileDialog
            ThisExcel2_sfd.Filter = "JSON|*.json;*.json"
            ThisExcel2_sfd.FileName = "GSTR_E-INVOICE_V2_JSON_" & GST_Condition
            If ThisExcel2_sfd.ShowDialog() = DialogResult.OK Then
                Dim OldDocNo As String = ""

                Dim st As String = "["
                Dim DocCount As Integer = 0
                For JR As Integer = 0 To DGV.RowCount - 1
                    ' A change of No starts a new document object; header, seller, buyer and value
                    ' fields are taken from the first row of that voucher only.
                    If OldDocNo <> DGV.Rows(JR).Cells("No").Value Then
                        OldDocNo = DGV.Rows(JR).Cells("No").Value

                        st += "{ "
                        st += "~Version~: ~1.1~,"
                        st += "~TranDtls~: {~TaxSch~: ~" & DGV.Rows(JR).Cells("TaxSch").Value & "~,~SupTyp~: ~" & DGV.Rows(JR).Cells("SupTyp").Value & "~,~IgstOnIntra~: ~" & DGV.Rows(JR).Cells("IgstOnIntra").Value & "~,~RegRev~: ~" & DGV.Rows(JR).Cells("RegRev").Value & "~,~EcmGstin~: null}," & vbNewLine
                        st += "~DocDtls~: {~Typ~: ~" & DGV.Rows(JR).Cells("Typ").Value & "~,~No~: ~" & DGV.Rows(JR).Cells("No").Value & "~,~Dt~: ~" & DGV.Rows(JR).Cells("Dt").Value & "~},"
                        ' Numeric fields go through Val and are written without quotes, so empty
                        ' or non-numeric cells become 0; names, addresses and places pass through
                        ' JEsc before being quoted.
                        st += "~SellerDtls~: {~Gstin~: ~" & DGV.Rows(JR).Cells("SGstin").Value & "~,~LglNm~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("SLglNm").Value) & "~,~Addr1~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("SAddr1").Value) & "~,~Addr2~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("SAddr2").Value) & "~,~Loc~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("SLoc").Value) & "~,~Pin~: " & Val(DGV.Rows(JR).Cells("SPin").Value) & ",~Stcd~: ~" & DGV.Rows(JR).Cells("SStcd").Value & "~,~Ph~: ~" & DGV.Rows(JR).Cells("SPh").Value & "~,~Em~: null},"
                        ' The buyer state code fills both Pos and Stcd.
                        st += "~BuyerDtls~: {~Gstin~: ~" & DGV.Rows(JR).Cells("BGstin").Value & "~,~LglNm~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("BLglNm").Value) & "~,~Addr1~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("BAddr1").Value) & "~,~Addr2~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("BAddr2").Value) & "~,~Loc~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("BLoc").Value) & "~,~Pin~: " & Val(DGV.Rows(JR).Cells("BPin").Value) & ",~Pos~: ~" & DGV.Rows(JR).Cells("BStcd").Value & "~,~Stcd~: ~" & DGV.Rows(JR).Cells("BStcd").Value & "~,~Ph~: ~" & DGV.Rows(JR).Cells("BPh").Value & "~,~Em~: null},"

                        st += "~ValDtls~: {~AssVal~: " & Val(DGV.Rows(JR).Cells("AssVal").Value) & ",~IgstVal~: " & Val(DGV.Rows(JR).Cells("IgstVal").Value) & ",~CgstVal~: " & Val(DGV.Rows(JR).Cells("CgstVal").Value) & ",~SgstVal~: " & Val(DGV.Rows(JR).Cells("SgstVal").Value) & ",~CesVal~: " & Val(DGV.Rows(JR).Cells("CesVal").Value) & ",~StCesVal~: " & Val(DGV.Rows(JR).Cells("StCesVal").Value) & ",~Discount~: " & Val(DGV.Rows(JR).Cells("Discount").Value) & ",~OthChrg~: " & Val(DGV.Rows(JR).Cells("OthChrg").Value) & ",~RndOffAmt~: " & Val(DGV.Rows(JR).Cells("RndOffAmt").Value) & ",~TotInvVal~: " & Val(DGV.Rows(JR).Cells("TotInvVal").Value) & "}, "

                        ' Every document gets the same fixed InvRm text.
                        st += "~RefDtls~: {~InvRm~: ~NICGEPP2.0~},"

                        st += "~ItemList~: ["

                    End If
                    ' After the block above, OldDocNo always equals this row's No, so every grid
                    ' row adds exactly one item.
                    If OldDocNo = DGV.Rows(JR).Cells("No").Value Then
                        DocCount += 1
                        st += " {~SlNo~: ~" & DocCount & "~,~PrdDesc~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("PrdDesc").Value) & "~,~IsServc~: ~" & DGV.Rows(JR).Cells("IsServc").Value & "~,~HsnCd~: ~" & DGV.Rows(JR).Cells("HsnCd").Value & "~,~Qty~: " & Val(DGV.Rows(JR).Cells("PQty").Value) & ",~FreeQty~: " & Val(DGV.Rows(JR).Cells("PFreeQty").Value) & ",~Unit~: ~" & General_Class.JEsc(DGV.Rows(JR).Cells("PUnit").Value) & "~,~UnitPrice~: " & Val(DGV.Rows(JR).Cells("PUnitPrice").Value) & ",~TotAmt~: " & Val(DGV.Rows(JR).Cells("PTotAmt").Value) & ",~Discount~: " & Val(DGV.Rows(JR).Cells("PDiscount").Value) & ",~PreTaxVal~: " & Val(DGV.Rows(JR).Cells("PPreTaxVal").Value) & ",~AssAmt~: " & Val(DGV.Rows(JR).Cells("PAssAmt").Value) & ",~GstRt~: " & Val(DGV.Rows(JR).Cells("PGstRt").Value) & ",~IgstAmt~: " & Val(DGV.Rows(JR).Cells("PIgstAmt").Value) & ",~CgstAmt~: " & Val(DGV.Rows(JR).Cells("PCgstAmt").Value) & ",~SgstAmt~: " & Val(DGV.Rows(JR).Cells("PSgstAmt").Value) & ",~CesRt~: " & Val(DGV.Rows(JR).Cells("PCesRt").Value) & ",~CesAmt~: " & Val(DGV.Rows(JR).Cells("PCesAmt").Value) & ",~CesNonAdvlAmt~: " & Val(DGV.Rows(JR).Cells("PCesNonAdvlAmt").Value) & ",~StateCesRt~: " & Val(DGV.Rows(JR).Cells("PStateCesRt").Value) & ",~StateCesAmt~: " & Val(DGV.Rows(JR).Cells("PStateCesAmt").Value) & ",~StateCesNonAdvlAmt~: " & Val(DGV.Rows(JR).Cells("PStateCesNonAdvlAmt").Value) & ",~OthChrg~: " & Val(DGV.Rows(JR).Cells("POthChrg").Value) & ",~TotItemVal~: " & Val(DGV.Rows(JR).Cells("PTotItemVal").Value) & "}"
                    End If
                    ' Looks ahead one row to decide how to close. For rows A, A, B: row 0 opens A
                    ' and adds ",", row 1 closes A with "]}, ", and row 2 opens B and closes the
                    ' array with "]}]".
                    If JR <> DGV.RowCount - 1 Then
                        Dim NextDocNo As String = DGV.Rows(JR + 1).Cells("No").Value
                        If OldDocNo <> NextDocNo Then
                            st += "  ]}, "
                            DocCount = 0
                        Else
                            st += ","
                        End If
                    Else
                        st += "  ]}] "
                    End If
                Next
                ' Every ~ in the built text becomes a double quote; names, addresses and items go
                ' through JEsc first, so their quotes and tildes stay text. The ~ stands in for the
                ' quote so the strings above need no doubled quotes.
                st = st.Replace("~", Chr(34))
                ' If the grid is empty the loop never runs, so the file holds only "[". The path
                ' is kept in the Path field.
                Path = ThisExcel2_sfd.FileName
                ' Passing False overwrites any existing file instead of appending to it.
                Dim xofWriter As New StreamWriter(Path, False)
                xofWriter.Write(st + vbNewLine)
                xofWriter.Close()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Any failure while building or writing is shown to the user, and the file may then be
            ' missing or partly written.
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
