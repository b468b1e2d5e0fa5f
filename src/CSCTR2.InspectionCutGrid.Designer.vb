Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(5, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label9, Nothing)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Top End"
        '
        'TbxScrapKGs
        '
        Me.TbxScrapKGs.Enabled = False
        Me.TbxScrapKGs.EnterMoveNextControl = True
        Me.TbxScrapKGs.Location = New System.Drawing.Point(10, 22)
        Me.TbxScrapKGs.Name = "TbxScrapKGs"
        Me.TbxScrapKGs.Properties.Mask.EditMask = "f2"
        Me.TbxScrapKGs.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapKGs.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapKGs.Size = New System.Drawing.Size(47, 20)
        Me.TbxScrapKGs.TabIndex = 1
        Me.TbxScrapKGs.Visible = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(63, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label10, Nothing)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "KGs."
        Me.Label10.Visible = False
        '
        'TbxTopEndKG
        '
        Me.TbxTopEndKG.EnterMoveNextControl = True
        Me.TbxTopEndKG.Location = New System.Drawing.Point(10, 68)
        Me.TbxTopEndKG.Name = "TbxTopEndKG"
        Me.TbxTopEndKG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTopEndKG.Size = New System.Drawing.Size(47, 20)
        Me.TbxTopEndKG.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(63, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label8, Nothing)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "KGs."
        '
        'PanelControl9
        '
        Me.PanelControl9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl9.Controls.Add(Me.ChkScarpOutFlag)
        Me.PanelControl9.Controls.Add(Me.TbxScrap)
        Me.PanelControl9.Controls.Add(Me.Label24)
        Me.PanelControl9.Controls.Add(Me.TbxScrapWg)
        Me.PanelControl9.Controls.Add(Me.Label26)
        Me.PanelControl9.Controls.Add(Me.Label58)
        Me.PanelControl9.Location = New System.Drawing.Point(100, 4)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(173, 45)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl9, Nothing)
        Me.PanelControl9.TabIndex = 1
        Me.PanelControl9.Text = "PanelControl9"
        '
        'ChkScarpOutFlag
        '
        Me.ChkScarpOutFlag.Location = New System.Drawing.Point(145, 19)
        Me.ChkScarpOutFlag.Name = "ChkScarpOutFlag"
        Me.ChkScarpOutFlag.Properties.Caption = ""
        Me.ChkScarpOutFlag.Size = New System.Drawing.Size(23, 18)
        Me.ChkScarpOutFlag.TabIndex = 4
        '
        'TbxScrap
        '
        Me.TbxScrap.EnterMoveNextControl = True
        Me.TbxScrap.Location = New System.Drawing.Point(8, 17)
        Me.TbxScrap.Name = "TbxScrap"
        Me.TbxScrap.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxScrap.Properties.Appearance.Options.UseBackColor = True
        Me.TbxScrap.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxScrap.Properties.Mask.EditMask = "SCR\d{7}?-\d{2}?"
        Me.TbxScrap.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrap.Size = New System.Drawing.Size(87, 20)
        Me.TbxScrap.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(5, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label24, Nothing)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Scrap No."
        '
        'TbxScrapWg
        '
        Me.TbxScrapWg.EnterMoveNextControl = True
        Me.TbxScrapWg.Location = New System.Drawing.Point(93, 17)
        Me.TbxScrapWg.Name = "TbxScrapWg"
        Me.TbxScrapWg.Properties.Mask.EditMask = "f3"
        Me.TbxScrapWg.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapWg.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapWg.Size = New System.Drawing.Size(50, 20)
        Me.TbxScrapWg.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(109, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label26, Nothing)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "KGs."
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(140, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(31, 21)
        Me.ToolTipController1.SetSuperTip(Me.Label58, Nothing)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "OUT"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.PageVisible = False
        Me.XtraTabPage5.Size = New System.Drawing.Size(280, 154)
        Me.XtraTabPage5.Text = "SCRAP NO"
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl3.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl3.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl3.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl3.Location = New System.Drawing.Point(5, 240)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage8
        Me.XtraTabControl3.Size = New System.Drawing.Size(1006, 439)
        Me.XtraTabControl3.TabIndex = 3
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage10, Me.XtraTabPage11, Me.XtraTabPage12, Me.XtraTabPage13, Me.XtraTabPage14})
        Me.XtraTabControl3.Text = "5hk]"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.GridControl5)
        Me.XtraTabPage8.Controls.Add(Me.PanelControl14)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(997, 409)
        Me.XtraTabPage8.Text = "2. Inspection (CUT)"
        '
        'GridControl5
        '
        Me.GridControl5.DataMember = "Table5"
        Me.GridControl5.DataSource = Me.DataSet1
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.EmbeddedNavigator.Name = ""
        Me.GridControl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GridControl5.Location = New System.Drawing.Point(0, 51)
        Me.GridControl5.MainView = Me.BandedGridView2
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepF2, Me.RepF3, Me.RepOK, Me.RepNG})
        Me.GridControl5.Size = New System.Drawing.Size(997, 358)
        Me.GridControl5.TabIndex = 1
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
        Me.BandedGridView2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colORDER_SHEET_NO2, Me.colJOB_NO2, Me.colITEM1, Me.colPACK_NO3, Me.colCUST_PO_NO2, Me.colCUST_REF_NO1, Me.colSIZE3, Me.colQTY1, Me.colWT1, Me.colEYE1, Me.colRESULT_TYPE1, Me.colREMARK2, Me.colMAT_NO1, Me.colSUB_COIL_NO1, Me.colCUT_L1, Me.colCUT_W1, Me.colWIDTH1, Me.colCOIL_WT2, Me.colDELIVERY_TO1, Me.colI_DELIVERY_DATE1, Me.colCONSIGNEE1, Me.colSUP_NAME1, Me.colSUBCON_FLAG1, Me.colRUN_NO1, Me.colPART_CODE2, Me.colACTUAL_COIL_WT1, Me.colRUN_ORDER1, Me.colCUT_ORDER1, Me.colLIMIT_THICK_PLUS1, Me.colLIMIT_THICK_MINUS1, Me.colLIMIT_THICK_MIN1, Me.colLIMIT_THICK_MAX1, Me.colLIMIT_WIDTH_PLUS1, Me.colLIMIT_WIDTH_MINUS1, Me.colLIMIT_WIDTH_MIN1, Me.colLIMIT_WIDTH_MAX1, Me.colLIMIT_LENGTH_PLUS1, Me.colLIMIT_LENGTH_MINUS1, Me.colLIMIT_LENGTH_MIN1, Me.colLIMIT_LENGTH_MAX1, Me.colLIMIT_CROSS_PLUS1, Me.colLIMIT_CROSS_MINUS1, Me.colLIMIT_CROSS_MIN1, Me.colLIMIT_CROSS_MAX1, Me.colLIMIT_BURR_MAX1, Me.colLIMIT_CAMBER_MAX1, Me.colLIMIT_WAVE_MAX1, Me.colLIMIT_FLATNESS_MAX1, Me.colT11, Me.colW11, Me.colW21, Me.colL1, Me.colL2, Me.colP1, Me.colP2, Me.colB11, Me.colWAVE, Me.colFLATNESS, Me.colT21, Me.colB21, Me.colOD1, Me.colC11, Me.colC21, Me.colBURR, Me.colPROBLEM, Me.colRANK, Me.colSP1, Me.colINSPECTION_REMARK1, Me.colW1_C1, Me.colW2_C1, Me.colT1_C1, Me.colT2_C1, Me.colB1_C1, Me.colB2_C1, Me.colC1_C1, Me.colC2_C1, Me.colL1_C, Me.colL2_C, Me.colP1_C, Me.colP2_C, Me.colBURR_C, Me.colWAVE_C, Me.colFLATNESS_C, Me.colMC_SIZE1, Me.colCUT_MACHINE2, Me.colCUST_CODE1, Me.colACTUAL_CUST_DATE, Me.colMAT_SPEC1, Me.colHEAT_NO1, Me.colColumn92, Me.colTIMES, Me.colOK_COIL, Me.colNG_COIL, Me.colSP_COIL, Me.colACTUAL_CUT_DATE1})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.Column = Me.colNG_COIL
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "*"
        Me.BandedGridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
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
        Me.GridBand10.Columns.Add(Me.colPACK_NO3)
        Me.GridBand10.Columns.Add(Me.colSUB_COIL_NO1)
        Me.GridBand10.Columns.Add(Me.colSIZE3)
        Me.GridBand10.Columns.Add(Me.colTIMES)
        Me.GridBand10.Columns.Add(Me.colORDER_SHEET_NO2)
        Me.GridBand10.Columns.Add(Me.colJOB_NO2)
        Me.GridBand10.Columns.Add(Me.colCUST_PO_NO2)
        Me.GridBand10.Columns.Add(Me.colCUST_REF_NO1)
        Me.GridBand10.Columns.Add(Me.colWT1)
        Me.GridBand10.Columns.Add(Me.colEYE1)
        Me.GridBand10.Columns.Add(Me.colRESULT_TYPE1)
        Me.GridBand10.Columns.Add(Me.colREMARK2)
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
        Me.GridBand10.Columns.Add(Me.colOD1)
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
        Me.GridBand10.Columns.Add(Me.colCUST_CODE1)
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
        'colPACK_NO3
        '
        Me.colPACK_NO3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPACK_NO3.AppearanceCell.Options.UseFont = True
        Me.colPACK_NO3.Caption = "PACK NO"
        Me.colPACK_NO3.FieldName = "PACK_NO"
        Me.colPACK_NO3.Name = "colPACK_NO3"
        Me.colPACK_NO3.Width = 165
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
        'colSIZE3
        '
        Me.colSIZE3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSIZE3.AppearanceCell.Options.UseFont = True
        Me.colSIZE3.Caption = "SIZE"
        Me.colSIZE3.FieldName = "SIZE"
        Me.colSIZE3.Name = "colSIZE3"
        Me.colSIZE3.Visible = True
        Me.colSIZE3.Width = 176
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
        'colREMARK2
        '
        Me.colREMARK2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colREMARK2.AppearanceCell.Options.UseFont = True
        Me.colREMARK2.Caption = "REMARK"
        Me.colREMARK2.FieldName = "REMARK"
        Me.colREMARK2.Name = "colREMARK2"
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
        '
        'colLIMIT_CAMBER_MAX1
        '
        Me.colLIMIT_CAMBER_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_CAMBER_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_CAMBER_MAX1.Caption = "LIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX1.FieldName = "LIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX1.Name = "colLIMIT_CAMBER_MAX1"
        '
        'colLIMIT_WAVE_MAX1
        '
        Me.colLIMIT_WAVE_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_WAVE_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_WAVE_MAX1.Caption = "LIMIT_WAVE_MAX"
        Me.colLIMIT_WAVE_MAX1.FieldName = "LIMIT_WAVE_MAX"
        Me.colLIMIT_WAVE_MAX1.Name = "colLIMIT_WAVE_MAX1"
        '
        'colLIMIT_FLATNESS_MAX1
        '
        Me.colLIMIT_FLATNESS_MAX1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colLIMIT_FLATNESS_MAX1.AppearanceCell.Options.UseFont = True
        Me.colLIMIT_FLATNESS_MAX1.Caption = "LIMIT_FLATNESS_MAX"
        Me.colLIMIT_FLATNESS_MAX1.FieldName = "LIMIT_FLATNESS_MAX"
        Me.colLIMIT_FLATNESS_MAX1.Name = "colLIMIT_FLATNESS_MAX1"
        '
        'colT21
        '
        Me.colT21.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colT21.AppearanceCell.Options.UseFont = True
        Me.colT21.Caption = "T2"
        Me.colT21.FieldName = "T2"
        Me.colT21.Name = "colT21"
        '
        'colB21
        '
        Me.colB21.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colB21.AppearanceCell.Options.UseFont = True
        Me.colB21.Caption = "B2"
        Me.colB21.FieldName = "B2"
        Me.colB21.Name = "colB21"
        '
        'colOD1
        '
        Me.colOD1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOD1.AppearanceCell.Options.UseFont = True
        Me.colOD1.Caption = "OD"
        Me.colOD1.FieldName = "OD"
    End Sub


End Class
