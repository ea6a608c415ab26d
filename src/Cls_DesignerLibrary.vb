' Supplies the drop-down choices that a property grid shows for string properties, with one
' StringConverter subclass per kind of choice. Most lists are fixed, but three are built on each
' call: table names split from GUI_Voucher._PTableList, column names from
' General_Class.A_List_Column for a base table picked from EVSANO_Voucher or GUI_Voucher, and
' installed printer names. Those shared voucher fields must be set before the grid opens the
' drop-down, because each call reads them afresh. Every subclass returns True from
' GetStandardValuesSupported, which makes the list appear. None overrides
' GetStandardValuesExclusive, so by the TypeConverter default a typed value outside the list is
' still allowed.
Imports System.Drawing.Printing

''' <summary>
''' Each choice carries a numeric prefix equal to its position in the list, for example "2.Dot" is
''' the third entry, so adding or reordering entries must keep the prefix and position in step.
''' </summary>
Public Class ClsBorderStyle : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("0.Solid")
        pList.Add("1.Dash")
        pList.Add("2.Dot")
        pList.Add("3.Dashdot")
        pList.Add("4.Dashdotdot")
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    ''' <summary>
    ''' Returning True tells the property grid to offer the list from GetStandardValues as a
    ''' drop-down.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Offers four line-drawing choices as plain names without numeric prefixes, unlike ClsBorderStyle.
''' </summary>
Public Class Cls_CUS_BorderStyle : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("None")
        pList.Add("DrawDoubleLine")
        pList.Add("DrawLine")
        pList.Add("DrawStarLine")
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Builds the table choices from the shared GUI_Voucher._PTableList string each time the drop-down
''' opens, so a change to that field shows up the next time the list is requested.
''' </summary>
Public Class ClsBaseTable : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        Try
            Dim table() As String
            ' An empty list yields no choices; a single table name with no "+" yields that name.
            If Not String.IsNullOrEmpty(GUI_Voucher._PTableList) Then
                ' Split keeps empty pieces, so "Sales+Items" yields two choices but "Sales++Items"
                ' yields three, with an empty one in the middle.
                table = GUI_Voucher._PTableList.Split("+"c)
                For i As Integer = 0 To table.Length - 1
                    pList.Add(table(i))
                Next
            End If

        Catch ex As Exception

        End Try
        ' Because the Catch block is empty, any exception still reaches this line and returns
        ' whatever entries were added before it, possibly none.
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Lists the column names of a base table, choosing which voucher's base table to use from the text
''' of the object being edited.
''' </summary>
Public Class ClsBaseField : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        ' create the dynamic selection as you wish.

        Dim pList As New ArrayList
        ' Starts empty so that exactly one of the two branches below decides the table name.
        Dim basetable As String = ""

        ' Context and Context.Instance must not be null here. Any instance whose ToString contains
        ' "EVSANO" in any letter case takes EVSANO_Voucher's base table, and everything else takes
        ' GUI_Voucher's.
        If Context.Instance.ToString.ToUpper.Contains("EVSANO") = True Then basetable = EVSANO_Voucher._PBaseTable Else basetable = GUI_Voucher._PBaseTable

        ' The ArrayList created above is replaced by the list A_List_Column returns for the chosen
        ' table, and the drop-down shows exactly that result.
        pList = General_Class.A_List_Column(basetable)
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

End Class
''' <summary>
''' Offers "Roll" and "Standard", the same pair as ClsPageType, but the two lists are separate, so
''' editing one does not change the other.
''' </summary>
Public Class ClsPaperType : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("Roll")
        pList.Add("Standard")
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function

    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Puts five fixed names first and then appends the installed printers, so the list holds 5 plus
''' the installed-printer count; with three printers installed that gives eight entries.
''' </summary>
Public Class ClsPrinterName : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("Printer1")
        pList.Add("Printer2")
        pList.Add("Printer3")
        pList.Add("Printer4")
        pList.Add("Printer5")
        ' InstalledPrinters is read again on every call, so printers added or removed are
        ' reflected the next time the list opens. Duplicates are kept: an installed printer named
        ' "Printer1" would appear twice.
        For i As Integer = 0 To PrinterSettings.InstalledPrinters.Count - 1
            pList.Add(PrinterSettings.InstalledPrinters(i))
        Next
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Offers the two page orientations, Portrait and Landscape, as plain strings.
''' </summary>
Public Class ClsPaperName : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("Portrait")
        pList.Add("Landscape")
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Lists twelve voucher kinds. The strings are stored with their exact spelling and case, so any
''' code that compares against them must match them character for character.
''' </summary>
Public Class ClsBilltype : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("Sales")
        pList.Add("Salesreturn")
        pList.Add("Salesestimate")
        pList.Add("Purchase")
        pList.Add("PurchaseReturn")
        pList.Add("Purchaseetimate")
        pList.Add("Cashreceipt")
        pList.Add("Cashpayment")
        pList.Add("Bankreceipt")
        pList.Add("Bankpayment")
        pList.Add("pdcreceipt")
        pList.Add("pdcpayment")
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Offers "None", "Image" and "Color" as background choices.
''' </summary>
Public Class ClsBackType : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("None")
        pList.Add("Image")
        pList.Add("Color")
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' The "Body" entries are separate choices from the plain Line, Rectangle, Ellipse and Curve
''' shapes, giving twelve entries in total, including "None".
''' </summary>
Public Class ClsShape : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("None")
        pList.Add("Line")
        pList.Add("Verticalline")
        pList.Add("Rectangle")
        pList.Add("Ellipse")
        pList.Add("FillRectangle")
        pList.Add("FillEllipse")
        pList.Add("Curve")
        pList.Add("BodyLine")
        pList.Add("BodyRectangle")
        pList.Add("BodyCircle")
        pList.Add("BodyCurve")

        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
''' <summary>
''' Supplies the same two strings as ClsPaperType, in the same order.
''' </summary>
Public Class ClsPageType : Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValues(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim pList As New ArrayList
        pList.Add("Roll")
        pList.Add("Standard")
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(pList)
    End Function
    Public Overrides Function GetStandardValuesSupported(ByVal Context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
