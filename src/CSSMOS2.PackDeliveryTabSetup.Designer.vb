Partial Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Cut_TbxMatCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxMatCost.Properties.Mask.EditMask = "n"
        Me.Cut_TbxMatCost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxMatCost.Properties.ReadOnly = True
        Me.Cut_TbxMatCost.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxMatCost.TabIndex = 28
        Me.Cut_TbxMatCost.TabStop = False
        Me.Label163.Location = New System.Drawing.Point(68, 79)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(150, 16)
        Me.Label163.TabIndex = 31
        Me.Label163.Text = "Material Cost :"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Cut_TbxMatCostUseWt.Location = New System.Drawing.Point(224, 49)
        Me.Cut_TbxMatCostUseWt.Name = "Cut_TbxMatCostUseWt"
        Me.Cut_TbxMatCostUseWt.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxMatCostUseWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxMatCostUseWt.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxMatCostUseWt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxMatCostUseWt.Properties.Mask.EditMask = "n"
        Me.Cut_TbxMatCostUseWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxMatCostUseWt.Properties.ReadOnly = True
        Me.Cut_TbxMatCostUseWt.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxMatCostUseWt.TabIndex = 27
        Me.Cut_TbxMatCostUseWt.TabStop = False
        Me.Label164.Location = New System.Drawing.Point(68, 53)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(150, 16)
        Me.Label164.TabIndex = 32
        Me.Label164.Text = "Material Use Wt :"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label165.Location = New System.Drawing.Point(323, 77)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(31, 16)
        Me.Label165.TabIndex = 33
        Me.Label165.Text = "Baht"
        Me.Cut_TbxMatCostUnit.Location = New System.Drawing.Point(224, 23)
        Me.Cut_TbxMatCostUnit.Name = "Cut_TbxMatCostUnit"
        Me.Cut_TbxMatCostUnit.Properties.Appearance.Options.UseTextOptions = True
        Me.Cut_TbxMatCostUnit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Cut_TbxMatCostUnit.Properties.DisplayFormat.FormatString = "n"
        Me.Cut_TbxMatCostUnit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Cut_TbxMatCostUnit.Properties.Mask.EditMask = "f"
        Me.Cut_TbxMatCostUnit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Cut_TbxMatCostUnit.Properties.ReadOnly = True
        Me.Cut_TbxMatCostUnit.Size = New System.Drawing.Size(93, 20)
        Me.Cut_TbxMatCostUnit.TabIndex = 26
        Me.Cut_TbxMatCostUnit.TabStop = False
        Me.Label166.Location = New System.Drawing.Point(323, 51)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(31, 16)
        Me.Label166.TabIndex = 34
        Me.Label166.Text = "Kgs."
        Me.Label167.Location = New System.Drawing.Point(323, 26)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(31, 16)
        Me.Label167.TabIndex = 29
        Me.Label167.Text = "Baht"
        Me.Label168.Location = New System.Drawing.Point(65, 27)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(153, 16)
        Me.Label168.TabIndex = 30
        Me.Label168.Text = "Material Cost Unit Price :"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.XtabPackDeli.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtabPackDeli.Appearance.Header.Options.UseFont = True
        Me.XtabPackDeli.Controls.Add(Me.XtraTabControl4)
        Me.XtabPackDeli.Name = "XtabPackDeli"
        Me.XtabPackDeli.PageVisible = False
        Me.XtabPackDeli.Size = New System.Drawing.Size(983, 324)
        Me.XtabPackDeli.Text = "Packing && Delivery"
        Me.XtraTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl4.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl4.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Top
        Me.XtraTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl4.Name = "XtraTabControl4"
        Me.XtraTabControl4.SelectedTabPage = Me.XtraTabPage13
        Me.XtraTabControl4.Size = New System.Drawing.Size(983, 324)
        Me.XtraTabControl4.TabIndex = 2
        Me.XtraTabControl4.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage13, Me.XtraTabPage14})
        Me.XtraTabControl4.Text = "XtraTabControl4"
        Me.XtraTabPage13.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage13.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage13.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage13.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage13.Controls.Add(Me.GroupControl13)
        Me.XtraTabPage13.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage13.Text = "Material Detail"
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.Controls.Add(Me.Pack_ChkKeepStock)
        Me.GroupControl13.Controls.Add(Me.Pack_CboCustPoNo)
        Me.GroupControl13.Controls.Add(Me.LabelControl5)
        Me.GroupControl13.Controls.Add(Me.PanelControl2)
        Me.GroupControl13.Controls.Add(Me.Pack_LuePartCode)
        Me.GroupControl13.Controls.Add(Me.Label96)
        Me.GroupControl13.Controls.Add(Me.Label97)
        Me.GroupControl13.Location = New System.Drawing.Point(3, 104)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(949, 202)
        Me.GroupControl13.TabIndex = 1
        Me.GroupControl13.Text = "Material Result"
        Me.Pack_ChkKeepStock.Location = New System.Drawing.Point(460, 29)
        Me.Pack_ChkKeepStock.Name = "Pack_ChkKeepStock"
        Me.Pack_ChkKeepStock.Properties.Appearance.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.Pack_ChkKeepStock.Properties.Appearance.Options.UseForeColor = True
        Me.Pack_ChkKeepStock.Properties.Caption = "Keep to Stock"
        Me.Pack_ChkKeepStock.Size = New System.Drawing.Size(90, 19)
        Me.Pack_ChkKeepStock.TabIndex = 2
        Me.Pack_CboCustPoNo.EnterMoveNextControl = True
        Me.Pack_CboCustPoNo.Location = New System.Drawing.Point(90, 28)
        Me.Pack_CboCustPoNo.Name = "Pack_CboCustPoNo"
        Me.Pack_CboCustPoNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Pack_CboCustPoNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.Pack_CboCustPoNo.Size = New System.Drawing.Size(116, 20)
        Me.Pack_CboCustPoNo.TabIndex = 0
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(20, 52)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl5.TabIndex = 20
        Me.LabelControl5.Text = "Item Detail"
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemSpec)
        Me.PanelControl2.Controls.Add(Me.Label98)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemAlloy)
        Me.PanelControl2.Controls.Add(Me.Label99)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemMaxOD)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemSpool)
        Me.PanelControl2.Controls.Add(Me.Label120)
        Me.PanelControl2.Controls.Add(Me.Label111)
        Me.PanelControl2.Controls.Add(Me.Label119)
        Me.PanelControl2.Controls.Add(Me.Label112)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemMinID)
        Me.PanelControl2.Controls.Add(Me.Label113)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemT)
        Me.PanelControl2.Controls.Add(Me.Label114)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemTemper)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemW)
        Me.PanelControl2.Controls.Add(Me.Label118)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemMinOD)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemSize)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemMaxID)
        Me.PanelControl2.Controls.Add(Me.Label117)
        Me.PanelControl2.Controls.Add(Me.Pack_TbxItemMaxWt)
        Me.PanelControl2.Controls.Add(Me.Label116)
        Me.PanelControl2.Controls.Add(Me.Label115)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 59)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(943, 65)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        Me.Pack_TbxItemSpec.Location = New System.Drawing.Point(87, 11)
        Me.Pack_TbxItemSpec.Name = "Pack_TbxItemSpec"
        Me.Pack_TbxItemSpec.Properties.ReadOnly = True
        Me.Pack_TbxItemSpec.Size = New System.Drawing.Size(116, 20)
        Me.Pack_TbxItemSpec.TabIndex = 0
        Me.Pack_TbxItemSpec.TabStop = False
        Me.Label98.Location = New System.Drawing.Point(371, 41)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(66, 16)
        Me.Label98.TabIndex = 17
        Me.Label98.Text = "MAX Wt :"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxItemAlloy.Location = New System.Drawing.Point(296, 11)
        Me.Pack_TbxItemAlloy.Name = "Pack_TbxItemAlloy"
        Me.Pack_TbxItemAlloy.Properties.ReadOnly = True
        Me.Pack_TbxItemAlloy.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemAlloy.TabIndex = 1
        Me.Pack_TbxItemAlloy.TabStop = False
        Me.Label99.Location = New System.Drawing.Point(371, 15)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(66, 16)
        Me.Label99.TabIndex = 24
        Me.Label99.Text = "TEMPER :"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxItemMaxOD.Location = New System.Drawing.Point(594, 37)
        Me.Pack_TbxItemMaxOD.Name = "Pack_TbxItemMaxOD"
        Me.Pack_TbxItemMaxOD.Properties.ReadOnly = True
        Me.Pack_TbxItemMaxOD.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemMaxOD.TabIndex = 9
        Me.Pack_TbxItemMaxOD.TabStop = False
        Me.Pack_TbxItemSpool.Location = New System.Drawing.Point(296, 37)
        Me.Pack_TbxItemSpool.Name = "Pack_TbxItemSpool"
        Me.Pack_TbxItemSpool.Properties.ReadOnly = True
        Me.Pack_TbxItemSpool.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemSpool.TabIndex = 7
        Me.Pack_TbxItemSpool.TabStop = False
        Me.Label120.Location = New System.Drawing.Point(224, 15)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(66, 16)
        Me.Label120.TabIndex = 20
        Me.Label120.Text = "ALLOY :"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label111.Location = New System.Drawing.Point(797, 15)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(58, 16)
        Me.Label111.TabIndex = 23
        Me.Label111.Text = "T(+/-) :"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label119.Location = New System.Drawing.Point(522, 15)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(66, 16)
        Me.Label119.TabIndex = 19
        Me.Label119.Text = "MAX ID :"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label112.Location = New System.Drawing.Point(669, 15)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(58, 16)
        Me.Label112.TabIndex = 23
        Me.Label112.Text = "MIN ID :"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxItemMinID.Location = New System.Drawing.Point(733, 11)
        Me.Pack_TbxItemMinID.Name = "Pack_TbxItemMinID"
        Me.Pack_TbxItemMinID.Properties.ReadOnly = True
        Me.Pack_TbxItemMinID.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemMinID.TabIndex = 4
        Me.Pack_TbxItemMinID.TabStop = False
        Me.Label113.Location = New System.Drawing.Point(7, 41)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(74, 16)
        Me.Label113.TabIndex = 22
        Me.Label113.Text = "Size :"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxItemT.Location = New System.Drawing.Point(861, 11)
        Me.Pack_TbxItemT.Name = "Pack_TbxItemT"
        Me.Pack_TbxItemT.Properties.ReadOnly = True
        Me.Pack_TbxItemT.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemT.TabIndex = 5
        Me.Pack_TbxItemT.TabStop = False
        Me.Label114.Location = New System.Drawing.Point(522, 41)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(66, 16)
        Me.Label114.TabIndex = 25
        Me.Label114.Text = "MAX OD :"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxItemTemper.Location = New System.Drawing.Point(443, 11)
        Me.Pack_TbxItemTemper.Name = "Pack_TbxItemTemper"
        Me.Pack_TbxItemTemper.Properties.ReadOnly = True
        Me.Pack_TbxItemTemper.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemTemper.TabIndex = 2
        Me.Pack_TbxItemTemper.TabStop = False
        Me.Pack_TbxItemW.Location = New System.Drawing.Point(861, 37)
        Me.Pack_TbxItemW.Name = "Pack_TbxItemW"
        Me.Pack_TbxItemW.Properties.ReadOnly = True
        Me.Pack_TbxItemW.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemW.TabIndex = 11
        Me.Pack_TbxItemW.TabStop = False
        Me.Label118.Location = New System.Drawing.Point(224, 41)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(66, 16)
        Me.Label118.TabIndex = 18
        Me.Label118.Text = "SPOOL :"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxItemMinOD.Location = New System.Drawing.Point(733, 37)
        Me.Pack_TbxItemMinOD.Name = "Pack_TbxItemMinOD"
        Me.Pack_TbxItemMinOD.Properties.ReadOnly = True
        Me.Pack_TbxItemMinOD.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemMinOD.TabIndex = 10
        Me.Pack_TbxItemMinOD.TabStop = False
        Me.Pack_TbxItemSize.Location = New System.Drawing.Point(87, 37)
        Me.Pack_TbxItemSize.Name = "Pack_TbxItemSize"
        Me.Pack_TbxItemSize.Properties.ReadOnly = True
        Me.Pack_TbxItemSize.Size = New System.Drawing.Size(116, 20)
        Me.Pack_TbxItemSize.TabIndex = 6
        Me.Pack_TbxItemSize.TabStop = False
        Me.Pack_TbxItemMaxID.Location = New System.Drawing.Point(594, 11)
        Me.Pack_TbxItemMaxID.Name = "Pack_TbxItemMaxID"
        Me.Pack_TbxItemMaxID.Properties.ReadOnly = True
        Me.Pack_TbxItemMaxID.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemMaxID.TabIndex = 3
        Me.Pack_TbxItemMaxID.TabStop = False
        Me.Label117.Location = New System.Drawing.Point(7, 15)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(74, 16)
        Me.Label117.TabIndex = 21
        Me.Label117.Text = "Spec :"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxItemMaxWt.Location = New System.Drawing.Point(443, 37)
        Me.Pack_TbxItemMaxWt.Name = "Pack_TbxItemMaxWt"
        Me.Pack_TbxItemMaxWt.Properties.ReadOnly = True
        Me.Pack_TbxItemMaxWt.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxItemMaxWt.TabIndex = 8
        Me.Pack_TbxItemMaxWt.TabStop = False
        Me.Label116.Location = New System.Drawing.Point(669, 41)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(58, 16)
        Me.Label116.TabIndex = 26
        Me.Label116.Text = "MIN OD :"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label115.Location = New System.Drawing.Point(797, 41)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(58, 16)
        Me.Label115.TabIndex = 26
        Me.Label115.Text = "W(+/-) :"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_LuePartCode.EnterMoveNextControl = True
        Me.Pack_LuePartCode.Location = New System.Drawing.Point(299, 28)
        Me.Pack_LuePartCode.Name = "Pack_LuePartCode"
        Me.Pack_LuePartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Pack_LuePartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30)})
        Me.Pack_LuePartCode.Properties.DisplayMember = "PART_CODE"
        Me.Pack_LuePartCode.Properties.NullText = ""
        Me.Pack_LuePartCode.Properties.PopupWidth = 300
        Me.Pack_LuePartCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.Pack_LuePartCode.Properties.ValueMember = "PART_CODE"
        Me.Pack_LuePartCode.Size = New System.Drawing.Size(126, 20)
        Me.Pack_LuePartCode.TabIndex = 1
        Me.Label96.Location = New System.Drawing.Point(235, 32)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(59, 16)
        Me.Label96.TabIndex = 15
        Me.Label96.Text = "Item :"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label97.Location = New System.Drawing.Point(7, 32)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(77, 16)
        Me.Label97.TabIndex = 14
        Me.Label97.Text = "Cust P/O No. :"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.GroupControl12.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl12.AppearanceCaption.Options.UseFont = True
        Me.GroupControl12.Controls.Add(Me.Pack_TbxPalleteNo)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxMatSpec)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxPoNo)
        Me.GroupControl12.Controls.Add(Me.Label100)
        Me.GroupControl12.Controls.Add(Me.Label101)
        Me.GroupControl12.Controls.Add(Me.Label102)
        Me.GroupControl12.Controls.Add(Me.Label103)
        Me.GroupControl12.Controls.Add(Me.Label104)
        Me.GroupControl12.Controls.Add(Me.Label105)
        Me.GroupControl12.Controls.Add(Me.Label106)
        Me.GroupControl12.Controls.Add(Me.Label107)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxCondition)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxMatSize)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxUseQty)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxUseWt)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxMatRemainQty)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxMatRemainWt)
        Me.GroupControl12.Controls.Add(Me.Label108)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxMatTemper)
        Me.GroupControl12.Controls.Add(Me.Label109)
        Me.GroupControl12.Controls.Add(Me.Pack_TbxMatAlloy)
        Me.GroupControl12.Controls.Add(Me.Label110)
        Me.GroupControl12.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl12.TabIndex = 0
        Me.GroupControl12.Text = "Material to Use"
        Me.Pack_TbxPalleteNo.BackColor = System.Drawing.Color.White
        Me.Pack_TbxPalleteNo.LastText = Nothing
        Me.Pack_TbxPalleteNo.Location = New System.Drawing.Point(90, 23)
        Me.Pack_TbxPalleteNo.Name = "Pack_TbxPalleteNo"
        Me.Pack_TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
        Me.Pack_TbxPalleteNo.TabIndex = 0
        Me.Pack_TbxMatSpec.Location = New System.Drawing.Point(659, 23)
        Me.Pack_TbxMatSpec.Name = "Pack_TbxMatSpec"
        Me.Pack_TbxMatSpec.Properties.ReadOnly = True
        Me.Pack_TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        Me.Pack_TbxMatSpec.TabIndex = 3
        Me.Pack_TbxMatSpec.TabStop = False
        Me.Pack_TbxPoNo.Location = New System.Drawing.Point(90, 48)
        Me.Pack_TbxPoNo.Name = "Pack_TbxPoNo"
        Me.Pack_TbxPoNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pack_TbxPoNo.Properties.Appearance.Options.UseFont = True
        Me.Pack_TbxPoNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.Pack_TbxPoNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.Pack_TbxPoNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.Pack_TbxPoNo.Properties.Mask.ShowPlaceHolders = False
        Me.Pack_TbxPoNo.Properties.ReadOnly = True
        Me.Pack_TbxPoNo.Size = New System.Drawing.Size(116, 20)
        Me.Pack_TbxPoNo.TabIndex = 5
        Me.Pack_TbxPoNo.TabStop = False
        Me.Label100.Location = New System.Drawing.Point(404, 27)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(52, 17)
        Me.Label100.TabIndex = 24
        Me.Label100.Text = "Use Qty :"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label101.Location = New System.Drawing.Point(222, 26)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(71, 17)
        Me.Label101.TabIndex = 24
        Me.Label101.Text = "Remain Qty :"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label102.Location = New System.Drawing.Point(789, 26)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(66, 16)
        Me.Label102.TabIndex = 24
        Me.Label102.Text = "TEMPER :"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label103.Location = New System.Drawing.Point(5, 52)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(83, 16)
        Me.Label103.TabIndex = 9
        Me.Label103.Text = "Purchase No. :"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label104.Location = New System.Drawing.Point(15, 27)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(69, 16)
        Me.Label104.TabIndex = 7
        Me.Label104.Text = "Pallete No. :"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label105.Location = New System.Drawing.Point(610, 27)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(43, 16)
        Me.Label105.TabIndex = 21
        Me.Label105.Text = "Spec :"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label106.Location = New System.Drawing.Point(21, 78)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(63, 16)
        Me.Label106.TabIndex = 22
        Me.Label106.Text = "Condition :"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label107.Location = New System.Drawing.Point(610, 53)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(43, 16)
        Me.Label107.TabIndex = 22
        Me.Label107.Text = "Size :"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxCondition.Location = New System.Drawing.Point(90, 74)
        Me.Pack_TbxCondition.Name = "Pack_TbxCondition"
        Me.Pack_TbxCondition.Properties.ReadOnly = True
        Me.Pack_TbxCondition.Size = New System.Drawing.Size(116, 20)
        Me.Pack_TbxCondition.TabIndex = 10
        Me.Pack_TbxCondition.TabStop = False
        Me.Pack_TbxMatSize.Location = New System.Drawing.Point(659, 49)
        Me.Pack_TbxMatSize.Name = "Pack_TbxMatSize"
        Me.Pack_TbxMatSize.Properties.ReadOnly = True
        Me.Pack_TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.Pack_TbxMatSize.TabIndex = 8
        Me.Pack_TbxMatSize.TabStop = False
        Me.Pack_TbxUseQty.EnterMoveNextControl = True
        Me.Pack_TbxUseQty.Location = New System.Drawing.Point(462, 23)
        Me.Pack_TbxUseQty.Name = "Pack_TbxUseQty"
        Me.Pack_TbxUseQty.Properties.Mask.EditMask = "d"
        Me.Pack_TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Pack_TbxUseQty.Size = New System.Drawing.Size(64, 20)
        Me.Pack_TbxUseQty.TabIndex = 2
        Me.Pack_TbxUseWt.Location = New System.Drawing.Point(462, 49)
        Me.Pack_TbxUseWt.Name = "Pack_TbxUseWt"
        Me.Pack_TbxUseWt.Properties.ReadOnly = True
        Me.Pack_TbxUseWt.Size = New System.Drawing.Size(64, 20)
        Me.Pack_TbxUseWt.TabIndex = 7
        Me.Pack_TbxUseWt.TabStop = False
        Me.Pack_TbxMatRemainQty.Location = New System.Drawing.Point(299, 22)
        Me.Pack_TbxMatRemainQty.Name = "Pack_TbxMatRemainQty"
        Me.Pack_TbxMatRemainQty.Properties.ReadOnly = True
        Me.Pack_TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
        Me.Pack_TbxMatRemainQty.TabIndex = 1
        Me.Pack_TbxMatRemainQty.TabStop = False
        Me.Pack_TbxMatRemainWt.Location = New System.Drawing.Point(299, 48)
        Me.Pack_TbxMatRemainWt.Name = "Pack_TbxMatRemainWt"
        Me.Pack_TbxMatRemainWt.Properties.ReadOnly = True
        Me.Pack_TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
        Me.Pack_TbxMatRemainWt.TabIndex = 6
        Me.Pack_TbxMatRemainWt.TabStop = False
        Me.Label108.Location = New System.Drawing.Point(404, 53)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(52, 16)
        Me.Label108.TabIndex = 20
        Me.Label108.Text = "Use Wt :"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxMatTemper.Location = New System.Drawing.Point(861, 22)
        Me.Pack_TbxMatTemper.Name = "Pack_TbxMatTemper"
        Me.Pack_TbxMatTemper.Properties.ReadOnly = True
        Me.Pack_TbxMatTemper.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxMatTemper.TabIndex = 4
        Me.Pack_TbxMatTemper.TabStop = False
        Me.Label109.Location = New System.Drawing.Point(227, 52)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(66, 16)
        Me.Label109.TabIndex = 20
        Me.Label109.Text = "Remain Wt :"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxMatAlloy.Location = New System.Drawing.Point(861, 48)
        Me.Pack_TbxMatAlloy.Name = "Pack_TbxMatAlloy"
        Me.Pack_TbxMatAlloy.Properties.ReadOnly = True
        Me.Pack_TbxMatAlloy.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxMatAlloy.TabIndex = 9
        Me.Pack_TbxMatAlloy.TabStop = False
        Me.Label110.Location = New System.Drawing.Point(789, 52)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(66, 16)
        Me.Label110.TabIndex = 20
        Me.Label110.Text = "ALLOY :"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.XtraTabPage14.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage14.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage14.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage14.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage14.Controls.Add(Me.GroupControl21)
        Me.XtraTabPage14.Controls.Add(Me.GroupControl10)
        Me.XtraTabPage14.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage14.Name = "XtraTabPage14"
        Me.XtraTabPage14.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage14.Text = "Sale Detail"
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.Controls.Add(Me.Pack_TbxSalePriceWt)
        Me.GroupControl21.Controls.Add(Me.Pack_TbxSalePriceQty)
        Me.GroupControl21.Controls.Add(Me.Label169)
        Me.GroupControl21.Controls.Add(Me.Pack_TbxSalePriceRawProfit)
        Me.GroupControl21.Controls.Add(Me.Label170)
        Me.GroupControl21.Controls.Add(Me.Pack_TbxSalePrice)
        Me.GroupControl21.Controls.Add(Me.Label171)
        Me.GroupControl21.Controls.Add(Me.Label172)
        Me.GroupControl21.Controls.Add(Me.Label173)
        Me.GroupControl21.Controls.Add(Me.Label174)
        Me.GroupControl21.Controls.Add(Me.Pack_TbxSalePriceUnit)
        Me.GroupControl21.Controls.Add(Me.Label175)
        Me.GroupControl21.Controls.Add(Me.Label176)
        Me.GroupControl21.Controls.Add(Me.Label177)
        Me.GroupControl21.Location = New System.Drawing.Point(3, 107)
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl21.TabIndex = 4
        Me.GroupControl21.Text = "Sale Price"
        Me.Pack_TbxSalePriceWt.Location = New System.Drawing.Point(647, 23)
        Me.Pack_TbxSalePriceWt.Name = "Pack_TbxSalePriceWt"
        Me.Pack_TbxSalePriceWt.Properties.Appearance.Options.UseTextOptions = True
        Me.Pack_TbxSalePriceWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Pack_TbxSalePriceWt.Properties.DisplayFormat.FormatString = "n"
        Me.Pack_TbxSalePriceWt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Pack_TbxSalePriceWt.Properties.Mask.EditMask = "f"
        Me.Pack_TbxSalePriceWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Pack_TbxSalePriceWt.Properties.ReadOnly = True
        Me.Pack_TbxSalePriceWt.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxSalePriceWt.TabIndex = 18
        Me.Pack_TbxSalePriceWt.TabStop = False
        Me.Pack_TbxSalePriceQty.Location = New System.Drawing.Point(555, 23)
        Me.Pack_TbxSalePriceQty.Name = "Pack_TbxSalePriceQty"
        Me.Pack_TbxSalePriceQty.Properties.Appearance.Options.UseTextOptions = True
        Me.Pack_TbxSalePriceQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Pack_TbxSalePriceQty.Properties.DisplayFormat.FormatString = "n"
        Me.Pack_TbxSalePriceQty.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Pack_TbxSalePriceQty.Properties.Mask.EditMask = "f"
        Me.Pack_TbxSalePriceQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Pack_TbxSalePriceQty.Properties.ReadOnly = True
        Me.Pack_TbxSalePriceQty.Size = New System.Drawing.Size(51, 20)
        Me.Pack_TbxSalePriceQty.TabIndex = 18
        Me.Pack_TbxSalePriceQty.TabStop = False
        Me.Label169.Location = New System.Drawing.Point(396, 27)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(153, 16)
        Me.Label169.TabIndex = 23
        Me.Label169.Text = "Sale Quantity :"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxSalePriceRawProfit.Location = New System.Drawing.Point(555, 50)
        Me.Pack_TbxSalePriceRawProfit.Name = "Pack_TbxSalePriceRawProfit"
        Me.Pack_TbxSalePriceRawProfit.Properties.Appearance.Options.UseTextOptions = True
        Me.Pack_TbxSalePriceRawProfit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Pack_TbxSalePriceRawProfit.Properties.DisplayFormat.FormatString = "n"
        Me.Pack_TbxSalePriceRawProfit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Pack_TbxSalePriceRawProfit.Properties.Mask.EditMask = "f"
        Me.Pack_TbxSalePriceRawProfit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Pack_TbxSalePriceRawProfit.Properties.ReadOnly = True
        Me.Pack_TbxSalePriceRawProfit.Size = New System.Drawing.Size(93, 20)
        Me.Pack_TbxSalePriceRawProfit.TabIndex = 18
        Me.Pack_TbxSalePriceRawProfit.TabStop = False
        Me.Label170.Location = New System.Drawing.Point(396, 54)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(153, 16)
        Me.Label170.TabIndex = 23
        Me.Label170.Text = "Raw Profit :"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Pack_TbxSalePrice.Location = New System.Drawing.Point(224, 49)
        Me.Pack_TbxSalePrice.Name = "Pack_TbxSalePrice"
        Me.Pack_TbxSalePrice.Properties.Appearance.Options.UseTextOptions = True
        Me.Pack_TbxSalePrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.Pack_TbxSalePrice.Properties.DisplayFormat.FormatString = "n"
        Me.Pack_TbxSalePrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Pack_TbxSalePrice.Properties.Mask.EditMask = "f"
        Me.Pack_TbxSalePrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Pack_TbxSalePrice.Properties.ReadOnly = True
        Me.Pack_TbxSalePrice.Size = New System.Drawing.Size(93, 20)
        Me.Pack_TbxSalePrice.TabIndex = 18
        Me.Pack_TbxSalePrice.TabStop = False
        Me.Label171.Location = New System.Drawing.Point(65, 53)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(153, 16)
        Me.Label171.TabIndex = 23
        Me.Label171.Text = "Sale Price :"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label172.Location = New System.Drawing.Point(610, 26)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(31, 16)
        Me.Label172.TabIndex = 22
        Me.Label172.Text = "Pcs."
        Me.Label173.Location = New System.Drawing.Point(704, 26)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(31, 16)
        Me.Label173.TabIndex = 22
        Me.Label173.Text = "Kgs."
        Me.Label174.Location = New System.Drawing.Point(654, 53)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(31, 16)
    End Sub

End Class
