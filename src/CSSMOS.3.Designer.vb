Partial Class CSSMOS
    Inherits System.Windows.Forms.Form

End Class
