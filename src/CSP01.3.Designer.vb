Partial Class CSP01
    Inherits System.Windows.Forms.Form

End Class
