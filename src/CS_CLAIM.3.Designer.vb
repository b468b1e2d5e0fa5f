Partial Class CS_CLAIM
    Inherits System.Windows.Forms.Form

End Class
