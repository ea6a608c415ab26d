Imports System.IO
Imports System.Text
Imports SelnoNix.General_Class_Report
Imports System.Net

Partial Module General_Class

    ''' <summary>
    ''' Builds an e-invoice JSON document for one voucher and posts it to the service. It reads
    ''' E_Invoice rows (one per item, with header columns repeated on each row), logs in for a
    ''' token, then posts the document. It returns the service's response text, or the exception
    ''' message if any step fails.
    ''' </summary>
    Public Function EInvoice(ByVal V_No As String) As String
        Dim Dt As DataTable

        Try

            ' Only rows with a non-empty buyer state code are read, and they are ordered by serial
            ' number. The voucher number has its quotes doubled because it is placed inside the
            ' SQL literal.
            Dt = Get_Datatable(" SELECT  TaxSch,SupTyp,IgstOnIntra,RegRev,Typ,No,DT " & _
                                        ",SGstin,SLglNm,SAddr1,SAddr2,SLoc,SPin,SStcd,SPh,SEm" & _
                                        ",BGstin,BLglNm,BAddr1,BAddr2,BLoc,BPin,BStcd,BPh,BEm" & _
                                        ",ShName,ShAddress1,ShAddress2 ,ShCity ,ShPhone, ShPin" & _
                                        ", AssVal,IgstVal,CgstVal,SgstVal,CesVal,StCesVal,Discount,OthChrg,RndOffAmt,TotInvVal" & _
                                        ",SlNo,PrdDesc,IsServc,HsnCd,PQty,PFreeQty,PUnit,PUnitPrice,Convert(decimal(15,4),PTotAmt) as PTotAmt,PDiscount,PPreTaxVal,PAssAmt" & _
                                        ",PGstRt,PIgstAmt,PCgstAmt,PSgstAmt,PCesRt,PCesAmt,PCesNonAdvlAmt,PStateCesRt,PStateCesAmt,PStateCesNonAdvlAmt,POthChrg,PTotItemVal" & _
                                        ",Distance,TransMode ,TransDocNo ,Transporter,VehNo,VehType,Shipping " & _
                                        "FROM E_Invoice Where  Vno='" & Replace(V_No, "'", "''") & "' And  BStcd<>'' Order By VNo,SLNo")

            Dim ValStr As String = ""
            Dim JSON As String = " "
            ' j stays 0 throughout, so every header and total value comes from the first row; k
            ' walks the item rows. If no rows match, the first Dt.Rows(j) throws, and the
            ' exception message is returned.
            Dim i As Integer = 0
            Dim j As Integer = 0
            Dim k As Integer


            JSON += " {"
            JSON += "  ~Version~: ~1.1~,"
            JSON += " ~TranDtls~: {"
            JSON += "  ~TaxSch~: ~" & Dt.Rows(j)("TaxSch") & "~,"
            JSON += "   ~SupTyp~: ~" & Dt.Rows(j)("SupTyp") & "~,"
            JSON += " ~RegRev~: ~" & Dt.Rows(j)("RegRev") & "~,"
            JSON += "  ~EcmGstin~: null,"
            JSON += "  ~IgstOnIntra~: ~" & Dt.Rows(j)("IgstOnIntra") & "~"
            JSON += "  }," & vbCrLf
            JSON += "  ~DocDtls~: {"
            JSON += "  ~Typ~: ~" & Dt.Rows(j)("Typ") & "~,"
            JSON += " ~No~: ~" & Dt.Rows(j)("No") & "~,"
            JSON += "  ~Dt~: ~" & Dt.Rows(j)("Dt") & "~"
            JSON += "  }," & vbCrLf
            JSON += "  ~SellerDtls~: {"
            JSON += "  ~Gstin~: ~" & Dt.Rows(j)("SGstin") & "~,"
            JSON += "  ~LglNm~: ~" & JEsc(Dt.Rows(j)("SLglNm")) & "~,"
            JSON += "  ~Addr1~: ~" & JEsc(Dt.Rows(j)("SAddr1")) & "~,"
            JSON += "  ~Addr2~: ~" & JEsc(Dt.Rows(j)("SAddr2")) & "~,"
            JSON += "  ~Loc~: ~" & JEsc(Dt.Rows(j)("SLoc")) & "~,"
            ' Val turns the PIN into a bare JSON number, so "560001" becomes 560001. A blank or
            ' non-numeric value becomes 0.
            JSON += "  ~Pin~: " & Val(Dt.Rows(j)("SPin")) & ","
            JSON += "  ~Stcd~: ~" & Dt.Rows(j)("SStcd") & "~,"
            JSON += "  ~Ph~: ~" & Dt.Rows(j)("SPh") & "~,"
            JSON += "  ~Em~: null"
            JSON += "  }," & vbCrLf

            ' Assigning the value to a String throws on DBNull, which ends in the outer Catch. A
            ' phone number that is blank or only spaces is sent as JSON null; any other value is
            ' quoted.
            Dim BPH As String = Dt.Rows(j)("BPh")

            If BPH.Replace(" ", "") <> "" Then
                BPH = "~" & BPH & "~"
            Else
                BPH = "null"
            End If

            JSON += "  ~BuyerDtls~: {"
            JSON += "  ~Gstin~: ~" & Dt.Rows(j)("BGstin") & "~,"
            JSON += "  ~LglNm~: ~" & JEsc(Dt.Rows(j)("BLglNm")) & "~,"
            JSON += "  ~Pos~: ~" & Dt.Rows(j)("BStcd") & "~,"
            ' JEsc leaves DBNull unchanged, so NChq can still emit null for a missing address.
            JSON += "  ~Addr1~: " & NChq(JEsc(Dt.Rows(j)("BAddr1"))) & ","
            JSON += "  ~Addr2~: " & NChq(JEsc(Dt.Rows(j)("BAddr2"))) & ","
            JSON += "  ~Loc~: ~" & JEsc(Dt.Rows(j)("BLoc")) & "~,"
            JSON += " ~Pin~:" & Val(Dt.Rows(j)("BPin")) & ","
            JSON += "  ~Stcd~: ~" & Dt.Rows(j)("BStcd") & "~,"

            JSON += "  ~Ph~:" & BPH & ","
            JSON += "  ~Em~: null"
            JSON += "  }," & vbCrLf

            ' Shipping details are added only when a ship-to name exists and the document type is
            ' INV. Line breaks are removed after escaping so they cannot split the string values.
            ' Stcd is written as a number here, while the buyer block writes it as a quoted
            ' string.
            If Dt.Rows(j)("ShName") <> "" And Dt.Rows(j)("Typ") = "INV" Then

                JSON += "  ~ShipDtls~: {"
                JSON += "  ~LglNm~: ~" & JEsc(Dt.Rows(j)("ShName")).Replace(vbCrLf, "") & "~,"
                JSON += "  ~Nm~: ~" & JEsc(Dt.Rows(j)("ShName")).Replace(vbCrLf, "") & "~,"
                JSON += "  ~Addr1~: " & NChq(JEsc(Dt.Rows(j)("ShAddress1"))).Replace(vbCrLf, "") & ","
                JSON += "  ~Addr2~: " & NChq(JEsc(Dt.Rows(j)("ShAddress2"))).Replace(vbCrLf, "") & ","
                JSON += "  ~Loc~: " & NChq(JEsc(Dt.Rows(j)("ShCity"))).Replace(vbCrLf, "") & ","
                JSON += "  ~Pin~: " & Val(Dt.Rows(j)("ShPin")) & ","
                JSON += "  ~Stcd~: " & Val(Dt.Rows(j)("BStcd")) & ""
                JSON += " }," & vbCrLf

            End If

            i = 0
            JSON += "   ~ItemList~: ["
            For k = 0 To Dt.Rows.Count - 1
                i += 1
                JSON += "  {"
                ' The serial number comes from the counter i (1, 2, 3…), not the SlNo column. The
                ' rows are already sorted by SLNo.
                JSON += "    ~SlNo~: ~" & i & "~,"
                JSON += "   ~IsServc~: ~" & Dt.Rows(k)("IsServc") & "~,"
                JSON += "  ~PrdDesc~: ~" & JEsc(Dt.Rows(k)("PrdDesc")) & "~,"
                JSON += "   ~HsnCd~: ~" & Dt.Rows(k)("HsnCd") & "~,"
                JSON += "  ~Qty~: " & Val(Dt.Rows(k)("PQty")) & ","
                JSON += "  ~FreeQty~: " & Val(Dt.Rows(k)("PFreeQty")) & ","
                JSON += "   ~Unit~: ~" & JEsc(Dt.Rows(k)("PUnit")) & "~,"
                JSON += "  ~UnitPrice~: " & Val(Dt.Rows(k)("PUnitPrice")) & ","
                JSON += "  ~TotAmt~: " & Val(Dt.Rows(k)("PTotAmt")) & ","
                JSON += "  ~Discount~: " & Val(Dt.Rows(k)("PDiscount")) & ","
                JSON += "  ~PreTaxVal~: " & Val(Dt.Rows(k)("PPreTaxVal")) & ","
                JSON += "  ~AssAmt~: " & Val(Dt.Rows(k)("PAssAmt")) & ","
                JSON += "  ~GstRt~: " & Val(Dt.Rows(k)("PGstRt")) & ","
                JSON += "  ~SgstAmt~: " & Val(Dt.Rows(k)("PSgstAmt")) & ","
                JSON += "   ~IgstAmt~:  " & Val(Dt.Rows(k)("PIgstAmt")) & ","
                JSON += "  ~CgstAmt~: " & Val(Dt.Rows(k)("PCgstAmt")) & ","
                JSON += "   ~CesRt~:  " & Val(Dt.Rows(k)("PCesRt")) & ","
                JSON += "   ~CesAmt~:  " & Val(Dt.Rows(k)("PCesAmt")) & ","
                JSON += "   ~CesNonAdvlAmt~: " & Val(Dt.Rows(k)("PCesNonAdvlAmt")) & ","
                JSON += "   ~StateCesRt~: " & Val(Dt.Rows(k)("PStateCesRt")) & ","
                JSON += "    ~StateCesAmt~: " & Val(Dt.Rows(k)("PStateCesAmt")) & ","
                JSON += "   ~StateCesNonAdvlAmt~: " & Val(Dt.Rows(k)("PStateCesNonAdvlAmt")) & ","
                JSON += "   ~OthChrg~:  " & Val(Dt.Rows(k)("POthChrg")) & ","
                JSON += "   ~TotItemVal~: " & Val(Dt.Rows(k)("PTotItemVal")) & " "
                JSON += "  }" & vbCrLf


                ' A comma separates items, and the array is closed after the last row, so a
                ' voucher with 3 rows gives three objects and two commas.
                If k = Dt.Rows.Count - 1 Then
                    JSON += "  ]"
                Else
                    JSON += " ,"
                End If

            Next

            ' The leading comma follows the closing "]" of ItemList.
            JSON += "  , ~ValDtls~: {"
            JSON += "  ~AssVal~: " & Val(Dt.Rows(j)("AssVal")) & ","
            JSON += "  ~CgstVal~:  " & Val(Dt.Rows(j)("CgstVal")) & ","
            JSON += "   ~SgstVal~: " & Val(Dt.Rows(j)("SgstVal")) & ","
            JSON += "   ~IgstVal~: " & Val(Dt.Rows(j)("IgstVal")) & ","
            JSON += "  ~CesVal~: " & Val(Dt.Rows(j)("CesVal")) & ","
            JSON += "  ~StCesVal~: " & Val(Dt.Rows(j)("StCesVal")) & ","
            JSON += "  ~Discount~: " & Val(Dt.Rows(j)("Discount")) & ","
            JSON += "  ~OthChrg~: " & Val(Dt.Rows(j)("OthChrg")) & ","
            JSON += "  ~RndOffAmt~: " & Val(Dt.Rows(j)("RndOffAmt")) & ","
            JSON += "  ~TotInvVal~:  " & Val(Dt.Rows(j)("TotInvVal"))



            JSON += " }" & vbCrLf
            JSON += " }"

            JSON = JSON.Replace("~", Chr(34))

            ' The login body carries the seller GSTIN from the first row, replacing the
            ' "SellerGST" placeholder.
            TokenJSON = " {""userId"":""<USER_ID>"",    ""password"":""<PASSWORD>"",""gst"":""SellerGST""}"
            TokenJSON = TokenJSON.Replace("SellerGST", Dt.Rows(j)("SGstin"))


            Dim jsonBytes As Byte() = Encoding.UTF8.GetBytes(TokenJSON)
            Dim JSONUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/auth/login")
            Dim SS As String = SendRequest(JSONUri, jsonBytes, "application/json", "POST")
            Dim Quote As String = Chr(34)
            ' Splitting the login response on double quotes and taking index 3 gives the first
            ' string value. For {"token":"abc",…} the pieces are '{', 'token', ':', 'abc', so
            ' TokenID becomes "abc".
            TokenID = SS.Split(Quote)(3)

            jsonBytes = Encoding.UTF8.GetBytes(JSON)
            JSONUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/einvoice/irn")
            ' The invoice is posted with the token as a Bearer header, and the raw response text
            ' is returned without parsing.
            SS = SendRequest(JSONUri, jsonBytes, "application/json", "POST", TokenID)


            SS = SS

            Return SS


        Catch ex As Exception
            Call Error_Update(ex.Message)
            ' Assigning to the function name sets the value returned when the Catch block ends.
            EInvoice = ex.Message

        End Try

    End Function
    ''' <summary>
    ''' Returns the bare word null for DBNull or an empty string; Nothing also compares equal to ""
    ''' under VB rules. Any other value is wrapped in double quotes. The value itself is not escaped
    ''' here, so callers pass it through JEsc first.
    ''' </summary>
    Public Function NChq(ByVal Obj As Object) As String
        Dim Res As String = ""
        If IsDBNull(Obj) = True Then
            Res = "null"
            Return Res
        ElseIf Obj = "" Then
            Res = "null"
            Return Res

        End If

        Return Chr(34) & Obj & Chr(34)

    End Function

    Public Function JEsc(ByVal Obj As Object) As Object
        If IsDBNull(Obj) Then Return Obj
        Return CStr(Obj).Replace("\", "\\").Replace(Chr(34), "\""").Replace("~", "\u007e")
    End Function

    ''' <summary>
    ''' Sends the bytes as the request body and reads the whole response as text. The Authorization
    ''' header is added only when a token is given. A non-success HTTP status makes GetResponse
    ''' throw a WebException, which reaches the caller.
    ''' </summary>
    Public Function SendRequest(ByVal uri As Uri, ByVal jsonDataBytes As Byte(), ByVal contentType As String, ByVal method As String, Optional Token As String = "") As String

        Dim req As WebRequest = WebRequest.Create(uri)


        ' ContentLength must be set before GetRequestStream is called, and it has to equal the
        ' number of bytes written.
        req.ContentLength = jsonDataBytes.Length

        If Token <> "" Then
            req.Headers("Authorization") = "Bearer " & Token
        End If
        req.ContentType = contentType
        req.Method = method

        Using stream = req.GetRequestStream()
            stream.Write(jsonDataBytes, 0, jsonDataBytes.Length)
            stream.Close()

            Using respStream = req.GetResponse().GetResponseStream()
                Using sr = New StreamReader(respStream)
                    Return sr.ReadToEnd()
                End Using
            End Using
        End Using
    End Function

End Module
