' Stand-in for the DevExpress spreadsheet ribbon UI (DevExpress.XtraSpreadsheet.UI and .Design) as the main
' forms' designers use it: ribbon pages and groups that are plain RibbonPage/RibbonPageGroup (so the commands
' the program puts in them show on the ribbon), and command items that just hold their values. There is no
' spreadsheet control.

Namespace DevExpress.XtraSpreadsheet.UI

    Public Class FileRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Class HomeRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Class PageLayoutRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Class ArrangeRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class CellsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class ChartsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class CommonRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class IllustrationsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class LinksRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class SymbolsRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class TablesRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class

    Public Class SpreadsheetCommandBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem

        Public Property CommandName As String = ""
    End Class

    Public Class SpreadsheetCommandGalleryItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem

        Public Property CommandName As String = ""
        Public Property AlwaysUpdateDescription As Boolean
        Public Property CaptionAsValue As Boolean
        Public Property IsEmptyHint As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraSpreadsheet.Design

    ''' <summary>The font-size combo of the spreadsheet ribbon (values held only).</summary>
    Public Class RepositoryItemSpreadsheetFontSizeEdit
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox

        Public Property Control As Object
    End Class

End Namespace
