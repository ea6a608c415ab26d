Imports System.IO
Imports System.Data.SqlClient
Partial Module General_Class
#Region "JEWELLERY SHOP"
#End Region
#Region "METHOD FOR GET BITMAPIMAGE TO IMAGE"

    ''' <summary>
    ''' Compares the image's RawFormat with each known format and returns a lower-case name such as
    ''' "jpeg" or "png". An unmatched format gives "". An exception, such as one caused by a Nothing
    ''' image, gives "jpg", which differs from the "jpeg" returned for a JPEG.
    ''' </summary>
    Public Function Get_ImgExtension(ByVal Image As Image) As String
        Dim ImgExt As String = ""
        Try
            If Image.RawFormat.Equals(Imaging.ImageFormat.Bmp) Then
                ImgExt = "bmp"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Emf)) Then
                ImgExt = "emf"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Exif)) Then
                ImgExt = "exif"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Gif)) Then
                ImgExt = "gif"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Icon)) Then
                ImgExt = "icon"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Jpeg)) Then
                ImgExt = "jpeg"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.MemoryBmp)) Then
                ImgExt = "memorybmp"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Png)) Then
                ImgExt = "png"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Tiff)) Then
                ImgExt = "tiff"
            ElseIf (Image.RawFormat.Equals(Imaging.ImageFormat.Wmf)) Then
                ImgExt = "wmf"
            End If
            Return ImgExt
        Catch ex As Exception
            Return "jpg"
        End Try
    End Function
    ''' <summary>
    ''' Only checks that the value converts to a non-Nothing byte array; the bytes are not examined
    ''' as image data. DBNull fails the conversion and gives False, while an empty array gives True.
    ''' </summary>
    Public Function IsImage(ByVal ImgByte As Object) As Boolean
        Try
            Dim ImgByp() As Byte = CType(ImgByte, Byte())
            If ImgByp Is Nothing Then
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Decodes an image from a byte array, returning Nothing if the value is not a byte array or
    ''' cannot be decoded. The stream is not disposed because an Image created from a stream needs
    ''' that stream for its whole lifetime.
    ''' </summary>
    Public Function Get_Image(ByVal ImgByte As Object) As Image
        Try
            Dim ImgByp() As Byte = CType(ImgByte, Byte())
            Dim ms As New System.IO.MemoryStream(ImgByp, 0, ImgByp.Length)
            ms.Write(ImgByp, 0, ImgByp.Length)
            Dim frmimg As Image = Image.FromStream(ms, True, True)
            Return frmimg
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Reads an entire file into memory using the length reported by FileInfo. A missing file, a
    ''' read error, or a length too large for Integer all return Nothing.
    ''' </summary>
    Public Function Get_ImageByte(ByVal ImgPath As String) As Byte()
        Try
            Dim fi As New System.IO.FileInfo(ImgPath)
            Dim numBytes As Long = fi.Length
            Using fs As New System.IO.FileStream(fi.FullName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                Using br As New System.IO.BinaryReader(fs)
                    Dim data() As Byte = br.ReadBytes(CType(numBytes, Integer))
                    Return data
                End Using
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region

#Region "JEWELLERY SHOP INVOICENO GENERATION"
    ''' <summary>
    ''' Produces the next voucher number as a prefix plus one more than the highest number already
    ''' stored under that prefix in TableName. Special Text values override Type. The prefix comes
    ''' from the group path, or from the normal path with user-wise, daily, monthly and sales or
    ''' purchase variants. Only the daily variant zero-pads the number.
    ''' </summary>
    Public Function InvoiceID(ByVal Type As String, ByVal TableName As String, Optional ByVal UserID As String = "", Optional ByVal Text As String = "", Optional ByVal Account As Integer = 0, Optional ByVal DateV As String = "", Optional ByVal OrnamentType As String = "") As String
        Dim VNo As String = "" : Dim PreDefined As String = "" : Dim Preval As String = "" : Dim ID As Integer
        Dim Pre As String = "" : Dim Suf As String = "" : Dim COMPRE As String = "" : Dim PU As String = ""
        If Text = "ESTIMATE IN SALES" Then Type = "SALESPERFORMA_3"
        If Text = "WHOLESALES" Then Type = "WHOLESALES_101"
        If Text = "ESTIMATE SALES" Then Type = "SALESORDER_4"
        ' The group-wise prefix is the DEFAULTPREFIX of the account's parent. An empty prefix
        ' falls back to the normal path. With prefix "CAS-" and stored numbers "CAS-7" and
        ' "CAS-12", the descending sort puts 12 first and the result is "CAS-13". The jump to OK
        ' skips the later prefix overrides.
        If MAINFORM.GENERAL_OPTIONS_1("Groupvisevno") = 1 And Not Account = 0 Then
            PreDefined = SingleString("Select DEFAULTPREFIX FROM MASTER_ACCOUNT WHERE NAME=(SELECT PARENT FROM MASTER_ACCOUNT WHERE ID='" & Account & "')")
            If PreDefined = "" Then GoTo GOTONORMAL
            PreDefined += "-"
            ID = SingleInteger("Select Convert(Integer,Replace(VNo,'" & PreDefined & "','')) as ID From " & TableName & "  WHERE VNo Like '" & PreDefined & "%' Order By ID Desc", False) + 1
            GoTo OK
        Else
GOTONORMAL:
            PreDefined = SingleString("SELECT DEFAULTPREFIX FROM SETTINGS_VOUCHERPREFIX WHERE SUBFORM=N'" & Type & "'")
            Preval = PreDefined : COMPRE = SingleString("SELECT PREFIX FROM MASTER_COMPANY WHERE ID=N'" & MAINFORM.CompanyName.Tag & "'") 'Company Prefix
            PU = SingleString("SELECT Userprefix FROM MASTER_USER WHERE ID=N'" & MAINFORM.Username.Tag & "'") 'User Prefix
            Suf = SingleString("SELECT Suffix FROM SETTINGS_VOUCHERPREFIX WHERE SUBFORM=N'" & Type & "'") 'Prefix Suffix
            ' The normal prefix joins the default prefix, company prefix, user prefix and suffix,
            ' then adds "-": "SL"+"C1"+"U2"+"" gives "SLC1U2-". Preval keeps the bare default
            ' prefix for the sales and purchase override later.
            PreDefined = PreDefined & COMPRE & PU & Suf & "-"
            ' The default user is the logged-in user's Tag. Val makes it numeric, so a missing tag
            ' gives 0.
            If UserID = "" Then UserID = Val(MAINFORM.Username.Tag)
            If MAINFORM.GENERAL_OPTIONS_1("Uservisevno_sales") = 1 Then
                Try
                    ' Only the text before the first underscore is compared, so "SALES_1" matches
                    ' "SALES". Sales types use only the user prefix; other types add the user
                    ' prefix only when their settings row has USERPREFIX=1.
                    If Type.Split("_")(0) = "SALES" Then
                        PU = SingleString("SELECT Userprefix FROM MASTER_USER WHERE ID=N'" & UserID & "'")
                        PreDefined = PU & "-"
                    ElseIf Type.Split("_")(0) = "OPENINGSTOCK" Then
                        PU = SingleString("SELECT Userprefix FROM MASTER_USER WHERE ID=N'" & UserID & "'")
                        Pre = SingleString("SELECT DEFAULTPREFIX FROM SETTINGS_VOUCHERPREFIX WHERE SUBFORM=N'" & Type & "'")
                        PreDefined = Pre & PU & "-"
                    Else
                        PU = SingleString("SELECT (CASE WHEN USERPREFIX=1 THEN (SELECT UserPrefix FROM Master_User WHERE ID='" & UserID & "') ELSE '' END) FROM SETTINGS_VOUCHERPREFIX WHERE Subform ='" & Type & "'")
                        PreDefined = SingleString("SELECT DEFAULTPREFIX FROM SETTINGS_VOUCHERPREFIX WHERE SUBFORM=N'" & Type & "'") & PU & "-"
                    End If
                Catch ex As Exception
                End Try
            End If
        End If
        ' Sales approval skips the daily and monthly prefixes.
        If Text = "SALES APPROVAL" Then GoTo [Next]
        ' The daily prefix is DateV, "-" and the user prefix. The monthly one drops the first
        ' three characters of DateV, so a day-first value loses its "dd-" part. Substring throws
        ' if DateV is shorter than 3 characters, and nothing here catches it.
        If MAINFORM.GENERAL_OPTIONS_1("DAY_USER_BILL_VNO") And (TableName = "SALESORDER_Header" Or Text = "ESTIMATE IN SALES") Then
            PU = SingleString("SELECT Userprefix FROM MASTER_USER WHERE ID=N'" & UserID & "'")
            PreDefined = DateV + "-" + PU
        ElseIf MAINFORM.GENERAL_OPTIONS_1("MONTH_USER_BILL_VNO") And (TableName.ToLower = "sales_header") Then
            PU = SingleString("SELECT Userprefix FROM MASTER_USER WHERE ID=N'" & UserID & "'")
            PreDefined = DateV.Substring(3) + "-" + PU
        End If
[Next]:
        ' Sales and purchase numbering replaces any earlier prefix with OrnamentType, the bare
        ' default prefix, the company prefix and "-". Because it runs after the daily and monthly
        ' branch, it takes priority over them.
        If Text = "SALES" Then PreDefined = OrnamentType & Preval & COMPRE & "-"
        If TableName.ToLower = "purchase_header" Then PreDefined = OrnamentType & Preval & COMPRE & "-"
        ID = SingleInteger("Select Convert(Integer,Replace(VNo,'" & PreDefined & "','')) as ID From " & TableName & "  WHERE VNo Like '" & PreDefined & "%' Order By ID Desc", False) + 1
OK:
        ' Daily numbers are padded to four digits: 7 becomes "0007" and 45 becomes "0045". Numbers
        ' of four or more digits stay as they are.
        VNo = ID
        If MAINFORM.GENERAL_OPTIONS_1("DAY_USER_BILL_VNO") And (TableName = "SALESORDER_Header" Or Text = "ESTIMATE IN SALES") Then
            If VNo.Length = 1 Then
                VNo = "000" & VNo
            ElseIf VNo.Length = 2 Then
                VNo = "00" & VNo
            ElseIf VNo.Length = 3 Then
                VNo = "0" & VNo
            End If
        End If
        Return PreDefined & VNo
    End Function
#End Region

#Region "CONECTION CLOSED"
    ''' <summary>
    ''' Each Hashtable key is used as a parameter name and its value as the parameter value, with
    ''' the SQL type inferred from the value. Named parameters make the Hashtable's unordered
    ''' iteration harmless. The command is kept in the shared Cmd field. On failure the connection
    ''' is closed, the error logged, and an "Image Only Error" box shown.
    ''' </summary>
    Public Function Cmd_ExecuteParameter(ByVal Qry As String, ByVal HT As Hashtable) As Boolean
        Try
            ConOpen() : Cmd = New SqlCommand(Qry, Con)
            For Each str As String In HT.Keys
                Cmd.Parameters.Add(New SqlParameter(str, HT.Item(str)))
            Next
            Cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            ConClosed() : Error_Update(ex.Message & Qry) : MsgBox("Image Only Error")
            Return False
        End Try
    End Function
#End Region
End Module
