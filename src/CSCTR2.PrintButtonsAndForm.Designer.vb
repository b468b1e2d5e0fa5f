Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()

        Me.GroupBox1.Controls.Add(Me.BtnPreviewLabelA4)
        Me.GroupBox1.Location = New System.Drawing.Point(603, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 358)
        Me.ToolTipController1.SetSuperTip(Me.GroupBox1, Nothing)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Finish Goods"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(32, 31)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(193, 41)
        Me.BtnPreview1.TabIndex = 4
        Me.BtnPreview1.Text = "PREVIEW PACKING LABEL"
        '
        'BtnPreviewLabelA4
        '
        Me.BtnPreviewLabelA4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreviewLabelA4.Appearance.Options.UseFont = True
        Me.BtnPreviewLabelA4.Location = New System.Drawing.Point(32, 101)
        Me.BtnPreviewLabelA4.Name = "BtnPreviewLabelA4"
        Me.BtnPreviewLabelA4.Size = New System.Drawing.Size(193, 41)
        Me.BtnPreviewLabelA4.TabIndex = 5
        Me.BtnPreviewLabelA4.Text = "A4 SIZE"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SimpleButton1)
        Me.GroupBox2.Controls.Add(Me.BtnPrintCoilLabel2D)
        Me.GroupBox2.Controls.Add(Me.BtnPreview1A4)
        Me.GroupBox2.Controls.Add(Me.BtnPreview5MC)
        Me.GroupBox2.Controls.Add(Me.BtnPreview4MC)
        Me.GroupBox2.Controls.Add(Me.BtnPreview3MC)
        Me.GroupBox2.Controls.Add(Me.BtnPreview2A4)
        Me.GroupBox2.Controls.Add(Me.BtnPreview2MC)
        Me.GroupBox2.Controls.Add(Me.BtnPreview1MC)
        Me.GroupBox2.Location = New System.Drawing.Point(72, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(501, 358)
        Me.ToolTipController1.SetSuperTip(Me.GroupBox2, Nothing)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mother Coil"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(314, 172)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(134, 41)
        Me.SimpleButton1.TabIndex = 16
        Me.SimpleButton1.Text = "COIL BARCODE"
        '
        'BtnPrintCoilLabel2D
        '
        Me.BtnPrintCoilLabel2D.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintCoilLabel2D.Appearance.Options.UseFont = True
        Me.BtnPrintCoilLabel2D.Location = New System.Drawing.Point(314, 125)
        Me.BtnPrintCoilLabel2D.Name = "BtnPrintCoilLabel2D"
        Me.BtnPrintCoilLabel2D.Size = New System.Drawing.Size(134, 41)
        Me.BtnPrintCoilLabel2D.TabIndex = 15
        Me.BtnPrintCoilLabel2D.Text = "COIL LABEL 2D"
        '
        'BtnPreview1A4
        '
        Me.BtnPreview1A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1A4.Appearance.Options.UseFont = True
        Me.BtnPreview1A4.Location = New System.Drawing.Point(314, 31)
        Me.BtnPreview1A4.Name = "BtnPreview1A4"
        Me.BtnPreview1A4.Size = New System.Drawing.Size(134, 41)
        Me.BtnPreview1A4.TabIndex = 14
        Me.BtnPreview1A4.Text = "A4 SIZE"
        '
        'BtnPreview5MC
        '
        Me.BtnPreview5MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview5MC.Appearance.Options.UseFont = True
        Me.BtnPreview5MC.Location = New System.Drawing.Point(58, 219)
        Me.BtnPreview5MC.Name = "BtnPreview5MC"
        Me.BtnPreview5MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview5MC.TabIndex = 13
        Me.BtnPreview5MC.Text = "PREVIEW SCRAP RETURN LABEL"
        '
        'BtnPreview4MC
        '
        Me.BtnPreview4MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview4MC.Appearance.Options.UseFont = True
        Me.BtnPreview4MC.Location = New System.Drawing.Point(58, 172)
        Me.BtnPreview4MC.Name = "BtnPreview4MC"
        Me.BtnPreview4MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview4MC.TabIndex = 12
        Me.BtnPreview4MC.Text = "PREVIEW SCRAP LABEL"
        '
        'BtnPreview3MC
        '
        Me.BtnPreview3MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview3MC.Appearance.Options.UseFont = True
        Me.BtnPreview3MC.Location = New System.Drawing.Point(58, 125)
        Me.BtnPreview3MC.Name = "BtnPreview3MC"
        Me.BtnPreview3MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview3MC.TabIndex = 11
        Me.BtnPreview3MC.Text = "PREVIEW COIL LABEL"
        '
        'BtnPreview2A4
        '
        Me.BtnPreview2A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2A4.Appearance.Options.UseFont = True
        Me.BtnPreview2A4.Location = New System.Drawing.Point(314, 78)
        Me.BtnPreview2A4.Name = "BtnPreview2A4"
        Me.BtnPreview2A4.Size = New System.Drawing.Size(134, 41)
        Me.BtnPreview2A4.TabIndex = 9
        Me.BtnPreview2A4.Text = "A4 SIZE"
        '
        'BtnPreview2MC
        '
        Me.BtnPreview2MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2MC.Appearance.Options.UseFont = True
        Me.BtnPreview2MC.Location = New System.Drawing.Point(58, 78)
        Me.BtnPreview2MC.Name = "BtnPreview2MC"
        Me.BtnPreview2MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview2MC.TabIndex = 10
        Me.BtnPreview2MC.Text = "PREVIEW TEMP F/G LABEL"
        '
        'BtnPreview1MC
        '
        Me.BtnPreview1MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1MC.Appearance.Options.UseFont = True
        Me.BtnPreview1MC.Location = New System.Drawing.Point(58, 31)
        Me.BtnPreview1MC.Name = "BtnPreview1MC"
        Me.BtnPreview1MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview1MC.TabIndex = 8
        Me.BtnPreview1MC.Text = "PREVIEW TEMP MATERIAL LABEL"
        '
        'XtraTabPage14
        '
        Me.XtraTabPage14.AutoScroll = True
        Me.XtraTabPage14.Controls.Add(Me.CboPackType)
        Me.XtraTabPage14.Controls.Add(Me.Label63)
        Me.XtraTabPage14.Controls.Add(Me.PictureEdit1)
        Me.XtraTabPage14.Name = "XtraTabPage14"
        Me.XtraTabPage14.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage14.Text = "Package"
        '
        'CboPackType
        '
        Me.CboPackType.EnterMoveNextControl = True
        Me.CboPackType.Location = New System.Drawing.Point(111, 3)
        Me.CboPackType.Name = "CboPackType"
        Me.CboPackType.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.CboPackType.Properties.Appearance.Options.UseBackColor = True
        Me.CboPackType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPackType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboPackType.Size = New System.Drawing.Size(116, 20)
        Me.CboPackType.TabIndex = 9
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(20, 6)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label63, Nothing)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "Package Type:"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(27, 25)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(1500, 750)
        Me.PictureEdit1.TabIndex = 1
        '
        'ToolTipController1
        '
        Me.ToolTipController1.ShowBeak = True
        '
        'PanelControl13
        '
        Me.PanelControl13.Controls.Add(Me.BtnCancel)
        Me.PanelControl13.Controls.Add(Me.BtnSave)
        Me.PanelControl13.Controls.Add(Me.BtnClear)
        Me.PanelControl13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl13.Location = New System.Drawing.Point(0, 679)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(1013, 38)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl13, Nothing)
        Me.PanelControl13.TabIndex = 5
        Me.PanelControl13.Text = "PanelControl13"
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.Red
        Me.BtnCancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(8, 3)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(119, 33)
        Me.ToolTipController1.SetSuperTip(Me.BtnCancel, Nothing)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "CANCEL"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(782, 3)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 35)
        Me.BtnSave.TabIndex = 0
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 3)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 35)
        Me.BtnClear.TabIndex = 1
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnMergePack
        '
        Me.BtnMergePack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMergePack.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMergePack.Appearance.Options.UseFont = True
        Me.BtnMergePack.Location = New System.Drawing.Point(650, 238)
        Me.BtnMergePack.Name = "BtnMergePack"
        Me.BtnMergePack.Size = New System.Drawing.Size(125, 23)
        Me.BtnMergePack.TabIndex = 4
        Me.BtnMergePack.Text = "Merge Defect Pack"
        Me.BtnMergePack.Visible = False
        '
        'BtnClearDefect
        '
        Me.BtnClearDefect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClearDefect.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearDefect.Appearance.Options.UseFont = True
        Me.BtnClearDefect.Location = New System.Drawing.Point(781, 238)
        Me.BtnClearDefect.Name = "BtnClearDefect"
        Me.BtnClearDefect.Size = New System.Drawing.Size(107, 23)
        Me.BtnClearDefect.TabIndex = 5
        Me.BtnClearDefect.Text = "Clear Defect List"
        '
        'BtnMakeDefect
        '
        Me.BtnMakeDefect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMakeDefect.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMakeDefect.Appearance.Options.UseFont = True
        Me.BtnMakeDefect.Location = New System.Drawing.Point(894, 238)
        Me.BtnMakeDefect.Name = "BtnMakeDefect"
        Me.BtnMakeDefect.Size = New System.Drawing.Size(107, 23)
        Me.BtnMakeDefect.TabIndex = 6
        Me.BtnMakeDefect.Text = "Make Defect List"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'CSCTR2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1013, 717)
        Me.Controls.Add(Me.BtnClearDefect)
        Me.Controls.Add(Me.BtnMakeDefect)
        Me.Controls.Add(Me.BtnMergePack)
        Me.Controls.Add(Me.PanelControl13)
        Me.Controls.Add(Me.XtraTabControl3)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSCTR2"
        Me.ToolTipController1.SetSuperTip(Me, Nothing)
        Me.Text = "CSCTR2"
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DTKnifeSetting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResST_AREA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWH_CODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCoilDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResEYE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckNG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInspectionDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInspectionDateSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCutLSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualCutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxResultBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxMatNoCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxMatQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatUseQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.CheckEndOutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEndWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckTopOutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTopWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.TbxScrapReturnWg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkScrapReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxActualScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapKGs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTopEndKG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.ChkScarpOutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl3.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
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
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage6.PerformLayout()
        CType(Me.CboUpperLower.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResKnifeSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResFinger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResProcess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckMCUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckOKDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkROHS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxChkTMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxChkSizeT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxChkTMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxChkT3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxChkT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxChkT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckNGDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckSPDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoCheckAppearance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckLength.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckT3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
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
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.TbxAdjwt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAdjQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        Me.XtraTabPage11.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResST_AREA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWH_CODE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResEYE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.TbxScrapNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxtmpScrapWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalScrapWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDefectWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage13.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.XtraTabPage14.ResumeLayout(False)
        CType(Me.CboPackType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
