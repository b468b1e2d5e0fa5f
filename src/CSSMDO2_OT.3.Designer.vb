Partial Class CSSMDO2_OT
    Inherits System.Windows.Forms.Form

End Class
