Partial Public Class CSCTO
    Inherits System.Windows.Forms.Form

End Class
