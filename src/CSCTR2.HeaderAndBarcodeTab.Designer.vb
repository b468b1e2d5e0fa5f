Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'ST_AREA
        Me.colST_AREA.VisibleIndex = 6
        Me.ResST_AREA.AutoHeight = False
        Me.ResST_AREA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResST_AREA.Name = "ResST_AREA"
        'WH_CODE
        Me.colWH_CODE.Caption = "WH CODE"
        Me.colWH_CODE.ColumnEdit = Me.ResWH_CODE
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 7
        Me.ResWH_CODE.AutoHeight = False
        Me.ResWH_CODE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResWH_CODE.Name = "ResWH_CODE"
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 8
        '
        'colTOTAL_QTY
        '
        Me.colTOTAL_QTY.Caption = "TOTAL QTY"
        Me.colTOTAL_QTY.ColumnEdit = Me.ResN
        Me.colTOTAL_QTY.FieldName = "TOTAL_QTY"
        Me.colTOTAL_QTY.Name = "colTOTAL_QTY"
        Me.colTOTAL_QTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colTOTAL_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_QTY.Visible = True
        Me.colTOTAL_QTY.VisibleIndex = 9
        '
        'colTOTAL_WT
        '
        Me.colTOTAL_WT.Caption = "TOTAL WT"
        Me.colTOTAL_WT.ColumnEdit = Me.ResN3
        Me.colTOTAL_WT.FieldName = "TOTAL_WT"
        Me.colTOTAL_WT.Name = "colTOTAL_WT"
        Me.colTOTAL_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colTOTAL_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_WT.Visible = True
        Me.colTOTAL_WT.VisibleIndex = 10
        '
        'colCOIL_DETAIL
        '
        Me.colCOIL_DETAIL.Caption = "COIL DETAIL"
        Me.colCOIL_DETAIL.ColumnEdit = Me.ResCoilDetail
        Me.colCOIL_DETAIL.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL.Name = "colCOIL_DETAIL"
        Me.colCOIL_DETAIL.Visible = True
        Me.colCOIL_DETAIL.VisibleIndex = 11
        Me.colCOIL_DETAIL.Width = 174
        Me.ResCoilDetail.AutoHeight = False
        Me.ResCoilDetail.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCoilDetail.Name = "ResCoilDetail"
        'colOUT_NO
        '
        Me.colOUT_NO.Caption = "OUT NO"
        Me.colOUT_NO.FieldName = "OUT_NO"
        Me.colOUT_NO.Name = "colOUT_NO"
        Me.colOUT_NO.Visible = True
        Me.colOUT_NO.VisibleIndex = 13
        '
        'colPrint
        '
        Me.colPrint.Caption = "Print"
        Me.colPrint.ColumnEdit = Me.ResPrint
        Me.colPrint.FieldName = "PACK_NO"
        Me.colPrint.Name = "colPrint"
        Me.colPrint.Visible = True
        Me.colPrint.VisibleIndex = 12
        '
        'ResPrint
        '
        Me.ResPrint.AutoHeight = False
        Me.ResPrint.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Print", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing)})
        Me.ResPrint.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.ResPrint.LookAndFeel.SkinName = "Lilian"
        Me.ResPrint.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ResPrint.Name = "ResPrint"
        Me.ResPrint.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'colCOST_PER_KGS
        '
        Me.colCOST_PER_KGS.Caption = "COST PER KGS"
        Me.colCOST_PER_KGS.ColumnEdit = Me.ResN3
        Me.colCOST_PER_KGS.FieldName = "COST_PER_KGS"
        Me.colCOST_PER_KGS.Name = "colCOST_PER_KGS"
        Me.colCOST_PER_KGS.Visible = True
        Me.colCOST_PER_KGS.VisibleIndex = 14
        Me.colCOST_PER_KGS.Width = 107
        '
        'ResEYE
        '
        Me.ResEYE.AutoHeight = False
        Me.ResEYE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResEYE.Name = "ResEYE"
        '
        'colNG_COIL
        '
        Me.colNG_COIL.Caption = "NG"
        Me.colNG_COIL.ColumnEdit = Me.RepNG
        Me.colNG_COIL.FieldName = "NG_COIL"
        Me.colNG_COIL.Name = "colNG_COIL"
        Me.colNG_COIL.Visible = True
        '
        'RepNG
        '
        Me.RepNG.AutoHeight = False
        Me.RepNG.Name = "RepNG"
        Me.RepNG.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepNG.ValueChecked = "*"
        Me.RepNG.ValueUnchecked = Nothing
        '
        'colNG_SLIT
        '
        Me.colNG_SLIT.Caption = "NG"
        Me.colNG_SLIT.ColumnEdit = Me.RepCheckNG
        Me.colNG_SLIT.FieldName = "NG_SLIT"
        Me.colNG_SLIT.Name = "colNG_SLIT"
        Me.colNG_SLIT.Visible = True
        Me.colNG_SLIT.Width = 61
        '
        'RepCheckNG
        '
        Me.RepCheckNG.AutoHeight = False
        Me.RepCheckNG.Name = "RepCheckNG"
        Me.RepCheckNG.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepCheckNG.ValueChecked = "*"
        Me.RepCheckNG.ValueUnchecked = Nothing
        '
        'colSP_SLIT
        '
        Me.colSP_SLIT.Caption = "SP"
        Me.colSP_SLIT.ColumnEdit = Me.RepCheckSP
        Me.colSP_SLIT.FieldName = "SP_SLIT"
        Me.colSP_SLIT.Name = "colSP_SLIT"
        Me.colSP_SLIT.Width = 55
        '
        'RepCheckSP
        '
        Me.RepCheckSP.AutoHeight = False
        Me.RepCheckSP.Name = "RepCheckSP"
        Me.RepCheckSP.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepCheckSP.ValueChecked = "*"
        Me.RepCheckSP.ValueUnchecked = Nothing
        '
        'colW1_C
        '
        Me.colW1_C.Caption = "W1_C"
        Me.colW1_C.FieldName = "W1_C"
        Me.colW1_C.Name = "colW1_C"
        '
        'colW2_C
        '
        Me.colW2_C.Caption = "W2_C"
        Me.colW2_C.FieldName = "W2_C"
        Me.colW2_C.Name = "colW2_C"
        '
        'colT1_C
        '
        Me.colT1_C.Caption = "T1_C"
        Me.colT1_C.FieldName = "T1_C"
        Me.colT1_C.Name = "colT1_C"
        '
        'colT2_C
        '
        Me.colT2_C.Caption = "T2_C"
        Me.colT2_C.FieldName = "T2_C"
        Me.colT2_C.Name = "colT2_C"
        '
        'colB1_C
        '
        Me.colB1_C.Caption = "B1_C"
        Me.colB1_C.FieldName = "B1_C"
        Me.colB1_C.Name = "colB1_C"
        '
        'colB2_C
        '
        Me.colB2_C.Caption = "B2_C"
        Me.colB2_C.FieldName = "B2_C"
        Me.colB2_C.Name = "colB2_C"
        '
        'colC1_C
        '
        Me.colC1_C.Caption = "C1_C"
        Me.colC1_C.FieldName = "C1_C"
        Me.colC1_C.Name = "colC1_C"
        '
        'colC2_C
        '
        Me.colC2_C.Caption = "C2_C"
        Me.colC2_C.FieldName = "C2_C"
        Me.colC2_C.Name = "colC2_C"
        '
        'colNG
        '
        Me.colNG.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colNG.AppearanceCell.Options.UseFont = True
        Me.colNG.Caption = "NG"
        Me.colNG.ColumnEdit = Me.RepCheckNG
        Me.colNG.FieldName = "NG"
        Me.colNG.Name = "colNG"
        Me.colNG.Width = 44
        '
        'colSP
        '
        Me.colSP.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.colSP.AppearanceCell.Options.UseFont = True
        Me.colSP.Caption = "SP"
        Me.colSP.ColumnEdit = Me.RepCheckSP
        Me.colSP.FieldName = "SP"
        Me.colSP.Name = "colSP"
        Me.colSP.Width = 40
        '
        'colT1_C1
        '
        Me.colT1_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colT1_C1.AppearanceCell.Options.UseFont = True
        Me.colT1_C1.Caption = "T1_C"
        Me.colT1_C1.FieldName = "T1_C"
        Me.colT1_C1.Name = "colT1_C1"
        '
        'colW1_C1
        '
        Me.colW1_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colW1_C1.AppearanceCell.Options.UseFont = True
        Me.colW1_C1.Caption = "W1_C"
        Me.colW1_C1.FieldName = "W1_C"
        Me.colW1_C1.Name = "colW1_C1"
        '
        'colW2_C1
        '
        Me.colW2_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colW2_C1.AppearanceCell.Options.UseFont = True
        Me.colW2_C1.Caption = "W2_C"
        Me.colW2_C1.FieldName = "W2_C"
        Me.colW2_C1.Name = "colW2_C1"
        '
        'colL1_C
        '
        Me.colL1_C.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colL1_C.AppearanceCell.Options.UseFont = True
        Me.colL1_C.Caption = "L1_C"
        Me.colL1_C.FieldName = "L1_C"
        Me.colL1_C.Name = "colL1_C"
        '
        'colL2_C
        '
        Me.colL2_C.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colL2_C.AppearanceCell.Options.UseFont = True
        Me.colL2_C.Caption = "L2_C"
        Me.colL2_C.FieldName = "L2_C"
        Me.colL2_C.Name = "colL2_C"
        '
        'colP1_C
        '
        Me.colP1_C.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP1_C.AppearanceCell.Options.UseFont = True
        Me.colP1_C.Caption = "P1_C"
        Me.colP1_C.FieldName = "P1_C"
        Me.colP1_C.Name = "colP1_C"
        '
        'colP2_C
        '
        Me.colP2_C.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colP2_C.AppearanceCell.Options.UseFont = True
        Me.colP2_C.Caption = "P2_C"
        Me.colP2_C.FieldName = "P2_C"
        Me.colP2_C.Name = "colP2_C"
        '
        'colB1_C1
        '
        Me.colB1_C1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colB1_C1.AppearanceCell.Options.UseFont = True
        Me.colB1_C1.Caption = "B1_C"
        Me.colB1_C1.FieldName = "B1_C"
        Me.colB1_C1.Name = "colB1_C1"
        '
        'colWAVE_C
        '
        Me.colWAVE_C.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWAVE_C.AppearanceCell.Options.UseFont = True
        Me.colWAVE_C.Caption = "WAVE_C"
        Me.colWAVE_C.FieldName = "WAVE_C"
        Me.colWAVE_C.Name = "colWAVE_C"
        '
        'colFLATNESS_C
        '
        Me.colFLATNESS_C.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colFLATNESS_C.AppearanceCell.Options.UseFont = True
        Me.colFLATNESS_C.Caption = "FLATNESS_C"
        Me.colFLATNESS_C.FieldName = "FLATNESS_C"
        Me.colFLATNESS_C.Name = "colFLATNESS_C"
        '
        'colBURR_C
        '
        Me.colBURR_C.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBURR_C.AppearanceCell.Options.UseFont = True
        Me.colBURR_C.Caption = "BURR_C"
        Me.colBURR_C.FieldName = "BURR_C"
        Me.colBURR_C.Name = "colBURR_C"
        '
        'RepCheckOK
        '
        Me.RepCheckOK.AutoHeight = False
        Me.RepCheckOK.Name = "RepCheckOK"
        Me.RepCheckOK.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepCheckOK.ValueChecked = "*"
        Me.RepCheckOK.ValueUnchecked = Nothing
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Gray
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxInspectionDate)
        Me.PanelControl1.Controls.Add(Me.Label85)
        Me.PanelControl1.Controls.Add(Me.TbxInspectionDateSheet)
        Me.PanelControl1.Controls.Add(Me.CboCutL)
        Me.PanelControl1.Controls.Add(Me.Label86)
        Me.PanelControl1.Controls.Add(Me.Label77)
        Me.PanelControl1.Controls.Add(Me.Label79)
        Me.PanelControl1.Controls.Add(Me.CboCutLSheet)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1013, 50)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl1, Nothing)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(469, 16)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "CONSIGN FLAG"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsignFlag.TabIndex = 5
        Me.ChkConsignFlag.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(13, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSCTR2)   CUTTING ORDER RESULT"
        '
        'TbxInspectionDate
        '
        Me.TbxInspectionDate.EnterMoveNextControl = True
        Me.TbxInspectionDate.Location = New System.Drawing.Point(759, 18)
        Me.TbxInspectionDate.Name = "TbxInspectionDate"
        Me.TbxInspectionDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInspectionDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInspectionDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInspectionDate.Size = New System.Drawing.Size(80, 20)
        Me.TbxInspectionDate.TabIndex = 3
        Me.TbxInspectionDate.Visible = False
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label85.Location = New System.Drawing.Point(714, 21)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(44, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label85, Nothing)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "Date :"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label85.Visible = False
        '
        'TbxInspectionDateSheet
        '
        Me.TbxInspectionDateSheet.EnterMoveNextControl = True
        Me.TbxInspectionDateSheet.Location = New System.Drawing.Point(735, 12)
        Me.TbxInspectionDateSheet.Name = "TbxInspectionDateSheet"
        Me.TbxInspectionDateSheet.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInspectionDateSheet.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInspectionDateSheet.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInspectionDateSheet.Size = New System.Drawing.Size(80, 20)
        Me.TbxInspectionDateSheet.TabIndex = 3
        Me.TbxInspectionDateSheet.Visible = False
        '
        'CboCutL
        '
        Me.CboCutL.EnterMoveNextControl = True
        Me.CboCutL.Location = New System.Drawing.Point(672, 19)
        Me.CboCutL.Name = "CboCutL"
        Me.CboCutL.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboCutL.Properties.Appearance.Options.UseBackColor = True
        Me.CboCutL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCutL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCutL.Size = New System.Drawing.Size(38, 20)
        Me.CboCutL.TabIndex = 1
        Me.CboCutL.Visible = False
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label86.Location = New System.Drawing.Point(697, 15)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(37, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label86, Nothing)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "Date :"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label86.Visible = False
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(624, 23)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(44, 15)
        Me.ToolTipController1.SetSuperTip(Me.Label77, Nothing)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Cut L :"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label77.Visible = False
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(605, 17)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(44, 15)
        Me.ToolTipController1.SetSuperTip(Me.Label79, Nothing)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "Cut L :"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label79.Visible = False
        '
        'CboCutLSheet
        '
        Me.CboCutLSheet.EnterMoveNextControl = True
        Me.CboCutLSheet.Location = New System.Drawing.Point(653, 13)
        Me.CboCutLSheet.Name = "CboCutLSheet"
        Me.CboCutLSheet.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboCutLSheet.Properties.Appearance.Options.UseBackColor = True
        Me.CboCutLSheet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCutLSheet.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCutLSheet.Size = New System.Drawing.Size(38, 20)
        Me.CboCutLSheet.TabIndex = 1
        Me.CboCutLSheet.Visible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.True
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 56)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(717, 184)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(708, 154)
        Me.XtraTabPage1.Text = "BARCODE"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxDeliveryTo)
        Me.PanelControl4.Controls.Add(Me.TbxCustCode)
        Me.PanelControl4.Controls.Add(Me.TbxCustName)
        Me.PanelControl4.Controls.Add(Me.TbxDeliveryDate)
        Me.PanelControl4.Controls.Add(Me.Label11)
        Me.PanelControl4.Controls.Add(Me.Label14)
        Me.PanelControl4.Controls.Add(Me.Label15)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Controls.Add(Me.TbxDeliveryTime)
        Me.PanelControl4.Location = New System.Drawing.Point(5, 93)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(702, 57)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl4, Nothing)
        Me.PanelControl4.TabIndex = 2
        Me.PanelControl4.Text = "PanelControl4"
        '
        'TbxDeliveryTo
        '
        Me.TbxDeliveryTo.Location = New System.Drawing.Point(92, 29)
        Me.TbxDeliveryTo.Name = "TbxDeliveryTo"
        Me.TbxDeliveryTo.Properties.ReadOnly = True
        Me.TbxDeliveryTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTo.TabIndex = 4
        Me.TbxDeliveryTo.TabStop = False
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(92, 5)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 1
        Me.TbxCustCode.TabStop = False
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(156, 5)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(474, 20)
        Me.TbxCustName.TabIndex = 2
        Me.TbxCustName.TabStop = False
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(295, 29)
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDeliveryDate.Properties.ReadOnly = True
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 6
        Me.TbxDeliveryDate.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(7, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label11, Nothing)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Delivery To :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(207, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label14, Nothing)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Delivery Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(5, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label15, Nothing)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Customer :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(423, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label12, Nothing)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Delivery Time :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryTime
        '
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(514, 29)
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        Me.TbxDeliveryTime.Properties.ReadOnly = True
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTime.TabIndex = 8
        Me.TbxDeliveryTime.TabStop = False
        '
        'PanelControl7
        '
        Me.PanelControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl7.Controls.Add(Me.Label30)
        Me.PanelControl7.Controls.Add(Me.TbxJobType)
        Me.PanelControl7.Controls.Add(Me.TbxActualCutDate)
        Me.PanelControl7.Controls.Add(Me.TbxCutMachine)
        Me.PanelControl7.Controls.Add(Me.Label6)
        Me.PanelControl7.Controls.Add(Me.Label2)
        Me.PanelControl7.Controls.Add(Me.TbxResultBy)
        Me.PanelControl7.Controls.Add(Me.Label55)
        Me.PanelControl7.Location = New System.Drawing.Point(3, 56)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(702, 33)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl7, Nothing)
        Me.PanelControl7.TabIndex = 0
        Me.PanelControl7.Text = "PanelControl7"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(341, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(94, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label30, Nothing)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "Actual Cut Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxJobType
        '
        Me.TbxJobType.Location = New System.Drawing.Point(69, 7)
        Me.TbxJobType.Name = "TbxJobType"
        Me.TbxJobType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxJobType.Properties.Appearance.Options.UseBackColor = True
        Me.TbxJobType.Properties.ReadOnly = True
        Me.TbxJobType.Size = New System.Drawing.Size(78, 20)
        Me.TbxJobType.TabIndex = 1
        Me.TbxJobType.TabStop = False
        '
        'TbxActualCutDate
        '
        Me.TbxActualCutDate.EnterMoveNextControl = True
        Me.TbxActualCutDate.Location = New System.Drawing.Point(441, 8)
        Me.TbxActualCutDate.Name = "TbxActualCutDate"
        Me.TbxActualCutDate.Properties.Appearance.BackColor = System.Drawing.Color.PaleGreen
        Me.TbxActualCutDate.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TbxActualCutDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxActualCutDate.Properties.Appearance.Options.UseForeColor = True
        Me.TbxActualCutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxActualCutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxActualCutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualCutDate.Size = New System.Drawing.Size(79, 20)
        Me.TbxActualCutDate.TabIndex = 5
        '
        'TbxCutMachine
        '
        Me.TbxCutMachine.Location = New System.Drawing.Point(257, 6)
        Me.TbxCutMachine.Name = "TbxCutMachine"
        Me.TbxCutMachine.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCutMachine.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCutMachine.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCutMachine.Properties.ReadOnly = True
        Me.TbxCutMachine.Size = New System.Drawing.Size(78, 20)
        Me.TbxCutMachine.TabIndex = 3
        Me.TbxCutMachine.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label6, Nothing)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Job Type :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(159, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label2, Nothing)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cutting Machine :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxResultBy
        '
        Me.TbxResultBy.Location = New System.Drawing.Point(598, 7)
        Me.TbxResultBy.Name = "TbxResultBy"
        Me.TbxResultBy.Properties.ReadOnly = True
        Me.TbxResultBy.Size = New System.Drawing.Size(95, 20)
        Me.TbxResultBy.TabIndex = 7
        Me.TbxResultBy.TabStop = False
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(506, 9)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label55, Nothing)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "Result By :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxMatNoCheck)
        Me.PanelControl2.Controls.Add(Me.BtnSubmit)
        Me.PanelControl2.Controls.Add(Me.TbxBarcode)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.lblCuttingMatCheckResult)
        Me.PanelControl2.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.CboJobNo)
        Me.PanelControl2.Controls.Add(Me.TbxMatNo)
        Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 1)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(702, 53)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl2, Nothing)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxMatNoCheck
        '
        Me.TbxMatNoCheck.EnterMoveNextControl = True
        Me.TbxMatNoCheck.Location = New System.Drawing.Point(458, 27)
        Me.TbxMatNoCheck.Name = "TbxMatNoCheck"
        Me.TbxMatNoCheck.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxMatNoCheck.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatNoCheck.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMatNoCheck.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNoCheck.TabIndex = 11
        '
        'BtnSubmit
        '
        Me.BtnSubmit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSubmit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSubmit.Appearance.Options.UseFont = True
        Me.BtnSubmit.Location = New System.Drawing.Point(590, 27)
        Me.BtnSubmit.Name = "BtnSubmit"
        Me.BtnSubmit.Size = New System.Drawing.Size(107, 22)
        Me.BtnSubmit.TabIndex = 12
        Me.BtnSubmit.Text = "SUBMIT"
        '
        'TbxBarcode
        '
        Me.TbxBarcode.EnterMoveNextControl = True
        Me.TbxBarcode.Location = New System.Drawing.Point(108, 5)
        Me.TbxBarcode.Name = "TbxBarcode"
        Me.TbxBarcode.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxBarcode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxBarcode.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxBarcode.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxBarcode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBarcode.Size = New System.Drawing.Size(116, 20)
        Me.TbxBarcode.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(230, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label3, Nothing)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Cutting Mat Check Result :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(46, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label5, Nothing)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Mat No :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCuttingMatCheckResult
        '
        Me.lblCuttingMatCheckResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblCuttingMatCheckResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblCuttingMatCheckResult.Location = New System.Drawing.Point(366, 30)
        Me.lblCuttingMatCheckResult.Name = "lblCuttingMatCheckResult"
        Me.lblCuttingMatCheckResult.Size = New System.Drawing.Size(83, 16)
        Me.ToolTipController1.SetSuperTip(Me.lblCuttingMatCheckResult, Nothing)
        Me.lblCuttingMatCheckResult.TabIndex = 10
        Me.lblCuttingMatCheckResult.Text = "OK"
        Me.lblCuttingMatCheckResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(5, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label13, Nothing)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Barcode :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(600, 4)
        Me.CboJobNo.Name = "CboJobNo"
        Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboJobNo.Size = New System.Drawing.Size(58, 20)
        Me.CboJobNo.TabIndex = 6
        '
        'TbxMatNo
        '
        Me.TbxMatNo.Location = New System.Drawing.Point(108, 29)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
    End Sub
End Class
