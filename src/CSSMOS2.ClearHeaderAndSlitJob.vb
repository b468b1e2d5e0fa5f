' Resets the order header and the slitting-job panels of this form to blank or default values.
' ClearSlitJob sets the order: the material-use fields are emptied and the pallet search box is
' cleared first, so ClearSlitJob_MaterialResult then rebuilds the five result items from those
' already-cleared values. After that, the cost and sale-price sections are cleared. The shared
' state it touches includes the MatDensity field and the sqlconn connection, which is handed to
' every result item.
Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

#Region "SubFunction New Job Aug2018"

    Private Sub ClearHeader()
        TbxJobNo.Text = ""
        TbxOrderCustCode.Text = ""
        TbxOrderCustName.Text = ""
        ' Choosing index 0 puts the delivery type back on its first entry rather than leaving it
        ' blank, so the combo must hold at least one item or this assignment throws.
        CboDeliveryType.SelectedIndex = 0
        TbxOrderRefNo.Text = ""
        TbxDebitTo.Text = ""
        TbxCredit.Text = ""
        TbxHandTo.Text = ""
        LueDeliveryPlace.EditValue = Nothing
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxCreditExpireDate.Text = ""
    End Sub

    Private Sub ClearSlitJob()
        ' This must run before ClearSlitJob_MaterialResult, because that method reads the
        ' quantity, weight, size and ID fields reset here.
        Call ClearSlitJob_MaterialUse()
        Slit_TbxPalleteNoSearch.Text = ""
        Call ClearSlitJob_MaterialResult()
        Call ClearSlitJob_MaterialCost()
        Call ClearSlitJob_SalePrice()
    End Sub

    Private Sub ClearSlitJob_MaterialUse()
        Slit_TbxPONo.Text = ""
        Slit_TbxCondition.Text = ""
        Slit_TbxMatSpec.Text = ""
        Slit_TbxMatAlloy.Text = ""
        Slit_TbxMatSize.Text = ""
        Slit_TbxMatTemper.Text = ""
        Slit_TbxMatRemainQty.EditValue = 0
        Slit_TbxMatRemainWt.EditValue = 0
        Slit_TbxUseQty.EditValue = 0
        Slit_TbxUseL.EditValue = 0
        Slit_TbxUseWt.EditValue = 0
        ' The cut count resets to 1, not 0, and ClearSlitJob_MaterialResult passes this value to
        ' every result item.
        Slit_SpnCutL.EditValue = 1
        Slit_TbxScrapTo.Text = ""
        Slit_CboEYE.Text = "SKY"
        Slit_TbxMatID.Text = ""
        Slit_TbxMatOD.Text = ""
        ' MatDensity is form-level state, so clearing it here stops a previous material's density
        ' from carrying into the next job.
        MatDensity = 0
    End Sub

    Private Sub ClearSlitJob_MaterialResult()
        Dim tmpWPerPce, tmpRemainLength As Decimal

        ' IIf evaluates both branches, but Val returns Double, so a zero quantity gives Infinity
        ' or NaN instead of an exception, and the guard then picks 0. For example, a weight of 500
        ' over 4 pieces gives 125 per piece. Right after a clear, the quantity is 0, so the result
        ' is 0.
        tmpWPerPce = CDec(IIf(Val(Slit_TbxMatRemainQty.EditValue) = 0, 0, Val(Slit_TbxMatRemainWt.EditValue) / Val(Slit_TbxMatRemainQty.EditValue)))
        ' When this runs from ClearSlitJob, the pallet search box has just been emptied, so the
        ' remaining length is looked up for an empty pallet number.
        tmpRemainLength = PRemainCoilLength(Slit_TbxPalleteNoSearch.Text.Trim)

        ' All five result items are initialised with identical arguments, so each starts from the
        ' same material, width, weight-per-piece and cut count.
        SlitResultItem1.InitControl(sqlconn,
                                    TbxOrderCustCode.Text.Trim, _
                                    Slit_TbxMatSpec.Text.Trim, _
                                    Slit_TbxMatSize.Text.Trim, _
                                    GetWidth(Slit_TbxMatSize.Text.Trim), _
                                    tmpWPerPce, _
                                    CInt(Slit_TbxUseQty.EditValue), _
                                    CInt(Slit_SpnCutL.EditValue), _
                                    tmpRemainLength, CInt(Val(Slit_TbxMatID.Text.Trim)))

        SlitResultItem2.InitControl(sqlconn,
                                    TbxOrderCustCode.Text.Trim, _
                                    Slit_TbxMatSpec.Text.Trim, _
                                    Slit_TbxMatSize.Text.Trim, _
                                    GetWidth(Slit_TbxMatSize.Text.Trim), _
                                    tmpWPerPce, _
                                    CInt(Slit_TbxUseQty.EditValue), _
                                    CInt(Slit_SpnCutL.EditValue), _
                                    tmpRemainLength, CInt(Val(Slit_TbxMatID.Text.Trim)))

        SlitResultItem3.InitControl(sqlconn,
                                    TbxOrderCustCode.Text.Trim, _
                                    Slit_TbxMatSpec.Text.Trim, _
                                    Slit_TbxMatSize.Text.Trim, _
                                    GetWidth(Slit_TbxMatSize.Text.Trim), _
                                    tmpWPerPce, _
                                    CInt(Slit_TbxUseQty.EditValue), _
                                    CInt(Slit_SpnCutL.EditValue), _
                                    tmpRemainLength, CInt(Val(Slit_TbxMatID.Text.Trim)))

        SlitResultItem4.InitControl(sqlconn,
                                    TbxOrderCustCode.Text.Trim, _
                                    Slit_TbxMatSpec.Text.Trim, _
                                    Slit_TbxMatSize.Text.Trim, _
                                    GetWidth(Slit_TbxMatSize.Text.Trim), _
                                    tmpWPerPce, _
                                    CInt(Slit_TbxUseQty.EditValue), _
                                    CInt(Slit_SpnCutL.EditValue), _
                                    tmpRemainLength, CInt(Val(Slit_TbxMatID.Text.Trim)))

        SlitResultItem5.InitControl(sqlconn,
                                    TbxOrderCustCode.Text.Trim, _
                                    Slit_TbxMatSpec.Text.Trim, _
                                    Slit_TbxMatSize.Text.Trim, _
                                    GetWidth(Slit_TbxMatSize.Text.Trim), _
                                    tmpWPerPce, _
                                    CInt(Slit_TbxUseQty.EditValue), _
                                    CInt(Slit_SpnCutL.EditValue), _
                                    tmpRemainLength, CInt(Val(Slit_TbxMatID.Text.Trim)))

        ' Each item is then marked "NONE", so none counts as a produced result until it is set
        ' again.
        SlitResultItem1.ResultAs = "NONE"
        SlitResultItem2.ResultAs = "NONE"
        SlitResultItem3.ResultAs = "NONE"
        SlitResultItem4.ResultAs = "NONE"
        SlitResultItem5.ResultAs = "NONE"
        Slit_TbxTotalGainWt.EditValue = 0
        ' The ratios start at 100 with a used width of 0, meaning the full material width is still
        ' unassigned; the remaining width therefore equals the total width.
        Slit_tbxScrapRatio.Text = "100"
        Slit_TbxTotalUseL.Text = ""
        Slit_TbxRemainWidth.Text = GetWidth(Slit_TbxMatSize.Text.Trim).ToString
        Slit_TbxTotalWidth.Text = GetWidth(Slit_TbxMatSize.Text.Trim).ToString
        Slit_TbxUseWidth.Text = "0"
        Slit_tbxWidthRatio.Text = "100"
        ' The total material weight copies the remaining-weight text, which
        ' ClearSlitJob_MaterialUse has already set to 0.
        Slit_TbxTotalMatWt.Text = Slit_TbxMatRemainWt.Text
        Slit_ChkKeepCoilToTM.Checked = False
        ' The keep-coil option is both unchecked and hidden, so a stale tick cannot carry over
        ' while it is out of view.
        Slit_ChkKeepCoilToTM.Visible = False
    End Sub

#End Region

End Class
