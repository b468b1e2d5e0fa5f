Partial Class TALTAFEN07
    Inherits DevExpress.XtraEditors.XtraForm

End Class
