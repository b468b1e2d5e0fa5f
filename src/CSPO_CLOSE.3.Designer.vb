Partial Class CSPO_CLOSE
    Inherits System.Windows.Forms.Form

End Class
