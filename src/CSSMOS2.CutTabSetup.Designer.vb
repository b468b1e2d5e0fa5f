Partial Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSSMOS2))
        Me.XtraTabPage11.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage11.Text = "Material Detail"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.Controls.Add(Me.Label34)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatID)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatOD)
        Me.GroupControl6.Controls.Add(Me.Label35)
        Me.GroupControl6.Controls.Add(Me.Label22)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxUseL)
        Me.GroupControl6.Controls.Add(Me.Cut_CboEye)
        Me.GroupControl6.Controls.Add(Me.Label20)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxPalleteNo)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatSpec)
        Me.GroupControl6.Controls.Add(Me.Label21)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxPoNo)
        Me.GroupControl6.Controls.Add(Me.Label24)
        Me.GroupControl6.Controls.Add(Me.Label25)
        Me.GroupControl6.Controls.Add(Me.Label26)
        Me.GroupControl6.Controls.Add(Me.Label29)
        Me.GroupControl6.Controls.Add(Me.Label30)
        Me.GroupControl6.Controls.Add(Me.Label32)
        Me.GroupControl6.Controls.Add(Me.Label48)
        Me.GroupControl6.Controls.Add(Me.Label49)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxCondition)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatSize)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxUseQty)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxScrapTo)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxUseWt)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatRemainQty)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatRemainWt)
        Me.GroupControl6.Controls.Add(Me.Label51)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatTemper)
        Me.GroupControl6.Controls.Add(Me.Label52)
        Me.GroupControl6.Controls.Add(Me.Cut_TbxMatAlloy)
        Me.GroupControl6.Controls.Add(Me.Label61)
        Me.GroupControl6.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl6.TabIndex = 0
        Me.GroupControl6.Text = "Material to Use"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(842, 25)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 16)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "ID :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxMatID
        '
        Me.Cut_TbxMatID.Location = New System.Drawing.Point(878, 22)
        Me.Cut_TbxMatID.Name = "Cut_TbxMatID"
        Me.Cut_TbxMatID.Properties.ReadOnly = True
        Me.Cut_TbxMatID.Size = New System.Drawing.Size(49, 20)
        Me.Cut_TbxMatID.TabIndex = 6
        Me.Cut_TbxMatID.TabStop = False
        '
        'Cut_TbxMatOD
        '
        Me.Cut_TbxMatOD.Location = New System.Drawing.Point(878, 48)
        Me.Cut_TbxMatOD.Name = "Cut_TbxMatOD"
        Me.Cut_TbxMatOD.Properties.ReadOnly = True
        Me.Cut_TbxMatOD.Size = New System.Drawing.Size(49, 20)
        Me.Cut_TbxMatOD.TabIndex = 12
        Me.Cut_TbxMatOD.TabStop = False
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(842, 51)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 16)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "OD :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(380, 77)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 17)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "Total L :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxUseL
        '
        Me.Cut_TbxUseL.Location = New System.Drawing.Point(435, 73)
        Me.Cut_TbxUseL.Name = "Cut_TbxUseL"
        Me.Cut_TbxUseL.Properties.Mask.EditMask = "f2"
        Me.Cut_TbxUseL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxUseL.Properties.ReadOnly = True
        Me.Cut_TbxUseL.Size = New System.Drawing.Size(88, 20)
        Me.Cut_TbxUseL.TabIndex = 15
        Me.Cut_TbxUseL.TabStop = False
        '
        'Cut_CboEye
        '
        Me.Cut_CboEye.EditValue = "SKY"
        Me.Cut_CboEye.EnterMoveNextControl = True
        Me.Cut_CboEye.Location = New System.Drawing.Point(770, 73)
        Me.Cut_CboEye.Name = "Cut_CboEye"
        Me.Cut_CboEye.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Cut_CboEye.Properties.Items.AddRange(New Object() {"SKY", "WALL"})
        Me.Cut_CboEye.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Cut_CboEye.Size = New System.Drawing.Size(66, 20)
        Me.Cut_CboEye.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(701, 77)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 16)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "EYE :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxPalleteNo
        '
        Me.Cut_TbxPalleteNo.BackColor = System.Drawing.Color.White
        Me.Cut_TbxPalleteNo.LastText = Nothing
        Me.Cut_TbxPalleteNo.Location = New System.Drawing.Point(90, 23)
        Me.Cut_TbxPalleteNo.Name = "Cut_TbxPalleteNo"
        Me.Cut_TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
        Me.Cut_TbxPalleteNo.TabIndex = 0
        '
        'Cut_TbxMatSpec
        '
        Me.Cut_TbxMatSpec.Location = New System.Drawing.Point(591, 22)
        Me.Cut_TbxMatSpec.Name = "Cut_TbxMatSpec"
        Me.Cut_TbxMatSpec.Properties.ReadOnly = True
        Me.Cut_TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        Me.Cut_TbxMatSpec.TabIndex = 3
        Me.Cut_TbxMatSpec.TabStop = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(526, 77)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 17)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "Scrap To :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxPoNo
        '
        Me.Cut_TbxPoNo.Location = New System.Drawing.Point(90, 48)
        Me.Cut_TbxPoNo.Name = "Cut_TbxPoNo"
        Me.Cut_TbxPoNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cut_TbxPoNo.Properties.Appearance.Options.UseFont = True
        Me.Cut_TbxPoNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.Cut_TbxPoNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.Cut_TbxPoNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.Cut_TbxPoNo.Properties.Mask.ShowPlaceHolders = False
        Me.Cut_TbxPoNo.Properties.ReadOnly = True
        Me.Cut_TbxPoNo.Size = New System.Drawing.Size(116, 20)
        Me.Cut_TbxPoNo.TabIndex = 7
        Me.Cut_TbxPoNo.TabStop = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(377, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 17)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Use Qty :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(222, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(71, 17)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Remain Qty :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(698, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 16)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "TEMPER :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(5, 52)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(83, 16)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Purchase No. :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(15, 27)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 16)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Pallete No. :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(542, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(43, 16)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Spec :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(21, 78)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 16)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Condition :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(542, 52)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(43, 16)
        Me.Label49.TabIndex = 22
        Me.Label49.Text = "Size :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxCondition
        '
        Me.Cut_TbxCondition.Location = New System.Drawing.Point(90, 74)
        Me.Cut_TbxCondition.Name = "Cut_TbxCondition"
        Me.Cut_TbxCondition.Properties.ReadOnly = True
        Me.Cut_TbxCondition.Size = New System.Drawing.Size(116, 20)
        Me.Cut_TbxCondition.TabIndex = 13
        Me.Cut_TbxCondition.TabStop = False
        '
        'Cut_TbxMatSize
        '
        Me.Cut_TbxMatSize.Location = New System.Drawing.Point(591, 48)
        Me.Cut_TbxMatSize.Name = "Cut_TbxMatSize"
        Me.Cut_TbxMatSize.Properties.ReadOnly = True
        Me.Cut_TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.Cut_TbxMatSize.TabIndex = 10
        Me.Cut_TbxMatSize.TabStop = False
        '
        'Cut_TbxUseQty
        '
        Me.Cut_TbxUseQty.EnterMoveNextControl = True
        Me.Cut_TbxUseQty.Location = New System.Drawing.Point(435, 22)
        Me.Cut_TbxUseQty.Name = "Cut_TbxUseQty"
        Me.Cut_TbxUseQty.Properties.Mask.EditMask = "d"
        Me.Cut_TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxUseQty.Size = New System.Drawing.Size(88, 20)
        Me.Cut_TbxUseQty.TabIndex = 2
        '
        'Cut_TbxScrapTo
        '
        Me.Cut_TbxScrapTo.EnterMoveNextControl = True
        Me.Cut_TbxScrapTo.Location = New System.Drawing.Point(591, 73)
        Me.Cut_TbxScrapTo.Name = "Cut_TbxScrapTo"
        Me.Cut_TbxScrapTo.Size = New System.Drawing.Size(103, 20)
        Me.Cut_TbxScrapTo.TabIndex = 16
        '
        'Cut_TbxUseWt
        '
        Me.Cut_TbxUseWt.Location = New System.Drawing.Point(435, 48)
        Me.Cut_TbxUseWt.Name = "Cut_TbxUseWt"
        Me.Cut_TbxUseWt.Properties.ReadOnly = True
        Me.Cut_TbxUseWt.Size = New System.Drawing.Size(88, 20)
        Me.Cut_TbxUseWt.TabIndex = 9
        Me.Cut_TbxUseWt.TabStop = False
        '
        'Cut_TbxMatRemainQty
        '
        Me.Cut_TbxMatRemainQty.Location = New System.Drawing.Point(299, 22)
        Me.Cut_TbxMatRemainQty.Name = "Cut_TbxMatRemainQty"
        Me.Cut_TbxMatRemainQty.Properties.ReadOnly = True
        Me.Cut_TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
        Me.Cut_TbxMatRemainQty.TabIndex = 1
        Me.Cut_TbxMatRemainQty.TabStop = False
        '
        'Cut_TbxMatRemainWt
        '
        Me.Cut_TbxMatRemainWt.Location = New System.Drawing.Point(299, 48)
        Me.Cut_TbxMatRemainWt.Name = "Cut_TbxMatRemainWt"
        Me.Cut_TbxMatRemainWt.Properties.ReadOnly = True
        Me.Cut_TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
        Me.Cut_TbxMatRemainWt.TabIndex = 8
        Me.Cut_TbxMatRemainWt.TabStop = False
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(369, 52)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 16)
        Me.Label51.TabIndex = 20
        Me.Label51.Text = "Total Wt :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxMatTemper
        '
        Me.Cut_TbxMatTemper.Location = New System.Drawing.Point(770, 22)
        Me.Cut_TbxMatTemper.Name = "Cut_TbxMatTemper"
        Me.Cut_TbxMatTemper.Properties.ReadOnly = True
        Me.Cut_TbxMatTemper.Size = New System.Drawing.Size(66, 20)
        Me.Cut_TbxMatTemper.TabIndex = 4
        Me.Cut_TbxMatTemper.TabStop = False
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(227, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(66, 16)
        Me.Label52.TabIndex = 20
        Me.Label52.Text = "Remain Wt :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxMatAlloy
        '
        Me.Cut_TbxMatAlloy.Location = New System.Drawing.Point(770, 48)
        Me.Cut_TbxMatAlloy.Name = "Cut_TbxMatAlloy"
        Me.Cut_TbxMatAlloy.Properties.ReadOnly = True
        Me.Cut_TbxMatAlloy.Size = New System.Drawing.Size(66, 20)
        Me.Cut_TbxMatAlloy.TabIndex = 11
        Me.Cut_TbxMatAlloy.TabStop = False
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(698, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(66, 16)
        Me.Label61.TabIndex = 20
        Me.Label61.Text = "ALLOY :"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.Cut_SpnCutL)
        Me.GroupControl7.Controls.Add(Me.Cut_LblCutL)
        Me.GroupControl7.Controls.Add(Me.Cut_SpnCutW)
        Me.GroupControl7.Controls.Add(Me.Cut_LblCutW)
        Me.GroupControl7.Controls.Add(Me.Cut_TbxTotalUseL)
        Me.GroupControl7.Controls.Add(Me.Label65)
        Me.GroupControl7.Controls.Add(Me.Cut_TbxTotalGainWt)
        Me.GroupControl7.Controls.Add(Me.Label62)
        Me.GroupControl7.Controls.Add(Me.LabelControl10)
        Me.GroupControl7.Controls.Add(Me.LabelControl9)
        Me.GroupControl7.Controls.Add(Me.LabelControl8)
        Me.GroupControl7.Controls.Add(Me.CutResultItem3)
        Me.GroupControl7.Controls.Add(Me.CutResultItem2)
        Me.GroupControl7.Controls.Add(Me.CutResultItem1)
        Me.GroupControl7.Location = New System.Drawing.Point(3, 104)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(949, 208)
        Me.GroupControl7.TabIndex = 1
        Me.GroupControl7.Text = "Material Result"
        '
        'Cut_SpnCutL
        '
        Me.Cut_SpnCutL.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cut_SpnCutL.EnterMoveNextControl = True
        Me.Cut_SpnCutL.Location = New System.Drawing.Point(482, 183)
        Me.Cut_SpnCutL.Name = "Cut_SpnCutL"
        Me.Cut_SpnCutL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Cut_SpnCutL.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Cut_SpnCutL.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cut_SpnCutL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Cut_SpnCutL.Size = New System.Drawing.Size(46, 20)
        Me.Cut_SpnCutL.TabIndex = 25
        '
        'Cut_LblCutL
        '
        Me.Cut_LblCutL.Location = New System.Drawing.Point(429, 186)
        Me.Cut_LblCutL.Name = "Cut_LblCutL"
        Me.Cut_LblCutL.Size = New System.Drawing.Size(47, 17)
        Me.Cut_LblCutL.TabIndex = 26
        Me.Cut_LblCutL.Text = "Cut L :"
        Me.Cut_LblCutL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_SpnCutW
        '
        Me.Cut_SpnCutW.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cut_SpnCutW.EnterMoveNextControl = True
        Me.Cut_SpnCutW.Location = New System.Drawing.Point(372, 183)
        Me.Cut_SpnCutW.Name = "Cut_SpnCutW"
        Me.Cut_SpnCutW.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Cut_SpnCutW.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Cut_SpnCutW.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Cut_SpnCutW.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Cut_SpnCutW.Size = New System.Drawing.Size(46, 20)
        Me.Cut_SpnCutW.TabIndex = 25
        '
        'Cut_LblCutW
        '
        Me.Cut_LblCutW.Location = New System.Drawing.Point(319, 186)
        Me.Cut_LblCutW.Name = "Cut_LblCutW"
        Me.Cut_LblCutW.Size = New System.Drawing.Size(47, 17)
        Me.Cut_LblCutW.TabIndex = 26
        Me.Cut_LblCutW.Text = "Cut W :"
        Me.Cut_LblCutW.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxTotalUseL
        '
        Me.Cut_TbxTotalUseL.Location = New System.Drawing.Point(616, 183)
        Me.Cut_TbxTotalUseL.Name = "Cut_TbxTotalUseL"
        Me.Cut_TbxTotalUseL.Properties.ReadOnly = True
        Me.Cut_TbxTotalUseL.Size = New System.Drawing.Size(81, 20)
        Me.Cut_TbxTotalUseL.TabIndex = 21
        Me.Cut_TbxTotalUseL.TabStop = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(613, 169)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(68, 13)
        Me.Label65.TabIndex = 22
        Me.Label65.Text = "Total Use L :"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxTotalGainWt
        '
        Me.Cut_TbxTotalGainWt.Location = New System.Drawing.Point(537, 183)
        Me.Cut_TbxTotalGainWt.Name = "Cut_TbxTotalGainWt"
        Me.Cut_TbxTotalGainWt.Properties.ReadOnly = True
        Me.Cut_TbxTotalGainWt.Size = New System.Drawing.Size(76, 20)
        Me.Cut_TbxTotalGainWt.TabIndex = 21
        Me.Cut_TbxTotalGainWt.TabStop = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(534, 169)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(79, 13)
        Me.Label62.TabIndex = 22
        Me.Label62.Text = "Total Gain Wt :"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(7, 143)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl10.TabIndex = 1
        Me.LabelControl10.Text = "3"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(7, 94)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl9.TabIndex = 1
        Me.LabelControl9.Text = "2"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(7, 46)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "1"
        '
        'CutResultItem3
        '
        Me.CutResultItem3.BackColor = System.Drawing.Color.Transparent
        Me.CutResultItem3.Location = New System.Drawing.Point(17, 120)
        Me.CutResultItem3.Name = "CutResultItem3"
        Me.CutResultItem3.PriceType = resources.GetObject("CutResultItem3.PriceType")
        Me.CutResultItem3.ResultAs = "NONE"
        Me.CutResultItem3.Size = New System.Drawing.Size(910, 45)
        Me.CutResultItem3.TabIndex = 2
        Me.CutResultItem3.TempMatNo = resources.GetObject("CutResultItem3.TempMatNo")
        '
        'CutResultItem2
        '
        Me.CutResultItem2.BackColor = System.Drawing.Color.Transparent
        Me.CutResultItem2.Location = New System.Drawing.Point(17, 71)
        Me.CutResultItem2.Name = "CutResultItem2"
        Me.CutResultItem2.PriceType = resources.GetObject("CutResultItem2.PriceType")
        Me.CutResultItem2.ResultAs = "NONE"
        Me.CutResultItem2.Size = New System.Drawing.Size(910, 45)
        Me.CutResultItem2.TabIndex = 1
        Me.CutResultItem2.TempMatNo = resources.GetObject("CutResultItem2.TempMatNo")
        '
        'CutResultItem1
        '
        Me.CutResultItem1.BackColor = System.Drawing.Color.Transparent
        Me.CutResultItem1.Location = New System.Drawing.Point(17, 23)
        Me.CutResultItem1.Name = "CutResultItem1"
        Me.CutResultItem1.PriceType = resources.GetObject("CutResultItem1.PriceType")
        Me.CutResultItem1.ResultAs = "NONE"
        Me.CutResultItem1.Size = New System.Drawing.Size(910, 45)
        Me.CutResultItem1.TabIndex = 0
        Me.CutResultItem1.TempMatNo = resources.GetObject("CutResultItem1.TempMatNo")
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage12.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage12.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage12.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage12.Controls.Add(Me.GroupControl20)
        Me.XtraTabPage12.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage12.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage12.Text = "Sale Detail"
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.Controls.Add(Me.Cut_TbxSalePriceWt)
        Me.GroupControl20.Controls.Add(Me.Cut_TbxSalePriceQty)
        Me.GroupControl20.Controls.Add(Me.Label71)
        Me.GroupControl20.Controls.Add(Me.Cut_TbxSalePriceRawProfit)
        Me.GroupControl20.Controls.Add(Me.Label72)
        Me.GroupControl20.Controls.Add(Me.Cut_TbxSalePrice)
        Me.GroupControl20.Controls.Add(Me.Label73)
        Me.GroupControl20.Controls.Add(Me.Label74)
        Me.GroupControl20.Controls.Add(Me.Label75)
        Me.GroupControl20.Controls.Add(Me.Label76)
        Me.GroupControl20.Controls.Add(Me.Cut_TbxSalePriceUnit)
        Me.GroupControl20.Controls.Add(Me.Label77)
        Me.GroupControl20.Controls.Add(Me.Label78)
        Me.GroupControl20.Controls.Add(Me.Label162)
        Me.GroupControl20.Location = New System.Drawing.Point(3, 107)
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl20.TabIndex = 4
        Me.GroupControl20.Text = "Sale Price"
        '
        'Cut_TbxSalePriceWt
        '
        Me.Cut_TbxSalePriceWt.Location = New System.Drawing.Point(647, 23)
        Me.Cut_TbxSalePriceWt.Name = "Cut_TbxSalePriceWt"
        Me.Cut_TbxSalePriceWt.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxSalePriceWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxSalePriceWt.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxSalePriceWt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxSalePriceWt.Properties.Mask.EditMask = "f"
        Me.Cut_TbxSalePriceWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxSalePriceWt.Properties.ReadOnly = True
        Me.Cut_TbxSalePriceWt.Size = New System.Drawing.Size(51, 20)
        Me.Cut_TbxSalePriceWt.TabIndex = 18
        Me.Cut_TbxSalePriceWt.TabStop = False
        '
        'Cut_TbxSalePriceQty
        '
        Me.Cut_TbxSalePriceQty.Location = New System.Drawing.Point(555, 23)
        Me.Cut_TbxSalePriceQty.Name = "Cut_TbxSalePriceQty"
        Me.Cut_TbxSalePriceQty.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxSalePriceQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxSalePriceQty.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxSalePriceQty.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxSalePriceQty.Properties.Mask.EditMask = "f"
        Me.Cut_TbxSalePriceQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxSalePriceQty.Properties.ReadOnly = True
        Me.Cut_TbxSalePriceQty.Size = New System.Drawing.Size(51, 20)
        Me.Cut_TbxSalePriceQty.TabIndex = 18
        Me.Cut_TbxSalePriceQty.TabStop = False
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(396, 27)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(153, 16)
        Me.Label71.TabIndex = 23
        Me.Label71.Text = "Sale Quantity :"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxSalePriceRawProfit
        '
        Me.Cut_TbxSalePriceRawProfit.Location = New System.Drawing.Point(555, 50)
        Me.Cut_TbxSalePriceRawProfit.Name = "Cut_TbxSalePriceRawProfit"
        Me.Cut_TbxSalePriceRawProfit.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxSalePriceRawProfit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxSalePriceRawProfit.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxSalePriceRawProfit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxSalePriceRawProfit.Properties.Mask.EditMask = "f"
        Me.Cut_TbxSalePriceRawProfit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxSalePriceRawProfit.Properties.ReadOnly = True
        Me.Cut_TbxSalePriceRawProfit.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxSalePriceRawProfit.TabIndex = 18
        Me.Cut_TbxSalePriceRawProfit.TabStop = False
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(396, 54)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(153, 16)
        Me.Label72.TabIndex = 23
        Me.Label72.Text = "Raw Profit :"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxSalePrice
        '
        Me.Cut_TbxSalePrice.Location = New System.Drawing.Point(224, 49)
        Me.Cut_TbxSalePrice.Name = "Cut_TbxSalePrice"
        Me.Cut_TbxSalePrice.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxSalePrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxSalePrice.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxSalePrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxSalePrice.Properties.Mask.EditMask = "f"
        Me.Cut_TbxSalePrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxSalePrice.Properties.ReadOnly = True
        Me.Cut_TbxSalePrice.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxSalePrice.TabIndex = 18
        Me.Cut_TbxSalePrice.TabStop = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(65, 53)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(153, 16)
        Me.Label73.TabIndex = 23
        Me.Label73.Text = "Sale Price :"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(610, 26)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(31, 16)
        Me.Label74.TabIndex = 22
        Me.Label74.Text = "Pcs."
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(704, 26)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(31, 16)
        Me.Label75.TabIndex = 22
        Me.Label75.Text = "Kgs."
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(654, 53)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(31, 16)
        Me.Label76.TabIndex = 22
        Me.Label76.Text = "Baht"
        '
        'Cut_TbxSalePriceUnit
        '
        Me.Cut_TbxSalePriceUnit.Location = New System.Drawing.Point(224, 23)
        Me.Cut_TbxSalePriceUnit.Name = "Cut_TbxSalePriceUnit"
        Me.Cut_TbxSalePriceUnit.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxSalePriceUnit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxSalePriceUnit.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxSalePriceUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxSalePriceUnit.Properties.Mask.EditMask = "f"
        Me.Cut_TbxSalePriceUnit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxSalePriceUnit.Properties.ReadOnly = True
        Me.Cut_TbxSalePriceUnit.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxSalePriceUnit.TabIndex = 18
        Me.Cut_TbxSalePriceUnit.TabStop = False
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(323, 52)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(31, 16)
        Me.Label77.TabIndex = 22
        Me.Label77.Text = "Baht"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(65, 27)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(153, 16)
        Me.Label78.TabIndex = 23
        Me.Label78.Text = "Sale Unit Price :"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(323, 26)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(31, 16)
        Me.Label162.TabIndex = 22
        Me.Label162.Text = "Baht"
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.Label151)
        Me.GroupControl8.Controls.Add(Me.Cut_TbxUnitPriceType)
        Me.GroupControl8.Controls.Add(Me.Label152)
        Me.GroupControl8.Controls.Add(Me.Label63)
        Me.GroupControl8.Controls.Add(Me.Cut_TbxRemark)
        Me.GroupControl8.Controls.Add(Me.Label66)
        Me.GroupControl8.Controls.Add(Me.Cut_TbxTruckPrice)
        Me.GroupControl8.Controls.Add(Me.Label67)
        Me.GroupControl8.Location = New System.Drawing.Point(3, 211)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl8.TabIndex = 3
        Me.GroupControl8.Text = "Pricing"
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(323, 26)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(31, 17)
        Me.Label151.TabIndex = 38
        Me.Label151.Text = "Baht"
        '
        'Cut_TbxUnitPriceType
        '
        Me.Cut_TbxUnitPriceType.EnterMoveNextControl = True
        Me.Cut_TbxUnitPriceType.Location = New System.Drawing.Point(224, 23)
        Me.Cut_TbxUnitPriceType.Name = "Cut_TbxUnitPriceType"
        Me.Cut_TbxUnitPriceType.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxUnitPriceType.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxUnitPriceType.Properties.Mask.EditMask = "n"
        Me.Cut_TbxUnitPriceType.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxUnitPriceType.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxUnitPriceType.TabIndex = 36
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(115, 27)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(103, 16)
        Me.Label152.TabIndex = 37
        Me.Label152.Text = "Sale Price @ :"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(323, 52)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(31, 17)
        Me.Label63.TabIndex = 29
        Me.Label63.Text = "Baht"
        '
        'Cut_TbxRemark
        '
        Me.Cut_TbxRemark.EnterMoveNextControl = True
        Me.Cut_TbxRemark.Location = New System.Drawing.Point(224, 75)
        Me.Cut_TbxRemark.Name = "Cut_TbxRemark"
        Me.Cut_TbxRemark.Size = New System.Drawing.Size(330, 20)
        Me.Cut_TbxRemark.TabIndex = 23
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(112, 79)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(103, 16)
        Me.Label66.TabIndex = 27
        Me.Label66.Text = "Remark :"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cut_TbxTruckPrice
        '
        Me.Cut_TbxTruckPrice.EnterMoveNextControl = True
        Me.Cut_TbxTruckPrice.Location = New System.Drawing.Point(224, 49)
        Me.Cut_TbxTruckPrice.Name = "Cut_TbxTruckPrice"
        Me.Cut_TbxTruckPrice.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxTruckPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxTruckPrice.Properties.Mask.EditMask = "n"
        Me.Cut_TbxTruckPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxTruckPrice.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxTruckPrice.TabIndex = 20
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(115, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(103, 16)
        Me.Label67.TabIndex = 28
        Me.Label67.Text = "Truck Price :"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.Controls.Add(Me.Cut_TbxMatCost)
        Me.GroupControl9.Controls.Add(Me.Label163)
        Me.GroupControl9.Controls.Add(Me.Cut_TbxMatCostUseWt)
        Me.GroupControl9.Controls.Add(Me.Label164)
        Me.GroupControl9.Controls.Add(Me.Label165)
        Me.GroupControl9.Controls.Add(Me.Cut_TbxMatCostUnit)
        Me.GroupControl9.Controls.Add(Me.Label166)
        Me.GroupControl9.Controls.Add(Me.Label167)
        Me.GroupControl9.Controls.Add(Me.Label168)
        Me.GroupControl9.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl9.TabIndex = 2
        Me.GroupControl9.Text = "Material Cost"
        '
        'Cut_TbxMatCost
        '
        Me.Cut_TbxMatCost.Location = New System.Drawing.Point(224, 75)
        Me.Cut_TbxMatCost.Name = "Cut_TbxMatCost"
        Me.Cut_TbxMatCost.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxMatCost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxMatCost.Properties.DisplayFormat.FormatString = "n"
    End Sub

End Class
