Partial Class SUPER_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private WithEvents ribbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Private WithEvents iExit As DevExpress.XtraBars.BarButtonItem
    Private WithEvents siStatus As DevExpress.XtraBars.BarStaticItem
    Private WithEvents siInfo As DevExpress.XtraBars.BarStaticItem
    Private WithEvents SK_SKINS As DevExpress.XtraBars.RibbonGalleryBarItem
    Private WithEvents HP_HELP As DevExpress.XtraBars.BarButtonItem
    Private WithEvents HP_ABOUT As DevExpress.XtraBars.BarButtonItem
    Private WithEvents ribbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar

End Class
