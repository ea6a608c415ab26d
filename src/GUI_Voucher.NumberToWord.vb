' Converts a numeric string to words by passing the whole part and the Type selector to NumToWord,
' keeping at most two fractional digits.
Imports System.Data.SqlClient
Imports SelnoNix.General_Class
Imports DevExpress.XtraGrid.Columns
Imports SelnoNix.VB_MODULES.CLS_CONTROLS

Partial Public Class GUI_Voucher
    Inherits DevExpress.XtraEditors.XtraForm


    ''Function For Number To Rupees Conversion
    Function NumberToWord(ByVal Number As String, ByVal Type As String) As String
        ' If any step throws, the catch is silent and the method returns this initial value.
        Dim dblNumber As String = ""

        Try
            Dim Rupees As Integer = Val(Number)
            ' For "12.25", the text "12." is removed from the front, which leaves cent as 25.
            Dim cent As Integer = Val(Number.Replace(CStr(CInt(Number)) & ".", ""))
            Dim bb As String = NumToWord(Rupees, Type)
            Dim ss As String = ""


            ' A longer fraction, such as 345, keeps only its first two digits, giving 34.
            If cent.ToString.Length > 2 Then
                cent = Val(cent.ToString.Substring(0, 2))
            End If

            If Type.ToUpper.Contains("TAMIL") Then
                If cent <> 0 Then
                End If
            Else
                If cent <> 0 Then
                End If
            End If


            dblNumber = bb + ss
        Catch ex As Exception

        End Try
        Return dblNumber


    End Function

End Class
