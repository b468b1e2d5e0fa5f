Partial Class CS_PLAN
    Inherits System.Windows.Forms.Form

End Class
