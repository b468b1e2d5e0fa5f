Partial Class CSP02
    Inherits System.Windows.Forms.Form

End Class
