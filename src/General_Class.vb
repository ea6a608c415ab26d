Imports System.Data.SqlClient
Imports DevExpress.XtraSpreadsheet.Model
Imports System.Text
Imports System.Net.Mime.MediaTypeNames
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Module General_Class
    ''' <summary>
    ''' The single shared connection for the module; ConOpen replaces it with a fresh instance,
    ''' SETConOpen hands it out, and ConClosed closes it, so callers share whichever instance was
    ''' opened last.
    ''' </summary>
    Dim Con As SqlConnection
    Dim Cmd As SqlCommand
    Dim Dr As SqlDataReader
    Dim Da As SqlDataAdapter
    Dim Dt As DataTable
    Dim jsonSring As String = ""
    'E-invoice
    Dim TokenID As String = ""
    ''' <summary>
    ''' Holds the login request body and the session token of the most recent e-invoice call; each
    ''' call below overwrites both before use.
    ''' </summary>
    Dim TokenJSON As String = ""

    ''' <summary>
    ''' Returns True only when a new connection was opened here. An already open connection falls
    ''' through and yields False, and a connection stuck in Connecting is closed first so the Closed
    ''' branch rebuilds it. When Con has not been created yet, reading its State throws and the
    ''' catch block builds and opens the connection instead.
    ''' </summary>
    Public Function ConOpen() As Boolean
        Try
            If Con.State = ConnectionState.Connecting Then Con.Close()
            If Con.State = ConnectionState.Closed Then
                Con = New SqlConnection
                Con.ConnectionString = My.Settings.ConnectionString
                Con.Open()
                Return True
            End If
        Catch ex As Exception
            Try
                Con = New SqlConnection
                Con.ConnectionString = My.Settings.ConnectionString
                Con.Open()
                Return True
            Catch ex2 As Exception
            End Try
        End Try
        Return False
    End Function
    Public Function SETConOpen() As SqlConnection
        Return Con
    End Function
    Sub ConClosed()
        Try
            ' Errors are swallowed, so calling this when Con was never created, or is already
            ' closed, does nothing.
            If Con.State = ConnectionState.Open Then Con.Close()
        Catch ex As Exception
        End Try
    End Sub
    Function Sys_IPAddress() As String
        Dim strHostName As String
        Dim strIPAddress As String
        strHostName = System.Net.Dns.GetHostName()
        ' Takes the first entry of the host's address list, whatever its address family, so on
        ' machines with several adapters the result depends on list order.
        strIPAddress = System.Net.Dns.GetHostByName(strHostName).AddressList(0).ToString()
        Return strIPAddress
    End Function
    Function Sys_HostName() As String
        Dim strHostName As String
        strHostName = System.Net.Dns.GetHostName()
        Return strHostName
    End Function

    ''' <summary>
    ''' Reads the volume serial of the drive holding the application folder through late-bound COM.
    ''' Returns "-1" when the drive is not ready and an empty string when the COM call fails; the
    ''' Long is converted to text on return.
    ''' </summary>
    Function Sys_HardDriveNo() As String
        Try
            Dim No As Long
            Dim fso, d
            fso = CreateObject("Scripting.FileSystemObject")
            d = fso.GetDrive(fso.GetDriveName(System.AppDomain.CurrentDomain.BaseDirectory))
            If d.isReady Then
                No = d.SerialNumber
            Else
                No = -1
            End If
            d = Nothing
            fso = Nothing
            Return No
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' If reading the OS name throws, a fixed name is returned in its place; otherwise the property
    ''' is read a second time for the result.
    ''' </summary>
    Function Sys_OSName() As String
        Try
            Dim OSName As String = My.Computer.Info.OSFullName
        Catch ex As Exception
            Return "Microsoft Windows 7 Ultimate"
        End Try
        Return My.Computer.Info.OSFullName

    End Function

    Function Sys_ComputerName() As String
        Return My.Computer.Name
    End Function
    ''' <summary>
    ''' Hashes the company name, a fixed separator and the drive serial into a 32-character
    ''' lowercase hex MD5 string. With exactly one company row the name comes from the main form
    ''' caption; otherwise it is read from the row with id 1.
    ''' </summary>
    Function Sys_Security() As String
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim data As [Byte]()
        Dim result As [Byte]()
        Dim Str As String = ""
        If SingleInteger("Select Count(*) from Master_Company", False) = 1 Then
            Str = MAINFORM.CompanyName.Caption + "~telvirix~" + Sys_HardDriveNo().ToString
        Else
            Dim ComName As String
            ComName = SingleString("Select Name from Master_Company where id=1")
            Str = ComName + "~telvirix~" + Sys_HardDriveNo().ToString
        End If

        data = System.Text.Encoding.ASCII.GetBytes(Str)
        result = md5.ComputeHash(data)
        Dim strBuilder As New System.Text.StringBuilder()

        For Each b As Byte In result
            strBuilder.Append(b.ToString("x2"))
        Next
        Return strBuilder.ToString()

    End Function
    ''' <summary>
    ''' Opens the customer form either for editing (ID given) or for creating a new account
    ''' pre-filled from TXT. On OK, writes the saved name to Obj.Text and its account id to Obj.tag,
    ''' both late bound, so Obj must expose Text and Tag.
    ''' </summary>
    Public Function EDIT_ACCOUNT(ByVal Obj As Object, ByVal ID As Integer, ByVal RootNode As String, ByVal AccountType As Integer, ByVal TXT As String, Optional ByVal ROOT As String = "") As Boolean
        ' With an "unknown" root, the account is resolved by exact name; no match returns False
        ' without showing the form.
        If RootNode = "unknown" Then
            ID = SingleInteger("Select ID from Master_Account where Name='" & TXT.Replace("'", "''") & "'", False)
            If ID = 0 Then Return False
        End If
        ' The alphabetically first group name under the given root is passed to the form as its
        ' default group.
        Dim Groupinfo As String = SingleString("Select min(Name) From MASTER_ACCOUNT Where IsGroup=1 and root='" & RootNode.Replace("'", "''") & "'")
        Using FRM As New frmAddCustomer
            FRM.TopMost = True
            If ID = 0 Then
                Dim NoTest As Double = Val(TXT)
                ' A 10-digit number is taken as a phone number rather than a name. For example
                ' "9876543210" gives Val 9876543210, length 10, so it goes to Phone1txt; "Ravi"
                ' gives 0, length 1, and stays the name; "0123456789" loses its leading zero to
                ' 123456789, length 9, and is also kept as the name.
                If NoTest.ToString.Length = 10 Then
                    FRM.Phone1txt.Text = TXT
                    TXT = ""
                End If
                FRM.Fullnametxt.Text = TXT
                FRM.Root = ROOT
                FRM.AccountType = AccountType
                FRM.Groupinfo = Groupinfo
            Else
                FRM.ID = ID
            End If
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                Obj.Text = FRM.Text
                ' The id is looked up again by the saved name, so if several accounts share that
                ' name the query's first result wins, and no match gives 0.
                Obj.tag = SingleInteger("Select id From MASTER_ACCOUNT Where Name='" & FRM.Text.Replace("'", "''") & "'", False)
                Return True
            End If
        End Using
        Return False
    End Function
    ''' <summary>
    ''' Expects a JSON array of objects. Columns come only from the first object's property names,
    ''' all typed as String; an empty array returns a table with no columns. A later object with a
    ''' property missing from the first object fails when its value is assigned, and a non-object
    ''' element fails the JObject cast.
    ''' </summary>
    Public Function ConvertJsonToDataTable(json As String) As DataTable
        Dim Dt As New DataTable
        Dim data As JArray = JArray.Parse(json)
        'If no data than return empty datatable
        If data.Count = 0 Then
            Return Dt
        End If

        For Each col As JProperty In data(0)
            Dt.Columns.Add(col.Name, GetType(String))
        Next

        For Each row As JObject In data
            Dim nrow As DataRow = Dt.NewRow
            For Each r As JProperty In row.Properties
                nrow(r.Name) = r.Value.ToString()
            Next
            Dt.Rows.Add(nrow)
        Next
        Return Dt
    End Function
    Public Function Get_Security(ByVal str As String) As String
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim data As [Byte]()
        Dim result As [Byte]()

        data = System.Text.Encoding.ASCII.GetBytes(str)
        result = md5.ComputeHash(data)
        Dim strBuilder As System.Text.StringBuilder = New System.Text.StringBuilder()

        For Each b As Byte In result
            strBuilder.Append(b.ToString("x2"))
        Next

        Return strBuilder.ToString()
    End Function
    ''' <summary>
    ''' DR travels to the dialog through Tag. The dialog's result is returned only when it equals
    ''' the expected DialogResult; any other outcome returns Abort.
    ''' </summary>
    Public Function MSG_BOX(ByVal DR As String, ByVal TITLE As String, ByVal MSG As String, ByVal DialogResult As DialogResult) As DialogResult
        Using FRM As New Message_Box
            FRM.Tag = DR
            FRM.Text = TITLE
            FRM.Label1.Text = MSG
            If FRM.ShowDialog = DialogResult Then Return FRM.DialogResult
        End Using
        Return DialogResult.Abort
    End Function
    ''' <summary>
    ''' Two POSTs in order: a login that yields a token, then the cancel request carrying it. Any
    ''' exception, including a failed token split, returns the literal "ErrorMessage".
    ''' </summary>
    Function EinvoiceIRNCancel(ByVal V_No As String, ByVal Irn As String) As String
        Try
            Dim TranFilePath As String = ""
            Dim byteArray As Byte()
            Dim TokenUri As Uri
            Dim GstNO As String
            Dim InputJSON As String = ""
            Dim ResJSON As String = ""
            'Token Start 
            InputJSON = "{""Irn"": " + JsonConvert.ToString(Irn) + ",  ""CnlRsn"": ""1"",  ""CnlRem"": ""Double Entry""}"
            TokenJSON = " {""userId"":""YOUR_USER_ID"",    ""password"":""YOUR_PASSWORD"",""gst"":""SellerGST""}"
            ' The seller GST number comes from the company of the highest Company value recorded
            ' for this voucher in GSTR1B.
            GstNO = SingleString("Select Register from Master_Company Where ID=(Select max(Company)  from GSTR1B where vno='" + V_No.Replace("'", "''") + "')")
            TokenJSON = TokenJSON.Replace("SellerGST", GstNO)
            byteArray = System.Text.Encoding.UTF8.GetBytes(TokenJSON)
            TokenUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/auth/login")
            ResJSON = SendRequest(TokenUri, byteArray, "application/json", "POST", "")
            Dim MID As String = """"
            ' Splitting on double quotes and taking element 3 picks the first string value in the
            ' response. For {"token":"abc",...} the pieces are "{", "token", ":", "abc", so "abc"
            ' is used; this depends on the token being the first property and a string.
            TokenID = ResJSON.Split(MID)(3)
            'Token End
            byteArray = System.Text.Encoding.UTF8.GetBytes(InputJSON)
            TokenUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/einvoice/irn/cancel")
            ResJSON = SendRequest(TokenUri, byteArray, "application/json", "POST", TokenID)
            ResJSON = ResJSON
            Return ResJSON
        Catch ex As Exception
            Return "ErrorMessage"
        End Try
    End Function
    Function EinvoiceGetEWay(ByVal V_No As String, ByVal Irn As String, ByVal Distance As String, ByVal TransMode As String, ByVal TransId As String, ByVal TransName As String, ByVal TransDocDt As String, ByVal TransDocNo As String, ByVal VehNo As String, ByVal VehType As String) As String
        Try
            Dim TranFilePath As String = ""
            Dim byteArray As Byte()
            Dim TokenUri As Uri
            Dim GstNO As String
            Dim InputJSON As String = ""
            Dim ResJSON As String = ""
            'Token Start 
            If TransId.Replace(" ", "") <> "" Then TransId = JsonConvert.ToString(TransId) Else TransId = "null"
            If TransName.Replace(" ", "") <> "" Then TransName = JsonConvert.ToString(TransName) Else TransName = "null"
            ' Distance and TransMode must already be JSON scalars: "120" is sent as the number
            ' 120, while text such as abc fails to parse and the method returns "ErrorMessage".
            InputJSON = "{""Irn"": " + JsonConvert.ToString(Irn) + ",  ""Distance"":" + JsonScalar(Distance) + ",  ""TransMode"": " + JsonScalar(TransMode) + ",  ""TransId"": " + TransId + ",  ""TransName"": " + TransName + ",  ""TransDocDt"": " + JsonConvert.ToString(TransDocDt) + ",  ""TransDocNo"": " + JsonConvert.ToString(TransDocNo) + ", ""VehNo"": " + JsonConvert.ToString(VehNo) + ",  ""VehType"": " + JsonConvert.ToString(VehType) + "}"
            TokenJSON = " {""userId"":""YOUR_USER_ID"",    ""password"":""YOUR_PASSWORD"",""gst"":""SellerGST""}"
            GstNO = SingleString("Select Register from Master_Company Where ID=(Select Max(Company)  from GSTR1B where vno='" + V_No.Replace("'", "''") + "')")
            TokenJSON = TokenJSON.Replace("SellerGST", GstNO)
            byteArray = System.Text.Encoding.UTF8.GetBytes(TokenJSON)
            TokenUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/auth/login")
            ResJSON = SendRequest(TokenUri, byteArray, "application/json", "POST", "")
            Dim MID As String = """"
            TokenID = ResJSON.Split(MID)(3)
            'Token End
            byteArray = System.Text.Encoding.UTF8.GetBytes(InputJSON)
            TokenUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/einvoice/eway")
            ResJSON = SendRequest(TokenUri, byteArray, "application/json", "POST", TokenID)
            ResJSON = ResJSON
            Return ResJSON
        Catch ex As Exception
            Return "ErrorMessage"
        End Try
    End Function
    ''' <summary>
    ''' Parses the text as JSON and accepts only a scalar value, returning its compact form; an
    ''' array or object throws FormatException. For example "[1]" is rejected and "\"5\"" is
    ''' returned as "5" with its quotes.
    ''' </summary>
    Private Function JsonScalar(ByVal value As String) As String
        Dim token As JToken = JToken.Parse(value)
        If Not TypeOf token Is JValue Then Throw New FormatException()
        Return token.ToString(Newtonsoft.Json.Formatting.None)
    End Function
    ''' <summary>
    ''' Looks up the IRN record for an invoice by document type INV, number and date, using the same
    ''' login-then-request order as the other e-invoice calls.
    ''' </summary>
    Function EinvoiceIRNUpdate(ByVal V_No As String, ByVal V_Date As String) As String
        Try
            Dim TranFilePath As String = ""
            Dim byteArray As Byte()
            Dim TokenUri As Uri
            Dim GstNO As String
            Dim InputJSON As String = ""
            Dim ResJSON As String = ""
            'Token Start 
            InputJSON = " {    ""docType"": ""INV"",    ""docNum"": " + JsonConvert.ToString(V_No) + ",    ""docDate"": " + JsonConvert.ToString(V_Date) + "} "
            TokenJSON = " {""userId"":""YOUR_USER_ID"",    ""password"":""YOUR_PASSWORD"",""gst"":""SellerGST""}"
            GstNO = SingleString("Select Register from Master_Company Where ID=(Select Max(Company)  from GSTR1B where vno='" + V_No.Replace("'", "''") + "')")
            TokenJSON = TokenJSON.Replace("SellerGST", GstNO)
            byteArray = System.Text.Encoding.UTF8.GetBytes(TokenJSON)
            TokenUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/auth/login")
            ResJSON = SendRequest(TokenUri, byteArray, "application/json", "POST", "")
            Dim MID As String = """"
            TokenID = ResJSON.Split(MID)(3)
            'Token End
            byteArray = System.Text.Encoding.UTF8.GetBytes(InputJSON)
            TokenUri = New Uri(My.Settings.EInvoiceURL & "/api/v1/einvoice/get-irn/doc")
            ResJSON = SendRequest(TokenUri, byteArray, "application/json", "POST", TokenID)
            ResJSON = ResJSON
            Return ResJSON
        Catch ex As Exception
            Return "ErrorMessage"
        End Try
    End Function
End Module
