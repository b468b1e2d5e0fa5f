Partial Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Me.ResCustPoNo_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCustPoNo_FG.Name = "ResCustPoNo_FG"
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO2, Me.colCOIL_NO, Me.colSIZE3, Me.colCOIL_QTY, Me.colCOIL_WT, Me.colCOIL_REMARK})
        Me.GridView1.GridControl = Me.GridControl_MAT
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.ShowDetailTabs = False
        Me.GridView1.OptionsView.ShowColumnHeaders = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPACK_NO2
        '
        Me.colPACK_NO2.Caption = "PACK_NO"
        Me.colPACK_NO2.FieldName = "PACK_NO"
        Me.colPACK_NO2.Name = "colPACK_NO2"
        Me.colPACK_NO2.OptionsColumn.AllowEdit = False
        Me.colPACK_NO2.OptionsColumn.AllowFocus = False
        Me.colPACK_NO2.Visible = True
        Me.colPACK_NO2.VisibleIndex = 0
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "COIL_NO"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.OptionsColumn.AllowEdit = False
        Me.colCOIL_NO.OptionsColumn.AllowFocus = False
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 1
        '
        'colSIZE3
        '
        Me.colSIZE3.Caption = "SIZE"
        Me.colSIZE3.FieldName = "SIZE"
        Me.colSIZE3.Name = "colSIZE3"
        Me.colSIZE3.OptionsColumn.AllowEdit = False
        Me.colSIZE3.OptionsColumn.AllowFocus = False
        Me.colSIZE3.Visible = True
        Me.colSIZE3.VisibleIndex = 2
        '
        'colCOIL_QTY
        '
        Me.colCOIL_QTY.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colCOIL_QTY.AppearanceCell.Options.UseBackColor = True
        Me.colCOIL_QTY.Caption = "COIL_QTY"
        Me.colCOIL_QTY.ColumnEdit = Me.ResN
        Me.colCOIL_QTY.FieldName = "COIL_QTY"
        Me.colCOIL_QTY.Name = "colCOIL_QTY"
        Me.colCOIL_QTY.Visible = True
        Me.colCOIL_QTY.VisibleIndex = 3
        '
        'ResN
        '
        Me.ResN.AutoHeight = False
        Me.ResN.DisplayFormat.FormatString = "n0"
        Me.ResN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.EditFormat.FormatString = "n0"
        Me.ResN.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.Mask.EditMask = "n0"
        Me.ResN.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN.Name = "ResN"
        '
        'colCOIL_WT
        '
        Me.colCOIL_WT.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colCOIL_WT.AppearanceCell.Options.UseBackColor = True
        Me.colCOIL_WT.Caption = "COIL_WT"
        Me.colCOIL_WT.ColumnEdit = Me.ResN3
        Me.colCOIL_WT.FieldName = "COIL_WT"
        Me.colCOIL_WT.Name = "colCOIL_WT"
        Me.colCOIL_WT.Visible = True
        Me.colCOIL_WT.VisibleIndex = 4
        '
        'ResN3
        '
        Me.ResN3.AutoHeight = False
        Me.ResN3.DisplayFormat.FormatString = "n3"
        Me.ResN3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN3.EditFormat.FormatString = "n3"
        Me.ResN3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN3.Mask.EditMask = "n3"
        Me.ResN3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN3.Name = "ResN3"
        '
        'colCOIL_REMARK
        '
        Me.colCOIL_REMARK.Caption = "COIL_REMARK"
        Me.colCOIL_REMARK.FieldName = "COIL_REMARK"
        Me.colCOIL_REMARK.Name = "colCOIL_REMARK"
        Me.colCOIL_REMARK.Visible = True
        Me.colCOIL_REMARK.VisibleIndex = 5
        '
        'GridControl_MAT
        '
        Me.GridControl_MAT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl_MAT.DataMember = "REMAIN_MAT"
        Me.GridControl_MAT.DataSource = Me.DataSet1
        '
        'GridControl_MAT.EmbeddedNavigator
        '
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Name = ""
        Me.GridControl_MAT.EmbeddedNavigator.TextStringFormat = ""
        GridLevelNode1.LevelTemplate = Me.GridView1
        GridLevelNode1.RelationName = "CoilDetail1"
        Me.GridControl_MAT.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl_MAT.Location = New System.Drawing.Point(2, 20)
        Me.GridControl_MAT.MainView = Me.GridView_MAT
        Me.GridControl_MAT.Name = "GridControl_MAT"
        Me.GridControl_MAT.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResSTArea_MAT, Me.ResCustCode_MAT, Me.ResWHCode_MAT, Me.ResID_MAT, Me.ResOD_MAT, Me.ResQty_MAT, Me.ResWt_MAT, Me.ResSize_MAT, Me.Rescoildetail, Me.ResN, Me.ResN3})
        Me.GridControl_MAT.Size = New System.Drawing.Size(990, 149)
        Me.GridControl_MAT.TabIndex = 0
        Me.GridControl_MAT.UseEmbeddedNavigator = True
        Me.GridControl_MAT.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_MAT, Me.GridView1})
        '
        'GridView_MAT
        '
        Me.GridView_MAT.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView_MAT.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_MAT.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_MAT.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView_MAT.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPALLETE_NO, Me.colSIZE, Me.colID, Me.colOD, Me.colCUST_CODE, Me.colQTY, Me.colWT, Me.colST_AREA, Me.colCOIL_DETAIL, Me.colREMARK, Me.colTOTAL_QTY, Me.colTOTAL_WT})
        Me.GridView_MAT.GridControl = Me.GridControl_MAT
        Me.GridView_MAT.Name = "GridView_MAT"
        Me.GridView_MAT.OptionsCustomization.AllowColumnMoving = False
        Me.GridView_MAT.OptionsCustomization.AllowFilter = False
        Me.GridView_MAT.OptionsCustomization.AllowGroup = False
        Me.GridView_MAT.OptionsCustomization.AllowSort = False
        Me.GridView_MAT.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView_MAT.OptionsView.ColumnAutoWidth = False
        Me.GridView_MAT.OptionsView.ShowFooter = True
        Me.GridView_MAT.OptionsView.ShowGroupPanel = False
        Me.GridView_MAT.OptionsView.ShowIndicator = False
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPALLETE_NO.AppearanceHeader.Options.UseFont = True
        Me.colPALLETE_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALLETE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALLETE_NO.Caption = "Pallet No."
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.OptionsColumn.AllowEdit = False
        Me.colPALLETE_NO.OptionsColumn.AllowFocus = False
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 0
        Me.colPALLETE_NO.Width = 109
        '
        'colSIZE
        '
        Me.colSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE.AppearanceHeader.Options.UseFont = True
        Me.colSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.ColumnEdit = Me.ResSize_MAT
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 1
        Me.colSIZE.Width = 133
        '
        'ResSize_MAT
        '
        Me.ResSize_MAT.AutoHeight = False
        Me.ResSize_MAT.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.ResSize_MAT.Mask.EditMask = "\d+(\.\d{1,3})X\d+(\.\d{1,2})?X((COIL)|(\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?)"
        Me.ResSize_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResSize_MAT.Mask.ShowPlaceHolders = False
        Me.ResSize_MAT.Name = "ResSize_MAT"
        '
        'colID
        '
        Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colID.AppearanceHeader.Options.UseFont = True
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.Caption = "ID"
        Me.colID.ColumnEdit = Me.ResID_MAT
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 2
        Me.colID.Width = 52
        '
        'ResID_MAT
        '
        Me.ResID_MAT.AutoHeight = False
        Me.ResID_MAT.Mask.EditMask = "d"
        Me.ResID_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResID_MAT.Name = "ResID_MAT"
        '
        'colOD
        '
        Me.colOD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colOD.AppearanceHeader.Options.UseFont = True
        Me.colOD.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD.Caption = "OD"
        Me.colOD.ColumnEdit = Me.ResOD_MAT
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.Visible = True
        Me.colOD.VisibleIndex = 3
        Me.colOD.Width = 52
        '
        'ResOD_MAT
        '
        Me.ResOD_MAT.AutoHeight = False
        Me.ResOD_MAT.Mask.EditMask = "d"
        Me.ResOD_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResOD_MAT.Name = "ResOD_MAT"
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_CODE.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE.Caption = "Customer"
        Me.colCUST_CODE.ColumnEdit = Me.ResCustCode_MAT
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 4
        Me.colCUST_CODE.Width = 82
        '
        'ResCustCode_MAT
        '
        Me.ResCustCode_MAT.AutoHeight = False
        Me.ResCustCode_MAT.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCustCode_MAT.Name = "ResCustCode_MAT"
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Actual PCs"
        Me.colQTY.ColumnEdit = Me.ResQty_MAT
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 87
        '
        'ResQty_MAT
        '
        Me.ResQty_MAT.AutoHeight = False
        Me.ResQty_MAT.Mask.EditMask = "d"
        Me.ResQty_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResQty_MAT.Name = "ResQty_MAT"
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Actual Wt"
        Me.colWT.ColumnEdit = Me.ResWt_MAT
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 6
        Me.colWT.Width = 77
        '
        'ResWt_MAT
        '
        Me.ResWt_MAT.AutoHeight = False
        Me.ResWt_MAT.Mask.EditMask = "f3"
        Me.ResWt_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResWt_MAT.Name = "ResWt_MAT"
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colST_AREA.AppearanceCell.Options.UseBackColor = True
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.ColumnEdit = Me.ResSTArea_MAT
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 7
        Me.colST_AREA.Width = 91
        '
        'ResSTArea_MAT
        '
        Me.ResSTArea_MAT.AutoHeight = False
        Me.ResSTArea_MAT.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResSTArea_MAT.Name = "ResSTArea_MAT"
        '
        'colCOIL_DETAIL
        '
        Me.colCOIL_DETAIL.Caption = "COIL DETAIL"
        Me.colCOIL_DETAIL.ColumnEdit = Me.Rescoildetail
        Me.colCOIL_DETAIL.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL.Name = "colCOIL_DETAIL"
        Me.colCOIL_DETAIL.Visible = True
        Me.colCOIL_DETAIL.VisibleIndex = 8
        Me.colCOIL_DETAIL.Width = 150
        '
        'Rescoildetail
        '
        Me.Rescoildetail.AutoHeight = False
        Me.Rescoildetail.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rescoildetail.Name = "Rescoildetail"
        Me.Rescoildetail.PopupStartSize = New System.Drawing.Size(400, 200)
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 9
        Me.colREMARK.Width = 153
        '
        'colTOTAL_QTY
        '
        Me.colTOTAL_QTY.Caption = "TOTAL QTY"
        Me.colTOTAL_QTY.ColumnEdit = Me.ResN
        Me.colTOTAL_QTY.FieldName = "TOTAL_QTY"
        Me.colTOTAL_QTY.Name = "colTOTAL_QTY"
        Me.colTOTAL_QTY.OptionsColumn.AllowEdit = False
        Me.colTOTAL_QTY.OptionsColumn.AllowFocus = False
        Me.colTOTAL_QTY.Visible = True
        Me.colTOTAL_QTY.VisibleIndex = 10
        '
        'colTOTAL_WT
        '
        Me.colTOTAL_WT.Caption = "TOTAL WT"
        Me.colTOTAL_WT.ColumnEdit = Me.ResN3
        Me.colTOTAL_WT.FieldName = "TOTAL_WT"
        Me.colTOTAL_WT.Name = "colTOTAL_WT"
        Me.colTOTAL_WT.OptionsColumn.AllowEdit = False
        Me.colTOTAL_WT.OptionsColumn.AllowFocus = False
        Me.colTOTAL_WT.Visible = True
        Me.colTOTAL_WT.VisibleIndex = 11
        '
        'ResWHCode_MAT
        '
        Me.ResWHCode_MAT.AutoHeight = False
        Me.ResWHCode_MAT.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResWHCode_MAT.Name = "ResWHCode_MAT"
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
        Me.colSP_SLIT.Visible = True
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
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Gray
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.CboCutL)
        Me.PanelControl1.Controls.Add(Me.CboCutLSheet)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 50)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl1, Nothing)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSCTR_UNP2)   CUTTING ORDER RESULT AS UNPLANNED"
        '
        'CboCutL
        '
        Me.CboCutL.EnterMoveNextControl = True
        Me.CboCutL.Location = New System.Drawing.Point(883, 18)
        Me.CboCutL.Name = "CboCutL"
        Me.CboCutL.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboCutL.Properties.Appearance.Options.UseBackColor = True
        Me.CboCutL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCutL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCutL.Size = New System.Drawing.Size(38, 20)
        Me.CboCutL.TabIndex = 3
        Me.CboCutL.Visible = False
        '
        'CboCutLSheet
        '
        Me.CboCutLSheet.EnterMoveNextControl = True
        Me.CboCutLSheet.Location = New System.Drawing.Point(864, 12)
        Me.CboCutLSheet.Name = "CboCutLSheet"
        Me.CboCutLSheet.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboCutLSheet.Properties.Appearance.Options.UseBackColor = True
        Me.CboCutLSheet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCutLSheet.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCutLSheet.Size = New System.Drawing.Size(38, 20)
        Me.CboCutLSheet.TabIndex = 2
        Me.CboCutLSheet.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxMatNoCheck)
        Me.PanelControl2.Controls.Add(Me.BtnSubmit)
        Me.PanelControl2.Controls.Add(Me.Label48)
        Me.PanelControl2.Controls.Add(Me.lblCuttingMatCheckResult)
        Me.PanelControl2.Controls.Add(Me.TbxJobType)
        Me.PanelControl2.Controls.Add(Me.TbxBarcode)
        Me.PanelControl2.Controls.Add(Me.Label47)
        Me.PanelControl2.Controls.Add(Me.Label38)
        Me.PanelControl2.Controls.Add(Me.TbxActualScrap)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label39)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryTo)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryTime)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.TbxTopEndKG)
        Me.PanelControl2.Controls.Add(Me.TbxScrapKGs)
        Me.PanelControl2.Controls.Add(Me.TbxCutMachine)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxActualCutDate)
        Me.PanelControl2.Controls.Add(Me.Label30)
        Me.PanelControl2.Controls.Add(Me.TbxIssuedDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.CboJobNo)
        Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 51)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 139)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl2, Nothing)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxMatNoCheck
        '
        Me.TbxMatNoCheck.EnterMoveNextControl = True
        Me.TbxMatNoCheck.Location = New System.Drawing.Point(479, 37)
        Me.TbxMatNoCheck.Name = "TbxMatNoCheck"
        Me.TbxMatNoCheck.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxMatNoCheck.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatNoCheck.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMatNoCheck.Size = New System.Drawing.Size(257, 20)
        Me.TbxMatNoCheck.TabIndex = 35
        '
        'BtnSubmit
        '
        Me.BtnSubmit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSubmit.Appearance.Options.UseFont = True
        Me.BtnSubmit.Location = New System.Drawing.Point(762, 37)
        Me.BtnSubmit.Name = "BtnSubmit"
        Me.BtnSubmit.Size = New System.Drawing.Size(107, 22)
        Me.BtnSubmit.TabIndex = 36
        Me.BtnSubmit.Text = "SUBMIT"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(251, 40)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(139, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label48, Nothing)
        Me.Label48.TabIndex = 33
        Me.Label48.Text = "Cutting Mat Check Result :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCuttingMatCheckResult
        '
        Me.lblCuttingMatCheckResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblCuttingMatCheckResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblCuttingMatCheckResult.Location = New System.Drawing.Point(387, 40)
        Me.lblCuttingMatCheckResult.Name = "lblCuttingMatCheckResult"
        Me.lblCuttingMatCheckResult.Size = New System.Drawing.Size(83, 16)
        Me.ToolTipController1.SetSuperTip(Me.lblCuttingMatCheckResult, Nothing)
        Me.lblCuttingMatCheckResult.TabIndex = 34
        Me.lblCuttingMatCheckResult.Text = "OK"
        Me.lblCuttingMatCheckResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TbxJobType
        '
        Me.TbxJobType.Location = New System.Drawing.Point(107, 91)
        Me.TbxJobType.Name = "TbxJobType"
        Me.TbxJobType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxJobType.Properties.Appearance.Options.UseBackColor = True
        Me.TbxJobType.Properties.ReadOnly = True
        Me.TbxJobType.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobType.TabIndex = 21
        Me.TbxJobType.TabStop = False
        '
        'TbxBarcode
        '
        Me.TbxBarcode.EnterMoveNextControl = True
        Me.TbxBarcode.Location = New System.Drawing.Point(107, 12)
        Me.TbxBarcode.Name = "TbxBarcode"
        Me.TbxBarcode.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxBarcode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxBarcode.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxBarcode.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxBarcode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBarcode.Size = New System.Drawing.Size(116, 20)
        Me.TbxBarcode.TabIndex = 1
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(35, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label47, Nothing)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Barcode :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(469, 119)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(76, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label38, Nothing)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "Actual Scrap :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualScrap
        '
        Me.TbxActualScrap.EnterMoveNextControl = True
        Me.TbxActualScrap.Location = New System.Drawing.Point(550, 115)
        Me.TbxActualScrap.Name = "TbxActualScrap"
        Me.TbxActualScrap.Properties.Mask.EditMask = "f2"
        Me.TbxActualScrap.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxActualScrap.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualScrap.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualScrap.TabIndex = 31
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(257, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label9, Nothing)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Top End :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(667, 118)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label39, Nothing)
        Me.Label39.TabIndex = 32
        Me.Label39.Text = "KGs."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(55, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label3, Nothing)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Scrap :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(222, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label2, Nothing)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Cutting Machine :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(22, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label6, Nothing)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Job Type :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryTo
        '
        Me.TbxDeliveryTo.Location = New System.Drawing.Point(107, 65)
        Me.TbxDeliveryTo.Name = "TbxDeliveryTo"
        Me.TbxDeliveryTo.Properties.ReadOnly = True
        Me.TbxDeliveryTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTo.TabIndex = 15
        Me.TbxDeliveryTo.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(22, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label11, Nothing)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Delivery To :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryTime
        '
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(762, 88)
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        Me.TbxDeliveryTime.Properties.ReadOnly = True
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(98, 20)
        Me.TbxDeliveryTime.TabIndex = 19
        Me.TbxDeliveryTime.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(671, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label10, Nothing)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Delivery Time :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTopEndKG
        '
        Me.TbxTopEndKG.EnterMoveNextControl = True
        Me.TbxTopEndKG.Location = New System.Drawing.Point(316, 116)
        Me.TbxTopEndKG.Name = "TbxTopEndKG"
        Me.TbxTopEndKG.Properties.Mask.EditMask = "f2"
        Me.TbxTopEndKG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTopEndKG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTopEndKG.Size = New System.Drawing.Size(116, 20)
        Me.TbxTopEndKG.TabIndex = 28
        '
        'TbxScrapKGs
        '
        Me.TbxScrapKGs.EnterMoveNextControl = True
        Me.TbxScrapKGs.Location = New System.Drawing.Point(107, 117)
        Me.TbxScrapKGs.Name = "TbxScrapKGs"
        Me.TbxScrapKGs.Properties.Mask.EditMask = "f2"
        Me.TbxScrapKGs.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapKGs.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapKGs.Size = New System.Drawing.Size(116, 20)
        Me.TbxScrapKGs.TabIndex = 25
        '
        'TbxCutMachine
        '
        Me.TbxCutMachine.Location = New System.Drawing.Point(316, 88)
        Me.TbxCutMachine.Name = "TbxCutMachine"
        Me.TbxCutMachine.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCutMachine.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCutMachine.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCutMachine.Properties.ReadOnly = True
        Me.TbxCutMachine.Size = New System.Drawing.Size(116, 20)
        Me.TbxCutMachine.TabIndex = 23
        Me.TbxCutMachine.TabStop = False
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(550, 88)
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDeliveryDate.Properties.ReadOnly = True
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 17
        Me.TbxDeliveryDate.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(462, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label12, Nothing)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Delivery Date :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(317, 63)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 12
        Me.TbxCustCode.TabStop = False
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(381, 63)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(355, 20)
        Me.TbxCustName.TabIndex = 13
        Me.TbxCustName.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(226, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label5, Nothing)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Customer :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualCutDate
        '
        Me.TbxActualCutDate.EnterMoveNextControl = True
        Me.TbxActualCutDate.Location = New System.Drawing.Point(762, 11)
        Me.TbxActualCutDate.Name = "TbxActualCutDate"
        Me.TbxActualCutDate.Properties.Appearance.BackColor = System.Drawing.Color.PaleGreen
        Me.TbxActualCutDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxActualCutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxActualCutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxActualCutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualCutDate.Size = New System.Drawing.Size(98, 20)
        Me.TbxActualCutDate.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(666, 14)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(90, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label30, Nothing)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Actual Cut Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxIssuedDate
        '
        Me.TbxIssuedDate.Location = New System.Drawing.Point(107, 39)
        Me.TbxIssuedDate.Name = "TbxIssuedDate"
        Me.TbxIssuedDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
    End Sub

End Class
