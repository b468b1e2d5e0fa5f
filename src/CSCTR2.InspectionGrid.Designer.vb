Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition5 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition6 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition7 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition8 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition10 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition9 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.cboSlitPalletType.EditValue = ""
        Me.cboSlitPalletType.EnterMoveNextControl = True
        Me.cboSlitPalletType.Location = New System.Drawing.Point(300, 385)
        Me.cboSlitPalletType.Name = "cboSlitPalletType"
        Me.cboSlitPalletType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitPalletType.Properties.Items.AddRange(New Object() {"Steel Wall", "Steel Sky", "ไม้หมอน", "ไม้มีฝา", "Export Sky", "Export Wall", "Steel Sheet", "Wood Sheet", "Wood Wall", "None"})
        Me.cboSlitPalletType.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitPalletType.TabIndex = 59
        '
        'Label91
        '
        Me.Label91.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label91.Location = New System.Drawing.Point(11, 364)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label91, Nothing)
        Me.Label91.TabIndex = 58
        Me.Label91.Text = "แกน :"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitSpool
        '
        Me.cboSlitSpool.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitSpool.EditValue = ""
        Me.cboSlitSpool.EnterMoveNextControl = True
        Me.cboSlitSpool.Location = New System.Drawing.Point(90, 359)
        Me.cboSlitSpool.Name = "cboSlitSpool"
        Me.cboSlitSpool.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitSpool.Properties.Items.AddRange(New Object() {"Bake", "Paper", "Steel", "PVC", "Non"})
        Me.cboSlitSpool.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitSpool.TabIndex = 57
        '
        'Label90
        '
        Me.Label90.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label90.Location = New System.Drawing.Point(11, 390)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(76, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label90, Nothing)
        Me.Label90.TabIndex = 56
        Me.Label90.Text = "ครีบ :"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboSlitBurr
        '
        Me.cboSlitBurr.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSlitBurr.EditValue = ""
        Me.cboSlitBurr.EnterMoveNextControl = True
        Me.cboSlitBurr.Location = New System.Drawing.Point(90, 385)
        Me.cboSlitBurr.Name = "cboSlitBurr"
        Me.cboSlitBurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSlitBurr.Properties.Items.AddRange(New Object() {"คว่ำ", "หงาย", "ปกติ", "None"})
        Me.cboSlitBurr.Size = New System.Drawing.Size(116, 20)
        Me.cboSlitBurr.TabIndex = 55
        '
        'GridControl4
        '
        Me.GridControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl4.DataMember = "Table4"
        Me.GridControl4.DataSource = Me.DataSet1
        '
        'GridControl4.EmbeddedNavigator
        '
        Me.GridControl4.EmbeddedNavigator.Name = ""
        Me.GridControl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GridControl4.Location = New System.Drawing.Point(0, 31)
        Me.GridControl4.MainView = Me.BandedGridView1
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResF2, Me.ResF3, Me.RepCheckOK, Me.RepCheckNG, Me.RepCheckSP})
        Me.GridControl4.Size = New System.Drawing.Size(997, 308)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        '
        'BandedGridView1
        '
        Me.BandedGridView1.Appearance.BandPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.BandPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.BandPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.BandPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.BandedGridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand9, Me.GridBand1, Me.GridBand2, Me.GridBand4, Me.GridBand3, Me.GridBand5, Me.GridBand7, Me.GridBand6, Me.GridBand8, Me.GridBand21})
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colITEM, Me.colSUB_COIL_NO, Me.colW1, Me.colT1, Me.colB1, Me.colC1, Me.colW2, Me.colT2, Me.colB2, Me.colC2, Me.colL, Me.colOD, Me.colOK, Me.colNG, Me.colSP, Me.colINSPECTION_REMARK, Me.colLIMIT_WIDTH_MAX, Me.colLIMIT_WIDTH_MIN, Me.colLIMIT_THICK_MAX, Me.colLIMIT_THICK_MIN, Me.colLIMIT_BURR_MAX, Me.colLIMIT_CAMBER_MAX, Me.colORDER_SHEET_NO1, Me.colJOB_NO1, Me.colPACK_NO2, Me.colCUST_PO_NO1, Me.colCUST_REF_NO, Me.colSIZE2, Me.colQTY, Me.colWT, Me.colEYE, Me.colRESULT_TYPE, Me.colREMARK1, Me.colMAT_NO, Me.colCUT_L, Me.colCUT_W, Me.colWIDTH, Me.colCOIL_WT1, Me.colDELIVERY_TO, Me.colI_DELIVERY_DATE, Me.colCONSIGNEE, Me.colSUP_NAME, Me.colSUBCON_FLAG, Me.colRUN_NO, Me.colPART_CODE1, Me.colACTUAL_COIL_WT, Me.colRUN_ORDER, Me.colCUT_ORDER, Me.colLIMIT_THICK_PLUS, Me.colLIMIT_THICK_MINUS, Me.colLIMIT_WIDTH_PLUS, Me.colLIMIT_WIDTH_MINUS, Me.colLIMIT_LENGTH_PLUS, Me.colLIMIT_LENGTH_MINUS, Me.colLIMIT_LENGTH_MIN, Me.colLIMIT_LENGTH_MAX, Me.colLIMIT_CROSS_PLUS, Me.colLIMIT_CROSS_MINUS, Me.colLIMIT_CROSS_MIN, Me.colLIMIT_CROSS_MAX, Me.colLIMIT_WAVE_MAX, Me.colLIMIT_FLATNESS_MAX, Me.colW1_C, Me.colW2_C, Me.colT1_C, Me.colT2_C, Me.colB1_C, Me.colB2_C, Me.colC1_C, Me.colC2_C, Me.colMC_SIZE, Me.colCUT_MACHINE1, Me.colCUST_CODE, Me.colACTUAL_CUT_DATE, Me.colMAT_SPEC, Me.colSP_SLIT, Me.colNG_SLIT, Me.colOK_SLIT, Me.colBK, Me.colTL, Me.colSL, Me.colID, Me.colHEAT_NO, Me.colF, Me.colF_C})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Black
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Column = Me.colNG_SLIT
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "*"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.Black
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.Column = Me.colSP_SLIT
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "*"
        StyleFormatCondition3.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.Column = Me.colW1_C
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "*"
        StyleFormatCondition4.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition4.Appearance.Options.UseBackColor = True
        StyleFormatCondition4.Column = Me.colW2_C
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "*"
        StyleFormatCondition5.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition5.Appearance.Options.UseBackColor = True
        StyleFormatCondition5.Column = Me.colT1_C
        StyleFormatCondition5.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition5.Value1 = "*"
        StyleFormatCondition6.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition6.Appearance.Options.UseBackColor = True
        StyleFormatCondition6.Column = Me.colT2_C
        StyleFormatCondition6.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition6.Value1 = "*"
        StyleFormatCondition7.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition7.Appearance.Options.UseBackColor = True
        StyleFormatCondition7.Column = Me.colB1_C
        StyleFormatCondition7.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition7.Value1 = "*"
        StyleFormatCondition8.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition8.Appearance.Options.UseBackColor = True
        StyleFormatCondition8.Column = Me.colB2_C
        StyleFormatCondition8.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition8.Value1 = "*"
        StyleFormatCondition10.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition10.Appearance.Options.UseBackColor = True
        StyleFormatCondition10.Column = Me.colC1_C
        StyleFormatCondition10.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition10.Value1 = "*"
        StyleFormatCondition9.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition9.Appearance.Options.UseBackColor = True
        StyleFormatCondition9.Column = Me.colC2_C
        StyleFormatCondition9.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition9.Value1 = "*"
        Me.BandedGridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3, StyleFormatCondition4, StyleFormatCondition5, StyleFormatCondition6, StyleFormatCondition7, StyleFormatCondition8, StyleFormatCondition10, StyleFormatCondition9})
        Me.BandedGridView1.GridControl = Me.GridControl4
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsCustomization.AllowFilter = False
        Me.BandedGridView1.OptionsCustomization.AllowGroup = False
        Me.BandedGridView1.OptionsCustomization.AllowSort = False
        Me.BandedGridView1.OptionsCustomization.ShowBandsInCustomizationForm = False
        Me.BandedGridView1.OptionsDetail.EnableDetailToolTip = True
        Me.BandedGridView1.OptionsNavigation.AutoMoveRowFocus = False
        Me.BandedGridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        Me.BandedGridView1.OptionsView.ShowIndicator = False
        Me.BandedGridView1.RowHeight = 30
        '
        'GridBand9
        '
        Me.GridBand9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand9.AppearanceHeader.Options.UseFont = True
        Me.GridBand9.Caption = "No"
        Me.GridBand9.Columns.Add(Me.colITEM)
        Me.GridBand9.Columns.Add(Me.colSUB_COIL_NO)
        Me.GridBand9.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand9.MinWidth = 20
        Me.GridBand9.Name = "GridBand9"
        Me.GridBand9.Width = 307
        '
        'colITEM
        '
        Me.colITEM.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colITEM.AppearanceCell.Options.UseFont = True
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.Width = 69
        '
        'colSUB_COIL_NO
        '
        Me.colSUB_COIL_NO.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colSUB_COIL_NO.AppearanceCell.Options.UseFont = True
        Me.colSUB_COIL_NO.Caption = "COIL NO"
        Me.colSUB_COIL_NO.FieldName = "SUB_COIL_NO"
        Me.colSUB_COIL_NO.Name = "colSUB_COIL_NO"
        Me.colSUB_COIL_NO.Visible = True
        Me.colSUB_COIL_NO.Width = 238
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Caption = "TOP COIL"
        Me.GridBand1.Columns.Add(Me.colLIMIT_WIDTH_MIN)
        Me.GridBand1.Columns.Add(Me.colLIMIT_WIDTH_MAX)
        Me.GridBand1.Columns.Add(Me.colW1)
        Me.GridBand1.Columns.Add(Me.colT1)
        Me.GridBand1.Columns.Add(Me.colB1)
        Me.GridBand1.Columns.Add(Me.colC1)
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.OptionsBand.AllowPress = False
        Me.GridBand1.Width = 330
        '
        'colLIMIT_WIDTH_MIN
        '
        Me.colLIMIT_WIDTH_MIN.Caption = "LIMIT_WIDTH_MIN"
        Me.colLIMIT_WIDTH_MIN.FieldName = "LIMIT_WIDTH_MIN"
        Me.colLIMIT_WIDTH_MIN.Name = "colLIMIT_WIDTH_MIN"
        '
        'colLIMIT_WIDTH_MAX
        '
        Me.colLIMIT_WIDTH_MAX.Caption = "LIMIT_WIDTH_MAX"
        Me.colLIMIT_WIDTH_MAX.FieldName = "LIMIT_WIDTH_MAX"
        Me.colLIMIT_WIDTH_MAX.Name = "colLIMIT_WIDTH_MAX"
        '
        'colW1
        '
        Me.colW1.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colW1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colW1.AppearanceCell.Options.UseBackColor = True
        Me.colW1.AppearanceCell.Options.UseFont = True
        Me.colW1.Caption = "W1"
        Me.colW1.FieldName = "W1"
        Me.colW1.Name = "colW1"
        Me.colW1.ToolTip = "ttt"
        Me.colW1.Visible = True
        Me.colW1.Width = 100
        '
        'colT1
        '
        Me.colT1.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colT1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colT1.AppearanceCell.Options.UseBackColor = True
        Me.colT1.AppearanceCell.Options.UseFont = True
        Me.colT1.Caption = "T1"
        Me.colT1.FieldName = "T1"
        Me.colT1.Name = "colT1"
        Me.colT1.Visible = True
        Me.colT1.Width = 100
        '
        'colB1
        '
        Me.colB1.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colB1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colB1.AppearanceCell.Options.UseBackColor = True
        Me.colB1.AppearanceCell.Options.UseFont = True
        Me.colB1.Caption = "B1"
        Me.colB1.FieldName = "B1"
        Me.colB1.Name = "colB1"
        Me.colB1.Visible = True
        Me.colB1.Width = 65
        '
        'colC1
        '
        Me.colC1.AppearanceCell.BackColor = System.Drawing.Color.LightSkyBlue
        Me.colC1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colC1.AppearanceCell.Options.UseBackColor = True
        Me.colC1.AppearanceCell.Options.UseFont = True
        Me.colC1.Caption = "C1"
        Me.colC1.FieldName = "C1"
        Me.colC1.Name = "colC1"
        Me.colC1.Visible = True
        Me.colC1.Width = 65
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.Caption = "END COIL"
        Me.GridBand2.Columns.Add(Me.colW2)
        Me.GridBand2.Columns.Add(Me.colT2)
        Me.GridBand2.Columns.Add(Me.colB2)
        Me.GridBand2.Columns.Add(Me.colC2)
        Me.GridBand2.Columns.Add(Me.colF)
        Me.GridBand2.Columns.Add(Me.colL)
        Me.GridBand2.Columns.Add(Me.colID)
        Me.GridBand2.Columns.Add(Me.colOD)
        Me.GridBand2.MinWidth = 20
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 705
        '
        'colW2
        '
        Me.colW2.AppearanceCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.colW2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colW2.AppearanceCell.Options.UseBackColor = True
        Me.colW2.AppearanceCell.Options.UseFont = True
        Me.colW2.Caption = "W2"
        Me.colW2.FieldName = "W2"
        Me.colW2.Name = "colW2"
        Me.colW2.Visible = True
        Me.colW2.Width = 103
        '
        'colT2
        '
        Me.colT2.AppearanceCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.colT2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colT2.AppearanceCell.Options.UseBackColor = True
        Me.colT2.AppearanceCell.Options.UseFont = True
        Me.colT2.Caption = "T2"
        Me.colT2.FieldName = "T2"
        Me.colT2.Name = "colT2"
        Me.colT2.Visible = True
        Me.colT2.Width = 103
        '
        'colB2
        '
        Me.colB2.AppearanceCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.colB2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colB2.AppearanceCell.Options.UseBackColor = True
        Me.colB2.AppearanceCell.Options.UseFont = True
        Me.colB2.Caption = "B2"
        Me.colB2.FieldName = "B2"
        Me.colB2.Name = "colB2"
        Me.colB2.Visible = True
        Me.colB2.Width = 66
        '
        'colC2
        '
        Me.colC2.AppearanceCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.colC2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colC2.AppearanceCell.Options.UseBackColor = True
        Me.colC2.AppearanceCell.Options.UseFont = True
        Me.colC2.Caption = "C2"
        Me.colC2.FieldName = "C2"
        Me.colC2.Name = "colC2"
        Me.colC2.Visible = True
        Me.colC2.Width = 66
        '
        'colF
        '
        Me.colF.AppearanceCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.colF.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colF.AppearanceCell.Options.UseBackColor = True
        Me.colF.AppearanceCell.Options.UseFont = True
        Me.colF.Caption = "F"
        Me.colF.FieldName = "F"
        Me.colF.Name = "colF"
        Me.colF.Visible = True
        '
        'colL
        '
        Me.colL.AppearanceCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.colL.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colL.AppearanceCell.Options.UseBackColor = True
        Me.colL.AppearanceCell.Options.UseFont = True
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L1"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.Width = 87
        '
        'colID
        '
        Me.colID.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colID.AppearanceCell.Options.UseFont = True
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.Width = 96
        '
        'colOD
        '
        Me.colOD.AppearanceCell.BackColor = System.Drawing.Color.PaleTurquoise
        Me.colOD.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colOD.AppearanceCell.Options.UseBackColor = True
        Me.colOD.AppearanceCell.Options.UseFont = True
        Me.colOD.Caption = "OD"
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.Visible = True
        Me.colOD.Width = 109
        '
        'GridBand4
        '
        Me.GridBand4.Caption = "Width"
        Me.GridBand4.MinWidth = 20
        Me.GridBand4.Name = "GridBand4"
        Me.GridBand4.Visible = False
        Me.GridBand4.Width = 50
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "END/Thickness"
        Me.GridBand3.MinWidth = 20
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Visible = False
        Me.GridBand3.Width = 50
        '
        'GridBand5
        '
        Me.GridBand5.Caption = "BOTTOM/Width"
        Me.GridBand5.MinWidth = 20
        Me.GridBand5.Name = "GridBand5"
        Me.GridBand5.Visible = False
        Me.GridBand5.Width = 210
        '
        'GridBand7
        '
        Me.GridBand7.Caption = "CAMBER"
        Me.GridBand7.MinWidth = 20
        Me.GridBand7.Name = "GridBand7"
        Me.GridBand7.Visible = False
        Me.GridBand7.Width = 64
        '
        'GridBand6
        '
        Me.GridBand6.Caption = "TOP/Burr"
        Me.GridBand6.MinWidth = 20
        Me.GridBand6.Name = "GridBand6"
        Me.GridBand6.Visible = False
        Me.GridBand6.Width = 50
        '
        'GridBand8
        '
        Me.GridBand8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand8.AppearanceHeader.Options.UseFont = True
        Me.GridBand8.Caption = "JUDGEMENT"
        Me.GridBand8.Columns.Add(Me.colOK)
        Me.GridBand8.Columns.Add(Me.colNG)
        Me.GridBand8.Columns.Add(Me.colSP)
        Me.GridBand8.Columns.Add(Me.colOK_SLIT)
        Me.GridBand8.Columns.Add(Me.colNG_SLIT)
        Me.GridBand8.Columns.Add(Me.colSP_SLIT)
        Me.GridBand8.Columns.Add(Me.colINSPECTION_REMARK)
        Me.GridBand8.MinWidth = 20
        Me.GridBand8.Name = "GridBand8"
        Me.GridBand8.RowCount = 2
        Me.GridBand8.Width = 291
        '
        'colOK
        '
        Me.colOK.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colOK.AppearanceCell.Options.UseFont = True
        Me.colOK.Caption = "OK"
        Me.colOK.ColumnEdit = Me.RepCheckOK
        Me.colOK.FieldName = "OK"
        Me.colOK.Name = "colOK"
        Me.colOK.Width = 40
        '
        'colOK_SLIT
        '
        Me.colOK_SLIT.Caption = "OK"
        Me.colOK_SLIT.ColumnEdit = Me.RepCheckOK
        Me.colOK_SLIT.FieldName = "OK_SLIT"
        Me.colOK_SLIT.Name = "colOK_SLIT"
        Me.colOK_SLIT.Visible = True
        Me.colOK_SLIT.Width = 59
        '
        'colINSPECTION_REMARK
        '
        Me.colINSPECTION_REMARK.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colINSPECTION_REMARK.AppearanceCell.Options.UseFont = True
        Me.colINSPECTION_REMARK.Caption = "REMARK"
        Me.colINSPECTION_REMARK.FieldName = "INSPECTION_REMARK"
        Me.colINSPECTION_REMARK.Name = "colINSPECTION_REMARK"
        Me.colINSPECTION_REMARK.Visible = True
        Me.colINSPECTION_REMARK.Width = 171
        '
        'GridBand21
        '
        Me.GridBand21.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand21.AppearanceHeader.Options.UseFont = True
        Me.GridBand21.Caption = "CHECK"
        Me.GridBand21.Columns.Add(Me.colBK)
        Me.GridBand21.Columns.Add(Me.colTL)
        Me.GridBand21.Columns.Add(Me.colSL)
        Me.GridBand21.MinWidth = 20
        Me.GridBand21.Name = "GridBand21"
        Me.GridBand21.Width = 225
        '
        'colBK
        '
        Me.colBK.Caption = "BK"
        Me.colBK.FieldName = "BK"
        Me.colBK.Name = "colBK"
        Me.colBK.Visible = True
        '
        'colTL
        '
        Me.colTL.Caption = "TL"
        Me.colTL.FieldName = "TL"
        Me.colTL.Name = "colTL"
        Me.colTL.Visible = True
        '
        'colSL
        '
        Me.colSL.Caption = "SL"
        Me.colSL.FieldName = "SL"
        Me.colSL.Name = "colSL"
        Me.colSL.Visible = True
        '
        'colLIMIT_THICK_MAX
        '
        Me.colLIMIT_THICK_MAX.Caption = "LIMIT_THICK_MAX"
        Me.colLIMIT_THICK_MAX.FieldName = "LIMIT_THICK_MAX"
        Me.colLIMIT_THICK_MAX.Name = "colLIMIT_THICK_MAX"
        '
        'colLIMIT_THICK_MIN
        '
        Me.colLIMIT_THICK_MIN.Caption = "LIMIT_THICK_MIN"
        Me.colLIMIT_THICK_MIN.FieldName = "LIMIT_THICK_MIN"
        Me.colLIMIT_THICK_MIN.Name = "colLIMIT_THICK_MIN"
        '
        'colLIMIT_BURR_MAX
        '
        Me.colLIMIT_BURR_MAX.Caption = "LIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX.FieldName = "LIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX.Name = "colLIMIT_BURR_MAX"
        '
        'colLIMIT_CAMBER_MAX
        '
        Me.colLIMIT_CAMBER_MAX.Caption = "LIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX.FieldName = "LIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX.Name = "colLIMIT_CAMBER_MAX"
        '
        'colORDER_SHEET_NO1
        '
        Me.colORDER_SHEET_NO1.Caption = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO1.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO1.Name = "colORDER_SHEET_NO1"
        '
        'colJOB_NO1
        '
        Me.colJOB_NO1.Caption = "JOB_NO"
        Me.colJOB_NO1.FieldName = "JOB_NO"
        Me.colJOB_NO1.Name = "colJOB_NO1"
        '
        'colPACK_NO2
        '
        Me.colPACK_NO2.Caption = "PACK_NO"
        Me.colPACK_NO2.FieldName = "PACK_NO"
        Me.colPACK_NO2.Name = "colPACK_NO2"
        '
        'colCUST_PO_NO1
        '
        Me.colCUST_PO_NO1.Caption = "CUST_PO_NO"
        Me.colCUST_PO_NO1.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO1.Name = "colCUST_PO_NO1"
        '
        'colCUST_REF_NO
        '
        Me.colCUST_REF_NO.Caption = "CUST_REF_NO"
        Me.colCUST_REF_NO.FieldName = "CUST_REF_NO"
        Me.colCUST_REF_NO.Name = "colCUST_REF_NO"
        '
        'colSIZE2
        '
        Me.colSIZE2.Caption = "SIZE"
        Me.colSIZE2.FieldName = "SIZE"
        Me.colSIZE2.Name = "colSIZE2"
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        '
        'colEYE
        '
        Me.colEYE.Caption = "EYE"
        Me.colEYE.FieldName = "EYE"
        Me.colEYE.Name = "colEYE"
        '
        'colRESULT_TYPE
        '
        Me.colRESULT_TYPE.Caption = "RESULT_TYPE"
        Me.colRESULT_TYPE.FieldName = "RESULT_TYPE"
        Me.colRESULT_TYPE.Name = "colRESULT_TYPE"
        '
        'colREMARK1
        '
        Me.colREMARK1.Caption = "REMARK"
        Me.colREMARK1.FieldName = "REMARK"
        Me.colREMARK1.Name = "colREMARK1"
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT_NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        '
        'colCUT_L
        '
        Me.colCUT_L.Caption = "CUT_L"
        Me.colCUT_L.FieldName = "CUT_L"
        Me.colCUT_L.Name = "colCUT_L"
        '
        'colCUT_W
        '
        Me.colCUT_W.Caption = "CUT_W"
        Me.colCUT_W.FieldName = "CUT_W"
        Me.colCUT_W.Name = "colCUT_W"
        '
        'colWIDTH
        '
        Me.colWIDTH.Caption = "WIDTH"
        Me.colWIDTH.FieldName = "WIDTH"
        Me.colWIDTH.Name = "colWIDTH"
        '
        'colCOIL_WT1
        '
        Me.colCOIL_WT1.Caption = "COIL_WT"
        Me.colCOIL_WT1.FieldName = "COIL_WT"
        Me.colCOIL_WT1.Name = "colCOIL_WT1"
        '
        'colDELIVERY_TO
        '
        Me.colDELIVERY_TO.Caption = "DELIVERY_TO"
        Me.colDELIVERY_TO.FieldName = "DELIVERY_TO"
        Me.colDELIVERY_TO.Name = "colDELIVERY_TO"
        '
        'colI_DELIVERY_DATE
        '
        Me.colI_DELIVERY_DATE.Caption = "I_DELIVERY_DATE"
        Me.colI_DELIVERY_DATE.FieldName = "I_DELIVERY_DATE"
        Me.colI_DELIVERY_DATE.Name = "colI_DELIVERY_DATE"
        '
        'colCONSIGNEE
        '
        Me.colCONSIGNEE.Caption = "CONSIGNEE"
        Me.colCONSIGNEE.FieldName = "CONSIGNEE"
        Me.colCONSIGNEE.Name = "colCONSIGNEE"
        '
        'colSUP_NAME
        '
        Me.colSUP_NAME.Caption = "SUP_NAME"
        Me.colSUP_NAME.FieldName = "SUP_NAME"
        Me.colSUP_NAME.Name = "colSUP_NAME"
        '
        'colSUBCON_FLAG
        '
        Me.colSUBCON_FLAG.Caption = "SUBCON_FLAG"
        Me.colSUBCON_FLAG.FieldName = "SUBCON_FLAG"
        Me.colSUBCON_FLAG.Name = "colSUBCON_FLAG"
        '
        'colRUN_NO
        '
        Me.colRUN_NO.Caption = "RUN_NO"
        Me.colRUN_NO.FieldName = "RUN_NO"
        Me.colRUN_NO.Name = "colRUN_NO"
        '
        'colPART_CODE1
        '
        Me.colPART_CODE1.Caption = "PART_CODE"
        Me.colPART_CODE1.FieldName = "PART_CODE"
        Me.colPART_CODE1.Name = "colPART_CODE1"
        '
        'colACTUAL_COIL_WT
        '
        Me.colACTUAL_COIL_WT.Caption = "ACTUAL_COIL_WT"
        Me.colACTUAL_COIL_WT.FieldName = "ACTUAL_COIL_WT"
        Me.colACTUAL_COIL_WT.Name = "colACTUAL_COIL_WT"
        '
        'colRUN_ORDER
        '
        Me.colRUN_ORDER.Caption = "RUN_ORDER"
        Me.colRUN_ORDER.FieldName = "RUN_ORDER"
        Me.colRUN_ORDER.Name = "colRUN_ORDER"
        '
        'colCUT_ORDER
        '
        Me.colCUT_ORDER.Caption = "CUT_ORDER"
        Me.colCUT_ORDER.FieldName = "CUT_ORDER"
        Me.colCUT_ORDER.Name = "colCUT_ORDER"
        '
        'colLIMIT_THICK_PLUS
        '
        Me.colLIMIT_THICK_PLUS.Caption = "LIMIT_THICK_PLUS"
        Me.colLIMIT_THICK_PLUS.FieldName = "LIMIT_THICK_PLUS"
        Me.colLIMIT_THICK_PLUS.Name = "colLIMIT_THICK_PLUS"
        '
        'colLIMIT_THICK_MINUS
        '
        Me.colLIMIT_THICK_MINUS.Caption = "LIMIT_THICK_MINUS"
        Me.colLIMIT_THICK_MINUS.FieldName = "LIMIT_THICK_MINUS"
        Me.colLIMIT_THICK_MINUS.Name = "colLIMIT_THICK_MINUS"
        '
        'colLIMIT_WIDTH_PLUS
        '
        Me.colLIMIT_WIDTH_PLUS.Caption = "LIMIT_WIDTH_PLUS"
        Me.colLIMIT_WIDTH_PLUS.FieldName = "LIMIT_WIDTH_PLUS"
        Me.colLIMIT_WIDTH_PLUS.Name = "colLIMIT_WIDTH_PLUS"
        '
        'colLIMIT_WIDTH_MINUS
        '
        Me.colLIMIT_WIDTH_MINUS.Caption = "LIMIT_WIDTH_MINUS"
        Me.colLIMIT_WIDTH_MINUS.FieldName = "LIMIT_WIDTH_MINUS"
        Me.colLIMIT_WIDTH_MINUS.Name = "colLIMIT_WIDTH_MINUS"
        '
        'colLIMIT_LENGTH_PLUS
        '
        Me.colLIMIT_LENGTH_PLUS.Caption = "LIMIT_LENGTH_PLUS"
        Me.colLIMIT_LENGTH_PLUS.FieldName = "LIMIT_LENGTH_PLUS"
        Me.colLIMIT_LENGTH_PLUS.Name = "colLIMIT_LENGTH_PLUS"
        '
        'colLIMIT_LENGTH_MINUS
        '
        Me.colLIMIT_LENGTH_MINUS.Caption = "LIMIT_LENGTH_MINUS"
        Me.colLIMIT_LENGTH_MINUS.FieldName = "LIMIT_LENGTH_MINUS"
        Me.colLIMIT_LENGTH_MINUS.Name = "colLIMIT_LENGTH_MINUS"
        '
        'colLIMIT_LENGTH_MIN
        '
        Me.colLIMIT_LENGTH_MIN.Caption = "LIMIT_LENGTH_MIN"
        Me.colLIMIT_LENGTH_MIN.FieldName = "LIMIT_LENGTH_MIN"
        Me.colLIMIT_LENGTH_MIN.Name = "colLIMIT_LENGTH_MIN"
        '
        'colLIMIT_LENGTH_MAX
        '
        Me.colLIMIT_LENGTH_MAX.Caption = "LIMIT_LENGTH_MAX"
        Me.colLIMIT_LENGTH_MAX.FieldName = "LIMIT_LENGTH_MAX"
        Me.colLIMIT_LENGTH_MAX.Name = "colLIMIT_LENGTH_MAX"
        '
        'colLIMIT_CROSS_PLUS
        '
        Me.colLIMIT_CROSS_PLUS.Caption = "LIMIT_CROSS_PLUS"
        Me.colLIMIT_CROSS_PLUS.FieldName = "LIMIT_CROSS_PLUS"
        Me.colLIMIT_CROSS_PLUS.Name = "colLIMIT_CROSS_PLUS"
        '
        'colLIMIT_CROSS_MINUS
        '
        Me.colLIMIT_CROSS_MINUS.Caption = "LIMIT_CROSS_MINUS"
        Me.colLIMIT_CROSS_MINUS.FieldName = "LIMIT_CROSS_MINUS"
        Me.colLIMIT_CROSS_MINUS.Name = "colLIMIT_CROSS_MINUS"
        '
        'colLIMIT_CROSS_MIN
        '
        Me.colLIMIT_CROSS_MIN.Caption = "LIMIT_CROSS_MIN"
        Me.colLIMIT_CROSS_MIN.FieldName = "LIMIT_CROSS_MIN"
        Me.colLIMIT_CROSS_MIN.Name = "colLIMIT_CROSS_MIN"
        '
        'colLIMIT_CROSS_MAX
        '
        Me.colLIMIT_CROSS_MAX.Caption = "LIMIT_CROSS_MAX"
        Me.colLIMIT_CROSS_MAX.FieldName = "LIMIT_CROSS_MAX"
        Me.colLIMIT_CROSS_MAX.Name = "colLIMIT_CROSS_MAX"
        '
        'colLIMIT_WAVE_MAX
        '
        Me.colLIMIT_WAVE_MAX.Caption = "LIMIT_WAVE_MAX"
        Me.colLIMIT_WAVE_MAX.FieldName = "LIMIT_WAVE_MAX"
        Me.colLIMIT_WAVE_MAX.Name = "colLIMIT_WAVE_MAX"
        '
        'colLIMIT_FLATNESS_MAX
        '
        Me.colLIMIT_FLATNESS_MAX.Caption = "LIMIT_FLATNESS_MAX"
        Me.colLIMIT_FLATNESS_MAX.FieldName = "LIMIT_FLATNESS_MAX"
        Me.colLIMIT_FLATNESS_MAX.Name = "colLIMIT_FLATNESS_MAX"
        '
        'colMC_SIZE
        '
        Me.colMC_SIZE.Caption = "MC_SIZE"
        Me.colMC_SIZE.FieldName = "MC_SIZE"
        Me.colMC_SIZE.Name = "colMC_SIZE"
        '
        'colCUT_MACHINE1
        '
        Me.colCUT_MACHINE1.Caption = "CUT_MACHINE"
        Me.colCUT_MACHINE1.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE1.Name = "colCUT_MACHINE1"
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST_CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        '
        'colACTUAL_CUT_DATE
        '
        Me.colACTUAL_CUT_DATE.Caption = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.FieldName = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.Name = "colACTUAL_CUT_DATE"
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT_SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        '
        'colHEAT_NO
        '
        Me.colHEAT_NO.Caption = "HEAT_NO"
        Me.colHEAT_NO.FieldName = "HEAT_NO"
        Me.colHEAT_NO.Name = "colHEAT_NO"
        '
        'colF_C
        '
        Me.colF_C.Caption = "F_C"
        Me.colF_C.FieldName = "F_C"
        Me.colF_C.Name = "colF_C"
        Me.colF_C.Visible = True
        '
        'ResF2
        '
        Me.ResF2.AutoHeight = False
        Me.ResF2.Mask.EditMask = "f2"
        Me.ResF2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResF2.Name = "ResF2"
        '
        'ResF3
        '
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
    End Sub

End Class
