Imports System.ComponentModel

''' <summary>
''' Property grid object for a header line. It holds no state: bill type, bill name and line head
''' share the same EVSANO_Voucher fields as the field panel, and line count and height are kept as text
''' and shown read-only.
''' </summary>
Public Class EvsaNo_Head_Property
    Inherits StringConverter
#Region "01.GENERAL"
    <Category("01.GENERAL"), [ReadOnly](True), TypeConverter(GetType(ClsBilltype))> _
Public Property H01_BILLFOR() As String
        Get
            Return EVSANO_Voucher._PBillFor
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._PBillFor = value
        End Set
    End Property

    <Category("01.GENERAL"), [ReadOnly](True)> _
    Public Property H02_BILLNAME() As String
        Get
            Return EVSANO_Voucher._PBillName
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._PBillName = value
        End Set
    End Property
#End Region

#Region "02.LINE"
    <Category("02.LINE"), [ReadOnly](True)> _
Public Property H03_LINEHEAD() As String
        Get
            Return EVSANO_Voucher._LLineHead
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._LLineHead = value
        End Set
    End Property

    <Category("02.LINE"), [ReadOnly](True)> _
Public Property H04_TOTALLINES() As String
        Get
            Return EVSANO_Voucher._HTotalLines
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._HTotalLines = value
        End Set
    End Property

    <Category("02.LINE"), [ReadOnly](True)> _
Public Property H05_TOTALHEIGHT() As String
        Get
            Return EVSANO_Voucher._HTotalHeight
        End Get
        Set(ByVal value As String)
            EVSANO_Voucher._HTotalHeight = value
        End Set
    End Property
#End Region

End Class
