Partial Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colCUT_MACHINE1.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE1.Name = "colCUT_MACHINE1"
        Me.BandedGridColumn9.Caption = "CUST_CODE"
        Me.BandedGridColumn9.FieldName = "CUST_CODE"
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.colACTUAL_CUT_DATE.Caption = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.FieldName = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.Name = "colACTUAL_CUT_DATE"
        Me.colMAT_SPEC.Caption = "MAT_SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colHEAT_NO.Caption = "HEAT_NO"
        Me.colHEAT_NO.FieldName = "HEAT_NO"
        Me.colHEAT_NO.Name = "colHEAT_NO"
        Me.ResF2.AutoHeight = False
        Me.ResF2.Mask.EditMask = "f2"
        Me.ResF2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResF2.Name = "ResF2"
        Me.ResF3.AutoHeight = False
        Me.ResF3.Mask.EditMask = "f3"
        Me.ResF3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResF3.Name = "ResF3"
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.TbxInspectionUserID)
        Me.PanelControl8.Controls.Add(Me.LabelControl7)
        Me.PanelControl8.Controls.Add(Me.BtnSaveInspection)
        Me.PanelControl8.Controls.Add(Me.TbxOther)
        Me.PanelControl8.Controls.Add(Me.Label76)
        Me.PanelControl8.Controls.Add(Me.TbxDialGuage)
        Me.PanelControl8.Controls.Add(Me.Label75)
        Me.PanelControl8.Controls.Add(Me.TbxVernier)
        Me.PanelControl8.Controls.Add(Me.Label74)
        Me.PanelControl8.Controls.Add(Me.TbxMicrometer)
        Me.PanelControl8.Controls.Add(Me.Label80)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(997, 32)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl8, Nothing)
        Me.PanelControl8.TabIndex = 1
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
        'XtraTabSheetInspection
        '
        Me.XtraTabSheetInspection.Controls.Add(Me.GridControl5)
        Me.XtraTabSheetInspection.Controls.Add(Me.PanelControl14)
        Me.XtraTabSheetInspection.Name = "XtraTabSheetInspection"
        Me.XtraTabSheetInspection.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabSheetInspection.Text = "Inspection (CUT)"
        '
        'GridControl5
        '
        Me.GridControl5.DataMember = "Table5"
        Me.GridControl5.DataSource = Me.DataSet1
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'GridControl5.EmbeddedNavigator
        '
        Me.GridControl5.EmbeddedNavigator.Name = ""
        Me.GridControl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GridControl5.Location = New System.Drawing.Point(0, 51)
        Me.GridControl5.MainView = Me.BandedGridView2
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepF2, Me.RepF3, Me.RepOK, Me.RepNG})
        Me.GridControl5.Size = New System.Drawing.Size(997, 342)
        Me.GridControl5.TabIndex = 2
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView2})
        '
        'BandedGridView2
        '
        Me.BandedGridView2.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView2.Appearance.BandPanel.Options.UseFont = True
        Me.BandedGridView2.Appearance.BandPanel.Options.UseTextOptions = True
        Me.BandedGridView2.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand10, Me.GridBand11, Me.GridBand12, Me.GridBand13, Me.GridBand14, Me.GridBand15, Me.GridBand16, Me.GridBand17, Me.GridBand18, Me.GridBand19, Me.GridBand20})
        Me.BandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colORDER_SHEET_NO2, Me.colJOB_NO2, Me.colITEM1, Me.BandedGridColumn10, Me.colCUST_PO_NO2, Me.colCUST_REF_NO1, Me.BandedGridColumn11, Me.colQTY1, Me.colWT1, Me.colEYE1, Me.colRESULT_TYPE1, Me.BandedGridColumn12, Me.colMAT_NO1, Me.colSUB_COIL_NO1, Me.colCUT_L1, Me.colCUT_W1, Me.colWIDTH1, Me.colCOIL_WT2, Me.colDELIVERY_TO1, Me.colI_DELIVERY_DATE1, Me.colCONSIGNEE1, Me.colSUP_NAME1, Me.colSUBCON_FLAG1, Me.colRUN_NO1, Me.colPART_CODE2, Me.colACTUAL_COIL_WT1, Me.colRUN_ORDER1, Me.colCUT_ORDER1, Me.colLIMIT_THICK_PLUS1, Me.colLIMIT_THICK_MINUS1, Me.colLIMIT_THICK_MIN1, Me.colLIMIT_THICK_MAX1, Me.colLIMIT_WIDTH_PLUS1, Me.colLIMIT_WIDTH_MINUS1, Me.colLIMIT_WIDTH_MIN1, Me.colLIMIT_WIDTH_MAX1, Me.colLIMIT_LENGTH_PLUS1, Me.colLIMIT_LENGTH_MINUS1, Me.colLIMIT_LENGTH_MIN1, Me.colLIMIT_LENGTH_MAX1, Me.colLIMIT_CROSS_PLUS1, Me.colLIMIT_CROSS_MINUS1, Me.colLIMIT_CROSS_MIN1, Me.colLIMIT_CROSS_MAX1, Me.colLIMIT_BURR_MAX1, Me.colLIMIT_CAMBER_MAX1, Me.colLIMIT_WAVE_MAX1, Me.colLIMIT_FLATNESS_MAX1, Me.colT11, Me.colW11, Me.colW21, Me.colL1, Me.colL2, Me.colP1, Me.colP2, Me.colB11, Me.colWAVE, Me.colFLATNESS, Me.colT21, Me.colB21, Me.BandedGridColumn13, Me.colC11, Me.colC21, Me.colBURR, Me.colPROBLEM, Me.colRANK, Me.colSP1, Me.colINSPECTION_REMARK1, Me.colW1_C1, Me.colW2_C1, Me.colT1_C1, Me.colT2_C1, Me.colB1_C1, Me.colB2_C1, Me.colC1_C1, Me.colC2_C1, Me.colL1_C, Me.colL2_C, Me.colP1_C, Me.colP2_C, Me.colBURR_C, Me.colWAVE_C, Me.colFLATNESS_C, Me.colMC_SIZE1, Me.colCUT_MACHINE2, Me.BandedGridColumn14, Me.colACTUAL_CUST_DATE, Me.colMAT_SPEC1, Me.colHEAT_NO1, Me.colColumn92, Me.colTIMES, Me.colOK_COIL, Me.colNG_COIL, Me.colSP_COIL, Me.colACTUAL_CUT_DATE1, Me.colF1, Me.colF_C1})
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Column = Me.colNG_COIL
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "*"
        Me.BandedGridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2})
        Me.BandedGridView2.GridControl = Me.GridControl5
        Me.BandedGridView2.Name = "BandedGridView2"
        Me.BandedGridView2.OptionsCustomization.AllowFilter = False
        Me.BandedGridView2.OptionsCustomization.AllowGroup = False
        Me.BandedGridView2.OptionsCustomization.AllowSort = False
        Me.BandedGridView2.OptionsCustomization.ShowBandsInCustomizationForm = False
        Me.BandedGridView2.OptionsDetail.EnableDetailToolTip = True
        Me.BandedGridView2.OptionsNavigation.AutoMoveRowFocus = False
        Me.BandedGridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.BandedGridView2.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView2.OptionsView.ShowGroupPanel = False
        Me.BandedGridView2.OptionsView.ShowIndicator = False
        Me.BandedGridView2.RowHeight = 30
        '
        'GridBand10
        '
        Me.GridBand10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand10.AppearanceHeader.Options.UseFont = True
        Me.GridBand10.Caption = "No"
        Me.GridBand10.Columns.Add(Me.colITEM1)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn10)
        Me.GridBand10.Columns.Add(Me.colSUB_COIL_NO1)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn11)
        Me.GridBand10.Columns.Add(Me.colTIMES)
        Me.GridBand10.Columns.Add(Me.colORDER_SHEET_NO2)
        Me.GridBand10.Columns.Add(Me.colJOB_NO2)
        Me.GridBand10.Columns.Add(Me.colCUST_PO_NO2)
        Me.GridBand10.Columns.Add(Me.colCUST_REF_NO1)
        Me.GridBand10.Columns.Add(Me.colWT1)
        Me.GridBand10.Columns.Add(Me.colEYE1)
        Me.GridBand10.Columns.Add(Me.colRESULT_TYPE1)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn12)
        Me.GridBand10.Columns.Add(Me.colMAT_NO1)
        Me.GridBand10.Columns.Add(Me.colCUT_L1)
        Me.GridBand10.Columns.Add(Me.colCUT_W1)
        Me.GridBand10.Columns.Add(Me.colWIDTH1)
        Me.GridBand10.Columns.Add(Me.colCOIL_WT2)
        Me.GridBand10.Columns.Add(Me.colDELIVERY_TO1)
        Me.GridBand10.Columns.Add(Me.colI_DELIVERY_DATE1)
        Me.GridBand10.Columns.Add(Me.colCONSIGNEE1)
        Me.GridBand10.Columns.Add(Me.colSUP_NAME1)
        Me.GridBand10.Columns.Add(Me.colSUBCON_FLAG1)
        Me.GridBand10.Columns.Add(Me.colRUN_NO1)
        Me.GridBand10.Columns.Add(Me.colPART_CODE2)
        Me.GridBand10.Columns.Add(Me.colACTUAL_COIL_WT1)
        Me.GridBand10.Columns.Add(Me.colRUN_ORDER1)
        Me.GridBand10.Columns.Add(Me.colCUT_ORDER1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_THICK_PLUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_THICK_MINUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_THICK_MIN1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_THICK_MAX1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_WIDTH_PLUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_WIDTH_MINUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_WIDTH_MIN1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_WIDTH_MAX1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_LENGTH_PLUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_LENGTH_MINUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_LENGTH_MIN1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_LENGTH_MAX1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_CROSS_PLUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_CROSS_MINUS1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_CROSS_MIN1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_CROSS_MAX1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_BURR_MAX1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_CAMBER_MAX1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_WAVE_MAX1)
        Me.GridBand10.Columns.Add(Me.colLIMIT_FLATNESS_MAX1)
        Me.GridBand10.Columns.Add(Me.colT21)
        Me.GridBand10.Columns.Add(Me.colB21)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn13)
        Me.GridBand10.Columns.Add(Me.colC11)
        Me.GridBand10.Columns.Add(Me.colC21)
        Me.GridBand10.Columns.Add(Me.colSP1)
        Me.GridBand10.Columns.Add(Me.colT2_C1)
        Me.GridBand10.Columns.Add(Me.colB2_C1)
        Me.GridBand10.Columns.Add(Me.colC1_C1)
        Me.GridBand10.Columns.Add(Me.colC2_C1)
        Me.GridBand10.Columns.Add(Me.colBURR_C)
        Me.GridBand10.Columns.Add(Me.colMC_SIZE1)
        Me.GridBand10.Columns.Add(Me.colCUT_MACHINE2)
        Me.GridBand10.Columns.Add(Me.BandedGridColumn14)
        Me.GridBand10.Columns.Add(Me.colACTUAL_CUST_DATE)
        Me.GridBand10.Columns.Add(Me.colMAT_SPEC1)
        Me.GridBand10.Columns.Add(Me.colHEAT_NO1)
        Me.GridBand10.Columns.Add(Me.colColumn92)
        Me.GridBand10.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand10.Name = "GridBand10"
        Me.GridBand10.Width = 524
        '
        'colITEM1
        '
        Me.colITEM1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colITEM1.AppearanceCell.Options.UseFont = True
        Me.colITEM1.Caption = "ITEM"
        Me.colITEM1.FieldName = "ITEM"
        Me.colITEM1.Name = "colITEM1"
        Me.colITEM1.Visible = True
        Me.colITEM1.Width = 71
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridColumn10.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn10.Caption = "PACK NO"
        Me.BandedGridColumn10.FieldName = "PACK_NO"
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.Width = 165
        '
        'colSUB_COIL_NO1
        '
        Me.colSUB_COIL_NO1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSUB_COIL_NO1.AppearanceCell.Options.UseFont = True
        Me.colSUB_COIL_NO1.Caption = "PACK NO"
        Me.colSUB_COIL_NO1.FieldName = "SUB_COIL_NO"
        Me.colSUB_COIL_NO1.Name = "colSUB_COIL_NO1"
        Me.colSUB_COIL_NO1.Visible = True
        Me.colSUB_COIL_NO1.Width = 202
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridColumn11.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn11.Caption = "SIZE"
        Me.BandedGridColumn11.FieldName = "SIZE"
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.Visible = True
        Me.BandedGridColumn11.Width = 176
        '
        'colTIMES
        '
        Me.colTIMES.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTIMES.AppearanceCell.Options.UseFont = True
        Me.colTIMES.Caption = "TIMES"
        Me.colTIMES.FieldName = "TIMES"
        Me.colTIMES.Name = "colTIMES"
        Me.colTIMES.Visible = True
        '
        'colORDER_SHEET_NO2
        '
        Me.colORDER_SHEET_NO2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colORDER_SHEET_NO2.AppearanceCell.Options.UseFont = True
        Me.colORDER_SHEET_NO2.Caption = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO2.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO2.Name = "colORDER_SHEET_NO2"
        '
        'colJOB_NO2
        '
        Me.colJOB_NO2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJOB_NO2.AppearanceCell.Options.UseFont = True
        Me.colJOB_NO2.Caption = "JOB_NO"
        Me.colJOB_NO2.FieldName = "JOB_NO"
        Me.colJOB_NO2.Name = "colJOB_NO2"
        '
        'colCUST_PO_NO2
        '
        Me.colCUST_PO_NO2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUST_PO_NO2.AppearanceCell.Options.UseFont = True
        Me.colCUST_PO_NO2.Caption = "CUST_PO_NO"
        Me.colCUST_PO_NO2.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO2.Name = "colCUST_PO_NO2"
        '
        'colCUST_REF_NO1
        '
        Me.colCUST_REF_NO1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUST_REF_NO1.AppearanceCell.Options.UseFont = True
        Me.colCUST_REF_NO1.Caption = "CUST_REF_NO"
        Me.colCUST_REF_NO1.FieldName = "CUST_REF_NO"
        Me.colCUST_REF_NO1.Name = "colCUST_REF_NO1"
        '
        'colWT1
        '
        Me.colWT1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWT1.AppearanceCell.Options.UseFont = True
        Me.colWT1.Caption = "WT"
        Me.colWT1.FieldName = "WT"
        Me.colWT1.Name = "colWT1"
        '
        'colEYE1
        '
        Me.colEYE1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colEYE1.AppearanceCell.Options.UseFont = True
        Me.colEYE1.Caption = "EYE"
        Me.colEYE1.FieldName = "EYE"
        Me.colEYE1.Name = "colEYE1"
        '
        'colRESULT_TYPE1
        '
        Me.colRESULT_TYPE1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRESULT_TYPE1.AppearanceCell.Options.UseFont = True
        Me.colRESULT_TYPE1.Caption = "RESULT_TYPE"
        Me.colRESULT_TYPE1.FieldName = "RESULT_TYPE"
        Me.colRESULT_TYPE1.Name = "colRESULT_TYPE1"
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BandedGridColumn12.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn12.Caption = "REMARK"
        Me.BandedGridColumn12.FieldName = "REMARK"
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        '
        'colMAT_NO1
        '
        Me.colMAT_NO1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_NO1.AppearanceCell.Options.UseFont = True
        Me.colMAT_NO1.Caption = "MAT_NO"
        Me.colMAT_NO1.FieldName = "MAT_NO"
        Me.colMAT_NO1.Name = "colMAT_NO1"
        '
        'colCUT_L1
        '
        Me.colCUT_L1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUT_L1.AppearanceCell.Options.UseFont = True
        Me.colCUT_L1.Caption = "CUT_L"
        Me.colCUT_L1.FieldName = "CUT_L"
        Me.colCUT_L1.Name = "colCUT_L1"
        '
        'colCUT_W1
        '
        Me.colCUT_W1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUT_W1.AppearanceCell.Options.UseFont = True
        Me.colCUT_W1.Caption = "CUT_W"
        Me.colCUT_W1.FieldName = "CUT_W"
        Me.colCUT_W1.Name = "colCUT_W1"
        '
        'colWIDTH1
        '
        Me.colWIDTH1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWIDTH1.AppearanceCell.Options.UseFont = True
        Me.colWIDTH1.Caption = "WIDTH"
        Me.colWIDTH1.FieldName = "WIDTH"
        Me.colWIDTH1.Name = "colWIDTH1"
        '
        'colCOIL_WT2
        '
        Me.colCOIL_WT2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCOIL_WT2.AppearanceCell.Options.UseFont = True
        Me.colCOIL_WT2.Caption = "COIL_WT"
        Me.colCOIL_WT2.FieldName = "COIL_WT"
        Me.colCOIL_WT2.Name = "colCOIL_WT2"
        '
        'colDELIVERY_TO1
        '
        Me.colDELIVERY_TO1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDELIVERY_TO1.AppearanceCell.Options.UseFont = True
        Me.colDELIVERY_TO1.Caption = "DELIVERY_TO"
        Me.colDELIVERY_TO1.FieldName = "DELIVERY_TO"
        Me.colDELIVERY_TO1.Name = "colDELIVERY_TO1"
        '
        'colI_DELIVERY_DATE1
        '
        Me.colI_DELIVERY_DATE1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colI_DELIVERY_DATE1.AppearanceCell.Options.UseFont = True
        Me.colI_DELIVERY_DATE1.Caption = "I_DELIVERY_DATE"
        Me.colI_DELIVERY_DATE1.FieldName = "I_DELIVERY_DATE"
        Me.colI_DELIVERY_DATE1.Name = "colI_DELIVERY_DATE1"
        '
        'colCONSIGNEE1
        '
        Me.colCONSIGNEE1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCONSIGNEE1.AppearanceCell.Options.UseFont = True
        Me.colCONSIGNEE1.Caption = "CONSIGNEE"
        Me.colCONSIGNEE1.FieldName = "CONSIGNEE"
        Me.colCONSIGNEE1.Name = "colCONSIGNEE1"
        '
        'colSUP_NAME1
        '
        Me.colSUP_NAME1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSUP_NAME1.AppearanceCell.Options.UseFont = True
        Me.colSUP_NAME1.Caption = "SUP_NAME"
        Me.colSUP_NAME1.FieldName = "SUP_NAME"
        Me.colSUP_NAME1.Name = "colSUP_NAME1"
        '
        'colSUBCON_FLAG1
        '
        Me.colSUBCON_FLAG1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSUBCON_FLAG1.AppearanceCell.Options.UseFont = True
        Me.colSUBCON_FLAG1.Caption = "SUBCON_FLAG"
        Me.colSUBCON_FLAG1.FieldName = "SUBCON_FLAG"
        Me.colSUBCON_FLAG1.Name = "colSUBCON_FLAG1"
        '
        'colRUN_NO1
        '
        Me.colRUN_NO1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRUN_NO1.AppearanceCell.Options.UseFont = True
        Me.colRUN_NO1.Caption = "RUN_NO"
        Me.colRUN_NO1.FieldName = "RUN_NO"
        Me.colRUN_NO1.Name = "colRUN_NO1"
        '
        'colPART_CODE2
        '
        Me.colPART_CODE2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPART_CODE2.AppearanceCell.Options.UseFont = True
        Me.colPART_CODE2.Caption = "PART_CODE"
        Me.colPART_CODE2.FieldName = "PART_CODE"
        Me.colPART_CODE2.Name = "colPART_CODE2"
        '
        'colACTUAL_COIL_WT1
        '
        Me.colACTUAL_COIL_WT1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colACTUAL_COIL_WT1.AppearanceCell.Options.UseFont = True
        Me.colACTUAL_COIL_WT1.Caption = "ACTUAL_COIL_WT"
        Me.colACTUAL_COIL_WT1.FieldName = "ACTUAL_COIL_WT"
        Me.colACTUAL_COIL_WT1.Name = "colACTUAL_COIL_WT1"
        '
        'colRUN_ORDER1
        '
        Me.colRUN_ORDER1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRUN_ORDER1.AppearanceCell.Options.UseFont = True
        Me.colRUN_ORDER1.Caption = "RUN_ORDER"
        Me.colRUN_ORDER1.FieldName = "RUN_ORDER"
        Me.colRUN_ORDER1.Name = "colRUN_ORDER1"
        '
        'colCUT_ORDER1
        '
        Me.colCUT_ORDER1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUT_ORDER1.AppearanceCell.Options.UseFont = True
        Me.colCUT_ORDER1.Caption = "CUT_ORDER"
        Me.colCUT_ORDER1.FieldName = "CUT_ORDER"
        Me.colCUT_ORDER1.Name = "colCUT_ORDER1"
        '
        'colLIMIT_THICK_PLUS1
        '
        Me.colLIMIT_THICK_PLUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_THICK_PLUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_THICK_PLUS1.Caption = "LIMIT_THICK_PLUS"
        Me.colLIMIT_THICK_PLUS1.FieldName = "LIMIT_THICK_PLUS"
        Me.colLIMIT_THICK_PLUS1.Name = "colLIMIT_THICK_PLUS1"
        '
        'colLIMIT_THICK_MINUS1
        '
        Me.colLIMIT_THICK_MINUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_THICK_MINUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_THICK_MINUS1.Caption = "LIMIT_THICK_MINUS"
        Me.colLIMIT_THICK_MINUS1.FieldName = "LIMIT_THICK_MINUS"
        Me.colLIMIT_THICK_MINUS1.Name = "colLIMIT_THICK_MINUS1"
        '
        'colLIMIT_THICK_MIN1
        '
        Me.colLIMIT_THICK_MIN1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_THICK_MIN1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_THICK_MIN1.Caption = "LIMIT_THICK_MIN"
        Me.colLIMIT_THICK_MIN1.FieldName = "LIMIT_THICK_MIN"
        Me.colLIMIT_THICK_MIN1.Name = "colLIMIT_THICK_MIN1"
        '
        'colLIMIT_THICK_MAX1
        '
        Me.colLIMIT_THICK_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_THICK_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_THICK_MAX1.Caption = "LIMIT_THICK_MAX"
        Me.colLIMIT_THICK_MAX1.FieldName = "LIMIT_THICK_MAX"
        Me.colLIMIT_THICK_MAX1.Name = "colLIMIT_THICK_MAX1"
        '
        'colLIMIT_WIDTH_PLUS1
        '
        Me.colLIMIT_WIDTH_PLUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_WIDTH_PLUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_WIDTH_PLUS1.Caption = "LIMIT_WIDTH_PLUS"
        Me.colLIMIT_WIDTH_PLUS1.FieldName = "LIMIT_WIDTH_PLUS"
        Me.colLIMIT_WIDTH_PLUS1.Name = "colLIMIT_WIDTH_PLUS1"
        '
        'colLIMIT_WIDTH_MINUS1
        '
        Me.colLIMIT_WIDTH_MINUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_WIDTH_MINUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_WIDTH_MINUS1.Caption = "LIMIT_WIDTH_MINUS"
        Me.colLIMIT_WIDTH_MINUS1.FieldName = "LIMIT_WIDTH_MINUS"
        Me.colLIMIT_WIDTH_MINUS1.Name = "colLIMIT_WIDTH_MINUS1"
        '
        'colLIMIT_WIDTH_MIN1
        '
        Me.colLIMIT_WIDTH_MIN1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_WIDTH_MIN1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_WIDTH_MIN1.Caption = "LIMIT_WIDTH_MIN"
        Me.colLIMIT_WIDTH_MIN1.FieldName = "LIMIT_WIDTH_MIN"
        Me.colLIMIT_WIDTH_MIN1.Name = "colLIMIT_WIDTH_MIN1"
        '
        'colLIMIT_WIDTH_MAX1
        '
        Me.colLIMIT_WIDTH_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_WIDTH_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_WIDTH_MAX1.Caption = "LIMIT_WIDTH_MAX"
        Me.colLIMIT_WIDTH_MAX1.FieldName = "LIMIT_WIDTH_MAX"
        Me.colLIMIT_WIDTH_MAX1.Name = "colLIMIT_WIDTH_MAX1"
        '
        'colLIMIT_LENGTH_PLUS1
        '
        Me.colLIMIT_LENGTH_PLUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_LENGTH_PLUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_LENGTH_PLUS1.Caption = "LIMIT_LENGTH_PLUS"
        Me.colLIMIT_LENGTH_PLUS1.FieldName = "LIMIT_LENGTH_PLUS"
        Me.colLIMIT_LENGTH_PLUS1.Name = "colLIMIT_LENGTH_PLUS1"
        '
        'colLIMIT_LENGTH_MINUS1
        '
        Me.colLIMIT_LENGTH_MINUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_LENGTH_MINUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_LENGTH_MINUS1.Caption = "LIMIT_LENGTH_MINUS"
        Me.colLIMIT_LENGTH_MINUS1.FieldName = "LIMIT_LENGTH_MINUS"
        Me.colLIMIT_LENGTH_MINUS1.Name = "colLIMIT_LENGTH_MINUS1"
        '
        'colLIMIT_LENGTH_MIN1
        '
        Me.colLIMIT_LENGTH_MIN1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_LENGTH_MIN1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_LENGTH_MIN1.Caption = "LIMIT_LENGTH_MIN"
        Me.colLIMIT_LENGTH_MIN1.FieldName = "LIMIT_LENGTH_MIN"
        Me.colLIMIT_LENGTH_MIN1.Name = "colLIMIT_LENGTH_MIN1"
        '
        'colLIMIT_LENGTH_MAX1
        '
        Me.colLIMIT_LENGTH_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_LENGTH_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_LENGTH_MAX1.Caption = "LIMIT_LENGTH_MAX"
        Me.colLIMIT_LENGTH_MAX1.FieldName = "LIMIT_LENGTH_MAX"
        Me.colLIMIT_LENGTH_MAX1.Name = "colLIMIT_LENGTH_MAX1"
        '
        'colLIMIT_CROSS_PLUS1
        '
        Me.colLIMIT_CROSS_PLUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_CROSS_PLUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_CROSS_PLUS1.Caption = "LIMIT_CROSS_PLUS"
        Me.colLIMIT_CROSS_PLUS1.FieldName = "LIMIT_CROSS_PLUS"
        Me.colLIMIT_CROSS_PLUS1.Name = "colLIMIT_CROSS_PLUS1"
        '
        'colLIMIT_CROSS_MINUS1
        '
        Me.colLIMIT_CROSS_MINUS1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_CROSS_MINUS1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_CROSS_MINUS1.Caption = "LIMIT_CROSS_MINUS"
        Me.colLIMIT_CROSS_MINUS1.FieldName = "LIMIT_CROSS_MINUS"
        Me.colLIMIT_CROSS_MINUS1.Name = "colLIMIT_CROSS_MINUS1"
        '
        'colLIMIT_CROSS_MIN1
        '
        Me.colLIMIT_CROSS_MIN1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_CROSS_MIN1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_CROSS_MIN1.Caption = "LIMIT_CROSS_MIN"
        Me.colLIMIT_CROSS_MIN1.FieldName = "LIMIT_CROSS_MIN"
        Me.colLIMIT_CROSS_MIN1.Name = "colLIMIT_CROSS_MIN1"
        '
        'colLIMIT_CROSS_MAX1
        '
        Me.colLIMIT_CROSS_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_CROSS_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_CROSS_MAX1.Caption = "LIMIT_CROSS_MAX"
        Me.colLIMIT_CROSS_MAX1.FieldName = "LIMIT_CROSS_MAX"
        Me.colLIMIT_CROSS_MAX1.Name = "colLIMIT_CROSS_MAX1"
        '
        'colLIMIT_BURR_MAX1
        '
        Me.colLIMIT_BURR_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_BURR_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_BURR_MAX1.Caption = "LIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX1.FieldName = "LIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX1.Name = "colLIMIT_BURR_MAX1"
    End Sub

End Class
