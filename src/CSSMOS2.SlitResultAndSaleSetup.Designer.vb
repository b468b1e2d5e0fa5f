Partial Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSSMOS2))
        '
        'Slit_TbxScrapTo
        '
        Me.Slit_TbxScrapTo.Name = "Slit_TbxScrapTo"
        Me.Slit_TbxScrapTo.Size = New System.Drawing.Size(103, 20)
        Me.Slit_TbxScrapTo.TabIndex = 13
        '
        'Slit_TbxUseWt
        '
        Me.Slit_TbxUseWt.Location = New System.Drawing.Point(435, 48)
        Me.Slit_TbxUseWt.Name = "Slit_TbxUseWt"
        Me.Slit_TbxUseWt.Properties.ReadOnly = True
        Me.Slit_TbxUseWt.Size = New System.Drawing.Size(88, 20)
        Me.Slit_TbxUseWt.TabIndex = 7
        Me.Slit_TbxUseWt.TabStop = False
        '
        'Slit_TbxMatRemainQty
        '
        Me.Slit_TbxMatRemainQty.Location = New System.Drawing.Point(299, 22)
        Me.Slit_TbxMatRemainQty.Name = "Slit_TbxMatRemainQty"
        Me.Slit_TbxMatRemainQty.Properties.ReadOnly = True
        Me.Slit_TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
        Me.Slit_TbxMatRemainQty.TabIndex = 1
        Me.Slit_TbxMatRemainQty.TabStop = False
        '
        'Slit_TbxMatRemainWt
        '
        Me.Slit_TbxMatRemainWt.Location = New System.Drawing.Point(299, 48)
        Me.Slit_TbxMatRemainWt.Name = "Slit_TbxMatRemainWt"
        Me.Slit_TbxMatRemainWt.Properties.ReadOnly = True
        Me.Slit_TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
        Me.Slit_TbxMatRemainWt.TabIndex = 6
        Me.Slit_TbxMatRemainWt.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(369, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 16)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Total Wt :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxMatID
        '
        Me.Slit_TbxMatID.Location = New System.Drawing.Point(878, 22)
        Me.Slit_TbxMatID.Name = "Slit_TbxMatID"
        Me.Slit_TbxMatID.Properties.ReadOnly = True
        Me.Slit_TbxMatID.Size = New System.Drawing.Size(49, 20)
        Me.Slit_TbxMatID.TabIndex = 4
        Me.Slit_TbxMatID.TabStop = False
        '
        'Slit_TbxMatTemper
        '
        Me.Slit_TbxMatTemper.Location = New System.Drawing.Point(770, 22)
        Me.Slit_TbxMatTemper.Name = "Slit_TbxMatTemper"
        Me.Slit_TbxMatTemper.Properties.ReadOnly = True
        Me.Slit_TbxMatTemper.Size = New System.Drawing.Size(66, 20)
        Me.Slit_TbxMatTemper.TabIndex = 4
        Me.Slit_TbxMatTemper.TabStop = False
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(227, 52)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 16)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Remain Wt :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxMatOD
        '
        Me.Slit_TbxMatOD.Location = New System.Drawing.Point(878, 48)
        Me.Slit_TbxMatOD.Name = "Slit_TbxMatOD"
        Me.Slit_TbxMatOD.Properties.ReadOnly = True
        Me.Slit_TbxMatOD.Size = New System.Drawing.Size(49, 20)
        Me.Slit_TbxMatOD.TabIndex = 9
        Me.Slit_TbxMatOD.TabStop = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(842, 51)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 16)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "OD :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxMatAlloy
        '
        Me.Slit_TbxMatAlloy.Location = New System.Drawing.Point(770, 48)
        Me.Slit_TbxMatAlloy.Name = "Slit_TbxMatAlloy"
        Me.Slit_TbxMatAlloy.Properties.ReadOnly = True
        Me.Slit_TbxMatAlloy.Size = New System.Drawing.Size(66, 20)
        Me.Slit_TbxMatAlloy.TabIndex = 9
        Me.Slit_TbxMatAlloy.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(698, 52)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 16)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "ALLOY :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.Label181)
        Me.GroupControl2.Controls.Add(Me.Slit_tbxScrapRatio)
        Me.GroupControl2.Controls.Add(Me.Slit_tbxWidthRatio)
        Me.GroupControl2.Controls.Add(Me.Label180)
        Me.GroupControl2.Controls.Add(Me.Slit_TbxTotalMatWt)
        Me.GroupControl2.Controls.Add(Me.Label179)
        Me.GroupControl2.Controls.Add(Me.Label178)
        Me.GroupControl2.Controls.Add(Me.Slit_TbxUseWidth)
        Me.GroupControl2.Controls.Add(Me.Label95)
        Me.GroupControl2.Controls.Add(Me.Slit_TbxTotalWidth)
        Me.GroupControl2.Controls.Add(Me.Slit_ChkKeepCoilToTM)
        Me.GroupControl2.Controls.Add(Me.XtraScrollableControl1)
        Me.GroupControl2.Controls.Add(Me.Slit_TbxTotalUseL)
        Me.GroupControl2.Controls.Add(Me.Label82)
        Me.GroupControl2.Controls.Add(Me.Slit_TbxRemainWidth)
        Me.GroupControl2.Controls.Add(Me.Label84)
        Me.GroupControl2.Controls.Add(Me.Slit_TbxTotalGainWt)
        Me.GroupControl2.Controls.Add(Me.Label18)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 104)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(949, 202)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Material Result"
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(741, 179)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(13, 23)
        Me.Label181.TabIndex = 31
        Me.Label181.Text = "%"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_tbxScrapRatio
        '
        Me.Slit_tbxScrapRatio.Location = New System.Drawing.Point(698, 176)
        Me.Slit_tbxScrapRatio.Name = "Slit_tbxScrapRatio"
        Me.Slit_tbxScrapRatio.Properties.ReadOnly = True
        Me.Slit_tbxScrapRatio.Size = New System.Drawing.Size(38, 20)
        Me.Slit_tbxScrapRatio.TabIndex = 30
        Me.Slit_tbxScrapRatio.TabStop = False
        '
        'Slit_tbxWidthRatio
        '
        Me.Slit_tbxWidthRatio.Location = New System.Drawing.Point(252, 176)
        Me.Slit_tbxWidthRatio.Name = "Slit_tbxWidthRatio"
        Me.Slit_tbxWidthRatio.Properties.ReadOnly = True
        Me.Slit_tbxWidthRatio.Size = New System.Drawing.Size(43, 20)
        Me.Slit_tbxWidthRatio.TabIndex = 29
        Me.Slit_tbxWidthRatio.TabStop = False
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(299, 178)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(13, 23)
        Me.Label180.TabIndex = 28
        Me.Label180.Text = "%"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxTotalMatWt
        '
        Me.Slit_TbxTotalMatWt.Location = New System.Drawing.Point(641, 176)
        Me.Slit_TbxTotalMatWt.Name = "Slit_TbxTotalMatWt"
        Me.Slit_TbxTotalMatWt.Properties.ReadOnly = True
        Me.Slit_TbxTotalMatWt.Size = New System.Drawing.Size(54, 20)
        Me.Slit_TbxTotalMatWt.TabIndex = 27
        Me.Slit_TbxTotalMatWt.TabStop = False
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(628, 179)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(10, 23)
        Me.Label179.TabIndex = 26
        Me.Label179.Text = "/"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(5, 179)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(40, 22)
        Me.Label178.TabIndex = 25
        Me.Label178.Text = "Width :"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxUseWidth
        '
        Me.Slit_TbxUseWidth.Location = New System.Drawing.Point(47, 176)
        Me.Slit_TbxUseWidth.Name = "Slit_TbxUseWidth"
        Me.Slit_TbxUseWidth.Properties.ReadOnly = True
        Me.Slit_TbxUseWidth.Size = New System.Drawing.Size(41, 20)
        Me.Slit_TbxUseWidth.TabIndex = 24
        Me.Slit_TbxUseWidth.TabStop = False
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(85, 178)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 23)
        Me.Label95.TabIndex = 23
        Me.Label95.Text = "/"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxTotalWidth
        '
        Me.Slit_TbxTotalWidth.Location = New System.Drawing.Point(98, 176)
        Me.Slit_TbxTotalWidth.Name = "Slit_TbxTotalWidth"
        Me.Slit_TbxTotalWidth.Properties.ReadOnly = True
        Me.Slit_TbxTotalWidth.Size = New System.Drawing.Size(41, 20)
        Me.Slit_TbxTotalWidth.TabIndex = 22
        Me.Slit_TbxTotalWidth.TabStop = False
        '
        'Slit_ChkKeepCoilToTM
        '
        Me.Slit_ChkKeepCoilToTM.Location = New System.Drawing.Point(761, 177)
        Me.Slit_ChkKeepCoilToTM.Name = "Slit_ChkKeepCoilToTM"
        Me.Slit_ChkKeepCoilToTM.Properties.Caption = "Use Remain Coil in Next Process"
        Me.Slit_ChkKeepCoilToTM.Size = New System.Drawing.Size(184, 19)
        Me.Slit_ChkKeepCoilToTM.TabIndex = 21
        Me.Slit_ChkKeepCoilToTM.Visible = False
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.SlitResultItem1)
        Me.XtraScrollableControl1.Controls.Add(Me.SlitResultItem5)
        Me.XtraScrollableControl1.Controls.Add(Me.SlitResultItem4)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl7)
        Me.XtraScrollableControl1.Controls.Add(Me.SlitResultItem3)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl6)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl2)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl4)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl3)
        Me.XtraScrollableControl1.Controls.Add(Me.SlitResultItem2)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(5, 23)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(941, 147)
        Me.XtraScrollableControl1.TabIndex = 0
        '
        'SlitResultItem1
        '
        Me.SlitResultItem1.BackColor = System.Drawing.Color.Transparent
        Me.SlitResultItem1.FinalOD = CType(resources.GetObject("SlitResultItem1.FinalOD"), Object)
        Me.SlitResultItem1.Location = New System.Drawing.Point(13, 0)
        Me.SlitResultItem1.Name = "SlitResultItem1"
        Me.SlitResultItem1.PriceType = "LOT"
        Me.SlitResultItem1.ResultAs = "CFG"
        Me.SlitResultItem1.Size = New System.Drawing.Size(908, 45)
        Me.SlitResultItem1.TabIndex = 0
        Me.SlitResultItem1.TempMatNo = CType(resources.GetObject("SlitResultItem1.TempMatNo"), Object)
        '
        'SlitResultItem5
        '
        Me.SlitResultItem5.BackColor = System.Drawing.Color.Transparent
        Me.SlitResultItem5.FinalOD = CType(resources.GetObject("SlitResultItem5.FinalOD"), Object)
        Me.SlitResultItem5.Location = New System.Drawing.Point(13, 202)
        Me.SlitResultItem5.Name = "SlitResultItem5"
        Me.SlitResultItem5.PriceType = "LOT"
        Me.SlitResultItem5.ResultAs = "CFG"
        Me.SlitResultItem5.Size = New System.Drawing.Size(908, 45)
        Me.SlitResultItem5.TabIndex = 4
        Me.SlitResultItem5.TempMatNo = CType(resources.GetObject("SlitResultItem5.TempMatNo"), Object)
        '
        'SlitResultItem4
        '
        Me.SlitResultItem4.BackColor = System.Drawing.Color.Transparent
        Me.SlitResultItem4.FinalOD = CType(resources.GetObject("SlitResultItem4.FinalOD"), Object)
        Me.SlitResultItem4.Location = New System.Drawing.Point(13, 152)
        Me.SlitResultItem4.Name = "SlitResultItem4"
        Me.SlitResultItem4.PriceType = "LOT"
        Me.SlitResultItem4.ResultAs = "CFG"
        Me.SlitResultItem4.Size = New System.Drawing.Size(908, 45)
        Me.SlitResultItem4.TabIndex = 3
        Me.SlitResultItem4.TempMatNo = CType(resources.GetObject("SlitResultItem4.TempMatNo"), Object)
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(2, 225)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "5"
        '
        'SlitResultItem3
        '
        Me.SlitResultItem3.BackColor = System.Drawing.Color.Transparent
        Me.SlitResultItem3.FinalOD = CType(resources.GetObject("SlitResultItem3.FinalOD"), Object)
        Me.SlitResultItem3.Location = New System.Drawing.Point(13, 102)
        Me.SlitResultItem3.Name = "SlitResultItem3"
        Me.SlitResultItem3.PriceType = "LOT"
        Me.SlitResultItem3.ResultAs = "CFG"
        Me.SlitResultItem3.Size = New System.Drawing.Size(908, 45)
        Me.SlitResultItem3.TabIndex = 2
        Me.SlitResultItem3.TempMatNo = CType(resources.GetObject("SlitResultItem3.TempMatNo"), Object)
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(2, 175)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "4"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(2, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "1"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(2, 125)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "3"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(2, 74)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(8, 16)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "2"
        '
        'SlitResultItem2
        '
        Me.SlitResultItem2.BackColor = System.Drawing.Color.Transparent
        Me.SlitResultItem2.FinalOD = CType(resources.GetObject("SlitResultItem2.FinalOD"), Object)
        Me.SlitResultItem2.Location = New System.Drawing.Point(13, 51)
        Me.SlitResultItem2.Name = "SlitResultItem2"
        Me.SlitResultItem2.PriceType = "LOT"
        Me.SlitResultItem2.ResultAs = "CFG"
        Me.SlitResultItem2.Size = New System.Drawing.Size(908, 45)
        Me.SlitResultItem2.TabIndex = 1
        Me.SlitResultItem2.TempMatNo = CType(resources.GetObject("SlitResultItem2.TempMatNo"), Object)
        '
        'Slit_TbxTotalUseL
        '
        Me.Slit_TbxTotalUseL.EnterMoveNextControl = True
        Me.Slit_TbxTotalUseL.Location = New System.Drawing.Point(391, 175)
        Me.Slit_TbxTotalUseL.Name = "Slit_TbxTotalUseL"
        Me.Slit_TbxTotalUseL.Size = New System.Drawing.Size(90, 20)
        Me.Slit_TbxTotalUseL.TabIndex = 1
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(318, 179)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(83, 19)
        Me.Label82.TabIndex = 20
        Me.Label82.Text = "Total Use L :"
        '
        'Slit_TbxRemainWidth
        '
        Me.Slit_TbxRemainWidth.Location = New System.Drawing.Point(206, 176)
        Me.Slit_TbxRemainWidth.Name = "Slit_TbxRemainWidth"
        Me.Slit_TbxRemainWidth.Properties.ReadOnly = True
        Me.Slit_TbxRemainWidth.Size = New System.Drawing.Size(43, 20)
        Me.Slit_TbxRemainWidth.TabIndex = 1
        Me.Slit_TbxRemainWidth.TabStop = False
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(143, 180)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(65, 17)
        Me.Label84.TabIndex = 20
        Me.Label84.Text = "Remain W :"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxTotalGainWt
        '
        Me.Slit_TbxTotalGainWt.Location = New System.Drawing.Point(572, 177)
        Me.Slit_TbxTotalGainWt.Name = "Slit_TbxTotalGainWt"
        Me.Slit_TbxTotalGainWt.Properties.ReadOnly = True
        Me.Slit_TbxTotalGainWt.Size = New System.Drawing.Size(54, 20)
        Me.Slit_TbxTotalGainWt.TabIndex = 1
        Me.Slit_TbxTotalGainWt.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(488, 181)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Total Gain Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage10.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage10.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage10.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage10.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage10.Controls.Add(Me.GroupControl19)
        Me.XtraTabPage10.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage10.Text = "Sale Detail"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.Label149)
        Me.GroupControl5.Controls.Add(Me.Slit_TbxUnitPriceType)
        Me.GroupControl5.Controls.Add(Me.Label150)
        Me.GroupControl5.Controls.Add(Me.Label37)
        Me.GroupControl5.Controls.Add(Me.Slit_TbxRemark)
        Me.GroupControl5.Controls.Add(Me.Label33)
        Me.GroupControl5.Controls.Add(Me.Slit_TbxTruck)
        Me.GroupControl5.Controls.Add(Me.Label36)
        Me.GroupControl5.Location = New System.Drawing.Point(3, 211)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Pricing"
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(323, 26)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(31, 17)
        Me.Label149.TabIndex = 35
        Me.Label149.Text = "Baht"
        '
        'Slit_TbxUnitPriceType
        '
        Me.Slit_TbxUnitPriceType.EnterMoveNextControl = True
        Me.Slit_TbxUnitPriceType.Location = New System.Drawing.Point(224, 23)
        Me.Slit_TbxUnitPriceType.Name = "Slit_TbxUnitPriceType"
        Me.Slit_TbxUnitPriceType.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxUnitPriceType.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxUnitPriceType.Properties.Mask.EditMask = "n"
        Me.Slit_TbxUnitPriceType.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxUnitPriceType.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxUnitPriceType.TabIndex = 33
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(115, 27)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(103, 16)
        Me.Label150.TabIndex = 34
        Me.Label150.Text = "Sale Price @ :"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(323, 52)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(31, 17)
        Me.Label37.TabIndex = 29
        Me.Label37.Text = "Baht"
        '
        'Slit_TbxRemark
        '
        Me.Slit_TbxRemark.EnterMoveNextControl = True
        Me.Slit_TbxRemark.Location = New System.Drawing.Point(224, 75)
        Me.Slit_TbxRemark.Name = "Slit_TbxRemark"
        Me.Slit_TbxRemark.Size = New System.Drawing.Size(330, 20)
        Me.Slit_TbxRemark.TabIndex = 23
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(112, 79)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 16)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "Remark :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxTruck
        '
        Me.Slit_TbxTruck.EnterMoveNextControl = True
        Me.Slit_TbxTruck.Location = New System.Drawing.Point(224, 49)
        Me.Slit_TbxTruck.Name = "Slit_TbxTruck"
        Me.Slit_TbxTruck.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxTruck.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxTruck.Properties.Mask.EditMask = "n"
        Me.Slit_TbxTruck.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxTruck.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxTruck.TabIndex = 20
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(115, 52)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(103, 16)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Truck Price :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.Controls.Add(Me.Slit_TbxSalePriceWt)
        Me.GroupControl19.Controls.Add(Me.Slit_TbxSalePriceQty)
        Me.GroupControl19.Controls.Add(Me.Label158)
        Me.GroupControl19.Controls.Add(Me.Slit_TbxSalePriceRawProfit)
        Me.GroupControl19.Controls.Add(Me.Label160)
        Me.GroupControl19.Controls.Add(Me.Slit_TbxSalePrice)
        Me.GroupControl19.Controls.Add(Me.Label154)
        Me.GroupControl19.Controls.Add(Me.Label161)
        Me.GroupControl19.Controls.Add(Me.Label155)
        Me.GroupControl19.Controls.Add(Me.Label159)
        Me.GroupControl19.Controls.Add(Me.Slit_TbxSalePriceUnit)
        Me.GroupControl19.Controls.Add(Me.Label153)
        Me.GroupControl19.Controls.Add(Me.Label57)
        Me.GroupControl19.Controls.Add(Me.Label58)
        Me.GroupControl19.Location = New System.Drawing.Point(3, 107)
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl19.TabIndex = 1
        Me.GroupControl19.Text = "Sale Price"
        '
        'Slit_TbxSalePriceWt
        '
        Me.Slit_TbxSalePriceWt.Location = New System.Drawing.Point(647, 23)
        Me.Slit_TbxSalePriceWt.Name = "Slit_TbxSalePriceWt"
        Me.Slit_TbxSalePriceWt.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxSalePriceWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxSalePriceWt.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxSalePriceWt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxSalePriceWt.Properties.Mask.EditMask = "f"
        Me.Slit_TbxSalePriceWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxSalePriceWt.Properties.ReadOnly = True
        Me.Slit_TbxSalePriceWt.Size = New System.Drawing.Size(51, 20)
        Me.Slit_TbxSalePriceWt.TabIndex = 18
        Me.Slit_TbxSalePriceWt.TabStop = False
        '
        'Slit_TbxSalePriceQty
        '
        Me.Slit_TbxSalePriceQty.Location = New System.Drawing.Point(555, 23)
        Me.Slit_TbxSalePriceQty.Name = "Slit_TbxSalePriceQty"
        Me.Slit_TbxSalePriceQty.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxSalePriceQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxSalePriceQty.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxSalePriceQty.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxSalePriceQty.Properties.Mask.EditMask = "f"
        Me.Slit_TbxSalePriceQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxSalePriceQty.Properties.ReadOnly = True
        Me.Slit_TbxSalePriceQty.Size = New System.Drawing.Size(51, 20)
        Me.Slit_TbxSalePriceQty.TabIndex = 18
        Me.Slit_TbxSalePriceQty.TabStop = False
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(396, 27)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(153, 16)
        Me.Label158.TabIndex = 23
        Me.Label158.Text = "Sale Quantity :"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxSalePriceRawProfit
        '
        Me.Slit_TbxSalePriceRawProfit.Location = New System.Drawing.Point(555, 50)
        Me.Slit_TbxSalePriceRawProfit.Name = "Slit_TbxSalePriceRawProfit"
        Me.Slit_TbxSalePriceRawProfit.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxSalePriceRawProfit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxSalePriceRawProfit.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxSalePriceRawProfit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxSalePriceRawProfit.Properties.Mask.EditMask = "f"
        Me.Slit_TbxSalePriceRawProfit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxSalePriceRawProfit.Properties.ReadOnly = True
        Me.Slit_TbxSalePriceRawProfit.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxSalePriceRawProfit.TabIndex = 18
        Me.Slit_TbxSalePriceRawProfit.TabStop = False
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(396, 54)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(153, 16)
        Me.Label160.TabIndex = 23
        Me.Label160.Text = "Raw Profit :"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxSalePrice
        '
        Me.Slit_TbxSalePrice.Location = New System.Drawing.Point(224, 49)
        Me.Slit_TbxSalePrice.Name = "Slit_TbxSalePrice"
        Me.Slit_TbxSalePrice.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxSalePrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxSalePrice.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxSalePrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxSalePrice.Properties.Mask.EditMask = "f"
        Me.Slit_TbxSalePrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxSalePrice.Properties.ReadOnly = True
        Me.Slit_TbxSalePrice.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxSalePrice.TabIndex = 18
        Me.Slit_TbxSalePrice.TabStop = False
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(65, 53)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(153, 16)
        Me.Label154.TabIndex = 23
        Me.Label154.Text = "Sale Price :"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(610, 26)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(31, 16)
        Me.Label161.TabIndex = 22
        Me.Label161.Text = "Pcs."
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(704, 26)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(31, 16)
        Me.Label155.TabIndex = 22
        Me.Label155.Text = "Kgs."
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(654, 53)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(31, 16)
        Me.Label159.TabIndex = 22
        Me.Label159.Text = "Baht"
        '
        'Slit_TbxSalePriceUnit
        '
        Me.Slit_TbxSalePriceUnit.Location = New System.Drawing.Point(224, 23)
        Me.Slit_TbxSalePriceUnit.Name = "Slit_TbxSalePriceUnit"
        Me.Slit_TbxSalePriceUnit.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxSalePriceUnit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxSalePriceUnit.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxSalePriceUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxSalePriceUnit.Properties.Mask.EditMask = "f"
        Me.Slit_TbxSalePriceUnit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxSalePriceUnit.Properties.ReadOnly = True
        Me.Slit_TbxSalePriceUnit.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxSalePriceUnit.TabIndex = 18
        Me.Slit_TbxSalePriceUnit.TabStop = False
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(323, 52)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(31, 16)
        Me.Label153.TabIndex = 22
        Me.Label153.Text = "Baht"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(65, 27)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(153, 16)
        Me.Label57.TabIndex = 23
        Me.Label57.Text = "Sale Unit Price :"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(323, 26)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(31, 16)
        Me.Label58.TabIndex = 22
        Me.Label58.Text = "Baht"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.Slit_TbxMatCost)
        Me.GroupControl3.Controls.Add(Me.Label56)
        Me.GroupControl3.Controls.Add(Me.Slit_TbxMatCostUseWt)
        Me.GroupControl3.Controls.Add(Me.Label47)
        Me.GroupControl3.Controls.Add(Me.Label55)
        Me.GroupControl3.Controls.Add(Me.Slit_TbxMatCostUnit)
        Me.GroupControl3.Controls.Add(Me.Label50)
        Me.GroupControl3.Controls.Add(Me.Label53)
        Me.GroupControl3.Controls.Add(Me.Label54)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Material Cost"
        '
        'Slit_TbxMatCost
        '
        Me.Slit_TbxMatCost.Location = New System.Drawing.Point(224, 75)
        Me.Slit_TbxMatCost.Name = "Slit_TbxMatCost"
        Me.Slit_TbxMatCost.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxMatCost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxMatCost.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxMatCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxMatCost.Properties.Mask.EditMask = "n"
        Me.Slit_TbxMatCost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxMatCost.Properties.ReadOnly = True
        Me.Slit_TbxMatCost.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxMatCost.TabIndex = 19
        Me.Slit_TbxMatCost.TabStop = False
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(68, 79)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(150, 16)
        Me.Label56.TabIndex = 24
        Me.Label56.Text = "Material Cost :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Slit_TbxMatCostUseWt
        '
        Me.Slit_TbxMatCostUseWt.Location = New System.Drawing.Point(224, 49)
        Me.Slit_TbxMatCostUseWt.Name = "Slit_TbxMatCostUseWt"
        Me.Slit_TbxMatCostUseWt.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxMatCostUseWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxMatCostUseWt.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxMatCostUseWt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxMatCostUseWt.Properties.Mask.EditMask = "n"
        Me.Slit_TbxMatCostUseWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxMatCostUseWt.Properties.ReadOnly = True
        Me.Slit_TbxMatCostUseWt.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxMatCostUseWt.TabIndex = 19
        Me.Slit_TbxMatCostUseWt.TabStop = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(68, 53)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(150, 16)
        Me.Label47.TabIndex = 24
        Me.Label47.Text = "Material Use Wt :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(323, 77)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(31, 16)
        Me.Label55.TabIndex = 25
        Me.Label55.Text = "Baht"
        '
        'Slit_TbxMatCostUnit
        '
        Me.Slit_TbxMatCostUnit.Location = New System.Drawing.Point(224, 23)
        Me.Slit_TbxMatCostUnit.Name = "Slit_TbxMatCostUnit"
        Me.Slit_TbxMatCostUnit.Properties.Appearance.Options.UseTextOptions = True
        Me.Slit_TbxMatCostUnit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Slit_TbxMatCostUnit.Properties.DisplayFormat.FormatString = "n"
        Me.Slit_TbxMatCostUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Slit_TbxMatCostUnit.Properties.Mask.EditMask = "f"
        Me.Slit_TbxMatCostUnit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxMatCostUnit.Properties.ReadOnly = True
        Me.Slit_TbxMatCostUnit.Size = New System.Drawing.Size(93, 20)
        Me.Slit_TbxMatCostUnit.TabIndex = 18
        Me.Slit_TbxMatCostUnit.TabStop = False
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(323, 51)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(31, 16)
        Me.Label50.TabIndex = 25
        Me.Label50.Text = "Kgs."
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(323, 26)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 16)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "Baht"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(65, 27)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(153, 16)
        Me.Label54.TabIndex = 23
        Me.Label54.Text = "Material Cost Unit Price :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtabCut
        '
        Me.XtabCut.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtabCut.Appearance.Header.Options.UseFont = True
        Me.XtabCut.Controls.Add(Me.XtraTabControl3)
        Me.XtabCut.Name = "XtabCut"
        Me.XtabCut.PageVisible = False
        Me.XtabCut.Size = New System.Drawing.Size(983, 324)
        Me.XtabCut.Text = "Cut"
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl3.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl3.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage11
        Me.XtraTabControl3.Size = New System.Drawing.Size(983, 324)
        Me.XtraTabControl3.TabIndex = 1
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage11, Me.XtraTabPage12})
        Me.XtraTabControl3.Text = "XtraTabControl3"
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage11.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage11.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage11.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage11.Controls.Add(Me.GroupControl6)
        Me.XtraTabPage11.Controls.Add(Me.GroupControl7)
        Me.XtraTabPage11.Name = "XtraTabPage11"
    End Sub

End Class
