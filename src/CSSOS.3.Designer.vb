Partial Class CSSOS
    Inherits System.Windows.Forms.Form

End Class
