Partial Class SUPER_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
