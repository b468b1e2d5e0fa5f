Partial Class CSSMDO_OT
    Inherits System.Windows.Forms.Form

End Class
