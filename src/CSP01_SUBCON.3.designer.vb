Partial Class CSP01_SUBCON
    Inherits System.Windows.Forms.Form

End Class
