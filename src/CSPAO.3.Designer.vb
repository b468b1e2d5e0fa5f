Partial Class CSPAO
    Inherits System.Windows.Forms.Form

End Class
