Partial Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSSMOS2))
        'XtraTabPage17
        '
        Me.XtraTabPage17.Name = "XtraTabPage17"
        Me.XtraTabPage17.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage17.Text = "Material Detail"
        '
        'XtraTabPage18
        '
        Me.XtraTabPage18.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage18.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage18.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage18.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage18.Name = "XtraTabPage18"
        Me.XtraTabPage18.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage18.Text = "Sale Detail"
        '
        'XtabReroll
        '
        Me.XtabReroll.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtabReroll.Appearance.Header.Options.UseFont = True
        Me.XtabReroll.Controls.Add(Me.XtraTabControl7)
        Me.XtabReroll.Name = "XtabReroll"
        Me.XtabReroll.PageVisible = False
        Me.XtabReroll.Size = New System.Drawing.Size(983, 324)
        Me.XtabReroll.Text = "Reroll"
        '
        'XtraTabControl7
        '
        Me.XtraTabControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl7.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl7.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl7.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl7.Name = "XtraTabControl7"
        Me.XtraTabControl7.SelectedTabPage = Me.XtraTabPage19
        Me.XtraTabControl7.Size = New System.Drawing.Size(983, 324)
        Me.XtraTabControl7.TabIndex = 2
        Me.XtraTabControl7.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage19, Me.XtraTabPage20})
        Me.XtraTabControl7.Text = "XtraTabControl7"
        '
        'XtraTabPage19
        '
        Me.XtraTabPage19.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage19.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage19.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage19.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage19.Controls.Add(Me.GroupControl16)
        Me.XtraTabPage19.Controls.Add(Me.GroupControl15)
        Me.XtraTabPage19.Name = "XtraTabPage19"
        Me.XtraTabPage19.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage19.Text = "Material Detail"
        '
        'GroupControl16
        '
        Me.GroupControl16.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl16.AppearanceCaption.Options.UseFont = True
        Me.GroupControl16.Controls.Add(Me.RerollResultItem3)
        Me.GroupControl16.Controls.Add(Me.LabelControl13)
        Me.GroupControl16.Controls.Add(Me.RerollResultItem2)
        Me.GroupControl16.Controls.Add(Me.LabelControl12)
        Me.GroupControl16.Controls.Add(Me.RerollResultItem1)
        Me.GroupControl16.Controls.Add(Me.LabelControl11)
        Me.GroupControl16.Controls.Add(Me.Reroll_TbxTotalUseL)
        Me.GroupControl16.Controls.Add(Me.Label134)
        Me.GroupControl16.Controls.Add(Me.Reroll_TbxTotalGainWt)
        Me.GroupControl16.Controls.Add(Me.Label135)
        Me.GroupControl16.Location = New System.Drawing.Point(3, 104)
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.Size = New System.Drawing.Size(949, 208)
        Me.GroupControl16.TabIndex = 1
        Me.GroupControl16.Text = "Material Result"
        '
        'RerollResultItem3
        '
        Me.RerollResultItem3.BackColor = System.Drawing.Color.Transparent
        Me.RerollResultItem3.Location = New System.Drawing.Point(17, 119)
        Me.RerollResultItem3.Name = "RerollResultItem3"
        Me.RerollResultItem3.PriceType = resources.GetObject("RerollResultItem3.PriceType")
        Me.RerollResultItem3.ResultAs = "NONE"
        Me.RerollResultItem3.Size = New System.Drawing.Size(904, 45)
        Me.RerollResultItem3.TabIndex = 2
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(7, 142)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl13.TabIndex = 24
        Me.LabelControl13.Text = "3"
        '
        'RerollResultItem2
        '
        Me.RerollResultItem2.BackColor = System.Drawing.Color.Transparent
        Me.RerollResultItem2.Location = New System.Drawing.Point(17, 71)
        Me.RerollResultItem2.Name = "RerollResultItem2"
        Me.RerollResultItem2.PriceType = resources.GetObject("RerollResultItem2.PriceType")
        Me.RerollResultItem2.ResultAs = "NONE"
        Me.RerollResultItem2.Size = New System.Drawing.Size(904, 45)
        Me.RerollResultItem2.TabIndex = 1
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(7, 94)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "2"
        '
        'RerollResultItem1
        '
        Me.RerollResultItem1.BackColor = System.Drawing.Color.Transparent
        Me.RerollResultItem1.Location = New System.Drawing.Point(17, 23)
        Me.RerollResultItem1.Name = "RerollResultItem1"
        Me.RerollResultItem1.PriceType = resources.GetObject("RerollResultItem1.PriceType")
        Me.RerollResultItem1.ResultAs = "NONE"
        Me.RerollResultItem1.Size = New System.Drawing.Size(904, 45)
        Me.RerollResultItem1.TabIndex = 0
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(7, 46)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl11.TabIndex = 24
        Me.LabelControl11.Text = "1"
        '
        'Reroll_TbxTotalUseL
        '
        Me.Reroll_TbxTotalUseL.Location = New System.Drawing.Point(370, 183)
        Me.Reroll_TbxTotalUseL.Name = "Reroll_TbxTotalUseL"
        Me.Reroll_TbxTotalUseL.Properties.ReadOnly = True
        Me.Reroll_TbxTotalUseL.Size = New System.Drawing.Size(125, 20)
        Me.Reroll_TbxTotalUseL.TabIndex = 3
        Me.Reroll_TbxTotalUseL.TabStop = False
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(367, 169)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(68, 13)
        Me.Label134.TabIndex = 22
        Me.Label134.Text = "Total Use L :"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxTotalGainWt
        '
        Me.Reroll_TbxTotalGainWt.Location = New System.Drawing.Point(501, 183)
        Me.Reroll_TbxTotalGainWt.Name = "Reroll_TbxTotalGainWt"
        Me.Reroll_TbxTotalGainWt.Properties.ReadOnly = True
        Me.Reroll_TbxTotalGainWt.Size = New System.Drawing.Size(86, 20)
        Me.Reroll_TbxTotalGainWt.TabIndex = 4
        Me.Reroll_TbxTotalGainWt.TabStop = False
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(498, 169)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(79, 13)
        Me.Label135.TabIndex = 22
        Me.Label135.Text = "Total Gain Wt :"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl15
        '
        Me.GroupControl15.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl15.AppearanceCaption.Options.UseFont = True
        Me.GroupControl15.Controls.Add(Me.Label85)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatID)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatOD)
        Me.GroupControl15.Controls.Add(Me.Label86)
        Me.GroupControl15.Controls.Add(Me.Label87)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxUseL)
        Me.GroupControl15.Controls.Add(Me.Reroll_CboEye)
        Me.GroupControl15.Controls.Add(Me.Label121)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxPalleteNo)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatSpec)
        Me.GroupControl15.Controls.Add(Me.Label122)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxPoNo)
        Me.GroupControl15.Controls.Add(Me.Label123)
        Me.GroupControl15.Controls.Add(Me.Label124)
        Me.GroupControl15.Controls.Add(Me.Label125)
        Me.GroupControl15.Controls.Add(Me.Label126)
        Me.GroupControl15.Controls.Add(Me.Label127)
        Me.GroupControl15.Controls.Add(Me.Label128)
        Me.GroupControl15.Controls.Add(Me.Label129)
        Me.GroupControl15.Controls.Add(Me.Label130)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxCondition)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatSize)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxUseQty)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxScrapTo)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxUseWt)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatRemainQty)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatRemainWt)
        Me.GroupControl15.Controls.Add(Me.Label131)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatTemper)
        Me.GroupControl15.Controls.Add(Me.Label132)
        Me.GroupControl15.Controls.Add(Me.Reroll_TbxMatAlloy)
        Me.GroupControl15.Controls.Add(Me.Label133)
        Me.GroupControl15.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl15.TabIndex = 0
        Me.GroupControl15.Text = "Material to Use"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(842, 25)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(34, 16)
        Me.Label85.TabIndex = 5
        Me.Label85.Text = "ID :"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxMatID
        '
        Me.Reroll_TbxMatID.Location = New System.Drawing.Point(878, 22)
        Me.Reroll_TbxMatID.Name = "Reroll_TbxMatID"
        Me.Reroll_TbxMatID.Properties.ReadOnly = True
        Me.Reroll_TbxMatID.Size = New System.Drawing.Size(49, 20)
        Me.Reroll_TbxMatID.TabIndex = 6
        Me.Reroll_TbxMatID.TabStop = False
        '
        'Reroll_TbxMatOD
        '
        Me.Reroll_TbxMatOD.Location = New System.Drawing.Point(878, 48)
        Me.Reroll_TbxMatOD.Name = "Reroll_TbxMatOD"
        Me.Reroll_TbxMatOD.Properties.ReadOnly = True
        Me.Reroll_TbxMatOD.Size = New System.Drawing.Size(49, 20)
        Me.Reroll_TbxMatOD.TabIndex = 12
        Me.Reroll_TbxMatOD.TabStop = False
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(842, 51)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(34, 16)
        Me.Label86.TabIndex = 31
        Me.Label86.Text = "OD :"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(380, 77)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(49, 17)
        Me.Label87.TabIndex = 28
        Me.Label87.Text = "Total L :"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxUseL
        '
        Me.Reroll_TbxUseL.Location = New System.Drawing.Point(435, 73)
        Me.Reroll_TbxUseL.Name = "Reroll_TbxUseL"
        Me.Reroll_TbxUseL.Properties.Mask.EditMask = "f2"
        Me.Reroll_TbxUseL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Reroll_TbxUseL.Properties.ReadOnly = True
        Me.Reroll_TbxUseL.Size = New System.Drawing.Size(88, 20)
        Me.Reroll_TbxUseL.TabIndex = 15
        Me.Reroll_TbxUseL.TabStop = False
        '
        'Reroll_CboEye
        '
        Me.Reroll_CboEye.EditValue = "SKY"
        Me.Reroll_CboEye.EnterMoveNextControl = True
        Me.Reroll_CboEye.Location = New System.Drawing.Point(770, 73)
        Me.Reroll_CboEye.Name = "Reroll_CboEye"
        Me.Reroll_CboEye.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Reroll_CboEye.Properties.Items.AddRange(New Object() {"SKY", "WALL"})
        Me.Reroll_CboEye.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Reroll_CboEye.Size = New System.Drawing.Size(66, 20)
        Me.Reroll_CboEye.TabIndex = 17
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(701, 77)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(63, 16)
        Me.Label121.TabIndex = 26
        Me.Label121.Text = "EYE :"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxPalleteNo
        '
        Me.Reroll_TbxPalleteNo.BackColor = System.Drawing.Color.White
        Me.Reroll_TbxPalleteNo.LastText = Nothing
        Me.Reroll_TbxPalleteNo.Location = New System.Drawing.Point(90, 23)
        Me.Reroll_TbxPalleteNo.Name = "Reroll_TbxPalleteNo"
        Me.Reroll_TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
        Me.Reroll_TbxPalleteNo.TabIndex = 0
        '
        'Reroll_TbxMatSpec
        '
        Me.Reroll_TbxMatSpec.Location = New System.Drawing.Point(591, 22)
        Me.Reroll_TbxMatSpec.Name = "Reroll_TbxMatSpec"
        Me.Reroll_TbxMatSpec.Properties.ReadOnly = True
        Me.Reroll_TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        Me.Reroll_TbxMatSpec.TabIndex = 3
        Me.Reroll_TbxMatSpec.TabStop = False
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(526, 77)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(59, 17)
        Me.Label122.TabIndex = 24
        Me.Label122.Text = "Scrap To :"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxPoNo
        '
        Me.Reroll_TbxPoNo.Location = New System.Drawing.Point(90, 48)
        Me.Reroll_TbxPoNo.Name = "Reroll_TbxPoNo"
        Me.Reroll_TbxPoNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reroll_TbxPoNo.Properties.Appearance.Options.UseFont = True
        Me.Reroll_TbxPoNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.Reroll_TbxPoNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.Reroll_TbxPoNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.Reroll_TbxPoNo.Properties.Mask.ShowPlaceHolders = False
        Me.Reroll_TbxPoNo.Properties.ReadOnly = True
        Me.Reroll_TbxPoNo.Size = New System.Drawing.Size(116, 20)
        Me.Reroll_TbxPoNo.TabIndex = 7
        Me.Reroll_TbxPoNo.TabStop = False
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(377, 26)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(52, 17)
        Me.Label123.TabIndex = 24
        Me.Label123.Text = "Use Qty :"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(222, 26)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(71, 17)
        Me.Label124.TabIndex = 24
        Me.Label124.Text = "Remain Qty :"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(698, 26)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(66, 16)
        Me.Label125.TabIndex = 24
        Me.Label125.Text = "TEMPER :"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(5, 52)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(83, 16)
        Me.Label126.TabIndex = 9
        Me.Label126.Text = "Purchase No. :"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label127.Location = New System.Drawing.Point(15, 27)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(69, 16)
        Me.Label127.TabIndex = 7
        Me.Label127.Text = "Pallete No. :"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(542, 26)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(43, 16)
        Me.Label128.TabIndex = 21
        Me.Label128.Text = "Spec :"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(21, 78)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(63, 16)
        Me.Label129.TabIndex = 22
        Me.Label129.Text = "Condition :"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(542, 52)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(43, 16)
        Me.Label130.TabIndex = 22
        Me.Label130.Text = "Size :"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxCondition
        '
        Me.Reroll_TbxCondition.Location = New System.Drawing.Point(90, 74)
        Me.Reroll_TbxCondition.Name = "Reroll_TbxCondition"
        Me.Reroll_TbxCondition.Properties.ReadOnly = True
        Me.Reroll_TbxCondition.Size = New System.Drawing.Size(116, 20)
        Me.Reroll_TbxCondition.TabIndex = 13
        Me.Reroll_TbxCondition.TabStop = False
        '
        'Reroll_TbxMatSize
        '
        Me.Reroll_TbxMatSize.Location = New System.Drawing.Point(591, 48)
        Me.Reroll_TbxMatSize.Name = "Reroll_TbxMatSize"
        Me.Reroll_TbxMatSize.Properties.ReadOnly = True
        Me.Reroll_TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.Reroll_TbxMatSize.TabIndex = 10
        Me.Reroll_TbxMatSize.TabStop = False
        '
        'Reroll_TbxUseQty
        '
        Me.Reroll_TbxUseQty.EnterMoveNextControl = True
        Me.Reroll_TbxUseQty.Location = New System.Drawing.Point(435, 22)
        Me.Reroll_TbxUseQty.Name = "Reroll_TbxUseQty"
        Me.Reroll_TbxUseQty.Properties.Mask.EditMask = "d"
        Me.Reroll_TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Reroll_TbxUseQty.Size = New System.Drawing.Size(88, 20)
        Me.Reroll_TbxUseQty.TabIndex = 2
        '
        'Reroll_TbxScrapTo
        '
        Me.Reroll_TbxScrapTo.EnterMoveNextControl = True
        Me.Reroll_TbxScrapTo.Location = New System.Drawing.Point(591, 73)
        Me.Reroll_TbxScrapTo.Name = "Reroll_TbxScrapTo"
        Me.Reroll_TbxScrapTo.Size = New System.Drawing.Size(103, 20)
        Me.Reroll_TbxScrapTo.TabIndex = 16
        '
        'Reroll_TbxUseWt
        '
        Me.Reroll_TbxUseWt.Location = New System.Drawing.Point(435, 48)
        Me.Reroll_TbxUseWt.Name = "Reroll_TbxUseWt"
        Me.Reroll_TbxUseWt.Properties.ReadOnly = True
        Me.Reroll_TbxUseWt.Size = New System.Drawing.Size(88, 20)
        Me.Reroll_TbxUseWt.TabIndex = 9
        Me.Reroll_TbxUseWt.TabStop = False
        '
        'Reroll_TbxMatRemainQty
        '
        Me.Reroll_TbxMatRemainQty.Location = New System.Drawing.Point(299, 22)
        Me.Reroll_TbxMatRemainQty.Name = "Reroll_TbxMatRemainQty"
        Me.Reroll_TbxMatRemainQty.Properties.ReadOnly = True
        Me.Reroll_TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
        Me.Reroll_TbxMatRemainQty.TabIndex = 1
        Me.Reroll_TbxMatRemainQty.TabStop = False
        '
        'Reroll_TbxMatRemainWt
        '
        Me.Reroll_TbxMatRemainWt.Location = New System.Drawing.Point(299, 48)
        Me.Reroll_TbxMatRemainWt.Name = "Reroll_TbxMatRemainWt"
        Me.Reroll_TbxMatRemainWt.Properties.ReadOnly = True
        Me.Reroll_TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
        Me.Reroll_TbxMatRemainWt.TabIndex = 8
        Me.Reroll_TbxMatRemainWt.TabStop = False
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(369, 52)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(60, 16)
        Me.Label131.TabIndex = 20
        Me.Label131.Text = "Total Wt :"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxMatTemper
        '
        Me.Reroll_TbxMatTemper.Location = New System.Drawing.Point(770, 22)
        Me.Reroll_TbxMatTemper.Name = "Reroll_TbxMatTemper"
        Me.Reroll_TbxMatTemper.Properties.ReadOnly = True
        Me.Reroll_TbxMatTemper.Size = New System.Drawing.Size(66, 20)
        Me.Reroll_TbxMatTemper.TabIndex = 4
        Me.Reroll_TbxMatTemper.TabStop = False
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(227, 52)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(66, 16)
        Me.Label132.TabIndex = 20
        Me.Label132.Text = "Remain Wt :"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxMatAlloy
        '
        Me.Reroll_TbxMatAlloy.Location = New System.Drawing.Point(770, 48)
        Me.Reroll_TbxMatAlloy.Name = "Reroll_TbxMatAlloy"
        Me.Reroll_TbxMatAlloy.Properties.ReadOnly = True
        Me.Reroll_TbxMatAlloy.Size = New System.Drawing.Size(66, 20)
        Me.Reroll_TbxMatAlloy.TabIndex = 11
        Me.Reroll_TbxMatAlloy.TabStop = False
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(698, 52)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(66, 16)
        Me.Label133.TabIndex = 20
        Me.Label133.Text = "ALLOY :"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage20
        '
        Me.XtraTabPage20.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage20.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage20.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage20.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage20.Controls.Add(Me.GroupControl17)
        Me.XtraTabPage20.Controls.Add(Me.GroupControl18)
        Me.XtraTabPage20.Name = "XtraTabPage20"
        Me.XtraTabPage20.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage20.Text = "Sale Detail"
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.Controls.Add(Me.Label136)
        Me.GroupControl17.Controls.Add(Me.Reroll_TbxRemark)
        Me.GroupControl17.Controls.Add(Me.Label137)
        Me.GroupControl17.Controls.Add(Me.Reroll_TbxTruckPrice)
        Me.GroupControl17.Controls.Add(Me.Label138)
        Me.GroupControl17.Location = New System.Drawing.Point(3, 110)
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl17.TabIndex = 5
        Me.GroupControl17.Text = "Pricing"
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(323, 26)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(31, 17)
        Me.Label136.TabIndex = 29
        Me.Label136.Text = "Baht"
        '
        'Reroll_TbxRemark
        '
        Me.Reroll_TbxRemark.EnterMoveNextControl = True
        Me.Reroll_TbxRemark.Location = New System.Drawing.Point(224, 49)
        Me.Reroll_TbxRemark.Name = "Reroll_TbxRemark"
        Me.Reroll_TbxRemark.Size = New System.Drawing.Size(330, 20)
        Me.Reroll_TbxRemark.TabIndex = 23
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(112, 53)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(103, 16)
        Me.Label137.TabIndex = 27
        Me.Label137.Text = "Remark :"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxTruckPrice
        '
        Me.Reroll_TbxTruckPrice.EnterMoveNextControl = True
        Me.Reroll_TbxTruckPrice.Location = New System.Drawing.Point(224, 23)
        Me.Reroll_TbxTruckPrice.Name = "Reroll_TbxTruckPrice"
        Me.Reroll_TbxTruckPrice.Properties.DisplayFormat.FormatString = "n"
        Me.Reroll_TbxTruckPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Reroll_TbxTruckPrice.Properties.Mask.EditMask = "n"
        Me.Reroll_TbxTruckPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Reroll_TbxTruckPrice.Size = New System.Drawing.Size(93, 20)
        Me.Reroll_TbxTruckPrice.TabIndex = 20
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(115, 27)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(103, 16)
        Me.Label138.TabIndex = 28
        Me.Label138.Text = "Truck Price:"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.Controls.Add(Me.Reroll_TbxRawProfit)
        Me.GroupControl18.Controls.Add(Me.Label139)
        Me.GroupControl18.Controls.Add(Me.Label140)
        Me.GroupControl18.Controls.Add(Me.Label141)
        Me.GroupControl18.Controls.Add(Me.Reroll_SpnScrapRatio)
        Me.GroupControl18.Controls.Add(Me.Label142)
        Me.GroupControl18.Controls.Add(Me.Reroll_TbxSellPrice)
        Me.GroupControl18.Controls.Add(Me.Label143)
        Me.GroupControl18.Controls.Add(Me.Reroll_TbxMatCost)
        Me.GroupControl18.Controls.Add(Me.Label144)
        Me.GroupControl18.Controls.Add(Me.Label145)
        Me.GroupControl18.Controls.Add(Me.Label146)
        Me.GroupControl18.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl18.TabIndex = 4
        Me.GroupControl18.Text = "Material Cost"
        '
        'Reroll_TbxRawProfit
        '
        Me.Reroll_TbxRawProfit.Location = New System.Drawing.Point(461, 47)
        Me.Reroll_TbxRawProfit.Name = "Reroll_TbxRawProfit"
        Me.Reroll_TbxRawProfit.Properties.Appearance.Options.UseTextOptions = True
        Me.Reroll_TbxRawProfit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Reroll_TbxRawProfit.Properties.DisplayFormat.FormatString = "n"
        Me.Reroll_TbxRawProfit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Reroll_TbxRawProfit.Properties.Mask.EditMask = "f"
        Me.Reroll_TbxRawProfit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Reroll_TbxRawProfit.Properties.ReadOnly = True
        Me.Reroll_TbxRawProfit.Size = New System.Drawing.Size(93, 20)
        Me.Reroll_TbxRawProfit.TabIndex = 21
        Me.Reroll_TbxRawProfit.TabStop = False
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(352, 51)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(103, 16)
        Me.Label139.TabIndex = 29
        Me.Label139.Text = "Raw Profit :"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(537, 27)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(17, 17)
        Me.Label140.TabIndex = 28
        Me.Label140.Text = "%"
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(560, 50)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(31, 16)
        Me.Label141.TabIndex = 27
        Me.Label141.Text = "Baht"
        '
        'Reroll_SpnScrapRatio
        '
        Me.Reroll_SpnScrapRatio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Reroll_SpnScrapRatio.EnterMoveNextControl = True
        Me.Reroll_SpnScrapRatio.Location = New System.Drawing.Point(461, 22)
        Me.Reroll_SpnScrapRatio.Name = "Reroll_SpnScrapRatio"
        Me.Reroll_SpnScrapRatio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.Reroll_SpnScrapRatio.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Reroll_SpnScrapRatio.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Reroll_SpnScrapRatio.Size = New System.Drawing.Size(70, 20)
        Me.Reroll_SpnScrapRatio.TabIndex = 20
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(352, 27)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(103, 16)
        Me.Label142.TabIndex = 26
        Me.Label142.Text = "Scrap Ratio :"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxSellPrice
        '
        Me.Reroll_TbxSellPrice.Location = New System.Drawing.Point(224, 49)
        Me.Reroll_TbxSellPrice.Name = "Reroll_TbxSellPrice"
        Me.Reroll_TbxSellPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.Reroll_TbxSellPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Reroll_TbxSellPrice.Properties.DisplayFormat.FormatString = "n"
        Me.Reroll_TbxSellPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Reroll_TbxSellPrice.Properties.Mask.EditMask = "n"
        Me.Reroll_TbxSellPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Reroll_TbxSellPrice.Properties.ReadOnly = True
        Me.Reroll_TbxSellPrice.Size = New System.Drawing.Size(93, 20)
        Me.Reroll_TbxSellPrice.TabIndex = 19
        Me.Reroll_TbxSellPrice.TabStop = False
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(115, 53)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(103, 16)
        Me.Label143.TabIndex = 24
        Me.Label143.Text = "Sell Price :"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Reroll_TbxMatCost
        '
        Me.Reroll_TbxMatCost.Location = New System.Drawing.Point(224, 23)
        Me.Reroll_TbxMatCost.Name = "Reroll_TbxMatCost"
        Me.Reroll_TbxMatCost.Properties.Appearance.Options.UseTextOptions = True
        Me.Reroll_TbxMatCost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Reroll_TbxMatCost.Properties.DisplayFormat.FormatString = "n"
        Me.Reroll_TbxMatCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Reroll_TbxMatCost.Properties.Mask.EditMask = "f"
        Me.Reroll_TbxMatCost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Reroll_TbxMatCost.Properties.ReadOnly = True
        Me.Reroll_TbxMatCost.Size = New System.Drawing.Size(93, 20)
        Me.Reroll_TbxMatCost.TabIndex = 18
        Me.Reroll_TbxMatCost.TabStop = False
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(323, 51)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(31, 16)
        Me.Label144.TabIndex = 25
        Me.Label144.Text = "Baht"
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(323, 26)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(31, 16)
        Me.Label145.TabIndex = 22
        Me.Label145.Text = "Baht"
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(115, 27)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(103, 16)
        Me.Label146.TabIndex = 23
        Me.Label146.Text = "Material Cost :"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtabAnneal
        '
        Me.XtabAnneal.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtabAnneal.Appearance.Header.Options.UseFont = True
        Me.XtabAnneal.Controls.Add(Me.XtraTabControl8)
        Me.XtabAnneal.Name = "XtabAnneal"
        Me.XtabAnneal.PageVisible = False
        Me.XtabAnneal.Size = New System.Drawing.Size(983, 324)
        Me.XtabAnneal.Text = "Anneal"
        '
        'XtraTabControl8
        '
        Me.XtraTabControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl8.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl8.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl8.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl8.Name = "XtraTabControl8"
        Me.XtraTabControl8.SelectedTabPage = Me.XtraTabPage21
        Me.XtraTabControl8.Size = New System.Drawing.Size(983, 324)
        Me.XtraTabControl8.TabIndex = 2
        Me.XtraTabControl8.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage21, Me.XtraTabPage22})
        Me.XtraTabControl8.Text = "XtraTabControl8"
        '
        'XtraTabPage21
        '
        Me.XtraTabPage21.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage21.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage21.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage21.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage21.Name = "XtraTabPage21"
        Me.XtraTabPage21.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage21.Text = "Material Detail"
        '
        'XtraTabPage22
        '
        Me.XtraTabPage22.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage22.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage22.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage22.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage22.Name = "XtraTabPage22"
        Me.XtraTabPage22.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage22.Text = "Sale Detail"
        '
        'XtabSurface
        '
        Me.XtabSurface.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtabSurface.Appearance.Header.Options.UseFont = True
        Me.XtabSurface.Controls.Add(Me.XtraTabControl9)
        Me.XtabSurface.Name = "XtabSurface"
        Me.XtabSurface.PageVisible = False
        Me.XtabSurface.Size = New System.Drawing.Size(983, 324)
        Me.XtabSurface.Text = "Surface Check"
        '
        'XtraTabControl9
        '
        Me.XtraTabControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl9.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl9.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl9.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl9.Name = "XtraTabControl9"
        Me.XtraTabControl9.SelectedTabPage = Me.XtraTabPage23
        Me.XtraTabControl9.Size = New System.Drawing.Size(983, 324)
        Me.XtraTabControl9.TabIndex = 2
        Me.XtraTabControl9.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage23, Me.XtraTabPage24})
        Me.XtraTabControl9.Text = "XtraTabControl9"
        '
        'XtraTabPage23
        '
        Me.XtraTabPage23.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage23.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage23.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage23.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage23.Name = "XtraTabPage23"
        Me.XtraTabPage23.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage23.Text = "Material Detail"
        '
        'XtraTabPage24
        '
        Me.XtraTabPage24.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage24.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage24.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage24.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage24.Name = "XtraTabPage24"
        Me.XtraTabPage24.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage24.Text = "Sale Detail"
        '
        'XtabDeliDate
        '
        Me.XtabDeliDate.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtabDeliDate.Appearance.Header.Options.UseFont = True
        Me.XtabDeliDate.Controls.Add(Me.XtraTabControl10)
        Me.XtabDeliDate.Name = "XtabDeliDate"
        Me.XtabDeliDate.PageVisible = False
        Me.XtabDeliDate.Size = New System.Drawing.Size(983, 324)
        Me.XtabDeliDate.Text = "Delivery by Date"
        '
        'XtraTabControl10
        '
        Me.XtraTabControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl10.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl10.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Left
        Me.XtraTabControl10.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl10.Name = "XtraTabControl10"
        Me.XtraTabControl10.SelectedTabPage = Me.XtraTabPage1
    End Sub

End Class
