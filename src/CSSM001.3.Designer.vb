Partial Class CSSM001
    Inherits System.Windows.Forms.Form

End Class
