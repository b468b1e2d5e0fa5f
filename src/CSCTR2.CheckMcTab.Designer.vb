Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.ResKnifeSize.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResKnifeSize.Items.AddRange(New Object() {"2.5", "3", "5", "10", "14.92"})
        Me.ResKnifeSize.Name = "ResKnifeSize"
        '
        'colSIZE_PLUS
        '
        Me.colSIZE_PLUS.Caption = "Plus (+)"
        Me.colSIZE_PLUS.FieldName = "SIZE_PLUS"
        Me.colSIZE_PLUS.Name = "colSIZE_PLUS"
        Me.colSIZE_PLUS.Visible = True
        Me.colSIZE_PLUS.VisibleIndex = 4
        Me.colSIZE_PLUS.Width = 56
        '
        'colSIZE_MINUS
        '
        Me.colSIZE_MINUS.Caption = "Minus (-)"
        Me.colSIZE_MINUS.FieldName = "SIZE_MINUS"
        Me.colSIZE_MINUS.Name = "colSIZE_MINUS"
        Me.colSIZE_MINUS.Visible = True
        Me.colSIZE_MINUS.VisibleIndex = 5
        Me.colSIZE_MINUS.Width = 56
        '
        'colCLEARANCE_CENTER
        '
        Me.colCLEARANCE_CENTER.Caption = "Clearance Center"
        Me.colCLEARANCE_CENTER.FieldName = "CLEARANCE_CENTER"
        Me.colCLEARANCE_CENTER.Name = "colCLEARANCE_CENTER"
        Me.colCLEARANCE_CENTER.Visible = True
        Me.colCLEARANCE_CENTER.VisibleIndex = 6
        Me.colCLEARANCE_CENTER.Width = 94
        '
        'colCLEARANCE_SIDE
        '
        Me.colCLEARANCE_SIDE.Caption = "Clearance Side"
        Me.colCLEARANCE_SIDE.FieldName = "CLEARANCE_SIDE"
        Me.colCLEARANCE_SIDE.Name = "colCLEARANCE_SIDE"
        Me.colCLEARANCE_SIDE.Visible = True
        Me.colCLEARANCE_SIDE.VisibleIndex = 7
        Me.colCLEARANCE_SIDE.Width = 94
        '
        'colFINGER
        '
        Me.colFINGER.Caption = "Finger"
        Me.colFINGER.ColumnEdit = Me.ResFinger
        Me.colFINGER.FieldName = "FINGER"
        Me.colFINGER.Name = "colFINGER"
        Me.colFINGER.Visible = True
        Me.colFINGER.VisibleIndex = 8
        Me.colFINGER.Width = 118
        '
        'ResFinger
        '
        Me.ResFinger.AutoHeight = False
        Me.ResFinger.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResFinger.Items.AddRange(New Object() {"Finger Roll", "Finger Wood", "Finger Aluminium", "Finger Steel", "Finger Bakelite", "Rubber Ring"})
        Me.ResFinger.Name = "ResFinger"
        '
        'colPROCESS
        '
        Me.colPROCESS.Caption = "Process"
        Me.colPROCESS.ColumnEdit = Me.ResProcess
        Me.colPROCESS.FieldName = "PROCESS"
        Me.colPROCESS.Name = "colPROCESS"
        Me.colPROCESS.Visible = True
        Me.colPROCESS.VisibleIndex = 9
        Me.colPROCESS.Width = 93
        '
        'ResProcess
        '
        Me.ResProcess.AutoHeight = False
        Me.ResProcess.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResProcess.Items.AddRange(New Object() {"SLIT", "REROLL", "CUT"})
        Me.ResProcess.Name = "ResProcess"
        '
        'colKNIFE_SET
        '
        Me.colKNIFE_SET.Caption = "Knife Set"
        Me.colKNIFE_SET.FieldName = "KNIFE_SET"
        Me.colKNIFE_SET.Name = "colKNIFE_SET"
        Me.colKNIFE_SET.Visible = True
        Me.colKNIFE_SET.VisibleIndex = 10
        '
        'btnKnifeSave
        '
        Me.btnKnifeSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKnifeSave.Appearance.Options.UseFont = True
        Me.btnKnifeSave.Location = New System.Drawing.Point(861, 319)
        Me.btnKnifeSave.Name = "btnKnifeSave"
        Me.btnKnifeSave.Size = New System.Drawing.Size(133, 34)
        Me.btnKnifeSave.TabIndex = 51
        Me.btnKnifeSave.Text = "KNIFE SAVE"
        Me.btnKnifeSave.Visible = False
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(35, 246)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label88, Nothing)
        Me.Label88.TabIndex = 38
        Me.Label88.Text = "Knife Setting :"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCheckMCUserID
        '
        Me.TbxCheckMCUserID.EnterMoveNextControl = True
        Me.TbxCheckMCUserID.Location = New System.Drawing.Point(222, 219)
        Me.TbxCheckMCUserID.Name = "TbxCheckMCUserID"
        Me.TbxCheckMCUserID.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxCheckMCUserID.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCheckMCUserID.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckMCUserID.TabIndex = 36
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(175, 222)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl6.TabIndex = 35
        Me.LabelControl6.Text = "User ID :"
        '
        'TbxCheckOKDetail
        '
        Me.TbxCheckOKDetail.Location = New System.Drawing.Point(230, 121)
        Me.TbxCheckOKDetail.Name = "TbxCheckOKDetail"
        Me.TbxCheckOKDetail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxCheckOKDetail.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCheckOKDetail.Properties.ReadOnly = True
        Me.TbxCheckOKDetail.Size = New System.Drawing.Size(313, 20)
        Me.TbxCheckOKDetail.TabIndex = 28
        Me.TbxCheckOKDetail.TabStop = False
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(179, 125)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(45, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label87, Nothing)
        Me.Label87.TabIndex = 27
        Me.Label87.Text = "Detail :"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkROHS
        '
        Me.chkROHS.Location = New System.Drawing.Point(116, 220)
        Me.chkROHS.Name = "chkROHS"
        Me.chkROHS.Properties.Caption = "YES"
        Me.chkROHS.Size = New System.Drawing.Size(75, 18)
        Me.chkROHS.TabIndex = 34
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(35, 222)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label78, Nothing)
        Me.Label78.TabIndex = 33
        Me.Label78.Text = "ROHS :"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxChkTMax
        '
        Me.tbxChkTMax.EditValue = "0"
        Me.tbxChkTMax.Enabled = False
        Me.tbxChkTMax.EnterMoveNextControl = True
        Me.tbxChkTMax.Location = New System.Drawing.Point(812, 55)
        Me.tbxChkTMax.Name = "tbxChkTMax"
        Me.tbxChkTMax.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbxChkTMax.Properties.Appearance.Options.UseBackColor = True
        Me.tbxChkTMax.Properties.Mask.EditMask = "f3"
        Me.tbxChkTMax.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxChkTMax.Properties.Mask.ShowPlaceHolders = False
        Me.tbxChkTMax.Size = New System.Drawing.Size(44, 20)
        Me.tbxChkTMax.TabIndex = 20
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(714, 29)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(142, 20)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "MIN/MAX"
        '
        'tbxChkSizeT
        '
        Me.tbxChkSizeT.EditValue = "0"
        Me.tbxChkSizeT.Enabled = False
        Me.tbxChkSizeT.EnterMoveNextControl = True
        Me.tbxChkSizeT.Location = New System.Drawing.Point(762, 55)
        Me.tbxChkSizeT.Name = "tbxChkSizeT"
        Me.tbxChkSizeT.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbxChkSizeT.Properties.Appearance.Options.UseBackColor = True
        Me.tbxChkSizeT.Properties.Mask.EditMask = "f3"
        Me.tbxChkSizeT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxChkSizeT.Properties.Mask.ShowPlaceHolders = False
        Me.tbxChkSizeT.Size = New System.Drawing.Size(44, 20)
        Me.tbxChkSizeT.TabIndex = 19
        '
        'tbxChkTMin
        '
        Me.tbxChkTMin.EditValue = "0"
        Me.tbxChkTMin.Enabled = False
        Me.tbxChkTMin.EnterMoveNextControl = True
        Me.tbxChkTMin.Location = New System.Drawing.Point(713, 55)
        Me.tbxChkTMin.Name = "tbxChkTMin"
        Me.tbxChkTMin.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbxChkTMin.Properties.Appearance.Options.UseBackColor = True
        Me.tbxChkTMin.Properties.Mask.EditMask = "f3"
        Me.tbxChkTMin.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxChkTMin.Properties.Mask.ShowPlaceHolders = False
        Me.tbxChkTMin.Size = New System.Drawing.Size(44, 20)
        Me.tbxChkTMin.TabIndex = 18
        '
        'tbxChkT3
        '
        Me.tbxChkT3.EditValue = "0"
        Me.tbxChkT3.Enabled = False
        Me.tbxChkT3.EnterMoveNextControl = True
        Me.tbxChkT3.Location = New System.Drawing.Point(634, 55)
        Me.tbxChkT3.Name = "tbxChkT3"
        Me.tbxChkT3.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbxChkT3.Properties.Appearance.Options.UseBackColor = True
        Me.tbxChkT3.Properties.Mask.EditMask = "f3"
        Me.tbxChkT3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxChkT3.Properties.Mask.ShowPlaceHolders = False
        Me.tbxChkT3.Size = New System.Drawing.Size(44, 20)
        Me.tbxChkT3.TabIndex = 17
        '
        'tbxChkT2
        '
        Me.tbxChkT2.EditValue = "0"
        Me.tbxChkT2.Enabled = False
        Me.tbxChkT2.EnterMoveNextControl = True
        Me.tbxChkT2.Location = New System.Drawing.Point(437, 55)
        Me.tbxChkT2.Name = "tbxChkT2"
        Me.tbxChkT2.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbxChkT2.Properties.Appearance.Options.UseBackColor = True
        Me.tbxChkT2.Properties.Mask.EditMask = "f3"
        Me.tbxChkT2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxChkT2.Properties.Mask.ShowPlaceHolders = False
        Me.tbxChkT2.Size = New System.Drawing.Size(44, 20)
        Me.tbxChkT2.TabIndex = 15
        '
        'tbxChkT1
        '
        Me.tbxChkT1.EditValue = "0"
        Me.tbxChkT1.Enabled = False
        Me.tbxChkT1.EnterMoveNextControl = True
        Me.tbxChkT1.Location = New System.Drawing.Point(239, 55)
        Me.tbxChkT1.Name = "tbxChkT1"
        Me.tbxChkT1.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tbxChkT1.Properties.Appearance.Options.UseBackColor = True
        Me.tbxChkT1.Properties.Mask.EditMask = "f3"
        Me.tbxChkT1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxChkT1.Properties.Mask.ShowPlaceHolders = False
        Me.tbxChkT1.Size = New System.Drawing.Size(44, 20)
        Me.tbxChkT1.TabIndex = 13
        '
        'BtnChkMCSave
        '
        Me.BtnChkMCSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnChkMCSave.Appearance.Options.UseFont = True
        Me.BtnChkMCSave.Location = New System.Drawing.Point(861, 359)
        Me.BtnChkMCSave.Name = "BtnChkMCSave"
        Me.BtnChkMCSave.Size = New System.Drawing.Size(131, 34)
        Me.BtnChkMCSave.TabIndex = 37
        Me.BtnChkMCSave.Text = "MC + KNIFE SAVE"
        '
        'TbxCheckNGDetail
        '
        Me.TbxCheckNGDetail.Location = New System.Drawing.Point(230, 180)
        Me.TbxCheckNGDetail.Name = "TbxCheckNGDetail"
        Me.TbxCheckNGDetail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxCheckNGDetail.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCheckNGDetail.Properties.ReadOnly = True
        Me.TbxCheckNGDetail.Size = New System.Drawing.Size(313, 20)
        Me.TbxCheckNGDetail.TabIndex = 32
        Me.TbxCheckNGDetail.TabStop = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(179, 183)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(45, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label73, Nothing)
        Me.Label73.TabIndex = 31
        Me.Label73.Text = "Detail :"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCheckSPDetail
        '
        Me.TbxCheckSPDetail.Location = New System.Drawing.Point(230, 151)
        Me.TbxCheckSPDetail.Name = "TbxCheckSPDetail"
        Me.TbxCheckSPDetail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxCheckSPDetail.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCheckSPDetail.Properties.ReadOnly = True
        Me.TbxCheckSPDetail.Size = New System.Drawing.Size(313, 20)
        Me.TbxCheckSPDetail.TabIndex = 30
        Me.TbxCheckSPDetail.TabStop = False
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(179, 154)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(45, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label72, Nothing)
        Me.Label72.TabIndex = 29
        Me.Label72.Text = "Detail :"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RdoCheckAppearance
        '
        Me.RdoCheckAppearance.EditValue = "OK"
        Me.RdoCheckAppearance.Location = New System.Drawing.Point(118, 114)
        Me.RdoCheckAppearance.Name = "RdoCheckAppearance"
        Me.RdoCheckAppearance.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("OK", "OK"), New DevExpress.XtraEditors.Controls.RadioGroupItem("SP", "SP"), New DevExpress.XtraEditors.Controls.RadioGroupItem("NG", "NG")})
        Me.RdoCheckAppearance.Size = New System.Drawing.Size(60, 96)
        Me.RdoCheckAppearance.TabIndex = 26
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(35, 120)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label71, Nothing)
        Me.Label71.TabIndex = 25
        Me.Label71.Text = "Appearance :"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(234, 88)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label70, Nothing)
        Me.Label70.TabIndex = 23
        Me.Label70.Text = "Length :"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCheckLength
        '
        Me.TbxCheckLength.EnterMoveNextControl = True
        Me.TbxCheckLength.Location = New System.Drawing.Point(316, 85)
        Me.TbxCheckLength.Name = "TbxCheckLength"
        Me.TbxCheckLength.Properties.Mask.EditMask = "f3"
        Me.TbxCheckLength.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCheckLength.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCheckLength.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckLength.TabIndex = 24
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(36, 88)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label69, Nothing)
        Me.Label69.TabIndex = 21
        Me.Label69.Text = "Width :"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCheckWidth
        '
        Me.TbxCheckWidth.EnterMoveNextControl = True
        Me.TbxCheckWidth.Location = New System.Drawing.Point(118, 85)
        Me.TbxCheckWidth.Name = "TbxCheckWidth"
        Me.TbxCheckWidth.Properties.Mask.EditMask = "f3"
        Me.TbxCheckWidth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCheckWidth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCheckWidth.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckWidth.TabIndex = 22
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(511, 29)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(116, 20)
        Me.LabelControl4.TabIndex = 9
        Me.LabelControl4.Text = "T3 (DR)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(316, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(116, 20)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "T2 (CENTER)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(118, 30)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(116, 20)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "T1 (OP)"
        '
        'TbxCheckT3
        '
        Me.TbxCheckT3.EnterMoveNextControl = True
        Me.TbxCheckT3.Location = New System.Drawing.Point(511, 55)
        Me.TbxCheckT3.Name = "TbxCheckT3"
        Me.TbxCheckT3.Properties.Mask.EditMask = "f3"
        Me.TbxCheckT3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCheckT3.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCheckT3.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckT3.TabIndex = 16
        '
        'TbxCheckT2
        '
        Me.TbxCheckT2.EnterMoveNextControl = True
        Me.TbxCheckT2.Location = New System.Drawing.Point(316, 55)
        Me.TbxCheckT2.Name = "TbxCheckT2"
        Me.TbxCheckT2.Properties.Mask.EditMask = "f3"
        Me.TbxCheckT2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCheckT2.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCheckT2.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckT2.TabIndex = 14
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(36, 59)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label68, Nothing)
        Me.Label68.TabIndex = 11
        Me.Label68.Text = "Thickness :"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCheckT1
        '
        Me.TbxCheckT1.EnterMoveNextControl = True
        Me.TbxCheckT1.Location = New System.Drawing.Point(118, 56)
        Me.TbxCheckT1.Name = "TbxCheckT1"
        Me.TbxCheckT1.Properties.Mask.EditMask = "f3"
        Me.TbxCheckT1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCheckT1.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCheckT1.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckT1.TabIndex = 12
        '
        'TbxCheckSpec
        '
        Me.TbxCheckSpec.Location = New System.Drawing.Point(512, 3)
        Me.TbxCheckSpec.Name = "TbxCheckSpec"
        Me.TbxCheckSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxCheckSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCheckSpec.Properties.ReadOnly = True
        Me.TbxCheckSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckSpec.TabIndex = 6
        Me.TbxCheckSpec.TabStop = False
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(463, 7)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(43, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label67, Nothing)
        Me.Label67.TabIndex = 5
        Me.Label67.Text = "Spec :"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(437, 6)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label66, Nothing)
        Me.Label66.TabIndex = 4
        Me.Label66.Text = "Kgs."
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(235, 6)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label65, Nothing)
        Me.Label65.TabIndex = 2
        Me.Label65.Text = "Weight :"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCheckWT
        '
        Me.TbxCheckWT.EnterMoveNextControl = True
        Me.TbxCheckWT.Location = New System.Drawing.Point(317, 3)
        Me.TbxCheckWT.Name = "TbxCheckWT"
        Me.TbxCheckWT.Properties.Mask.EditMask = "f3"
        Me.TbxCheckWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCheckWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCheckWT.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckWT.TabIndex = 3
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(36, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label64, Nothing)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "MC/FG No. :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCheckMatNo
        '
        Me.TbxCheckMatNo.Location = New System.Drawing.Point(118, 4)
        Me.TbxCheckMatNo.Name = "TbxCheckMatNo"
        Me.TbxCheckMatNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxCheckMatNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCheckMatNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCheckMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckMatNo.TabIndex = 1
        Me.TbxCheckMatNo.TabStop = False
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.Label96)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitCable)
        Me.XtraTabPage7.Controls.Add(Me.Label97)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitSample)
        Me.XtraTabPage7.Controls.Add(Me.Label98)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitSpacer)
        Me.XtraTabPage7.Controls.Add(Me.Label99)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitPacking)
        Me.XtraTabPage7.Controls.Add(Me.Label94)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitUnderPallet)
        Me.XtraTabPage7.Controls.Add(Me.Label95)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitEye)
        Me.XtraTabPage7.Controls.Add(Me.Label92)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitPackType)
        Me.XtraTabPage7.Controls.Add(Me.Label93)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitPalletType)
        Me.XtraTabPage7.Controls.Add(Me.Label91)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitSpool)
        Me.XtraTabPage7.Controls.Add(Me.Label90)
        Me.XtraTabPage7.Controls.Add(Me.cboSlitBurr)
        Me.XtraTabPage7.Controls.Add(Me.GridControl4)
        Me.XtraTabPage7.Controls.Add(Me.PanelControl8)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage7.Text = "2. Inspection"
        '
        'Label96
        '
        Me.Label96.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label96.Location = New System.Drawing.Point(852, 364)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label96, Nothing)
        Me.Label96.TabIndex = 74
        Me.Label96.Text = "สายรัด :"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitCable
        '
        Me.cboSlitCable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitCable.EditValue = ""
        Me.cboSlitCable.EnterMoveNextControl = True
        Me.cboSlitCable.Location = New System.Drawing.Point(931, 359)
        Me.cboSlitCable.Name = "cboSlitCable"
        Me.cboSlitCable.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitCable.Properties.Items.AddRange(New Object() {"เหล็ก", "พลาสติกเขียว", "พลาสติกขาว", "None"})
        Me.cboSlitCable.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitCable.TabIndex = 73
        '
        'Label97
        '
        Me.Label97.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label97.Location = New System.Drawing.Point(852, 390)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label97, Nothing)
        Me.Label97.TabIndex = 72
        Me.Label97.Text = "ตัวอย่าง :"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitSample
        '
        Me.cboSlitSample.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitSample.EditValue = ""
        Me.cboSlitSample.EnterMoveNextControl = True
        Me.cboSlitSample.Location = New System.Drawing.Point(931, 385)
        Me.cboSlitSample.Name = "cboSlitSample"
        Me.cboSlitSample.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitSample.Properties.Items.AddRange(New Object() {"มี", "ไม่มี"})
        Me.cboSlitSample.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitSample.TabIndex = 71
        '
        'Label98
        '
        Me.Label98.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label98.Location = New System.Drawing.Point(640, 364)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label98, Nothing)
        Me.Label98.TabIndex = 70
        Me.Label98.Text = "รองระหว่างงาน :"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitSpacer
        '
        Me.cboSlitSpacer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitSpacer.EditValue = ""
        Me.cboSlitSpacer.EnterMoveNextControl = True
        Me.cboSlitSpacer.Location = New System.Drawing.Point(719, 359)
        Me.cboSlitSpacer.Name = "cboSlitSpacer"
        Me.cboSlitSpacer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitSpacer.Properties.Items.AddRange(New Object() {"กระดาษเหลือง", "กระดาษลูกฟูก", "ไม้ธรรมดา", "ไม้ห่อพลาสติก", "ไม่รอง", "None"})
        Me.cboSlitSpacer.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitSpacer.TabIndex = 69
        '
        'Label99
        '
        Me.Label99.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label99.Location = New System.Drawing.Point(640, 390)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label99, Nothing)
        Me.Label99.TabIndex = 68
        Me.Label99.Text = "ห่อหุ้ม :"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitPacking
        '
        Me.cboSlitPacking.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitPacking.EditValue = ""
        Me.cboSlitPacking.EnterMoveNextControl = True
        Me.cboSlitPacking.Location = New System.Drawing.Point(719, 385)
        Me.cboSlitPacking.Name = "cboSlitPacking"
        Me.cboSlitPacking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitPacking.Properties.Items.AddRange(New Object() {"พลาสติก PVC (ผ้าสาน)", "แผ่นพลาสติก", "ถุงพลาสติก", "กระดาษเคลือบพลาสติก", "แผ่นพลาสติก+กระดาษ", "None"})
        Me.cboSlitPacking.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitPacking.TabIndex = 67
        '
        'Label94
        '
        Me.Label94.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label94.Location = New System.Drawing.Point(433, 364)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label94, Nothing)
        Me.Label94.TabIndex = 66
        Me.Label94.Text = "รอง Pallet :"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitUnderPallet
        '
        Me.cboSlitUnderPallet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitUnderPallet.EditValue = ""
        Me.cboSlitUnderPallet.EnterMoveNextControl = True
        Me.cboSlitUnderPallet.Location = New System.Drawing.Point(512, 359)
        Me.cboSlitUnderPallet.Name = "cboSlitUnderPallet"
        Me.cboSlitUnderPallet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitUnderPallet.Properties.Items.AddRange(New Object() {"ไม้/กระดาษอัด", "กระดาษลูกฟูก", "กระดาษเหลือง", "แผ่นพลาสติก", "ไม่รอง", "None"})
        Me.cboSlitUnderPallet.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitUnderPallet.TabIndex = 65
        '
        'Label95
        '
        Me.Label95.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label95.Location = New System.Drawing.Point(433, 390)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label95, Nothing)
        Me.Label95.TabIndex = 64
        Me.Label95.Text = "การวางงาน :"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitEye
        '
        Me.cboSlitEye.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitEye.EditValue = ""
        Me.cboSlitEye.EnterMoveNextControl = True
        Me.cboSlitEye.Location = New System.Drawing.Point(512, 385)
        Me.cboSlitEye.Name = "cboSlitEye"
        Me.cboSlitEye.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitEye.Properties.Items.AddRange(New Object() {"ทวนเข็มนาฬิกา", "ตามเข็มนาฬิกา", "ไม่ระบุ"})
        Me.cboSlitEye.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitEye.TabIndex = 63
        '
        'Label92
        '
        Me.Label92.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label92.Location = New System.Drawing.Point(221, 364)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label92, Nothing)
        Me.Label92.TabIndex = 62
        Me.Label92.Text = "Pack Type :"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitPackType
        '
        Me.cboSlitPackType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitPackType.EditValue = ""
        Me.cboSlitPackType.EnterMoveNextControl = True
        Me.cboSlitPackType.Location = New System.Drawing.Point(300, 359)
        Me.cboSlitPackType.Name = "cboSlitPackType"
        Me.cboSlitPackType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitPackType.Properties.Items.AddRange(New Object() {"Eye to Sky", "Eye to Wall", "None"})
        Me.cboSlitPackType.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitPackType.TabIndex = 61
        '
        'Label93
        '
        Me.Label93.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label93.Location = New System.Drawing.Point(221, 390)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label93, Nothing)
        Me.Label93.TabIndex = 60
        Me.Label93.Text = "Pallet Type :"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitPalletType
        '
        Me.cboSlitPalletType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    End Sub

End Class
