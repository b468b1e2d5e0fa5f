Partial Class CSP31
    Inherits System.Windows.Forms.Form

End Class
