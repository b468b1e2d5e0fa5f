Partial Class TALTAFEN04
    Inherits DevExpress.XtraEditors.XtraForm

End Class
