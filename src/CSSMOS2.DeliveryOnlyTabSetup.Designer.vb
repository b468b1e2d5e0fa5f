Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Label174.TabIndex = 22
        Label174.Text = "Baht"
        Pack_TbxSalePriceUnit.Location = New System.Drawing.Point(224, 23)
        Pack_TbxSalePriceUnit.Name = "Pack_TbxSalePriceUnit"
        Pack_TbxSalePriceUnit.Properties.Appearance.Options.UseTextOptions = True
        Pack_TbxSalePriceUnit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Pack_TbxSalePriceUnit.Properties.DisplayFormat.FormatString = "n"
        Pack_TbxSalePriceUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Pack_TbxSalePriceUnit.Properties.Mask.EditMask = "f"
        Pack_TbxSalePriceUnit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Pack_TbxSalePriceUnit.Properties.ReadOnly = True
        Pack_TbxSalePriceUnit.Size = New System.Drawing.Size(93, 20)
        Pack_TbxSalePriceUnit.TabIndex = 18
        Pack_TbxSalePriceUnit.TabStop = False
        Label175.Location = New System.Drawing.Point(323, 52)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(31, 16)
        Label175.TabIndex = 22
        Label175.Text = "Baht"
        Label176.Location = New System.Drawing.Point(65, 27)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(153, 16)
        Label176.TabIndex = 23
        Label176.Text = "Sale Unit Price :"
        Label176.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label177.Location = New System.Drawing.Point(323, 26)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(31, 16)
        Label177.TabIndex = 22
        Label177.Text = "Baht"
        GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl10.AppearanceCaption.Options.UseFont = True
        GroupControl10.Controls.Add(Me.Label64)
        GroupControl10.Controls.Add(Me.Label38)
        GroupControl10.Controls.Add(Me.Pack_TbxUnitPrice)
        GroupControl10.Controls.Add(Me.Pack_LblUnitPriceType)
        GroupControl10.Controls.Add(Me.Pack_TbxTruckPrice)
        GroupControl10.Controls.Add(Me.Label39)
        GroupControl10.Controls.Add(Me.Pack_TbxRemark)
        GroupControl10.Controls.Add(Me.Label83)
        GroupControl10.Location = New System.Drawing.Point(3, 211)
        GroupControl10.Name = "GroupControl10"
        GroupControl10.Size = New System.Drawing.Size(949, 101)
        GroupControl10.TabIndex = 3
        GroupControl10.Text = "Pricing"
        Label64.Location = New System.Drawing.Point(323, 26)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(31, 17)
        Label64.TabIndex = 32
        Label64.Text = "Baht"
        Label38.Location = New System.Drawing.Point(323, 52)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(31, 17)
        Label38.TabIndex = 32
        Label38.Text = "Baht"
        Pack_TbxUnitPrice.EnterMoveNextControl = True
        Pack_TbxUnitPrice.Location = New System.Drawing.Point(224, 23)
        Pack_TbxUnitPrice.Name = "Pack_TbxUnitPrice"
        Pack_TbxUnitPrice.Properties.DisplayFormat.FormatString = "n"
        Pack_TbxUnitPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Pack_TbxUnitPrice.Properties.Mask.EditMask = "n"
        Pack_TbxUnitPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Pack_TbxUnitPrice.Size = New System.Drawing.Size(93, 20)
        Pack_TbxUnitPrice.TabIndex = 30
        Pack_LblUnitPriceType.Location = New System.Drawing.Point(115, 27)
        Pack_LblUnitPriceType.Name = "Pack_LblUnitPriceType"
        Pack_LblUnitPriceType.Size = New System.Drawing.Size(103, 16)
        Pack_LblUnitPriceType.TabIndex = 31
        Pack_LblUnitPriceType.Text = "Sale Price @ :"
        Pack_LblUnitPriceType.TextAlign = System.Drawing.ContentAlignment.TopRight
        Pack_TbxTruckPrice.EnterMoveNextControl = True
        Pack_TbxTruckPrice.Location = New System.Drawing.Point(224, 49)
        Pack_TbxTruckPrice.Name = "Pack_TbxTruckPrice"
        Pack_TbxTruckPrice.Properties.DisplayFormat.FormatString = "n"
        Pack_TbxTruckPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Pack_TbxTruckPrice.Properties.Mask.EditMask = "n"
        Pack_TbxTruckPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Pack_TbxTruckPrice.Size = New System.Drawing.Size(93, 20)
        Pack_TbxTruckPrice.TabIndex = 30
        Label39.Location = New System.Drawing.Point(115, 52)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(103, 16)
        Label39.TabIndex = 31
        Label39.Text = "Truck Price :"
        Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Pack_TbxRemark.EnterMoveNextControl = True
        Pack_TbxRemark.Location = New System.Drawing.Point(224, 75)
        Pack_TbxRemark.Name = "Pack_TbxRemark"
        Pack_TbxRemark.Size = New System.Drawing.Size(330, 20)
        Pack_TbxRemark.TabIndex = 23
        Label83.Location = New System.Drawing.Point(112, 79)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(103, 16)
        Label83.TabIndex = 27
        Label83.Text = "Remark :"
        Label83.TextAlign = System.Drawing.ContentAlignment.TopRight
        GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl11.AppearanceCaption.Options.UseFont = True
        GroupControl11.Controls.Add(Me.Pack_TbxMatCost)
        GroupControl11.Controls.Add(Me.Label88)
        GroupControl11.Controls.Add(Me.Pack_TbxMatCostUseWt)
        GroupControl11.Controls.Add(Me.Label89)
        GroupControl11.Controls.Add(Me.Label90)
        GroupControl11.Controls.Add(Me.Pack_TbxMatCostUnit)
        GroupControl11.Controls.Add(Me.Label91)
        GroupControl11.Controls.Add(Me.Label92)
        GroupControl11.Controls.Add(Me.Label93)
        GroupControl11.Location = New System.Drawing.Point(3, 3)
        GroupControl11.Name = "GroupControl11"
        GroupControl11.Size = New System.Drawing.Size(949, 101)
        GroupControl11.TabIndex = 2
        GroupControl11.Text = "Material Cost"
        Pack_TbxMatCost.Location = New System.Drawing.Point(224, 75)
        Pack_TbxMatCost.Name = "Pack_TbxMatCost"
        Pack_TbxMatCost.Properties.Appearance.Options.UseTextOptions = True
        Pack_TbxMatCost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Pack_TbxMatCost.Properties.DisplayFormat.FormatString = "n"
        Pack_TbxMatCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Pack_TbxMatCost.Properties.Mask.EditMask = "n"
        Pack_TbxMatCost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Pack_TbxMatCost.Properties.ReadOnly = True
        Pack_TbxMatCost.Size = New System.Drawing.Size(93, 20)
        Pack_TbxMatCost.TabIndex = 28
        Pack_TbxMatCost.TabStop = False
        Label88.Location = New System.Drawing.Point(68, 79)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(150, 16)
        Label88.TabIndex = 31
        Label88.Text = "Material Cost :"
        Label88.TextAlign = System.Drawing.ContentAlignment.TopRight
        Pack_TbxMatCostUseWt.Location = New System.Drawing.Point(224, 49)
        Pack_TbxMatCostUseWt.Name = "Pack_TbxMatCostUseWt"
        Pack_TbxMatCostUseWt.Properties.Appearance.Options.UseTextOptions = True
        Pack_TbxMatCostUseWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Pack_TbxMatCostUseWt.Properties.DisplayFormat.FormatString = "n"
        Pack_TbxMatCostUseWt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Pack_TbxMatCostUseWt.Properties.Mask.EditMask = "n"
        Pack_TbxMatCostUseWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Pack_TbxMatCostUseWt.Properties.ReadOnly = True
        Pack_TbxMatCostUseWt.Size = New System.Drawing.Size(93, 20)
        Pack_TbxMatCostUseWt.TabIndex = 27
        Pack_TbxMatCostUseWt.TabStop = False
        Label89.Location = New System.Drawing.Point(68, 53)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(150, 16)
        Label89.TabIndex = 32
        Label89.Text = "Material Use Wt :"
        Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label90.Location = New System.Drawing.Point(323, 77)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(31, 16)
        Label90.TabIndex = 33
        Label90.Text = "Baht"
        Pack_TbxMatCostUnit.Location = New System.Drawing.Point(224, 23)
        Pack_TbxMatCostUnit.Name = "Pack_TbxMatCostUnit"
        Pack_TbxMatCostUnit.Properties.Appearance.Options.UseTextOptions = True
        Pack_TbxMatCostUnit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Pack_TbxMatCostUnit.Properties.DisplayFormat.FormatString = "n"
        Pack_TbxMatCostUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Pack_TbxMatCostUnit.Properties.Mask.EditMask = "f"
        Pack_TbxMatCostUnit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Pack_TbxMatCostUnit.Properties.ReadOnly = True
        Pack_TbxMatCostUnit.Size = New System.Drawing.Size(93, 20)
        Pack_TbxMatCostUnit.TabIndex = 26
        Pack_TbxMatCostUnit.TabStop = False
        Label91.Location = New System.Drawing.Point(323, 51)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(31, 16)
        Label91.TabIndex = 34
        Label91.Text = "Kgs."
        Label92.Location = New System.Drawing.Point(323, 26)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(31, 16)
        Label92.TabIndex = 29
        Label92.Text = "Baht"
        Label93.Location = New System.Drawing.Point(65, 27)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(153, 16)
        Label93.TabIndex = 30
        Label93.Text = "Material Cost Unit Price :"
        Label93.TextAlign = System.Drawing.ContentAlignment.TopRight
        XtabDeliOnly.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtabDeliOnly.Appearance.Header.Options.UseFont = True
        XtabDeliOnly.Controls.Add(Me.XtraTabControl5)
        XtabDeliOnly.Name = "XtabDeliOnly"
        XtabDeliOnly.PageVisible = False
        XtabDeliOnly.Size = New System.Drawing.Size(983, 324)
        XtabDeliOnly.Text = "Delivery Only"
        XtraTabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        XtraTabControl5.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        XtraTabControl5.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        XtraTabControl5.Location = New System.Drawing.Point(0, 0)
        XtraTabControl5.Name = "XtraTabControl5"
        XtraTabControl5.SelectedTabPage = Me.XtraTabPage15
        XtraTabControl5.Size = New System.Drawing.Size(983, 324)
        XtraTabControl5.TabIndex = 2
        XtraTabControl5.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage15, Me.XtraTabPage16})
        XtraTabControl5.Text = "XtraTabControl5"
        XtraTabPage15.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtraTabPage15.Appearance.Header.Options.UseFont = True
        XtraTabPage15.Appearance.Header.Options.UseTextOptions = True
        XtraTabPage15.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        XtraTabPage15.Controls.Add(Me.GroupControl23)
        XtraTabPage15.Controls.Add(Me.GroupControl22)
        XtraTabPage15.Name = "XtraTabPage15"
        XtraTabPage15.Size = New System.Drawing.Size(952, 315)
        XtraTabPage15.Text = "Material Detail"
        GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl23.AppearanceCaption.Options.UseFont = True
        GroupControl23.Controls.Add(Me.DeliOnly_CboPoNo)
        GroupControl23.Controls.Add(Me.LabelControl14)
        GroupControl23.Controls.Add(Me.PanelControl3)
        GroupControl23.Controls.Add(Me.DeliOnly_LuePartCode)
        GroupControl23.Controls.Add(Me.Label205)
        GroupControl23.Controls.Add(Me.Label206)
        GroupControl23.Location = New System.Drawing.Point(10, 107)
        GroupControl23.Name = "GroupControl23"
        GroupControl23.Size = New System.Drawing.Size(949, 202)
        GroupControl23.TabIndex = 26
        GroupControl23.Text = "Material Result"
        DeliOnly_CboPoNo.EnterMoveNextControl = True
        DeliOnly_CboPoNo.Location = New System.Drawing.Point(90, 28)
        DeliOnly_CboPoNo.Name = "DeliOnly_CboPoNo"
        DeliOnly_CboPoNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DeliOnly_CboPoNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        DeliOnly_CboPoNo.Size = New System.Drawing.Size(116, 20)
        DeliOnly_CboPoNo.TabIndex = 0
        LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl14.Appearance.Options.UseFont = True
        LabelControl14.Location = New System.Drawing.Point(20, 52)
        LabelControl14.Name = "LabelControl14"
        LabelControl14.Size = New System.Drawing.Size(64, 13)
        LabelControl14.TabIndex = 20
        LabelControl14.Text = "Item Detail"
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOSpec)
        PanelControl3.Controls.Add(Me.Label182)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOAlloy)
        PanelControl3.Controls.Add(Me.Label194)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOMaxOD)
        PanelControl3.Controls.Add(Me.DeliOnly_POSpool)
        PanelControl3.Controls.Add(Me.Label195)
        PanelControl3.Controls.Add(Me.Label196)
        PanelControl3.Controls.Add(Me.Label197)
        PanelControl3.Controls.Add(Me.Label198)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOMinID)
        PanelControl3.Controls.Add(Me.Label199)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOT)
        PanelControl3.Controls.Add(Me.Label200)
        PanelControl3.Controls.Add(Me.DeliOnly_POTemper)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOW)
        PanelControl3.Controls.Add(Me.Label201)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOMinOD)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOSize)
        PanelControl3.Controls.Add(Me.DeliOnly_POMaxID)
        PanelControl3.Controls.Add(Me.Label202)
        PanelControl3.Controls.Add(Me.DeliOnly_TbxPOMaxWt)
        PanelControl3.Controls.Add(Me.Label203)
        PanelControl3.Controls.Add(Me.Label204)
        PanelControl3.Location = New System.Drawing.Point(3, 59)
        PanelControl3.Name = "PanelControl3"
        PanelControl3.Size = New System.Drawing.Size(943, 65)
        PanelControl3.TabIndex = 2
        PanelControl3.Text = "PanelControl3"
        DeliOnly_TbxPOSpec.Location = New System.Drawing.Point(87, 11)
        DeliOnly_TbxPOSpec.Name = "DeliOnly_TbxPOSpec"
        DeliOnly_TbxPOSpec.Properties.ReadOnly = True
        DeliOnly_TbxPOSpec.Size = New System.Drawing.Size(116, 20)
        DeliOnly_TbxPOSpec.TabIndex = 0
        DeliOnly_TbxPOSpec.TabStop = False
        Label182.Location = New System.Drawing.Point(371, 41)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(66, 16)
        Label182.TabIndex = 17
        Label182.Text = "MAX Wt :"
        Label182.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxPOAlloy.Location = New System.Drawing.Point(296, 11)
        DeliOnly_TbxPOAlloy.Name = "DeliOnly_TbxPOAlloy"
        DeliOnly_TbxPOAlloy.Properties.ReadOnly = True
        DeliOnly_TbxPOAlloy.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxPOAlloy.TabIndex = 1
        DeliOnly_TbxPOAlloy.TabStop = False
        Label194.Location = New System.Drawing.Point(371, 15)
        Label194.Name = "Label194"
        Label194.Size = New System.Drawing.Size(66, 16)
        Label194.TabIndex = 24
        Label194.Text = "TEMPER :"
        Label194.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxPOMaxOD.Location = New System.Drawing.Point(594, 37)
        DeliOnly_TbxPOMaxOD.Name = "DeliOnly_TbxPOMaxOD"
        DeliOnly_TbxPOMaxOD.Properties.ReadOnly = True
        DeliOnly_TbxPOMaxOD.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxPOMaxOD.TabIndex = 9
        DeliOnly_TbxPOMaxOD.TabStop = False
        DeliOnly_POSpool.Location = New System.Drawing.Point(296, 37)
        DeliOnly_POSpool.Name = "DeliOnly_POSpool"
        DeliOnly_POSpool.Properties.ReadOnly = True
        DeliOnly_POSpool.Size = New System.Drawing.Size(51, 20)
        DeliOnly_POSpool.TabIndex = 7
        DeliOnly_POSpool.TabStop = False
        Label195.Location = New System.Drawing.Point(224, 15)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(66, 16)
        Label195.TabIndex = 20
        Label195.Text = "ALLOY :"
        Label195.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label196.Location = New System.Drawing.Point(797, 15)
        Label196.Name = "Label196"
        Label196.Size = New System.Drawing.Size(58, 16)
        Label196.TabIndex = 23
        Label196.Text = "T(+/-) :"
        Label196.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label197.Location = New System.Drawing.Point(522, 15)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(66, 16)
        Label197.TabIndex = 19
        Label197.Text = "MAX ID :"
        Label197.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label198.Location = New System.Drawing.Point(669, 15)
        Label198.Name = "Label198"
        Label198.Size = New System.Drawing.Size(58, 16)
        Label198.TabIndex = 23
        Label198.Text = "MIN ID :"
        Label198.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxPOMinID.Location = New System.Drawing.Point(733, 11)
        DeliOnly_TbxPOMinID.Name = "DeliOnly_TbxPOMinID"
        DeliOnly_TbxPOMinID.Properties.ReadOnly = True
        DeliOnly_TbxPOMinID.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxPOMinID.TabIndex = 4
        DeliOnly_TbxPOMinID.TabStop = False
        Label199.Location = New System.Drawing.Point(7, 41)
        Label199.Name = "Label199"
        Label199.Size = New System.Drawing.Size(74, 16)
        Label199.TabIndex = 22
        Label199.Text = "Size :"
        Label199.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxPOT.Location = New System.Drawing.Point(861, 11)
        DeliOnly_TbxPOT.Name = "DeliOnly_TbxPOT"
        DeliOnly_TbxPOT.Properties.ReadOnly = True
        DeliOnly_TbxPOT.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxPOT.TabIndex = 5
        DeliOnly_TbxPOT.TabStop = False
        Label200.Location = New System.Drawing.Point(522, 41)
        Label200.Name = "Label200"
        Label200.Size = New System.Drawing.Size(66, 16)
        Label200.TabIndex = 25
        Label200.Text = "MAX OD :"
        Label200.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_POTemper.Location = New System.Drawing.Point(443, 11)
        DeliOnly_POTemper.Name = "DeliOnly_POTemper"
        DeliOnly_POTemper.Properties.ReadOnly = True
        DeliOnly_POTemper.Size = New System.Drawing.Size(51, 20)
        DeliOnly_POTemper.TabIndex = 2
        DeliOnly_POTemper.TabStop = False
        DeliOnly_TbxPOW.Location = New System.Drawing.Point(861, 37)
        DeliOnly_TbxPOW.Name = "DeliOnly_TbxPOW"
        DeliOnly_TbxPOW.Properties.ReadOnly = True
        DeliOnly_TbxPOW.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxPOW.TabIndex = 11
        DeliOnly_TbxPOW.TabStop = False
        Label201.Location = New System.Drawing.Point(224, 41)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(66, 16)
        Label201.TabIndex = 18
        Label201.Text = "SPOOL :"
        Label201.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxPOMinOD.Location = New System.Drawing.Point(733, 37)
        DeliOnly_TbxPOMinOD.Name = "DeliOnly_TbxPOMinOD"
        DeliOnly_TbxPOMinOD.Properties.ReadOnly = True
        DeliOnly_TbxPOMinOD.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxPOMinOD.TabIndex = 10
        DeliOnly_TbxPOMinOD.TabStop = False
        DeliOnly_TbxPOSize.Location = New System.Drawing.Point(87, 37)
        DeliOnly_TbxPOSize.Name = "DeliOnly_TbxPOSize"
        DeliOnly_TbxPOSize.Properties.ReadOnly = True
        DeliOnly_TbxPOSize.Size = New System.Drawing.Size(116, 20)
        DeliOnly_TbxPOSize.TabIndex = 6
        DeliOnly_TbxPOSize.TabStop = False
        DeliOnly_POMaxID.Location = New System.Drawing.Point(594, 11)
        DeliOnly_POMaxID.Name = "DeliOnly_POMaxID"
        DeliOnly_POMaxID.Properties.ReadOnly = True
        DeliOnly_POMaxID.Size = New System.Drawing.Size(51, 20)
        DeliOnly_POMaxID.TabIndex = 3
        DeliOnly_POMaxID.TabStop = False
        Label202.Location = New System.Drawing.Point(7, 15)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(74, 16)
        Label202.TabIndex = 21
        Label202.Text = "Spec :"
        Label202.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxPOMaxWt.Location = New System.Drawing.Point(443, 37)
        DeliOnly_TbxPOMaxWt.Name = "DeliOnly_TbxPOMaxWt"
        DeliOnly_TbxPOMaxWt.Properties.ReadOnly = True
        DeliOnly_TbxPOMaxWt.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxPOMaxWt.TabIndex = 8
        DeliOnly_TbxPOMaxWt.TabStop = False
        Label203.Location = New System.Drawing.Point(669, 41)
        Label203.Name = "Label203"
        Label203.Size = New System.Drawing.Size(58, 16)
        Label203.TabIndex = 26
        Label203.Text = "MIN OD :"
        Label203.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label204.Location = New System.Drawing.Point(797, 41)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(58, 16)
        Label204.TabIndex = 26
        Label204.Text = "W(+/-) :"
        Label204.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_LuePartCode.EnterMoveNextControl = True
        DeliOnly_LuePartCode.Location = New System.Drawing.Point(299, 28)
        DeliOnly_LuePartCode.Name = "DeliOnly_LuePartCode"
        DeliOnly_LuePartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DeliOnly_LuePartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30)})
        DeliOnly_LuePartCode.Properties.DisplayMember = "PART_CODE"
        DeliOnly_LuePartCode.Properties.NullText = ""
        DeliOnly_LuePartCode.Properties.PopupWidth = 300
        DeliOnly_LuePartCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        DeliOnly_LuePartCode.Properties.ValueMember = "PART_CODE"
        DeliOnly_LuePartCode.Size = New System.Drawing.Size(126, 20)
        DeliOnly_LuePartCode.TabIndex = 1
        Label205.Location = New System.Drawing.Point(235, 32)
        Label205.Name = "Label205"
        Label205.Size = New System.Drawing.Size(59, 16)
        Label205.TabIndex = 15
        Label205.Text = "Item :"
        Label205.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Label206.Location = New System.Drawing.Point(7, 32)
        Label206.Name = "Label206"
        Label206.Size = New System.Drawing.Size(77, 16)
        Label206.TabIndex = 14
        Label206.Text = "Cust P/O No. :"
        Label206.TextAlign = System.Drawing.ContentAlignment.TopRight
        GroupControl22.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl22.AppearanceCaption.Options.UseFont = True
        GroupControl22.Controls.Add(Me.DeliOnly_TbxSearchMatFG)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxMatSpec)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxPurchaseNo)
        GroupControl22.Controls.Add(Me.Label184)
        GroupControl22.Controls.Add(Me.Label185)
        GroupControl22.Controls.Add(Me.Label186)
        GroupControl22.Controls.Add(Me.Label187)
        GroupControl22.Controls.Add(Me.Label188)
        GroupControl22.Controls.Add(Me.Label189)
        GroupControl22.Controls.Add(Me.Label190)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxCondition)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxSize)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxRemainQty)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxRemainWt)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxTamper)
        GroupControl22.Controls.Add(Me.Label192)
        GroupControl22.Controls.Add(Me.DeliOnly_TbxAlloy)
        GroupControl22.Controls.Add(Me.Label193)
        GroupControl22.Location = New System.Drawing.Point(9, 3)
        GroupControl22.Name = "GroupControl22"
        GroupControl22.Size = New System.Drawing.Size(949, 101)
        GroupControl22.TabIndex = 25
        GroupControl22.Text = "Material to Use"
        DeliOnly_TbxSearchMatFG.BackColor = System.Drawing.Color.White
        DeliOnly_TbxSearchMatFG.LastText = Nothing
        DeliOnly_TbxSearchMatFG.Location = New System.Drawing.Point(90, 23)
        DeliOnly_TbxSearchMatFG.Name = "DeliOnly_TbxSearchMatFG"
        DeliOnly_TbxSearchMatFG.Size = New System.Drawing.Size(116, 20)
        DeliOnly_TbxSearchMatFG.TabIndex = 0
        DeliOnly_TbxMatSpec.Location = New System.Drawing.Point(431, 22)
        DeliOnly_TbxMatSpec.Name = "DeliOnly_TbxMatSpec"
        DeliOnly_TbxMatSpec.Properties.ReadOnly = True
        DeliOnly_TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        DeliOnly_TbxMatSpec.TabIndex = 3
        DeliOnly_TbxMatSpec.TabStop = False
        DeliOnly_TbxPurchaseNo.Location = New System.Drawing.Point(90, 48)
        DeliOnly_TbxPurchaseNo.Name = "DeliOnly_TbxPurchaseNo"
        DeliOnly_TbxPurchaseNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DeliOnly_TbxPurchaseNo.Properties.Appearance.Options.UseFont = True
        DeliOnly_TbxPurchaseNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        DeliOnly_TbxPurchaseNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        DeliOnly_TbxPurchaseNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        DeliOnly_TbxPurchaseNo.Properties.Mask.ShowPlaceHolders = False
        DeliOnly_TbxPurchaseNo.Properties.ReadOnly = True
        DeliOnly_TbxPurchaseNo.Size = New System.Drawing.Size(116, 20)
        DeliOnly_TbxPurchaseNo.TabIndex = 5
        DeliOnly_TbxPurchaseNo.TabStop = False
        Label184.Location = New System.Drawing.Point(222, 26)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(71, 17)
        Label184.TabIndex = 24
        Label184.Text = "Remain Qty :"
        Label184.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label185.Location = New System.Drawing.Point(561, 25)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(66, 16)
        Label185.TabIndex = 24
        Label185.Text = "TEMPER :"
        Label185.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label186.Location = New System.Drawing.Point(5, 52)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(83, 16)
        Label186.TabIndex = 9
        Label186.Text = "Purchase No. :"
        Label186.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Label187.Location = New System.Drawing.Point(15, 27)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(69, 16)
        Label187.TabIndex = 7
        Label187.Text = "Pallete No. :"
        Label187.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label188.Location = New System.Drawing.Point(382, 26)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(43, 16)
        Label188.TabIndex = 21
        Label188.Text = "Spec :"
        Label188.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label189.Location = New System.Drawing.Point(21, 78)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(63, 16)
        Label189.TabIndex = 22
        Label189.Text = "Condition :"
        Label189.TextAlign = System.Drawing.ContentAlignment.TopRight
        Label190.Location = New System.Drawing.Point(382, 52)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(43, 16)
        Label190.TabIndex = 22
        Label190.Text = "Size :"
        Label190.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxCondition.Location = New System.Drawing.Point(90, 74)
        DeliOnly_TbxCondition.Name = "DeliOnly_TbxCondition"
        DeliOnly_TbxCondition.Properties.ReadOnly = True
        DeliOnly_TbxCondition.Size = New System.Drawing.Size(116, 20)
        DeliOnly_TbxCondition.TabIndex = 10
        DeliOnly_TbxCondition.TabStop = False
        DeliOnly_TbxSize.Location = New System.Drawing.Point(431, 48)
        DeliOnly_TbxSize.Name = "DeliOnly_TbxSize"
        DeliOnly_TbxSize.Properties.ReadOnly = True
        DeliOnly_TbxSize.Size = New System.Drawing.Size(103, 20)
        DeliOnly_TbxSize.TabIndex = 8
        DeliOnly_TbxSize.TabStop = False
        DeliOnly_TbxRemainQty.Location = New System.Drawing.Point(299, 22)
        DeliOnly_TbxRemainQty.Name = "DeliOnly_TbxRemainQty"
        DeliOnly_TbxRemainQty.Properties.ReadOnly = True
        DeliOnly_TbxRemainQty.Size = New System.Drawing.Size(64, 20)
        DeliOnly_TbxRemainQty.TabIndex = 1
        DeliOnly_TbxRemainQty.TabStop = False
        DeliOnly_TbxRemainWt.Location = New System.Drawing.Point(299, 48)
        DeliOnly_TbxRemainWt.Name = "DeliOnly_TbxRemainWt"
        DeliOnly_TbxRemainWt.Properties.ReadOnly = True
        DeliOnly_TbxRemainWt.Size = New System.Drawing.Size(64, 20)
        DeliOnly_TbxRemainWt.TabIndex = 6
        DeliOnly_TbxRemainWt.TabStop = False
        DeliOnly_TbxTamper.Location = New System.Drawing.Point(633, 21)
        DeliOnly_TbxTamper.Name = "DeliOnly_TbxTamper"
        DeliOnly_TbxTamper.Properties.ReadOnly = True
        DeliOnly_TbxTamper.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxTamper.TabIndex = 4
        DeliOnly_TbxTamper.TabStop = False
        Label192.Location = New System.Drawing.Point(227, 52)
        Label192.Name = "Label192"
        Label192.Size = New System.Drawing.Size(66, 16)
        Label192.TabIndex = 20
        Label192.Text = "Remain Wt :"
        Label192.TextAlign = System.Drawing.ContentAlignment.TopRight
        DeliOnly_TbxAlloy.Location = New System.Drawing.Point(633, 47)
        DeliOnly_TbxAlloy.Name = "DeliOnly_TbxAlloy"
        DeliOnly_TbxAlloy.Properties.ReadOnly = True
        DeliOnly_TbxAlloy.Size = New System.Drawing.Size(51, 20)
        DeliOnly_TbxAlloy.TabIndex = 9
        DeliOnly_TbxAlloy.TabStop = False
        Label193.Location = New System.Drawing.Point(561, 51)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(66, 16)
        Label193.TabIndex = 20
        Label193.Text = "ALLOY :"
        Label193.TextAlign = System.Drawing.ContentAlignment.TopRight
        XtraTabPage16.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtraTabPage16.Appearance.Header.Options.UseFont = True
        XtraTabPage16.Appearance.Header.Options.UseTextOptions = True
        XtraTabPage16.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        XtraTabPage16.Name = "XtraTabPage16"
        XtraTabPage16.Size = New System.Drawing.Size(952, 315)
        XtraTabPage16.Text = "Sale Detail"
        XtabMatPack.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtabMatPack.Appearance.Header.Options.UseFont = True
        XtabMatPack.Controls.Add(Me.XtraTabControl6)
        XtabMatPack.Name = "XtabMatPack"
        XtabMatPack.PageVisible = False
        XtabMatPack.Size = New System.Drawing.Size(983, 324)
        XtabMatPack.Text = "Material Packing"
        XtraTabControl6.Dock = System.Windows.Forms.DockStyle.Fill
        XtraTabControl6.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        XtraTabControl6.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        XtraTabControl6.Location = New System.Drawing.Point(0, 0)
        XtraTabControl6.Name = "XtraTabControl6"
        XtraTabControl6.SelectedTabPage = Me.XtraTabPage17
        XtraTabControl6.Size = New System.Drawing.Size(983, 324)
        XtraTabControl6.TabIndex = 2
        XtraTabControl6.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage17, Me.XtraTabPage18})
        XtraTabControl6.Text = "XtraTabControl6"
        XtraTabPage17.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtraTabPage17.Appearance.Header.Options.UseFont = True
        XtraTabPage17.Appearance.Header.Options.UseTextOptions = True
        XtraTabPage17.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    End Sub


End Class
