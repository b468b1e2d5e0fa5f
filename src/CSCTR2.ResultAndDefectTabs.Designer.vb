Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.TbxMicrometer)
        Me.PanelControl8.Controls.Add(Me.Label80)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(997, 32)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl8, Nothing)
        Me.PanelControl8.TabIndex = 0
        Me.PanelControl8.Text = "PanelControl8"
        '
        'TbxInspectionUserID
        '
        Me.TbxInspectionUserID.EnterMoveNextControl = True
        Me.TbxInspectionUserID.Location = New System.Drawing.Point(746, 5)
        Me.TbxInspectionUserID.Name = "TbxInspectionUserID"
        Me.TbxInspectionUserID.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxInspectionUserID.Properties.Appearance.Options.UseBackColor = True
        Me.TbxInspectionUserID.Size = New System.Drawing.Size(80, 20)
        Me.TbxInspectionUserID.TabIndex = 13
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(699, 8)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "User ID :"
        '
        'BtnSaveInspection
        '
        Me.BtnSaveInspection.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSaveInspection.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveInspection.Appearance.Options.UseFont = True
        Me.BtnSaveInspection.Location = New System.Drawing.Point(886, 3)
        Me.BtnSaveInspection.Name = "BtnSaveInspection"
        Me.BtnSaveInspection.Size = New System.Drawing.Size(107, 27)
        Me.BtnSaveInspection.TabIndex = 14
        Me.BtnSaveInspection.Text = "SAVE"
        '
        'TbxOther
        '
        Me.TbxOther.EnterMoveNextControl = True
        Me.TbxOther.Location = New System.Drawing.Point(586, 5)
        Me.TbxOther.Name = "TbxOther"
        Me.TbxOther.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxOther.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOther.Size = New System.Drawing.Size(105, 20)
        Me.TbxOther.TabIndex = 11
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label76.Location = New System.Drawing.Point(540, 8)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(44, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label76, Nothing)
        Me.Label76.TabIndex = 10
        Me.Label76.Text = "Other :"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDialGuage
        '
        Me.TbxDialGuage.EnterMoveNextControl = True
        Me.TbxDialGuage.Location = New System.Drawing.Point(434, 5)
        Me.TbxDialGuage.Name = "TbxDialGuage"
        Me.TbxDialGuage.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxDialGuage.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDialGuage.Size = New System.Drawing.Size(105, 20)
        Me.TbxDialGuage.TabIndex = 9
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label75.Location = New System.Drawing.Point(363, 7)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label75, Nothing)
        Me.Label75.TabIndex = 8
        Me.Label75.Text = "Dial Gauge :"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxVernier
        '
        Me.TbxVernier.EnterMoveNextControl = True
        Me.TbxVernier.Location = New System.Drawing.Point(258, 5)
        Me.TbxVernier.Name = "TbxVernier"
        Me.TbxVernier.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxVernier.Properties.Appearance.Options.UseBackColor = True
        Me.TbxVernier.Size = New System.Drawing.Size(105, 20)
        Me.TbxVernier.TabIndex = 7
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label74.Location = New System.Drawing.Point(212, 8)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(46, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label74, Nothing)
        Me.Label74.TabIndex = 6
        Me.Label74.Text = "Vernier :"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMicrometer
        '
        Me.TbxMicrometer.EnterMoveNextControl = True
        Me.TbxMicrometer.Location = New System.Drawing.Point(104, 4)
        Me.TbxMicrometer.Name = "TbxMicrometer"
        Me.TbxMicrometer.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMicrometer.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMicrometer.Size = New System.Drawing.Size(102, 20)
        Me.TbxMicrometer.TabIndex = 5
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label80.Location = New System.Drawing.Point(33, 7)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label80, Nothing)
        Me.Label80.TabIndex = 4
        Me.Label80.Text = "Micrometer :"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.GridControl1)
        Me.XtraTabPage9.Controls.Add(Me.PanelControl11)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage9.Text = "3. Result"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.TbxAdjwt)
        Me.PanelControl11.Controls.Add(Me.Label47)
        Me.PanelControl11.Controls.Add(Me.TbxAdjQty)
        Me.PanelControl11.Controls.Add(Me.Label48)
        Me.PanelControl11.Controls.Add(Me.TbxRemainWt_R)
        Me.PanelControl11.Controls.Add(Me.TbxUseWt_R)
        Me.PanelControl11.Controls.Add(Me.Label25)
        Me.PanelControl11.Controls.Add(Me.Label29)
        Me.PanelControl11.Controls.Add(Me.Label32)
        Me.PanelControl11.Controls.Add(Me.TbxPalleteNo_R)
        Me.PanelControl11.Controls.Add(Me.TbxBeforeWt)
        Me.PanelControl11.Controls.Add(Me.TbxPONo_R)
        Me.PanelControl11.Controls.Add(Me.TbxBeforeQty)
        Me.PanelControl11.Controls.Add(Me.TbxRemainQty_R)
        Me.PanelControl11.Controls.Add(Me.TbxUseQty_R)
        Me.PanelControl11.Controls.Add(Me.Label33)
        Me.PanelControl11.Controls.Add(Me.Label34)
        Me.PanelControl11.Controls.Add(Me.Label35)
        Me.PanelControl11.Controls.Add(Me.Label36)
        Me.PanelControl11.Controls.Add(Me.Label37)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl11.Location = New System.Drawing.Point(0, 354)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(997, 55)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl11, Nothing)
        Me.PanelControl11.TabIndex = 0
        Me.PanelControl11.Text = "PanelControl11"
        '
        'TbxAdjwt
        '
        Me.TbxAdjwt.Location = New System.Drawing.Point(846, 29)
        Me.TbxAdjwt.Name = "TbxAdjwt"
        Me.TbxAdjwt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxAdjwt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxAdjwt.Properties.ReadOnly = True
        Me.TbxAdjwt.Size = New System.Drawing.Size(64, 20)
        Me.TbxAdjwt.TabIndex = 19
        Me.TbxAdjwt.TabStop = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(762, 33)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(78, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label47, Nothing)
        Me.Label47.TabIndex = 18
        Me.Label47.Text = "Adjust Wt :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAdjQty
        '
        Me.TbxAdjQty.Location = New System.Drawing.Point(846, 3)
        Me.TbxAdjQty.Name = "TbxAdjQty"
        Me.TbxAdjQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxAdjQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxAdjQty.Properties.Mask.EditMask = "d"
        Me.TbxAdjQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAdjQty.Properties.ReadOnly = True
        Me.TbxAdjQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxAdjQty.TabIndex = 9
        Me.TbxAdjQty.TabStop = False
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(762, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(78, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label48, Nothing)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Adjust Qty :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainWt_R
        '
        Me.TbxRemainWt_R.Location = New System.Drawing.Point(682, 30)
        Me.TbxRemainWt_R.Name = "TbxRemainWt_R"
        Me.TbxRemainWt_R.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxRemainWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainWt_R.TabIndex = 17
        '
        'TbxUseWt_R
        '
        Me.TbxUseWt_R.Location = New System.Drawing.Point(512, 30)
        Me.TbxUseWt_R.Name = "TbxUseWt_R"
        Me.TbxUseWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt_R.Properties.ReadOnly = True
        Me.TbxUseWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseWt_R.TabIndex = 15
        Me.TbxUseWt_R.TabStop = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(304, 34)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label25, Nothing)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "Before Wt :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(598, 34)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label29, Nothing)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Remain Wt :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(454, 34)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(52, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label32, Nothing)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Use Wt :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPalleteNo_R
        '
        Me.TbxPalleteNo_R.Location = New System.Drawing.Point(167, 5)
        Me.TbxPalleteNo_R.Name = "TbxPalleteNo_R"
        Me.TbxPalleteNo_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPalleteNo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo_R.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo_R.Properties.ReadOnly = True
        Me.TbxPalleteNo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo_R.TabIndex = 1
        Me.TbxPalleteNo_R.TabStop = False
        '
        'TbxBeforeWt
        '
        Me.TbxBeforeWt.Location = New System.Drawing.Point(376, 30)
        Me.TbxBeforeWt.Name = "TbxBeforeWt"
        Me.TbxBeforeWt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxBeforeWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxBeforeWt.Properties.ReadOnly = True
        Me.TbxBeforeWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeWt.TabIndex = 13
        Me.TbxBeforeWt.TabStop = False
        '
        'TbxPONo_R
        '
        Me.TbxPONo_R.Location = New System.Drawing.Point(167, 30)
        Me.TbxPONo_R.Name = "TbxPONo_R"
        Me.TbxPONo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo_R.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo_R.Properties.ReadOnly = True
        Me.TbxPONo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo_R.TabIndex = 11
        Me.TbxPONo_R.TabStop = False
        '
        'TbxBeforeQty
        '
        Me.TbxBeforeQty.Location = New System.Drawing.Point(376, 4)
        Me.TbxBeforeQty.Name = "TbxBeforeQty"
        Me.TbxBeforeQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxBeforeQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxBeforeQty.Properties.ReadOnly = True
        Me.TbxBeforeQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeQty.TabIndex = 3
        Me.TbxBeforeQty.TabStop = False
        '
        'TbxRemainQty_R
        '
        Me.TbxRemainQty_R.Location = New System.Drawing.Point(682, 4)
        Me.TbxRemainQty_R.Name = "TbxRemainQty_R"
        Me.TbxRemainQty_R.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxRemainQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainQty_R.Properties.Mask.EditMask = "d"
        Me.TbxRemainQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRemainQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainQty_R.TabIndex = 7
        '
        'TbxUseQty_R
        '
        Me.TbxUseQty_R.Location = New System.Drawing.Point(512, 4)
        Me.TbxUseQty_R.Name = "TbxUseQty_R"
        Me.TbxUseQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty_R.Properties.Mask.EditMask = "d"
        Me.TbxUseQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty_R.Properties.ReadOnly = True
        Me.TbxUseQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseQty_R.TabIndex = 5
        Me.TbxUseQty_R.TabStop = False
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(598, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(78, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label33, Nothing)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "Remain Qty :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label34.Location = New System.Drawing.Point(92, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label34, Nothing)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "Pallete No. :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(454, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(52, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label35, Nothing)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "Use Qty :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(82, 34)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label36, Nothing)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "Purchase No. :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(299, 8)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(71, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label37, Nothing)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "Before Qty :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.BtnViewInspectionSheet)
        Me.XtraTabPage10.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage10.Text = "4. Inspection Sheet"
        '
        'BtnViewInspectionSheet
        '
        Me.BtnViewInspectionSheet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewInspectionSheet.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewInspectionSheet.Appearance.Options.UseFont = True
        Me.BtnViewInspectionSheet.Location = New System.Drawing.Point(936, 2)
        Me.BtnViewInspectionSheet.Name = "BtnViewInspectionSheet"
        Me.BtnViewInspectionSheet.Size = New System.Drawing.Size(58, 29)
        Me.BtnViewInspectionSheet.TabIndex = 2
        Me.BtnViewInspectionSheet.Text = "VIEW"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(3, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(932, 408)
        Me.ToolTipController1.SetSuperTip(Me.ReportViewerMini1, Nothing)
        Me.ReportViewerMini1.TabIndex = 1
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.GridControl2)
        Me.XtraTabPage11.Controls.Add(Me.PanelControl12)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage11.Text = "Defect"
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = "DEFECT"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResEYE2, Me.ResST_AREA2, Me.ResWH_CODE2})
        Me.GridControl2.Size = New System.Drawing.Size(997, 359)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.colDEFECT_NO, Me.colPACK_NO, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn15, Me.colOUT_NO1})
        Me.GridView3.GridControl = Me.GridControl2
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsCustomization.AllowColumnMoving = False
        Me.GridView3.OptionsCustomization.AllowFilter = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.ShowDetailButtons = False
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Item"
        Me.GridColumn7.FieldName = "ITEM"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn7.Width = 44
        '
        'colDEFECT_NO
        '
        Me.colDEFECT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDEFECT_NO.AppearanceHeader.Options.UseFont = True
        Me.colDEFECT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colDEFECT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDEFECT_NO.Caption = "Defect No."
        Me.colDEFECT_NO.FieldName = "DEFECT_NO"
        Me.colDEFECT_NO.Name = "colDEFECT_NO"
        Me.colDEFECT_NO.Visible = True
        Me.colDEFECT_NO.VisibleIndex = 1
        Me.colDEFECT_NO.Width = 137
        '
        'colPACK_NO
        '
        Me.colPACK_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPACK_NO.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO.Caption = "Pallete No."
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 2
        Me.colPACK_NO.Width = 108
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn8.AppearanceHeader.Options.UseFont = True
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Part Code"
        Me.GridColumn8.FieldName = "PART_CODE"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        Me.GridColumn8.Width = 98
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn9.AppearanceHeader.Options.UseFont = True
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Size"
        Me.GridColumn9.FieldName = "SIZE"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 107
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn10.AppearanceHeader.Options.UseFont = True
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "Qty"
        Me.GridColumn10.FieldName = "QTY"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 5
        Me.GridColumn10.Width = 58
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn11.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn11.AppearanceHeader.Options.UseFont = True
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "Actual Wt"
        Me.GridColumn11.DisplayFormat.FormatString = "n3"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "WT"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 6
        Me.GridColumn11.Width = 78
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn12.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn12.AppearanceHeader.Options.UseFont = True
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "ST Area"
        Me.GridColumn12.ColumnEdit = Me.ResST_AREA2
        Me.GridColumn12.FieldName = "ST_AREA"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 7
        '
        'ResST_AREA2
        '
        Me.ResST_AREA2.AutoHeight = False
        Me.ResST_AREA2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResST_AREA2.Name = "ResST_AREA2"
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn13.AppearanceHeader.Options.UseFont = True
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "WH Code"
        Me.GridColumn13.ColumnEdit = Me.ResWH_CODE2
        Me.GridColumn13.FieldName = "WH_CODE"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowFocus = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 8
        '
        'ResWH_CODE2
        '
        Me.ResWH_CODE2.AutoHeight = False
        Me.ResWH_CODE2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResWH_CODE2.Name = "ResWH_CODE2"
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn15.AppearanceHeader.Options.UseFont = True
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "Detail"
        Me.GridColumn15.FieldName = "REMARK"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 9
        Me.GridColumn15.Width = 163
        '
        'colOUT_NO1
        '
        Me.colOUT_NO1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colOUT_NO1.AppearanceHeader.Options.UseFont = True
        Me.colOUT_NO1.Caption = "Out No"
        Me.colOUT_NO1.FieldName = "OUT_NO"
        Me.colOUT_NO1.Name = "colOUT_NO1"
        Me.colOUT_NO1.Visible = True
        Me.colOUT_NO1.VisibleIndex = 10
        Me.colOUT_NO1.Width = 86
        '
        'ResEYE2
        '
        Me.ResEYE2.AutoHeight = False
        Me.ResEYE2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResEYE2.Items.AddRange(New Object() {"SKY", "WALL"})
        Me.ResEYE2.Name = "ResEYE2"
        Me.ResEYE2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'PanelControl12
        '
        Me.PanelControl12.Controls.Add(Me.TbxScrapNo)
        Me.PanelControl12.Controls.Add(Me.Label54)
        Me.PanelControl12.Controls.Add(Me.BtnSaveDefectWT)
        Me.PanelControl12.Controls.Add(Me.TbxtmpScrapWT)
        Me.PanelControl12.Controls.Add(Me.TbxTotalScrapWT)
        Me.PanelControl12.Controls.Add(Me.Label53)
        Me.PanelControl12.Controls.Add(Me.TbxScrapWT)
        Me.PanelControl12.Controls.Add(Me.Label49)
        Me.PanelControl12.Controls.Add(Me.Label52)
        Me.PanelControl12.Controls.Add(Me.TbxDefectWT)
        Me.PanelControl12.Controls.Add(Me.Label51)
        Me.PanelControl12.Controls.Add(Me.Label50)
        Me.PanelControl12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl12.Location = New System.Drawing.Point(0, 359)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(997, 50)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl12, Nothing)
        Me.PanelControl12.TabIndex = 2
        Me.PanelControl12.Text = "PanelControl12"
        '
        'TbxScrapNo
        '
        Me.TbxScrapNo.Location = New System.Drawing.Point(12, 14)
        Me.TbxScrapNo.Name = "TbxScrapNo"
        Me.TbxScrapNo.Properties.ReadOnly = True
        Me.TbxScrapNo.Size = New System.Drawing.Size(197, 20)
        Me.TbxScrapNo.TabIndex = 11
        Me.TbxScrapNo.TabStop = False
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(796, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label54, Nothing)
        Me.Label54.TabIndex = 8
        Me.Label54.Text = "="
        '
        'BtnSaveDefectWT
        '
        Me.BtnSaveDefectWT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveDefectWT.Appearance.Options.UseFont = True
        Me.BtnSaveDefectWT.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnSaveDefectWT.Location = New System.Drawing.Point(908, 7)
        Me.BtnSaveDefectWT.Name = "BtnSaveDefectWT"
        Me.BtnSaveDefectWT.Size = New System.Drawing.Size(74, 30)
        Me.BtnSaveDefectWT.TabIndex = 10
        Me.BtnSaveDefectWT.Text = "SAVE"
        '
        'TbxtmpScrapWT
        '
        Me.TbxtmpScrapWT.Enabled = False
        Me.TbxtmpScrapWT.EnterMoveNextControl = True
        Me.TbxtmpScrapWT.Location = New System.Drawing.Point(704, 14)
        Me.TbxtmpScrapWT.Name = "TbxtmpScrapWT"
        Me.TbxtmpScrapWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxtmpScrapWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxtmpScrapWT.Properties.Mask.EditMask = "n3"
        Me.TbxtmpScrapWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxtmpScrapWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxtmpScrapWT.Properties.ReadOnly = True
        Me.TbxtmpScrapWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxtmpScrapWT.TabIndex = 7
        '
        'TbxTotalScrapWT
        '
        Me.TbxTotalScrapWT.Enabled = False
        Me.TbxTotalScrapWT.EnterMoveNextControl = True
        Me.TbxTotalScrapWT.Location = New System.Drawing.Point(811, 14)
        Me.TbxTotalScrapWT.Name = "TbxTotalScrapWT"
        Me.TbxTotalScrapWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalScrapWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalScrapWT.Properties.Mask.EditMask = "n3"
        Me.TbxTotalScrapWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTotalScrapWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTotalScrapWT.Properties.ReadOnly = True
        Me.TbxTotalScrapWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxTotalScrapWT.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(606, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(93, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label53, Nothing)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Total Scrap WT :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapWT
        '
        Me.TbxScrapWT.EnterMoveNextControl = True
        Me.TbxScrapWT.Location = New System.Drawing.Point(484, 14)
        Me.TbxScrapWT.Name = "TbxScrapWT"
        Me.TbxScrapWT.Properties.Appearance.BackColor = System.Drawing.Color.MistyRose
        Me.TbxScrapWT.Properties.Appearance.Options.UseBackColor = True
        Me.TbxScrapWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxScrapWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxScrapWT.Properties.Mask.EditMask = "n3"
        Me.TbxScrapWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxScrapWT.TabIndex = 4
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(576, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label49, Nothing)
        Me.Label49.TabIndex = 5
        Me.Label49.Text = "KGs."
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(413, 17)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label52, Nothing)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Scrap WT :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDefectWT
        '
        Me.TbxDefectWT.EnterMoveNextControl = True
        Me.TbxDefectWT.Location = New System.Drawing.Point(288, 13)
        Me.TbxDefectWT.Name = "TbxDefectWT"
        Me.TbxDefectWT.Properties.Appearance.BackColor = System.Drawing.Color.MistyRose
        Me.TbxDefectWT.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDefectWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDefectWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDefectWT.Properties.Mask.EditMask = "n3"
        Me.TbxDefectWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDefectWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDefectWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxDefectWT.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(382, 17)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label51, Nothing)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "KGs."
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(215, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label50, Nothing)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Defect WT :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage12.Text = "Print Order Result"
        '
        'XtraTabPage13
        '
        Me.XtraTabPage13.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage13.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage13.Text = "Print Label"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnPreview1)
    End Sub

End Class
