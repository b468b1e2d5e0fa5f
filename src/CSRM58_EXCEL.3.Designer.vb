Partial Class CSRM58_EXCEL
    Inherits System.Windows.Forms.Form

End Class
