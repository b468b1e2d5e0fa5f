Partial Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.BtnClear.TabIndex = 2
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.BtnCancel)
        Me.PanelControl5.Controls.Add(Me.BtnSave)
        Me.PanelControl5.Controls.Add(Me.BtnClear)
        Me.PanelControl5.Location = New System.Drawing.Point(897, 51)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(114, 138)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl5, Nothing)
        Me.PanelControl5.TabIndex = 10
        Me.PanelControl5.Text = "PanelControl5"
        '
        'ToolTipController1
        '
        Me.ToolTipController1.ShowBeak = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'colF_C
        '
        Me.colF_C.Caption = "F_C"
        Me.colF_C.FieldName = "F_C"
        Me.colF_C.Name = "colF_C"
        Me.colF_C.Visible = True
        '
        'colF_C1
        '
        Me.colF_C1.Caption = "F_C"
        Me.colF_C1.FieldName = "F_C"
        Me.colF_C1.Name = "colF_C1"
        Me.colF_C1.Visible = True
        '
        'CSCTR_UNP2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSCTR_UNP2"
        Me.ToolTipController1.SetSuperTip(Me, Nothing)
        Me.Text = "CSCTR_UNP2"
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Repn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Repn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_RemainMat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_CustPoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPartCode_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSize_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCustPoNo_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSTArea_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCoilDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCustPoNo_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSize_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResID_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResOD_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCustCode_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResQty_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWt_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSTArea_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rescoildetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWHCode_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.CboCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCutLSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxMatNoCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTopEndKG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapKGs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualCutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.XtraTabInspection.ResumeLayout(False)
        CType(Me.cboSlitCable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitSample.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitSpacer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitPacking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitUnderPallet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitEye.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitPackType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitPalletType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitSpool.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSlitBurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        CType(Me.TbxInspectionUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDialGuage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVernier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMicrometer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabSheetInspection.ResumeLayout(False)
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        Me.PanelControl14.PerformLayout()
        CType(Me.tbxLengthMc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTopMelt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkBottomMelt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkExOnFire.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkExBeside.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkNoFilm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFilmColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkFilmColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInspectionSheetUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOtherSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDialGuageSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVernierSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMicrometerSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCustCode_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResID_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResOD_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSize_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResQty_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWt_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSTArea_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rescoildetail2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnWg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTopWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
