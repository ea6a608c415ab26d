' Packs a day, month and year into a letter-delimited string padded with current time fields, and
' turns digits into letters and back. It reads such strings back as slash dates. It also checks
' that the Master_Company query runs and hashes machine details with the year into a hex key. The
' Canvas functions share one layout: split on "+" after separator replacement, field 1 is the day,
' 4 the year and 6 the month. Get_SearchDB_Datatable fills the module-level Dt, so callers share
' that table.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports System.Windows.Forms
Imports DevExpress.XtraSpreadsheet

Partial Module General_Class


#Region "Canvas Date Convert--------14082020"

    Public Function Get_Canvas_Convert_Date(Str As String) As String
        Try
            ' Every separator letter becomes "+", so "1T5Z7X10M2021L9F3I123" splits into eight
            ' fields and this returns "5/3/2021" (day/month/year); a short or malformed string
            ' ends in the Catch and returns "".
            Str = Str.Replace("T", "+").Replace("Z", "+").Replace("X", "+").Replace("M", "+").Replace("L", "+").Replace("F", "+").Replace("I", "+")

            Dim Spllit() As String = Str.Split("+")


            Dim Final_Date As String = Spllit(1) & "/" & Spllit(6) & "/" & Spllit(4)

            Return Final_Date

        Catch ex As Exception
            Return ""
        End Try

    End Function

    Public Function Get_Canvas_UPDate(Str As String) As String


        ' The separator letters never overlap the digit letters that Set_Date_Canvas_Reverse maps,
        ' so both replacements can run on the same string.
        Str = Str.Replace("T", "+").Replace("Z", "+").Replace("X", "+").Replace("M", "+").Replace("L", "+").Replace("F", "+").Replace("I", "+")

        Str = Set_Date_Canvas_Reverse(Str)


        Dim Spllit() As String = Str.Split("+")


        ' Adds one to the year. Field 6 goes into the dd parameter and field 1 into MM, so the two
        ' swap slots in the rebuilt string.
        Dim OutPut = Get_Date_Canvas(CInt(Spllit(6)), CInt(Spllit(1)), CInt(Val(Spllit(4)) + 1))

        OutPut = Set_Date_Canvas(OutPut)

        Return OutPut

    End Function

    Public Function Get_Date_Canvas(dd As Integer, MM As Integer, yyyy As Integer) As String

        ' Only dd, yyyy and MM carry data. The other fields come from the clock, so two calls with
        ' the same date usually give different strings.
        Dim Str As String = Now.DayOfWeek & "T" & dd & "Z" & Now.Minute & "X" & Now.Hour & "M" & yyyy & "L" & Now.Second & "F" & MM & "I" & Now.Millisecond

        Return Str

    End Function


    Public Function Get_Canvas_Date(Str As String) As String

        Try
            Str = Str.Replace("T", "+").Replace("Z", "+").Replace("X", "+").Replace("M", "+").Replace("L", "+").Replace("F", "+").Replace("I", "+")

            Dim Spllit() As String = Str.Split("+")


            ' Unlike Get_Canvas_Convert_Date, this orders the result month/day/year and passes it
            ' through the digit-to-letter step.
            Dim Final_Date As String = Spllit(6) & "/" & Spllit(1) & "/" & Spllit(4)

            Final_Date = Set_Date_Canvas(Final_Date)

            Return Final_Date

        Catch ex As Exception
            Return ""
        End Try

    End Function

#End Region

#Region "Connection status----14082020"

    Public Function ConStatus() As Boolean

        Try
            ConOpen()
            Cmd = New SqlCommand("Select Id from Master_Company", Con)
            Dim res As String


            ' ExecuteScalar runs up to three times here. Each run sends the query again on the
            ' shared Con and Cmd.
            If IsDBNull(Cmd.ExecuteScalar) Then
                res = 0
            Else

                If Cmd.ExecuteScalar Is Nothing Then
                    res = 0
                Else
                    res = Cmd.ExecuteScalar.ToString
                End If

            End If


            If res.ToLower = "true" Then
                res = 1
            ElseIf res.ToLower = "false" Then
                res = 0
            End If

            ' True means the query ran without raising. The value read into res does not change
            ' the result.
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

#End Region

#Region "Security Function----------------14082020"

    Public Function Sys_amc_Security() As String

        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim b() As Byte
        Dim i As Byte
        Dim s As New System.Text.StringBuilder
        Dim data As String

        ' The year appears three times, so the hash changes when the calendar year changes on the
        ' same machine.
        data = Now.Year & Sys_HostName() & Now.Year & Sys_HardDriveNo() & Sys_ComputerName() & Sys_OSName() & Now.Year

        b = md5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(data))
        For Each i In b
            ' "x2" writes each of the 16 MD5 bytes as two lowercase hex digits, giving 32
            ' characters.
            s.Append(i.ToString("x2"))
        Next
        Return s.ToString

    End Function

#End Region

#Region "Canvas Date Encrypt-Decrypt----14082020"

    Public Function Set_Date_Canvas(Str As String) As String

        Try

            ' The map is one-to-one over 0–9, so Set_Date_Canvas_Reverse undoes it; "5/3/2021"
            ' becomes "K/D/URUG".
            Str = Str.Replace("0", "R").Replace("1", "G").Replace("2", "U").Replace("3", "D").Replace("4", "A").Replace("5", "K").Replace("6", "C").Replace("7", "B").Replace("8", "O").Replace("9", "N")
        Catch ex As Exception

        End Try

        Return Str

    End Function

    Public Function Set_Date_Canvas_Reverse(Str As String) As String

        Try

            Str = Str.Replace("R", "0").Replace("G", "1").Replace("U", "2").Replace("D", "3").Replace("A", "4").Replace("K", "5").Replace("C", "6").Replace("B", "7").Replace("O", "8").Replace("N", "9")
        Catch ex As Exception

        End Try

        Return Str

    End Function

#End Region

#Region "DB Query Search-----------------21082020"
    Public Function Get_SearchDB_Datatable(ByVal Qry As String, ByVal ConStr As String) As DataTable
        Dim isTimeOutExp As Boolean = False
        Try
            Using nCon As New SqlConnection()
            nCon.ConnectionString = ConStr
            nCon.Open()

            Dim nAdp As SqlDataAdapter
            nAdp = New SqlDataAdapter(Qry, nCon)
            Using nAdp
                ' A new table is assigned to the module-level Dt on each call. Earlier callers
                ' holding the old reference keep their data.
                Dt = New DataTable
                nAdp.Fill(Dt)
            End Using

            Return Dt
            End Using

        Catch ex As Exception

            ' Whether or not the message matches the timeout text, the function ends by returning
            ' Nothing.
            If ex.Message.Contains("Timeout expired.  The timeout period elapsed prior to completion of the operation or the server is not responding") Then
                isTimeOutExp = True
            Else
                Return Nothing
            End If

        End Try
        Return Nothing
    End Function
#End Region


End Module
