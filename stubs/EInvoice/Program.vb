' Stand-in for the GST e-invoice / e-way bill web API (the IRP, reached through a GSP) that
' General_Class.EInvoice, EinvoiceIRNCancel, EinvoiceGetEWay and EinvoiceIRNUpdate call
' (base address from My.Settings.EInvoiceURL). Listens on 127.0.0.1 only, keeps its state in
' memory, and answers from the requests' own data:
'   POST /api/v1/auth/login            {"userId","password","gst"}  -> {"token":...}
'   POST /api/v1/einvoice/irn          invoice JSON (Bearer)        -> AckNo, AckDt, Irn, SignedInvoice, SignedQRCode, ...
'   POST /api/v1/einvoice/irn/cancel   {"Irn","CnlRsn","CnlRem"}    -> Irn, CancelDate
'   POST /api/v1/einvoice/eway         {"Irn","Distance",...}       -> EwbNo, EwbDt, EwbValidTill
'   POST /api/v1/einvoice/get-irn/doc  {"docType","docNum","docDate"} -> the IRN details of that document
' The program reads the answers by splitting them on double quotes (E_InvoiceToolBox.Generate),
' so each answer keeps its fields in a fixed order. Business errors come back with HTTP 200 and an
' "ErrorDetails"/"ErrorMessage" body, as the program expects; a missing or unknown token gets 401.
' Start: dotnet EInvoice.dll --port N   (default 5050)
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.Encodings.Web
Imports System.Text.Json
Imports System.Text.Json.Nodes

Module Program

    Private Class IrnRecord
        Public Irn As String
        Public Gstin As String
        Public DocType As String
        Public DocNo As String
        Public DocDate As String
        Public AckNo As Long
        Public AckDt As String
        Public SignedInvoice As String
        Public SignedQRCode As String
        Public CancelDate As String      ' Nothing while active
        Public EwbNo As String           ' Nothing until an e-way bill is made
        Public EwbDt As String
        Public EwbValidTill As String
    End Class

    Private ReadOnly Tokens As New Dictionary(Of String, String)                 ' token -> GSTIN given at login
    Private ReadOnly Records As New Dictionary(Of String, IrnRecord)(StringComparer.OrdinalIgnoreCase)  ' by IRN
    Private ReadOnly JsonOptions As New JsonDocumentOptions With {.AllowTrailingCommas = True, .CommentHandling = JsonCommentHandling.Skip}
    Private ReadOnly Quoting As New JsonSerializerOptions With {.Encoder = JavaScriptEncoder.UnsafeRelaxedJsonEscaping}
    Private Const TimeFormat As String = "yyyy-MM-dd HH:mm:ss"

    Function Main(args As String()) As Integer
        Dim port As Integer = 5050
        For i = 0 To args.Length - 2
            If args(i) = "--port" Then port = Integer.Parse(args(i + 1), CultureInfo.InvariantCulture)
        Next
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("listening on http://127.0.0.1:" & port & "/")
        Do
            Handle(listener.GetContext())   ' one request at a time keeps the state simple
        Loop
    End Function

    Private Sub Handle(ctx As HttpListenerContext)
        Dim status As Integer = 200
        Dim body As String = ""
        Try
            Dim text As String
            Using reader As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                text = reader.ReadToEnd()
            End Using
            Dim path As String = ctx.Request.Url.AbsolutePath.TrimEnd("/"c).ToLowerInvariant()
            Dim route As Func(Of JsonElement, String, String) = Nothing
            Select Case path
                Case "/api/v1/einvoice/irn" : route = AddressOf GenerateIrn
                Case "/api/v1/einvoice/irn/cancel" : route = AddressOf CancelIrn
                Case "/api/v1/einvoice/eway" : route = AddressOf GenerateEway
                Case "/api/v1/einvoice/get-irn/doc" : route = AddressOf GetIrnByDoc
            End Select
            Dim gstin As String = Nothing
            If path <> "/api/v1/auth/login" AndAlso route Is Nothing Then
                status = 404 : body = ErrorBody("404", "Not found")
            ElseIf ctx.Request.HttpMethod <> "POST" Then
                status = 405 : body = ErrorBody("405", "Method not allowed")
            ElseIf route IsNot Nothing AndAlso Not Authorized(ctx.Request, gstin) Then
                status = 401 : body = ErrorBody("401", "Unauthorized: a valid Bearer token is required")
                ctx.Response.AddHeader("WWW-Authenticate", "Bearer")
            Else
                Dim root As JsonElement
                Try
                    root = JsonDocument.Parse(text, JsonOptions).RootElement
                Catch ex As JsonException
                    root = Nothing
                End Try
                If root.ValueKind <> JsonValueKind.Object Then
                    body = ErrorBody("2000", "The request is not a JSON object")
                ElseIf route Is Nothing Then
                    status = Login(root, body)
                Else
                    body = route(root, gstin)
                End If
            End If
        Catch ex As Exception
            status = 500 : body = ErrorBody("500", ex.Message)
        End Try
        Console.WriteLine(ctx.Request.HttpMethod & " " & ctx.Request.Url.AbsolutePath & " -> " & status)
        Try
            Dim bytes = Encoding.UTF8.GetBytes(body)
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "application/json; charset=utf-8"
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Catch ex As Exception
            Console.WriteLine("  answer not sent: " & ex.Message)   ' the client has gone; keep serving
        End Try
    End Sub

    Private Function Authorized(request As HttpListenerRequest, ByRef gstin As String) As Boolean
        Dim header As String = request.Headers("Authorization")
        If header Is Nothing OrElse Not header.StartsWith("Bearer ", StringComparison.OrdinalIgnoreCase) Then Return False
        Return Tokens.TryGetValue(header.Substring(7).Trim(), gstin)
    End Function

    ' Login: the token is the 2nd quoted string of the answer (Split(""""c)(3) in the program).
    Private Function Login(root As JsonElement, ByRef body As String) As Integer
        Dim user = Str(root, "userId"), password = Str(root, "password")
        If String.IsNullOrEmpty(user) OrElse String.IsNullOrEmpty(password) Then
            body = ErrorBody("401", "userId and password are required")
            Return 401
        End If
        ' Any non-empty userId and password log in, and gst is stored unchecked. Tokens stay valid
        ' until the process ends, whereas the IRP rejects wrong credentials and lets its tokens
        ' expire.
        Dim token = Guid.NewGuid().ToString("N")
        Tokens(token) = If(Str(root, "gst"), "")
        body = "{""token"":" & Q(token) & ",""tokenType"":""Bearer""}"
        Return 200
    End Function

    ' IRN = SHA-256 (hex) of seller GSTIN + financial year + document type + document number.
    Private Function GenerateIrn(root As JsonElement, tokenGstin As String) As String
        Dim doc = Child(root, "DocDtls")
        Dim gstin = Str(Child(root, "SellerDtls"), "Gstin")
        Dim typ = Str(doc, "Typ"), no = Str(doc, "No"), dt = Str(doc, "Dt")
        ' The token's GSTIN is not compared with SellerDtls.Gstin, and the rest of the invoice is
        ' not validated. The IRP refuses invoices whose seller GSTIN differs from the caller's or
        ' that fail its schema and business checks.
        If String.IsNullOrWhiteSpace(gstin) OrElse String.IsNullOrWhiteSpace(typ) OrElse String.IsNullOrWhiteSpace(no) Then
            Return ErrorBody("2001", "SellerDtls.Gstin, DocDtls.Typ and DocDtls.No are required")
        End If
        Dim docDate As Date
        If Not ParseDate(dt, docDate) Then Return ErrorBody("2002", "DocDtls.Dt is not a valid date")
        Dim fy = If(docDate.Month >= 4, docDate.Year & "-" & ((docDate.Year + 1) Mod 100).ToString("00"),
                                       (docDate.Year - 1) & "-" & (docDate.Year Mod 100).ToString("00"))
        Dim irn = Sha256Hex(gstin.Trim().ToUpperInvariant() & fy & typ.Trim().ToUpperInvariant() & no.Trim().ToUpperInvariant())
        Dim known As IrnRecord = Nothing
        If Records.TryGetValue(irn, known) Then
            Return "{""Success"":""N"",""ErrorDetails"":[{""ErrorCode"":""2150"",""ErrorMessage"":""Duplicate IRN""}]," &
                   """InfoDtls"":[{""InfCd"":""DUPIRN"",""Desc"":{""AckNo"":" & known.AckNo & ",""AckDt"":" & Q(known.AckDt) & ",""Irn"":" & Q(known.Irn) & "}}]}"
        End If
        Dim r As New IrnRecord With {.Irn = irn, .Gstin = gstin.Trim(), .DocType = typ.Trim(), .DocNo = no.Trim(), .DocDate = dt,
                                     .AckNo = 112000000000000L + CLng(HashNumber(irn) Mod 1000000000000UL),
                                     .AckDt = Date.Now.ToString(TimeFormat, CultureInfo.InvariantCulture)}
        ' SignedInvoice: the invoice as sent plus Irn/AckNo/AckDt; SignedQRCode: the QR fields.
        Dim invoice = JsonNode.Parse(root.GetRawText(), Nothing, JsonOptions).AsObject()
        invoice("AckNo") = r.AckNo : invoice("AckDt") = r.AckDt : invoice("Irn") = r.Irn
        r.SignedInvoice = Jws(invoice.ToJsonString())
        Dim items = Child(root, "ItemList")
        Dim itemCount = If(items.ValueKind = JsonValueKind.Array, items.GetArrayLength(), 0)
        Dim qr As New JsonObject From {
            {"SellerGstin", r.Gstin}, {"BuyerGstin", Str(Child(root, "BuyerDtls"), "Gstin")},
            {"DocNo", r.DocNo}, {"DocTyp", r.DocType}, {"DocDt", dt},
            {"TotInvVal", Str(Child(root, "ValDtls"), "TotInvVal")}, {"ItemCnt", itemCount},
            {"MainHsnCode", If(itemCount > 0, Str(items(0), "HsnCd"), Nothing)},
            {"Irn", r.Irn}, {"IrnDt", r.AckDt}}
        r.SignedQRCode = Jws(qr.ToJsonString())
        Records(irn) = r
        ' Positions read by the program: [6] AckNo, [9] AckDt, [13] Irn, [17] SignedInvoice,
        ' [21] SignedQRCode, [28] EwbNo, [30] EwbDt, [32] EwbValidTill (the last three unquoted).
        Return "{""Success"":""Y"",""AckNo"":" & r.AckNo & ",""AckDt"":" & Q(r.AckDt) & ",""Irn"":" & Q(r.Irn) &
               ",""SignedInvoice"":" & Q(r.SignedInvoice) & ",""SignedQRCode"":" & Q(r.SignedQRCode) &
               ",""Status"":""ACT"",""EwbNo"":null,""EwbDt"":null,""EwbValidTill"":null,""Remarks"":null}"
    End Function

    Private Function CancelIrn(root As JsonElement, tokenGstin As String) As String
        Dim r As IrnRecord = Nothing
        If Not Records.TryGetValue(If(Str(root, "Irn"), ""), r) Then Return ErrorBody("2154", "IRN is not found")
        ' Positions read by the program: [7] Irn, [11] CancelDate.
        If r.CancelDate IsNot Nothing Then
            Return "{""Success"":""N"",""Irn"":" & Q(r.Irn) & ",""CancelDate"":" & Q(r.CancelDate) &
                   ",""ErrorDetails"":[{""ErrorCode"":""9999"",""ErrorMessage"":""Invoice is not active""}]}"
        End If
        ' Cancellation is allowed at any time after generation, and CnlRsn and CnlRem are not
        ' checked, whereas the IRP accepts cancellation only within 24 hours of the IRN.
        r.CancelDate = Date.Now.ToString(TimeFormat, CultureInfo.InvariantCulture)
        Return "{""Success"":""Y"",""Irn"":" & Q(r.Irn) & ",""CancelDate"":" & Q(r.CancelDate) & "}"
    End Function

    ' Validity: one day per 200 km (at least one), ending at 23:59 of the last day.
    Private Function GenerateEway(root As JsonElement, tokenGstin As String) As String
        Dim r As IrnRecord = Nothing
        If Not Records.TryGetValue(If(Str(root, "Irn"), ""), r) Then Return ErrorBody("2154", "IRN is not found")
        If r.CancelDate IsNot Nothing Then Return ErrorBody("9999", "Invoice is not active")
        If r.EwbNo IsNot Nothing Then Return ErrorBody("4002", "E-way bill is already generated for this IRN: " & r.EwbNo)
        Dim distance As Double = 0
        ' A missing, unreadable or zero Distance gives one day of validity. When 0 is sent, the
        ' IRP instead works the distance out from the PIN codes.
        Double.TryParse(Str(root, "Distance"), NumberStyles.Float, CultureInfo.InvariantCulture, distance)
        Dim now = Date.Now
        Dim days = Math.Max(1, CInt(Math.Ceiling(distance / 200)))
        r.EwbNo = (300000000000L + CLng(HashNumber(r.Irn & "EWB") Mod 100000000000UL)).ToString(CultureInfo.InvariantCulture)
        r.EwbDt = now.ToString(TimeFormat, CultureInfo.InvariantCulture)
        r.EwbValidTill = now.Date.AddDays(days).AddMinutes(-1).ToString(TimeFormat, CultureInfo.InvariantCulture)
        ' Positions read by the program: [6] EwbNo, [9] EwbDt, [13] EwbValidTill, [25] "Success".
        Return "{""Success"":""Y"",""EwbNo"":" & r.EwbNo & ",""EwbDt"":" & Q(r.EwbDt) & ",""EwbValidTill"":" & Q(r.EwbValidTill) &
               ",""Irn"":" & Q(r.Irn) & ",""Alert"":"""",""Message"":""Success""}"
    End Function

    ' Finds the IRN made for docType + docNum (+ docDate when both dates read), preferring the
    ' logged-in GSTIN.
    Private Function GetIrnByDoc(root As JsonElement, tokenGstin As String) As String
        Dim typ = If(Str(root, "docType"), "").Trim(), num = If(Str(root, "docNum"), "").Trim()
        Dim wanted As Date, hasDate = ParseDate(Str(root, "docDate"), wanted)
        Dim found As IrnRecord = Nothing
        For Each r In Records.Values
            Dim d As Date
            If Not String.Equals(r.DocType, typ, StringComparison.OrdinalIgnoreCase) OrElse
               Not String.Equals(r.DocNo, num, StringComparison.OrdinalIgnoreCase) Then Continue For
            If hasDate AndAlso ParseDate(r.DocDate, d) AndAlso d.Date <> wanted.Date Then Continue For
            ' When no match belongs to the logged-in GSTIN, another GSTIN's record is returned,
            ' whereas the IRP searches only the caller's own documents.
            If found Is Nothing OrElse String.Equals(r.Gstin, tokenGstin, StringComparison.OrdinalIgnoreCase) Then found = r
        Next
        If found Is Nothing Then Return ErrorBody("2283", "IRN details are not found for the document")
        ' Positions read by the program: as for irn, but [31] EwbDt and [35] EwbValidTill (quoted).
        Return "{""Success"":""Y"",""AckNo"":" & found.AckNo & ",""AckDt"":" & Q(found.AckDt) & ",""Irn"":" & Q(found.Irn) &
               ",""SignedInvoice"":" & Q(found.SignedInvoice) & ",""SignedQRCode"":" & Q(found.SignedQRCode) &
               ",""Status"":" & Q(If(found.CancelDate Is Nothing, "ACT", "CNL")) & ",""EwbNo"":" & If(found.EwbNo, "null") &
               ",""EwbDt"":" & Q(If(found.EwbDt, "")) & ",""EwbValidTill"":" & Q(If(found.EwbValidTill, "")) & "}"
    End Function

    Private Function ErrorBody(code As String, message As String) As String
        Return "{""Success"":""N"",""ErrorDetails"":[{""ErrorCode"":" & Q(code) & ",""ErrorMessage"":" & Q(message) & "}]}"
    End Function

    Private Function Q(value As String) As String
        Return JsonSerializer.Serialize(value, Quoting)
    End Function

    Private Function Child(element As JsonElement, name As String) As JsonElement
        If element.ValueKind = JsonValueKind.Object Then
            For Each p In element.EnumerateObject()
                If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p.Value
            Next
        End If
        Return Nothing
    End Function

    ' A string or number member as text; Nothing when absent or null.
    Private Function Str(element As JsonElement, name As String) As String
        Dim v = Child(element, name)
        Select Case v.ValueKind
            Case JsonValueKind.String : Return v.GetString()
            Case JsonValueKind.Number, JsonValueKind.True, JsonValueKind.False : Return v.GetRawText()
            Case Else : Return Nothing
        End Select
    End Function

    Private Function ParseDate(text As String, ByRef value As Date) As Boolean
        If String.IsNullOrWhiteSpace(text) Then Return False
        Dim formats = {"dd/MM/yyyy", "d/M/yyyy", "dd-MM-yyyy", "yyyy-MM-dd", "dd/MM/yyyy HH:mm:ss", "dd-MMM-yyyy", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss"}
        Return Date.TryParseExact(text.Trim(), formats, CultureInfo.InvariantCulture, DateTimeStyles.None, value) OrElse
               Date.TryParse(text.Trim(), CultureInfo.InvariantCulture, DateTimeStyles.None, value)
    End Function

    Private Function Sha256Hex(text As String) As String
        Return Convert.ToHexString(SHA256.HashData(Encoding.UTF8.GetBytes(text))).ToLowerInvariant()
    End Function

    Private Function HashNumber(text As String) As ULong
        Return BitConverter.ToUInt64(SHA256.HashData(Encoding.UTF8.GetBytes(text)), 0)
    End Function

    ' A JWS in the shape the IRP signs with (header.payload.signature, base64url); signed here
    ' with HMAC-SHA256 under a fixed stand-in key.
    Private Function Jws(data As String) As String
        ' The header names HS256, while the IRP signs with RS256 under NIC's private key, so these
        ' signatures do not verify against NIC's public key.
        Dim header = B64Url(Encoding.UTF8.GetBytes("{""alg"":""HS256"",""kid"":""EInvoiceStandIn"",""typ"":""JWT""}"))
        Dim payload = B64Url(Encoding.UTF8.GetBytes("{""data"":" & Q(data) & ",""iss"":""NIC""}"))
        Dim signature = HMACSHA256.HashData(Encoding.UTF8.GetBytes("EInvoice stand-in key"), Encoding.UTF8.GetBytes(header & "." & payload))
        Return header & "." & payload & "." & B64Url(signature)
    End Function

    Private Function B64Url(bytes As Byte()) As String
        Return Convert.ToBase64String(bytes).TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
    End Function

End Module
