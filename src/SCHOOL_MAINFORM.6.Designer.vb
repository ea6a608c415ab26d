Partial Class SCHOOL_MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
