Partial Public Class CSBR01
    Inherits System.Windows.Forms.Form

End Class
