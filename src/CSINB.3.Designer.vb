Partial Class CSINB
    Inherits DevExpress.XtraEditors.XtraForm

End Class
