Partial Class CSPAR2
    Inherits System.Windows.Forms.Form

End Class
