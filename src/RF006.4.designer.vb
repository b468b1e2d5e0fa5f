Partial Class RF006
    Inherits System.Windows.Forms.Form

End Class
