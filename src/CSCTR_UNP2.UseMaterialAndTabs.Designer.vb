Partial Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        '
        'TbxIssuedDate
        '
        Me.TbxIssuedDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxIssuedDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxIssuedDate.Properties.ReadOnly = True
        Me.TbxIssuedDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxIssuedDate.TabIndex = 10
        Me.TbxIssuedDate.TabStop = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(7, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label14, Nothing)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Issued Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(602, 12)
        Me.CboJobNo.Name = "CboJobNo"
        Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboJobNo.Size = New System.Drawing.Size(58, 20)
        Me.CboJobNo.TabIndex = 6
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(334, 14)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS|ES)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(434, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label8, Nothing)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "KGs."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(547, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label1, Nothing)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Job No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(229, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label7, Nothing)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "KGs."
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(456, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label23, Nothing)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "(OSYYMM999)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(231, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label4, Nothing)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Order Sheet No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.Label31)
        Me.GroupControl4.Controls.Add(Me.TbxMatSpec)
        Me.GroupControl4.Controls.Add(Me.Label13)
        Me.GroupControl4.Controls.Add(Me.TbxPalleteNo)
        Me.GroupControl4.Controls.Add(Me.TbxPONo)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.Label16)
        Me.GroupControl4.Controls.Add(Me.Label17)
        Me.GroupControl4.Controls.Add(Me.Label60)
        Me.GroupControl4.Controls.Add(Me.Label28)
        Me.GroupControl4.Controls.Add(Me.Label45)
        Me.GroupControl4.Controls.Add(Me.Label41)
        Me.GroupControl4.Controls.Add(Me.Label40)
        Me.GroupControl4.Controls.Add(Me.Label42)
        Me.GroupControl4.Controls.Add(Me.Label46)
        Me.GroupControl4.Controls.Add(Me.Label43)
        Me.GroupControl4.Controls.Add(Me.TbxCondition)
        Me.GroupControl4.Controls.Add(Me.TbxMatSize)
        Me.GroupControl4.Controls.Add(Me.TbxUseL)
        Me.GroupControl4.Controls.Add(Me.TbxUseQty)
        Me.GroupControl4.Controls.Add(Me.TbxScrapTo)
        Me.GroupControl4.Controls.Add(Me.TbxUseWt)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainQty)
        Me.GroupControl4.Controls.Add(Me.TbxCutL)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainWt)
        Me.GroupControl4.Controls.Add(Me.Label18)
        Me.GroupControl4.Controls.Add(Me.TbxMatID)
        Me.GroupControl4.Controls.Add(Me.TbxMatTemper)
        Me.GroupControl4.Controls.Add(Me.Label59)
        Me.GroupControl4.Controls.Add(Me.TbxMatOD)
        Me.GroupControl4.Controls.Add(Me.Label27)
        Me.GroupControl4.Controls.Add(Me.TbxEYE)
        Me.GroupControl4.Controls.Add(Me.TbxMatAlloy)
        Me.GroupControl4.Controls.Add(Me.Label44)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 193)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(999, 97)
        Me.ToolTipController1.SetSuperTip(Me.GroupControl4, Nothing)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Use Material"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(718, 77)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label31, Nothing)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "EYE :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(608, 22)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMatSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSpec.TabIndex = 3
        Me.TbxMatSpec.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(543, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label13, Nothing)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Scrap To :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPalleteNo
        '
        Me.TbxPalleteNo.Location = New System.Drawing.Point(107, 23)
        Me.TbxPalleteNo.Name = "TbxPalleteNo"
        Me.TbxPalleteNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxPalleteNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo.Properties.ReadOnly = True
        Me.TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo.TabIndex = 5
        Me.TbxPalleteNo.TabStop = False
        '
        'TbxPONo
        '
        Me.TbxPONo.Location = New System.Drawing.Point(107, 48)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Properties.ReadOnly = True
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 5
        Me.TbxPONo.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(239, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label15, Nothing)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Cut L :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(397, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label16, Nothing)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Use L :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(394, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label17, Nothing)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Use Qty :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(239, 26)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(71, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label60, Nothing)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "Remain Qty :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(859, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label28, Nothing)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "ID :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(715, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label45, Nothing)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "TEMPER :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(22, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label41, Nothing)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Purchase No. :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(32, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label40, Nothing)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Pallete No. :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(559, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label42, Nothing)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Spec :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(38, 78)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label46, Nothing)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "Condition :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(559, 52)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label43, Nothing)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "Size :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCondition
        '
        Me.TbxCondition.Location = New System.Drawing.Point(107, 74)
        Me.TbxCondition.Name = "TbxCondition"
        Me.TbxCondition.Properties.ReadOnly = True
        Me.TbxCondition.Size = New System.Drawing.Size(116, 20)
        Me.TbxCondition.TabIndex = 10
        Me.TbxCondition.TabStop = False
        '
        'TbxMatSize
        '
        Me.TbxMatSize.Location = New System.Drawing.Point(608, 48)
        Me.TbxMatSize.Name = "TbxMatSize"
        Me.TbxMatSize.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMatSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSize.Properties.ReadOnly = True
        Me.TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSize.TabIndex = 8
        Me.TbxMatSize.TabStop = False
        '
        'TbxUseL
        '
        Me.TbxUseL.Location = New System.Drawing.Point(452, 73)
        Me.TbxUseL.Name = "TbxUseL"
        Me.TbxUseL.Properties.Mask.EditMask = "f2"
        Me.TbxUseL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseL.Properties.ReadOnly = True
        Me.TbxUseL.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseL.TabIndex = 12
        Me.TbxUseL.TabStop = False
        '
        'TbxUseQty
        '
        Me.TbxUseQty.Location = New System.Drawing.Point(452, 22)
        Me.TbxUseQty.Name = "TbxUseQty"
        Me.TbxUseQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty.Properties.Mask.EditMask = "d"
        Me.TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty.Properties.ReadOnly = True
        Me.TbxUseQty.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseQty.TabIndex = 2
        Me.TbxUseQty.TabStop = False
        '
        'TbxScrapTo
        '
        Me.TbxScrapTo.Location = New System.Drawing.Point(608, 73)
        Me.TbxScrapTo.Name = "TbxScrapTo"
        Me.TbxScrapTo.Properties.ReadOnly = True
        Me.TbxScrapTo.Size = New System.Drawing.Size(103, 20)
        Me.TbxScrapTo.TabIndex = 13
        Me.TbxScrapTo.TabStop = False
        '
        'TbxUseWt
        '
        Me.TbxUseWt.Location = New System.Drawing.Point(452, 48)
        Me.TbxUseWt.Name = "TbxUseWt"
        Me.TbxUseWt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt.Properties.ReadOnly = True
        Me.TbxUseWt.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseWt.TabIndex = 7
        Me.TbxUseWt.TabStop = False
        '
        'TbxMatRemainQty
        '
        Me.TbxMatRemainQty.Location = New System.Drawing.Point(316, 22)
        Me.TbxMatRemainQty.Name = "TbxMatRemainQty"
        Me.TbxMatRemainQty.Properties.ReadOnly = True
        Me.TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxMatRemainQty.TabIndex = 1
        Me.TbxMatRemainQty.TabStop = False
        '
        'TbxCutL
        '
        Me.TbxCutL.Location = New System.Drawing.Point(316, 73)
        Me.TbxCutL.Name = "TbxCutL"
        Me.TbxCutL.Properties.ReadOnly = True
        Me.TbxCutL.Size = New System.Drawing.Size(64, 20)
        Me.TbxCutL.TabIndex = 6
        Me.TbxCutL.TabStop = False
        '
        'TbxMatRemainWt
        '
        Me.TbxMatRemainWt.Location = New System.Drawing.Point(316, 48)
        Me.TbxMatRemainWt.Name = "TbxMatRemainWt"
        Me.TbxMatRemainWt.Properties.ReadOnly = True
        Me.TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxMatRemainWt.TabIndex = 6
        Me.TbxMatRemainWt.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(394, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label18, Nothing)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Use Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatID
        '
        Me.TbxMatID.Location = New System.Drawing.Point(895, 22)
        Me.TbxMatID.Name = "TbxMatID"
        Me.TbxMatID.Properties.ReadOnly = True
        Me.TbxMatID.Size = New System.Drawing.Size(49, 20)
        Me.TbxMatID.TabIndex = 4
        Me.TbxMatID.TabStop = False
        '
        'TbxMatTemper
        '
        Me.TbxMatTemper.Location = New System.Drawing.Point(787, 22)
        Me.TbxMatTemper.Name = "TbxMatTemper"
        Me.TbxMatTemper.Properties.ReadOnly = True
        Me.TbxMatTemper.Size = New System.Drawing.Size(66, 20)
        Me.TbxMatTemper.TabIndex = 4
        Me.TbxMatTemper.TabStop = False
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(244, 52)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label59, Nothing)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Remain Wt :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatOD
        '
        Me.TbxMatOD.Location = New System.Drawing.Point(895, 48)
        Me.TbxMatOD.Name = "TbxMatOD"
        Me.TbxMatOD.Properties.ReadOnly = True
        Me.TbxMatOD.Size = New System.Drawing.Size(49, 20)
        Me.TbxMatOD.TabIndex = 9
        Me.TbxMatOD.TabStop = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(859, 51)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label27, Nothing)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "OD :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxEYE
        '
        Me.TbxEYE.Location = New System.Drawing.Point(787, 73)
        Me.TbxEYE.Name = "TbxEYE"
        Me.TbxEYE.Properties.ReadOnly = True
        Me.TbxEYE.Size = New System.Drawing.Size(66, 20)
        Me.TbxEYE.TabIndex = 9
        Me.TbxEYE.TabStop = False
        '
        'TbxMatAlloy
        '
        Me.TbxMatAlloy.Location = New System.Drawing.Point(787, 48)
        Me.TbxMatAlloy.Name = "TbxMatAlloy"
        Me.TbxMatAlloy.Properties.ReadOnly = True
        Me.TbxMatAlloy.Size = New System.Drawing.Size(66, 20)
        Me.TbxMatAlloy.TabIndex = 9
        Me.TbxMatAlloy.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(715, 52)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label44, Nothing)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "ALLOY :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 293)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 424)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabInspection, Me.XtraTabSheetInspection, Me.XtraTabPage3, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7})
        Me.XtraTabControl1.Text = "Inspection"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabPage1.Text = "Cutting Order Result"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.GridControl_FG)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 166)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(994, 228)
        Me.ToolTipController1.SetSuperTip(Me.GroupControl2, Nothing)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Customer F/G"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GridControl_MAT)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(994, 171)
        Me.ToolTipController1.SetSuperTip(Me.GroupControl1, Nothing)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Keep to Stock as F/G"
        '
        'XtraTabInspection
        '
        Me.XtraTabInspection.Controls.Add(Me.Label97)
        Me.XtraTabInspection.Controls.Add(Me.Label99)
        Me.XtraTabInspection.Controls.Add(Me.Label95)
        Me.XtraTabInspection.Controls.Add(Me.Label93)
        Me.XtraTabInspection.Controls.Add(Me.Label90)
        Me.XtraTabInspection.Controls.Add(Me.Label96)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitCable)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitSample)
        Me.XtraTabInspection.Controls.Add(Me.Label98)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitSpacer)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitPacking)
        Me.XtraTabInspection.Controls.Add(Me.Label94)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitUnderPallet)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitEye)
        Me.XtraTabInspection.Controls.Add(Me.Label92)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitPackType)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitPalletType)
        Me.XtraTabInspection.Controls.Add(Me.Label91)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitSpool)
        Me.XtraTabInspection.Controls.Add(Me.cboSlitBurr)
        Me.XtraTabInspection.Controls.Add(Me.GridControl4)
        Me.XtraTabInspection.Controls.Add(Me.PanelControl8)
        Me.XtraTabInspection.Name = "XtraTabInspection"
        Me.XtraTabInspection.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabInspection.Text = "Inspection"
        '
        'Label97
        '
        Me.Label97.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label97.Location = New System.Drawing.Point(852, 373)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label97, Nothing)
        Me.Label97.TabIndex = 94
        Me.Label97.Text = "ตัวอย่าง :"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label99
        '
        Me.Label99.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label99.Location = New System.Drawing.Point(640, 373)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label99, Nothing)
        Me.Label99.TabIndex = 93
        Me.Label99.Text = "ห่อหุ้ม :"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label95.Location = New System.Drawing.Point(433, 373)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label95, Nothing)
        Me.Label95.TabIndex = 92
        Me.Label95.Text = "การวางงาน :"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label93
        '
        Me.Label93.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label93.Location = New System.Drawing.Point(221, 373)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label93, Nothing)
        Me.Label93.TabIndex = 91
        Me.Label93.Text = "Pallet Type :"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label90
        '
        Me.Label90.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label90.Location = New System.Drawing.Point(11, 373)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label90, Nothing)
        Me.Label90.TabIndex = 90
        Me.Label90.Text = "ครีบ :"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label96
        '
        Me.Label96.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label96.Location = New System.Drawing.Point(852, 349)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label96, Nothing)
        Me.Label96.TabIndex = 89
        Me.Label96.Text = "สายรัด :"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitCable
        '
        Me.cboSlitCable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitCable.EditValue = ""
        Me.cboSlitCable.EnterMoveNextControl = True
        Me.cboSlitCable.Location = New System.Drawing.Point(931, 344)
        Me.cboSlitCable.Name = "cboSlitCable"
        Me.cboSlitCable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitCable.Properties.Items.AddRange(New Object() {"เหล็ก", "พลาสติกเขียว", "พลาสติกขาว", "None"})
        Me.cboSlitCable.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitCable.TabIndex = 88
        '
        'cboSlitSample
        '
        Me.cboSlitSample.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitSample.EditValue = ""
        Me.cboSlitSample.EnterMoveNextControl = True
        Me.cboSlitSample.Location = New System.Drawing.Point(931, 370)
        Me.cboSlitSample.Name = "cboSlitSample"
        Me.cboSlitSample.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitSample.Properties.Items.AddRange(New Object() {"มี", "ไม่มี"})
        Me.cboSlitSample.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitSample.TabIndex = 87
        '
        'Label98
        '
        Me.Label98.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label98.Location = New System.Drawing.Point(640, 349)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label98, Nothing)
        Me.Label98.TabIndex = 86
        Me.Label98.Text = "รองระหว่างงาน :"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitSpacer
        '
        Me.cboSlitSpacer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitSpacer.EditValue = ""
        Me.cboSlitSpacer.EnterMoveNextControl = True
        Me.cboSlitSpacer.Location = New System.Drawing.Point(719, 344)
        Me.cboSlitSpacer.Name = "cboSlitSpacer"
        Me.cboSlitSpacer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitSpacer.Properties.Items.AddRange(New Object() {"กระดาษเหลือง", "กระดาษลูกฟูก", "ไม้ธรรมดา", "ไม้ห่อพลาสติก", "ไม่รอง", "None"})
        Me.cboSlitSpacer.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitSpacer.TabIndex = 85
        '
        'cboSlitPacking
        '
        Me.cboSlitPacking.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitPacking.EditValue = ""
        Me.cboSlitPacking.EnterMoveNextControl = True
        Me.cboSlitPacking.Location = New System.Drawing.Point(719, 370)
        Me.cboSlitPacking.Name = "cboSlitPacking"
        Me.cboSlitPacking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitPacking.Properties.Items.AddRange(New Object() {"พลาสติก PVC (ผ้าสาน)", "แผ่นพลาสติก", "ถุงพลาสติก", "กระดาษเคลือบพลาสติก", "แผ่นพลาสติก+กระดาษ", "None"})
        Me.cboSlitPacking.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitPacking.TabIndex = 84
        '
        'Label94
        '
        Me.Label94.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label94.Location = New System.Drawing.Point(433, 349)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label94, Nothing)
        Me.Label94.TabIndex = 83
        Me.Label94.Text = "รอง Pallet :"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitUnderPallet
        '
        Me.cboSlitUnderPallet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitUnderPallet.EditValue = ""
        Me.cboSlitUnderPallet.EnterMoveNextControl = True
        Me.cboSlitUnderPallet.Location = New System.Drawing.Point(512, 344)
        Me.cboSlitUnderPallet.Name = "cboSlitUnderPallet"
        Me.cboSlitUnderPallet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitUnderPallet.Properties.Items.AddRange(New Object() {"ไม้/กระดาษอัด", "กระดาษลูกฟูก", "กระดาษเหลือง", "แผ่นพลาสติก", "ไม่รอง", "None"})
        Me.cboSlitUnderPallet.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitUnderPallet.TabIndex = 82
        '
        'cboSlitEye
        '
        Me.cboSlitEye.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitEye.EditValue = ""
        Me.cboSlitEye.EnterMoveNextControl = True
        Me.cboSlitEye.Location = New System.Drawing.Point(512, 370)
        Me.cboSlitEye.Name = "cboSlitEye"
        Me.cboSlitEye.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitEye.Properties.Items.AddRange(New Object() {"ทวนเข็มนาฬิกา", "ตามเข็มนาฬิกา", "ไม่ระบุ"})
        Me.cboSlitEye.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitEye.TabIndex = 81
        '
        'Label92
        '
        Me.Label92.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label92.Location = New System.Drawing.Point(221, 349)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label92, Nothing)
        Me.Label92.TabIndex = 80
        Me.Label92.Text = "Pack Type :"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitPackType
        '
        Me.cboSlitPackType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitPackType.EditValue = ""
        Me.cboSlitPackType.EnterMoveNextControl = True
        Me.cboSlitPackType.Location = New System.Drawing.Point(300, 344)
        Me.cboSlitPackType.Name = "cboSlitPackType"

    End Sub

End Class
