' Focus leaving either TbxScrapKGs or TbxTopEndKG calls the same CheckScrap routine, so editing
' either box triggers one shared check.
Partial Public Class CSCTR_UNP
    Inherits System.Windows.Forms.Form

    Private Sub TbxScrapKGs_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxScrapKGs.Leave
        CheckScrap()
    End Sub

    Private Sub TbxTopEndKG_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxTopEndKG.Leave
        CheckScrap()
    End Sub
End Class
