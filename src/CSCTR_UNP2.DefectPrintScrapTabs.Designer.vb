Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Math
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors
Imports FenvoRix.ClassConnectCenter
Imports FenvoRix.ClassFncCenter

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Label84.Location = New System.Drawing.Point(12, 8)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Label84, Nothing)
        Label84.TabIndex = 0
        Label84.Text = "Micrometer :"
        Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage3
        '
        XtraTabPage3.Controls.Add(GridControl_DEF)
        XtraTabPage3.Name = "XtraTabPage3"
        XtraTabPage3.Size = New System.Drawing.Size(997, 393)
        XtraTabPage3.Text = "Cutting Defect Result"
        '
        'GridControl_DEF
        '
        Me.GridControl_DEF.DataMember = "DEFECT"
        Me.GridControl_DEF.DataSource = Me.DataSet1
        Me.GridControl_DEF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Name = ""
        Me.GridControl_DEF.EmbeddedNavigator.TextStringFormat = ""
        Me.GridControl_DEF.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_DEF.MainView = Me.GridView_DEF
        Me.GridControl_DEF.Name = "GridControl_DEF"
        Me.GridControl_DEF.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResID_DEF, Me.ResOD_DEF, Me.ResQty_DEF, Me.ResWt_DEF, Me.ResCustCode_DEF, Me.ResSTArea_DEF, Me.ResSize_DEF, Me.Rescoildetail2})
        Me.GridControl_DEF.Size = New System.Drawing.Size(997, 393)
        Me.GridControl_DEF.TabIndex = 1
        Me.GridControl_DEF.UseEmbeddedNavigator = True
        Me.GridControl_DEF.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_DEF})
        '
        'GridView_DEF
        '
        Me.GridView_DEF.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView_DEF.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_DEF.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_DEF.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView_DEF.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO, Me.colCUST_CODE2, Me.colID2, Me.colOD2, Me.colSIZE2, Me.colACTUAL_QTY, Me.colACTUAL_WT1, Me.colST_AREA2, Me.colCOIL_DETAIL2, Me.colREMARK2})
        Me.GridView_DEF.GridControl = Me.GridControl_DEF
        Me.GridView_DEF.Name = "GridView_DEF"
        Me.GridView_DEF.OptionsCustomization.AllowColumnMoving = False
        Me.GridView_DEF.OptionsCustomization.AllowFilter = False
        Me.GridView_DEF.OptionsCustomization.AllowGroup = False
        Me.GridView_DEF.OptionsCustomization.AllowSort = False
        Me.GridView_DEF.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView_DEF.OptionsView.ColumnAutoWidth = False
        Me.GridView_DEF.OptionsView.ShowDetailButtons = False
        Me.GridView_DEF.OptionsView.ShowFooter = True
        Me.GridView_DEF.OptionsView.ShowGroupPanel = False
        Me.GridView_DEF.OptionsView.ShowIndicator = False
        '
        'colPACK_NO
        '
        Me.colPACK_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPACK_NO.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO.Caption = "Pallet No."
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 0
        Me.colPACK_NO.Width = 104
        '
        'colCUST_CODE2
        '
        Me.colCUST_CODE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_CODE2.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE2.Caption = "Customer"
        Me.colCUST_CODE2.ColumnEdit = Me.ResCustCode_DEF
        Me.colCUST_CODE2.FieldName = "CUST_CODE"
        Me.colCUST_CODE2.Name = "colCUST_CODE2"
        Me.colCUST_CODE2.Visible = True
        Me.colCUST_CODE2.VisibleIndex = 1
        Me.colCUST_CODE2.Width = 74
        '
        'ResCustCode_DEF
        '
        Me.ResCustCode_DEF.AutoHeight = False
        Me.ResCustCode_DEF.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCustCode_DEF.Name = "ResCustCode_DEF"
        '
        'colID2
        '
        Me.colID2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colID2.AppearanceHeader.Options.UseFont = True
        Me.colID2.AppearanceHeader.Options.UseTextOptions = True
        Me.colID2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID2.Caption = "ID"
        Me.colID2.ColumnEdit = Me.ResID_DEF
        Me.colID2.FieldName = "ID"
        Me.colID2.Name = "colID2"
        Me.colID2.Visible = True
        Me.colID2.VisibleIndex = 2
        Me.colID2.Width = 47
        '
        'ResID_DEF
        '
        Me.ResID_DEF.AutoHeight = False
        Me.ResID_DEF.Mask.EditMask = "d"
        Me.ResID_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResID_DEF.Name = "ResID_DEF"
        '
        'colOD2
        '
        Me.colOD2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colOD2.AppearanceHeader.Options.UseFont = True
        Me.colOD2.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD2.Caption = "OD"
        Me.colOD2.ColumnEdit = Me.ResOD_DEF
        Me.colOD2.FieldName = "OD"
        Me.colOD2.Name = "colOD2"
        Me.colOD2.Visible = True
        Me.colOD2.VisibleIndex = 3
        Me.colOD2.Width = 50
        '
        'ResOD_DEF
        '
        Me.ResOD_DEF.AutoHeight = False
        Me.ResOD_DEF.Mask.EditMask = "d"
        Me.ResOD_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResOD_DEF.Name = "ResOD_DEF"
        '
        'colSIZE2
        '
        Me.colSIZE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE2.AppearanceHeader.Options.UseFont = True
        Me.colSIZE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE2.Caption = "Size"
        Me.colSIZE2.ColumnEdit = Me.ResSize_DEF
        Me.colSIZE2.FieldName = "SIZE"
        Me.colSIZE2.Name = "colSIZE2"
        Me.colSIZE2.Visible = True
        Me.colSIZE2.VisibleIndex = 4
        Me.colSIZE2.Width = 103
        '
        'ResSize_DEF
        '
        Me.ResSize_DEF.AutoHeight = False
        Me.ResSize_DEF.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.ResSize_DEF.Mask.EditMask = "\d+(\.\d{1,3})?X\d+(\.\d{1,2})?X((\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?|(COIL))"
        Me.ResSize_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResSize_DEF.Mask.ShowPlaceHolders = False
        Me.ResSize_DEF.Name = "ResSize_DEF"
        '
        'colACTUAL_QTY
        '
        Me.colACTUAL_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_QTY.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_QTY.Caption = "Actual Pcs"
        Me.colACTUAL_QTY.ColumnEdit = Me.ResQty_DEF
        Me.colACTUAL_QTY.FieldName = "ACTUAL_PC"
        Me.colACTUAL_QTY.Name = "colACTUAL_QTY"
        Me.colACTUAL_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_QTY.Visible = True
        Me.colACTUAL_QTY.VisibleIndex = 5
        Me.colACTUAL_QTY.Width = 91
        '
        'ResQty_DEF
        '
        Me.ResQty_DEF.AutoHeight = False
        Me.ResQty_DEF.Mask.EditMask = "d"
        Me.ResQty_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResQty_DEF.Name = "ResQty_DEF"
        '
        'colACTUAL_WT1
        '
        Me.colACTUAL_WT1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_WT1.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_WT1.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_WT1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_WT1.Caption = "Actual Wt"
        Me.colACTUAL_WT1.ColumnEdit = Me.ResWt_DEF
        Me.colACTUAL_WT1.FieldName = "ACTUAL_WT"
        Me.colACTUAL_WT1.Name = "colACTUAL_WT1"
        Me.colACTUAL_WT1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_WT1.Visible = True
        Me.colACTUAL_WT1.VisibleIndex = 6
        Me.colACTUAL_WT1.Width = 102
        '
        'ResWt_DEF
        '
        Me.ResWt_DEF.AutoHeight = False
        Me.ResWt_DEF.Mask.EditMask = "f3"
        Me.ResWt_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResWt_DEF.Name = "ResWt_DEF"
        '
        'colST_AREA2
        '
        Me.colST_AREA2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA2.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA2.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA2.Caption = "ST Area"
        Me.colST_AREA2.ColumnEdit = Me.ResSTArea_DEF
        Me.colST_AREA2.FieldName = "ST_AREA"
        Me.colST_AREA2.Name = "colST_AREA2"
        Me.colST_AREA2.Visible = True
        Me.colST_AREA2.VisibleIndex = 7
        Me.colST_AREA2.Width = 83
        '
        'ResSTArea_DEF
        '
        Me.ResSTArea_DEF.AutoHeight = False
        Me.ResSTArea_DEF.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResSTArea_DEF.Name = "ResSTArea_DEF"
        '
        'colCOIL_DETAIL2
        '
        Me.colCOIL_DETAIL2.Caption = "COIL DETAIL"
        Me.colCOIL_DETAIL2.ColumnEdit = Me.Rescoildetail2
        Me.colCOIL_DETAIL2.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL2.Name = "colCOIL_DETAIL2"
        Me.colCOIL_DETAIL2.Visible = True
        Me.colCOIL_DETAIL2.VisibleIndex = 8
        Me.colCOIL_DETAIL2.Width = 134
        '
        'Rescoildetail2
        '
        Me.Rescoildetail2.AutoHeight = False
        Me.Rescoildetail2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rescoildetail2.Name = "Rescoildetail2"
        Me.Rescoildetail2.PopupStartSize = New System.Drawing.Size(400, 200)
        '
        'colREMARK2
        '
        Me.colREMARK2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK2.AppearanceHeader.Options.UseFont = True
        Me.colREMARK2.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK2.Caption = "Remark"
        Me.colREMARK2.FieldName = "REMARK"
        Me.colREMARK2.Name = "colREMARK2"
        Me.colREMARK2.Visible = True
        Me.colREMARK2.VisibleIndex = 9
        Me.colREMARK2.Width = 205
        '
        'XtraTabPage2
        '
        XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        XtraTabPage2.Controls.Add(Me.BtnView)
        XtraTabPage2.Name = "XtraTabPage2"
        XtraTabPage2.PageVisible = False
        XtraTabPage2.Size = New System.Drawing.Size(997, 393)
        XtraTabPage2.Text = "Print Cutting Order Result"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(2, 3)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 384)
        Me.ToolTipController1.SetSuperTip(Me.ReportViewerMini1, Nothing)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(887, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 6
        Me.BtnView.Text = "VIEW REPORT"
        '
        'XtraTabPage4
        '
        XtraTabPage4.Controls.Add(Me.TbxRemainWt_R)
        XtraTabPage4.Controls.Add(Me.TbxUseWt_R)
        XtraTabPage4.Controls.Add(Me.Label19)
        XtraTabPage4.Controls.Add(Me.Label29)
        XtraTabPage4.Controls.Add(Me.Label20)
        XtraTabPage4.Controls.Add(Me.TbxPalleteNo_R)
        XtraTabPage4.Controls.Add(Me.TbxBeforeWt)
        XtraTabPage4.Controls.Add(Me.TbxPONo_R)
        XtraTabPage4.Controls.Add(Me.TbxBeforeQty)
        XtraTabPage4.Controls.Add(Me.TbxRemainQty_R)
        XtraTabPage4.Controls.Add(Me.TbxUseQty_R)
        XtraTabPage4.Controls.Add(Me.Label26)
        XtraTabPage4.Controls.Add(Me.Label21)
        XtraTabPage4.Controls.Add(Me.Label25)
        XtraTabPage4.Controls.Add(Me.Label22)
        XtraTabPage4.Controls.Add(Me.Label24)
        XtraTabPage4.Name = "XtraTabPage4"
        XtraTabPage4.Size = New System.Drawing.Size(997, 393)
        XtraTabPage4.Text = "Material Use Result"
        '
        'TbxRemainWt_R
        '
        Me.TbxRemainWt_R.Location = New System.Drawing.Point(716, 41)
        Me.TbxRemainWt_R.Name = "TbxRemainWt_R"
        Me.TbxRemainWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxRemainWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainWt_R.Properties.ReadOnly = True
        Me.TbxRemainWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainWt_R.TabIndex = 7
        Me.TbxRemainWt_R.TabStop = False
        '
        'TbxUseWt_R
        '
        Me.TbxUseWt_R.Location = New System.Drawing.Point(546, 41)
        Me.TbxUseWt_R.Name = "TbxUseWt_R"
        Me.TbxUseWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt_R.Properties.ReadOnly = True
        Me.TbxUseWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseWt_R.TabIndex = 7
        Me.TbxUseWt_R.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(338, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label19, Nothing)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Before Wt :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(632, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label29, Nothing)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Remain Wt :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(488, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label20, Nothing)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Use Wt :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPalleteNo_R
        '
        Me.TbxPalleteNo_R.Location = New System.Drawing.Point(201, 16)
        Me.TbxPalleteNo_R.Name = "TbxPalleteNo_R"
        Me.TbxPalleteNo_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPalleteNo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo_R.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo_R.Properties.ReadOnly = True
        Me.TbxPalleteNo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo_R.TabIndex = 5
        Me.TbxPalleteNo_R.TabStop = False
        '
        'TbxBeforeWt
        '
        Me.TbxBeforeWt.Location = New System.Drawing.Point(410, 41)
        Me.TbxBeforeWt.Name = "TbxBeforeWt"
        Me.TbxBeforeWt.Properties.ReadOnly = True
        Me.TbxBeforeWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeWt.TabIndex = 6
        Me.TbxBeforeWt.TabStop = False
        '
        'TbxPONo_R
        '
        Me.TbxPONo_R.Location = New System.Drawing.Point(201, 41)
        Me.TbxPONo_R.Name = "TbxPONo_R"
        Me.TbxPONo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo_R.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo_R.Properties.ReadOnly = True
        Me.TbxPONo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo_R.TabIndex = 5
        Me.TbxPONo_R.TabStop = False
        '
        'TbxBeforeQty
        '
        Me.TbxBeforeQty.Location = New System.Drawing.Point(410, 15)
        Me.TbxBeforeQty.Name = "TbxBeforeQty"
        Me.TbxBeforeQty.Properties.ReadOnly = True
        Me.TbxBeforeQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeQty.TabIndex = 1
        Me.TbxBeforeQty.TabStop = False
        '
        'TbxRemainQty_R
        '
        Me.TbxRemainQty_R.Location = New System.Drawing.Point(716, 15)
        Me.TbxRemainQty_R.Name = "TbxRemainQty_R"
        Me.TbxRemainQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxRemainQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainQty_R.Properties.Mask.EditMask = "d"
        Me.TbxRemainQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRemainQty_R.Properties.ReadOnly = True
        Me.TbxRemainQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainQty_R.TabIndex = 2
        Me.TbxRemainQty_R.TabStop = False
        '
        'TbxUseQty_R
        '
        Me.TbxUseQty_R.Location = New System.Drawing.Point(546, 15)
        Me.TbxUseQty_R.Name = "TbxUseQty_R"
        Me.TbxUseQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty_R.Properties.Mask.EditMask = "d"
        Me.TbxUseQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty_R.Properties.ReadOnly = True
        Me.TbxUseQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseQty_R.TabIndex = 2
        Me.TbxUseQty_R.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(632, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label26, Nothing)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Remain Qty :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(126, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label21, Nothing)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Pallete No. :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(488, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label25, Nothing)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Use Qty :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(116, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 16)
        Me.ToolTipController1.SetSuperTip(Me.Label22, Nothing)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Purchase No. :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(333, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 17)
        Me.ToolTipController1.SetSuperTip(Me.Label24, Nothing)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Before Qty :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage5
        '
        XtraTabPage5.Controls.Add(Me.BtnPreview5MC)
        XtraTabPage5.Controls.Add(Me.BtnPreview4MC)
        XtraTabPage5.Controls.Add(Me.BtnPrintCoilLabel2D)
        XtraTabPage5.Controls.Add(Me.BtnPreview3MC)
        XtraTabPage5.Controls.Add(Me.BtnPreview1)
        XtraTabPage5.Name = "XtraTabPage5"
        XtraTabPage5.Size = New System.Drawing.Size(997, 393)
        XtraTabPage5.Text = "Print Label"
        '
        'BtnPreview5MC
        '
        Me.BtnPreview5MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview5MC.Appearance.Options.UseFont = True
        Me.BtnPreview5MC.Location = New System.Drawing.Point(111, 168)
        Me.BtnPreview5MC.Name = "BtnPreview5MC"
        Me.BtnPreview5MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview5MC.TabIndex = 19
        Me.BtnPreview5MC.Text = "PREVIEW SCRAP RETURN LABEL"
        '
        'BtnPreview4MC
        '
        Me.BtnPreview4MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview4MC.Appearance.Options.UseFont = True
        Me.BtnPreview4MC.Location = New System.Drawing.Point(111, 121)
        Me.BtnPreview4MC.Name = "BtnPreview4MC"
        Me.BtnPreview4MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview4MC.TabIndex = 18
        Me.BtnPreview4MC.Text = "PREVIEW SCRAP LABEL"
        '
        'BtnPrintCoilLabel2D
        '
        Me.BtnPrintCoilLabel2D.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintCoilLabel2D.Appearance.Options.UseFont = True
        Me.BtnPrintCoilLabel2D.Location = New System.Drawing.Point(367, 74)
        Me.BtnPrintCoilLabel2D.Name = "BtnPrintCoilLabel2D"
        Me.BtnPrintCoilLabel2D.Size = New System.Drawing.Size(134, 41)
        Me.BtnPrintCoilLabel2D.TabIndex = 17
        Me.BtnPrintCoilLabel2D.Text = "COIL LABEL 2D"
        '
        'BtnPreview3MC
        '
        Me.BtnPreview3MC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview3MC.Appearance.Options.UseFont = True
        Me.BtnPreview3MC.Location = New System.Drawing.Point(111, 74)
        Me.BtnPreview3MC.Name = "BtnPreview3MC"
        Me.BtnPreview3MC.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview3MC.TabIndex = 16
        Me.BtnPreview3MC.Text = "PREVIEW COIL LABEL"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(109, 27)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(252, 41)
        Me.BtnPreview1.TabIndex = 3
        Me.BtnPreview1.Text = "PREVIEW PACKING LABEL"
        '
        'XtraTabPage6
        '
        XtraTabPage6.Controls.Add(Me.PanelControl4)
        XtraTabPage6.Controls.Add(Me.PanelControl3)
        XtraTabPage6.Name = "XtraTabPage6"
        XtraTabPage6.Size = New System.Drawing.Size(997, 393)
        XtraTabPage6.Text = "Scrap"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CheckEdit1)
        Me.PanelControl4.Controls.Add(Me.Label37)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnWg)
        Me.PanelControl4.Controls.Add(Me.Label36)
        Me.PanelControl4.Controls.Add(Me.Label34)
        Me.PanelControl4.Controls.Add(Me.Label35)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnQty)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnNo)
        Me.PanelControl4.Location = New System.Drawing.Point(0, 186)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1395, 182)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl4, Nothing)
        Me.PanelControl4.TabIndex = 3
        Me.PanelControl4.Text = "PanelControl4"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(200, 41)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "CheckEdit1"
        Me.CheckEdit1.Size = New System.Drawing.Size(19, 19)
        Me.CheckEdit1.TabIndex = 45
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(531, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label37, Nothing)
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "Wg"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapReturnWg
        '
        Me.TbxScrapReturnWg.EnterMoveNextControl = True
        Me.TbxScrapReturnWg.Location = New System.Drawing.Point(520, 40)
        Me.TbxScrapReturnWg.Name = "TbxScrapReturnWg"
        Me.TbxScrapReturnWg.Properties.Mask.EditMask = "f2"
        Me.TbxScrapReturnWg.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapReturnWg.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapReturnWg.Size = New System.Drawing.Size(69, 20)
        Me.TbxScrapReturnWg.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label36, Nothing)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Scrap Return"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(427, 19)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label34, Nothing)
        Me.Label34.TabIndex = 41
        Me.Label34.Text = "Qty"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(269, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(58, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label35, Nothing)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "Scrap No."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapReturnQty
        '
        Me.TbxScrapReturnQty.EnterMoveNextControl = True
        Me.TbxScrapReturnQty.Location = New System.Drawing.Point(412, 40)
        Me.TbxScrapReturnQty.Name = "TbxScrapReturnQty"
        Me.TbxScrapReturnQty.Properties.Mask.EditMask = "d"
        Me.TbxScrapReturnQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapReturnQty.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapReturnQty.Size = New System.Drawing.Size(69, 20)
        Me.TbxScrapReturnQty.TabIndex = 4
        '
        'TbxScrapReturnNo
        '
        Me.TbxScrapReturnNo.Enabled = False
        Me.TbxScrapReturnNo.EnterMoveNextControl = True
        Me.TbxScrapReturnNo.Location = New System.Drawing.Point(225, 40)
        Me.TbxScrapReturnNo.Name = "TbxScrapReturnNo"
        Me.TbxScrapReturnNo.Size = New System.Drawing.Size(153, 20)
        Me.TbxScrapReturnNo.TabIndex = 3
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Label49)
        Me.PanelControl3.Controls.Add(Me.Label50)
        Me.PanelControl3.Controls.Add(Me.TbxTop)
        Me.PanelControl3.Controls.Add(Me.TbxTopWt)
        Me.PanelControl3.Controls.Add(Me.Label33)
        Me.PanelControl3.Controls.Add(Me.Label32)
        Me.PanelControl3.Controls.Add(Me.TbxScrapWg)
        Me.PanelControl3.Controls.Add(Me.TbxScrap)
        Me.PanelControl3.Location = New System.Drawing.Point(0, -1)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1389, 182)
        Me.ToolTipController1.SetSuperTip(Me.PanelControl3, Nothing)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(384, 47)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(93, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label49, Nothing)
        Me.Label49.TabIndex = 41
        Me.Label49.Text = "Top End Wt :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label49.Visible = False
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(384, 21)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(93, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label50, Nothing)
        Me.Label50.TabIndex = 40
        Me.Label50.Text = "Top End No. :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label50.Visible = False
        '
        'TbxTop
        '
        Me.TbxTop.EnterMoveNextControl = True
        Me.TbxTop.Location = New System.Drawing.Point(483, 17)
        Me.TbxTop.Name = "TbxTop"
        Me.TbxTop.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxTop.Properties.Appearance.Options.UseBackColor = True
        Me.TbxTop.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxTop.Properties.Mask.EditMask = "SCR\d{7}?-\d{2}?"
        Me.TbxTop.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTop.Size = New System.Drawing.Size(153, 20)
        Me.TbxTop.TabIndex = 38
        Me.TbxTop.Visible = False
        '
        'TbxTopWt
        '
        Me.TbxTopWt.EnterMoveNextControl = True
        Me.TbxTopWt.Location = New System.Drawing.Point(483, 43)
        Me.TbxTopWt.Name = "TbxTopWt"
        Me.TbxTopWt.Properties.Mask.EditMask = "f3"
        Me.TbxTopWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTopWt.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTopWt.Size = New System.Drawing.Size(50, 20)
        Me.TbxTopWt.TabIndex = 39
        Me.TbxTopWt.Visible = False
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(126, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label33, Nothing)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Scrap Wt :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(126, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(93, 18)
        Me.ToolTipController1.SetSuperTip(Me.Label32, Nothing)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "Scrap No. :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapWg
        '
        Me.TbxScrapWg.EnterMoveNextControl = True
        Me.TbxScrapWg.Location = New System.Drawing.Point(225, 43)
        Me.TbxScrapWg.Name = "TbxScrapWg"
        Me.TbxScrapWg.Properties.Mask.EditMask = "f2"
        Me.TbxScrapWg.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapWg.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapWg.Size = New System.Drawing.Size(69, 20)
        Me.TbxScrapWg.TabIndex = 1
        '
        'TbxScrap
        '
        Me.TbxScrap.EnterMoveNextControl = True
        Me.TbxScrap.Location = New System.Drawing.Point(225, 17)
        Me.TbxScrap.Name = "TbxScrap"
        Me.TbxScrap.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxScrap.Properties.Appearance.Options.UseBackColor = True
        Me.TbxScrap.Size = New System.Drawing.Size(153, 20)
        Me.TbxScrap.TabIndex = 0
        '
        'XtraTabPage7
        '
        XtraTabPage7.Controls.Add(Me.BtnViewInspectionSheet)
        XtraTabPage7.Controls.Add(Me.ReportViewerMini2)
        XtraTabPage7.Name = "XtraTabPage7"
        XtraTabPage7.Size = New System.Drawing.Size(997, 393)
        XtraTabPage7.Text = "Inspection Sheet"
        '
        'BtnViewInspectionSheet
        '
        Me.BtnViewInspectionSheet.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewInspectionSheet.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewInspectionSheet.Appearance.Options.UseFont = True
        Me.BtnViewInspectionSheet.Location = New System.Drawing.Point(936, 2)
        Me.BtnViewInspectionSheet.Name = "BtnViewInspectionSheet"
        Me.BtnViewInspectionSheet.Size = New System.Drawing.Size(58, 29)
        Me.BtnViewInspectionSheet.TabIndex = 4
        Me.BtnViewInspectionSheet.Text = "VIEW"
        '
        'ReportViewerMini2
        '
        Me.ReportViewerMini2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerMini2.Name = "ReportViewerMini2"
        Me.ReportViewerMini2.Size = New System.Drawing.Size(932, 387)
        Me.ToolTipController1.SetSuperTip(Me.ReportViewerMini2, Nothing)
        Me.ReportViewerMini2.TabIndex = 3
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(4, 49)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 1
        Me.BtnCancel.Text = "CANCEL"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(4, 4)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 0
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(4, 93)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
    End Sub

End Class
