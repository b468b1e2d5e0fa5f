Partial Class CSPAR
    Inherits System.Windows.Forms.Form

End Class
