Partial Class CSCTR_S
    Inherits System.Windows.Forms.Form

End Class
