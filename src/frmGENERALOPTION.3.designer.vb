Partial Class frmGENERALOPTION
    Inherits DevExpress.XtraEditors.XtraForm

End Class
