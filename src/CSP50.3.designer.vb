Partial Class CSP50
    Inherits DevExpress.XtraEditors.XtraForm

End Class
