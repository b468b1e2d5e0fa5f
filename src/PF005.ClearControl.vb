' Returns the form to a blank state by emptying its text boxes, unchecking its flag check boxes,
' re-enabling saving and removing the rows held in DataSet1.
Partial Public Class PF005
    Inherits System.Windows.Forms.Form

    Private Sub ClearControl()
        TbxGrade.Text = ""
        TbxRootMatNo.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxDueDate.Text = ""
        TbxCoilNo.Text = ""
        TbxInMC.Text = ""
        TbxPartCode.Text = ""
        TbxCustCode.Text = ""
        TbxSkidSize.Text = ""
        TbxInDate.Text = ""
        TbxInNo.Text = ""
        TbxInType.Text = ""
        ' Flag check boxes are reset to unchecked among the text boxes, not gathered in one place,
        ' so a new field's reset goes beside its neighbours.
        ChkInFlag.Checked = False
        TbxOrderSheetNo.Text = ""
        TbxJobNo.Text = ""
        TbxMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxSize.Text = ""
        TbxOD.Text = ""
        tbxActualOD.Text = ""
        TbxID.Text = ""
        TbxInQty.Text = ""
        TbxInWt.Text = ""
        TbxStArea.Text = ""
        TbxOutQty.Text = ""
        TbxOutWt.Text = ""
        TbxRamainQty.Text = ""
        TbxRemainWt.Text = ""
        TbxOutDate.Text = ""
        TbxOutNo.Text = ""
        ChkOutFlag.Checked = False
        TbxOutMC.Text = ""
        TbxOutType.Text = ""
        ChkConsignFlag.Checked = False
        TbxRemark.Text = ""
        ChkChangeSpec.Checked = False
        ChkSplitFlag.Checked = False
        TbxNewMat.Text = ""
        TbxNewSpec.Text = ""
        TbxNewSize.Text = ""
        TbxWhCode.Text = ""
        TbxClaimNo.Text = ""
        tbxNCPNo.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
        ' BtnSave is enabled whatever its state was before the reset.
        BtnSave.Enabled = True
        ' DataSet.Clear removes every row from all its tables but keeps their schema. It runs
        ' last, after the controls are blanked.
        DataSet1.Clear()
    End Sub
End Class
