Partial Class TALTAFEN08
    Inherits DevExpress.XtraEditors.XtraForm

End Class
