Partial Class CSCTR2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        CType(Me.RepCheckOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInspectionDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInspectionDateSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCutLSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxActualCutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxResultBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxMatNoCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxMatQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatUseQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.CheckEndOutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEndWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckTopOutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTopWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.TbxScrapReturnWg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkScrapReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxActualScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapKGs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTopEndKG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.ChkScarpOutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.tbxLengthMc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTopMelt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkBottomMelt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkExOnFire.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkExBeside.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkNoFilm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFilmColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkFilmColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInspectionSheetUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOtherSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDialGuageSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVernierSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMicrometerSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.CboUpperLower.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResKnifeSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResFinger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckMCUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckOKDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkROHS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxChkTMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxChkSizeT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxChkTMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxChkT3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxChkT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxChkT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckNGDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckSPDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoCheckAppearance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckLength.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckT3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.cboSlitCable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitSample.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitSpacer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitPacking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitUnderPallet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitEye.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitPackType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitPalletType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitSpool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSlitBurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.TbxInspectionUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDialGuage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVernier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMicrometer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.TbxAdjwt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAdjQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResST_AREA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWH_CODE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResEYE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.TbxScrapNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxtmpScrapWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalScrapWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDefectWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.XtraTabPage14.SuspendLayout()
        CType(Me.CboPackType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO1, Me.colCOIL_NO, Me.colSIZE1, Me.colCOIL_QTY, Me.colCOIL_WT, Me.colCOIL_REMARK})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsDetail.ShowDetailTabs = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ShowColumnHeaders = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colPACK_NO1
        '
        Me.colPACK_NO1.Caption = "PACK NO"
        Me.colPACK_NO1.FieldName = "PACK_NO"
        Me.colPACK_NO1.Name = "colPACK_NO1"
        Me.colPACK_NO1.OptionsColumn.AllowEdit = False
        Me.colPACK_NO1.OptionsColumn.AllowFocus = False
        Me.colPACK_NO1.Visible = True
        Me.colPACK_NO1.VisibleIndex = 0
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "COIL NO"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.OptionsColumn.AllowEdit = False
        Me.colCOIL_NO.OptionsColumn.AllowFocus = False
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 1
        '
        'colSIZE1
        '
        Me.colSIZE1.Caption = "SIZE"
        Me.colSIZE1.FieldName = "SIZE"
        Me.colSIZE1.Name = "colSIZE1"
        Me.colSIZE1.OptionsColumn.AllowEdit = False
        Me.colSIZE1.OptionsColumn.AllowFocus = False
        Me.colSIZE1.Visible = True
        Me.colSIZE1.VisibleIndex = 2
        '
        'colCOIL_QTY
        '
        Me.colCOIL_QTY.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colCOIL_QTY.AppearanceCell.Options.UseBackColor = True
        Me.colCOIL_QTY.Caption = "COIL QTY"
        Me.colCOIL_QTY.ColumnEdit = Me.ResN
        Me.colCOIL_QTY.FieldName = "COIL_QTY"
        Me.colCOIL_QTY.Name = "colCOIL_QTY"
        Me.colCOIL_QTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colCOIL_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colCOIL_QTY.Tag = 1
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
        Me.colCOIL_WT.Caption = "COIL WT"
        Me.colCOIL_WT.ColumnEdit = Me.ResN3
        Me.colCOIL_WT.FieldName = "COIL_WT"
        Me.colCOIL_WT.Name = "colCOIL_WT"
        Me.colCOIL_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colCOIL_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colCOIL_WT.Tag = "2"
        Me.colCOIL_WT.Visible = True
        Me.colCOIL_WT.VisibleIndex = 4
        '
        'ResN3
        '
        Me.ResN3.AutoHeight = False
        Me.ResN3.DisplayFormat.FormatString = "N3"
        Me.ResN3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN3.EditFormat.FormatString = "n3"
        Me.ResN3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN3.Mask.EditMask = "n3"
        Me.ResN3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN3.Name = "ResN3"
        '
        'colCOIL_REMARK
        '
        Me.colCOIL_REMARK.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.colCOIL_REMARK.AppearanceCell.Options.UseBackColor = True
        Me.colCOIL_REMARK.Caption = "COIL REMARK"
        Me.colCOIL_REMARK.FieldName = "COIL_REMARK"
        Me.colCOIL_REMARK.Name = "colCOIL_REMARK"
        Me.colCOIL_REMARK.Visible = True
        Me.colCOIL_REMARK.VisibleIndex = 5
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Name = ""
        GridLevelNode1.LevelTemplate = Me.GridView2
        GridLevelNode1.RelationName = "CoilNoDetails"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResEYE, Me.ResST_AREA, Me.ResWH_CODE, Me.ResN, Me.ResN3, Me.ResCoilDetail, Me.ResPrint})
        Me.GridControl1.Size = New System.Drawing.Size(997, 354)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Relations.AddRange(New System.Data.DataRelation() {New System.Data.DataRelation("CoilNoDetails", "Table1", "Table2", New String() {"PACK_NO"}, New String() {"PACK_NO"}, False)})
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable_Defect, Me.DataTable3, Me.DataTable4, Me.DataTable5, Me.DTKnifeSetting})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn41, Me.DataColumn251, Me.DataColumn252})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"PACK_NO"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.ColumnName = "PACK_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "RESULT_TYPE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "CUST_PO_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PART_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "SIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PC_WT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ST_AREA"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "WH_CODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMARK"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "COIL_NO"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "COIL_SIZE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "QTY"
        Me.DataColumn12.DataType = GetType(Integer)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "WT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "COIL_REMARK"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "TOTAL_QTY"
        Me.DataColumn33.DataType = GetType(Integer)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "TOTAL_WT"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "COIL_DETAIL"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "OUT_NO"
        '
        'DataColumn251
        '
        Me.DataColumn251.ColumnName = "COST_PER_KGS"
        Me.DataColumn251.DataType = GetType(Decimal)
        '
        'DataColumn252
        '
        Me.DataColumn252.ColumnName = "NCP_NO"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20})
        Me.DataTable2.Constraints.AddRange(New System.Data.Constraint() {New System.Data.ForeignKeyConstraint("CoilDetails", "Table1", New String() {"PACK_NO"}, New String() {"PACK_NO"}, System.Data.AcceptRejectRule.None, System.Data.Rule.Cascade, System.Data.Rule.Cascade)})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PACK_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "COIL_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "SIZE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "COIL_QTY"
        Me.DataColumn18.DataType = GetType(Integer)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "COIL_WT"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "COIL_REMARK"
        '
        'DataTable_Defect
        '
        Me.DataTable_Defect.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn229, Me.DataColumn253})
        Me.DataTable_Defect.TableName = "DEFECT"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "ITEM"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "PACK_NO"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "CUST_PO_NO"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "SIZE"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "QTY"
        Me.DataColumn25.DataType = GetType(Integer)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "WT"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "REMARK"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "PART_CODE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "EYE"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "ST_AREA"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "WH_CODE"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "DEFECT_NO"
        '
        'DataColumn229
        '
        Me.DataColumn229.ColumnName = "OUT_NO"
        '
        'DataColumn253
        '
        Me.DataColumn253.ColumnName = "NCP_NO"
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40})
        Me.DataTable3.TableName = "Table3"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "JOB_NO"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "USE_QTY"
        Me.DataColumn38.DataType = GetType(Integer)
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "USE_WT"
        Me.DataColumn39.DataType = GetType(Decimal)
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "CUT_MACHINE"
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84, Me.DataColumn85, Me.DataColumn86, Me.DataColumn87, Me.DataColumn88, Me.DataColumn89, Me.DataColumn90, Me.DataColumn91, Me.DataColumn92, Me.DataColumn93, Me.DataColumn94, Me.DataColumn95, Me.DataColumn96, Me.DataColumn97, Me.DataColumn98, Me.DataColumn99, Me.DataColumn100, Me.DataColumn101, Me.DataColumn102, Me.DataColumn103, Me.DataColumn104, Me.DataColumn105, Me.DataColumn106, Me.DataColumn107, Me.DataColumn108, Me.DataColumn109, Me.DataColumn110, Me.DataColumn111, Me.DataColumn112, Me.DataColumn113, Me.DataColumn114, Me.DataColumn115, Me.DataColumn116, Me.DataColumn117, Me.DataColumn211, Me.DataColumn212, Me.DataColumn213, Me.DataColumn215, Me.DataColumn216, Me.DataColumn217, Me.DataColumn218, Me.DataColumn219, Me.DataColumn240, Me.DataColumn241, Me.DataColumn242, Me.DataColumn243, Me.DataColumn244, Me.DataColumn245, Me.DataColumn246, Me.DataColumn247, Me.DataColumn248, Me.DataColumn249, Me.DataColumn254, Me.DataColumn255})
        Me.DataTable4.TableName = "Table4"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "JOB_NO"
        Me.DataColumn43.DataType = GetType(Integer)
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "ITEM"
        Me.DataColumn44.DataType = GetType(Integer)
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "PACK_NO"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "CUST_PO_NO"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "CUST_REF_NO"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "SIZE"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "QTY"
        Me.DataColumn49.DataType = GetType(Integer)
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "WT"
        Me.DataColumn50.DataType = GetType(Decimal)
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "EYE"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "RESULT_TYPE"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "REMARK"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "MAT_NO"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "SUB_COIL_NO"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "CUT_L"
        Me.DataColumn56.DataType = GetType(Integer)
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "CUT_W"
        Me.DataColumn57.DataType = GetType(Integer)
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "WIDTH"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "COIL_WT"
        Me.DataColumn59.DataType = GetType(Decimal)
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "DELIVERY_TO"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "I_DELIVERY_DATE"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "CONSIGNEE"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "SUP_NAME"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "SUBCON_FLAG"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "RUN_NO"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "PART_CODE"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "ACTUAL_COIL_WT"
        Me.DataColumn67.DataType = GetType(Decimal)
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "RUN_ORDER"
        Me.DataColumn68.DataType = GetType(Integer)
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "CUT_ORDER"
        Me.DataColumn69.DataType = GetType(Integer)
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "LIMIT_THICK_PLUS"
        Me.DataColumn70.DataType = GetType(Decimal)
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "LIMIT_THICK_MINUS"
        Me.DataColumn71.DataType = GetType(Decimal)
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "LIMIT_THICK_MIN"
        Me.DataColumn72.DataType = GetType(Decimal)
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "LIMIT_THICK_MAX"
        Me.DataColumn73.DataType = GetType(Decimal)
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "LIMIT_WIDTH_PLUS"
        Me.DataColumn74.DataType = GetType(Decimal)
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "LIMIT_WIDTH_MINUS"
        Me.DataColumn75.DataType = GetType(Decimal)
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "LIMIT_WIDTH_MIN"
        Me.DataColumn76.DataType = GetType(Decimal)
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "LIMIT_WIDTH_MAX"
        Me.DataColumn77.DataType = GetType(Decimal)
        '
        'DataColumn78
        '
        Me.DataColumn78.ColumnName = "LIMIT_LENGTH_PLUS"
        Me.DataColumn78.DataType = GetType(Decimal)
        '
        'DataColumn79
        '
        Me.DataColumn79.ColumnName = "LIMIT_LENGTH_MINUS"
        Me.DataColumn79.DataType = GetType(Decimal)
        '
        'DataColumn80
        '
        Me.DataColumn80.ColumnName = "LIMIT_LENGTH_MIN"
        Me.DataColumn80.DataType = GetType(Decimal)
        '
        'DataColumn81
        '
        Me.DataColumn81.ColumnName = "LIMIT_LENGTH_MAX"
        Me.DataColumn81.DataType = GetType(Decimal)
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "LIMIT_CROSS_PLUS"
        Me.DataColumn82.DataType = GetType(Decimal)
        '
        'DataColumn83
        '
        Me.DataColumn83.ColumnName = "LIMIT_CROSS_MINUS"
        Me.DataColumn83.DataType = GetType(Decimal)
        '
        'DataColumn84
        '
        Me.DataColumn84.ColumnName = "LIMIT_CROSS_MIN"
        Me.DataColumn84.DataType = GetType(Decimal)
        '
        'DataColumn85
        '
        Me.DataColumn85.ColumnName = "LIMIT_CROSS_MAX"
        Me.DataColumn85.DataType = GetType(Decimal)
        '
        'DataColumn86
        '
        Me.DataColumn86.ColumnName = "LIMIT_BURR_MAX"
        Me.DataColumn86.DataType = GetType(Decimal)
        '
        'DataColumn87
        '
        Me.DataColumn87.ColumnName = "LIMIT_CAMBER_MAX"
        Me.DataColumn87.DataType = GetType(Decimal)
        '
        'DataColumn88
        '
        Me.DataColumn88.ColumnName = "LIMIT_WAVE_MAX"
        Me.DataColumn88.DataType = GetType(Decimal)
        '
        'DataColumn89
        '
        Me.DataColumn89.ColumnName = "LIMIT_FLATNESS_MAX"
        Me.DataColumn89.DataType = GetType(Decimal)
        '
        'DataColumn90
        '
        Me.DataColumn90.ColumnName = "W1"
        Me.DataColumn90.DataType = GetType(Decimal)
        '
        'DataColumn91
        '
        Me.DataColumn91.ColumnName = "W2"
        Me.DataColumn91.DataType = GetType(Decimal)
        '
        'DataColumn92
        '
        Me.DataColumn92.ColumnName = "T1"
        Me.DataColumn92.DataType = GetType(Decimal)
        '
        'DataColumn93
        '
        Me.DataColumn93.ColumnName = "T2"
        Me.DataColumn93.DataType = GetType(Decimal)
        '
        'DataColumn94
        '
        Me.DataColumn94.ColumnName = "B1"
        Me.DataColumn94.DataType = GetType(Decimal)
        '
        'DataColumn95
        '
        Me.DataColumn95.ColumnName = "B2"
        Me.DataColumn95.DataType = GetType(Decimal)
        '
        'DataColumn96
        '
        Me.DataColumn96.ColumnName = "L1"
        Me.DataColumn96.DataType = GetType(Decimal)
        '
        'DataColumn97
        '
        Me.DataColumn97.ColumnName = "OD"
        Me.DataColumn97.DataType = GetType(Decimal)
        '
        'DataColumn98
        '
        Me.DataColumn98.ColumnName = "C1"
        Me.DataColumn98.DataType = GetType(Decimal)
        '
        'DataColumn99
        '
        Me.DataColumn99.ColumnName = "C2"
        Me.DataColumn99.DataType = GetType(Decimal)
        '
        'DataColumn100
        '
        Me.DataColumn100.ColumnName = "OK"
        '
        'DataColumn101
        '
        Me.DataColumn101.ColumnName = "NG"
        '
        'DataColumn102
        '
        Me.DataColumn102.ColumnName = "SP"
        '
        'DataColumn103
        '
        Me.DataColumn103.ColumnName = "INSPECTION_REMARK"
        '
        'DataColumn104
        '
        Me.DataColumn104.ColumnName = "W1_C"
        '
        'DataColumn105
        '
        Me.DataColumn105.ColumnName = "W2_C"
        '
        'DataColumn106
        '
        Me.DataColumn106.ColumnName = "T1_C"
        '
        'DataColumn107
        '
        Me.DataColumn107.ColumnName = "T2_C"
        '
        'DataColumn108
        '
        Me.DataColumn108.ColumnName = "B1_C"
        '
        'DataColumn109
        '
        Me.DataColumn109.ColumnName = "B2_C"
        '
        'DataColumn110
        '
        Me.DataColumn110.ColumnName = "C1_C"
        '
        'DataColumn111
        '
        Me.DataColumn111.ColumnName = "C2_C"
        '
        'DataColumn112
        '
        Me.DataColumn112.ColumnName = "MC_SIZE"
        '
        'DataColumn113
        '
        Me.DataColumn113.ColumnName = "CUT_MACHINE"
        '
        'DataColumn114
        '
        Me.DataColumn114.ColumnName = "CUST_CODE"
        '
        'DataColumn115
        '
        Me.DataColumn115.ColumnName = "ACTUAL_CUT_DATE"
        '
        'DataColumn116
        '
        Me.DataColumn116.ColumnName = "MAT_SPEC"
        '
        'DataColumn117
        '
        Me.DataColumn117.ColumnName = "HEAT_NO"
        '
        'DataColumn211
        '
        Me.DataColumn211.ColumnName = "OK_SLIT"
        '
        'DataColumn212
        '
        Me.DataColumn212.ColumnName = "NG_SLIT"
        '
        'DataColumn213
        '
        Me.DataColumn213.ColumnName = "SP_SLIT"
        '
        'DataColumn215
        '
        Me.DataColumn215.ColumnName = "ID"
        '
        'DataColumn216
        '
        Me.DataColumn216.ColumnName = "BK"
        Me.DataColumn216.DataType = GetType(Integer)
        '
        'DataColumn217
        '
        Me.DataColumn217.ColumnName = "TL"
        Me.DataColumn217.DataType = GetType(Integer)
        '
        'DataColumn218
        '
        Me.DataColumn218.ColumnName = "SL"
        Me.DataColumn218.DataType = GetType(Integer)
        '
        'DataColumn219
        '
        Me.DataColumn219.ColumnName = "INSPECTION_USER_ID"
        '
        'DataColumn240
        '
        Me.DataColumn240.ColumnName = "IS_SPOOL"
        '
        'DataColumn241
        '
        Me.DataColumn241.ColumnName = "IS_BURR"
        '
        'DataColumn242
        '
        Me.DataColumn242.ColumnName = "IS_PACK_TYPE"
        '
        'DataColumn243
        '
        Me.DataColumn243.ColumnName = "IS_PALLET_TYPE"
        '
        'DataColumn244
        '
        Me.DataColumn244.ColumnName = "IS_UNDER_PALLET"
        '
        'DataColumn245
        '
        Me.DataColumn245.ColumnName = "IS_EYE"
        '
        'DataColumn246
        '
        Me.DataColumn246.ColumnName = "IS_SPACER"
        '
        'DataColumn247
        '
        Me.DataColumn247.ColumnName = "IS_PACKING"
        '
        'DataColumn248
        '
        Me.DataColumn248.ColumnName = "IS_CABLE"
        '
        'DataColumn249
        '
        Me.DataColumn249.ColumnName = "IS_SAMPLE"
        '
        'DataColumn254
        '
        Me.DataColumn254.ColumnName = "F"
        Me.DataColumn254.DataType = GetType(Decimal)
        '
        'DataColumn255
        '
        Me.DataColumn255.ColumnName = "F_C"
        '
        'DataTable5
        '
        Me.DataTable5.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn118, Me.DataColumn119, Me.DataColumn120, Me.DataColumn121, Me.DataColumn122, Me.DataColumn123, Me.DataColumn124, Me.DataColumn125, Me.DataColumn126, Me.DataColumn127, Me.DataColumn128, Me.DataColumn129, Me.DataColumn130, Me.DataColumn131, Me.DataColumn132, Me.DataColumn133, Me.DataColumn134, Me.DataColumn135, Me.DataColumn136, Me.DataColumn137, Me.DataColumn138, Me.DataColumn139, Me.DataColumn140, Me.DataColumn141, Me.DataColumn142, Me.DataColumn143, Me.DataColumn144, Me.DataColumn145, Me.DataColumn146, Me.DataColumn147, Me.DataColumn148, Me.DataColumn149, Me.DataColumn150, Me.DataColumn151, Me.DataColumn152, Me.DataColumn153, Me.DataColumn154, Me.DataColumn155, Me.DataColumn156, Me.DataColumn157, Me.DataColumn158, Me.DataColumn159, Me.DataColumn160, Me.DataColumn161, Me.DataColumn162, Me.DataColumn163, Me.DataColumn164, Me.DataColumn165, Me.DataColumn166, Me.DataColumn167, Me.DataColumn168, Me.DataColumn169, Me.DataColumn170, Me.DataColumn171, Me.DataColumn172, Me.DataColumn173, Me.DataColumn174, Me.DataColumn175, Me.DataColumn176, Me.DataColumn177, Me.DataColumn178, Me.DataColumn179, Me.DataColumn180, Me.DataColumn181, Me.DataColumn182, Me.DataColumn183, Me.DataColumn187, Me.DataColumn188, Me.DataColumn189, Me.DataColumn190, Me.DataColumn191, Me.DataColumn192, Me.DataColumn193, Me.DataColumn194, Me.DataColumn195, Me.DataColumn196, Me.DataColumn197, Me.DataColumn198, Me.DataColumn199, Me.DataColumn200, Me.DataColumn201, Me.DataColumn202, Me.DataColumn203, Me.DataColumn204, Me.DataColumn205, Me.DataColumn206, Me.DataColumn207, Me.DataColumn208, Me.DataColumn209, Me.DataColumn210, Me.DataColumn184, Me.DataColumn185, Me.DataColumn186, Me.DataColumn214, Me.DataColumn220, Me.DataColumn221, Me.DataColumn222, Me.DataColumn223, Me.DataColumn224, Me.DataColumn225, Me.DataColumn226, Me.DataColumn227, Me.DataColumn228})
        Me.DataTable5.TableName = "Table5"
        '
        'DataColumn118
        '
        Me.DataColumn118.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn119
        '
        Me.DataColumn119.ColumnName = "JOB_NO"
        Me.DataColumn119.DataType = GetType(Integer)
        '
        'DataColumn120
        '
        Me.DataColumn120.AutoIncrement = True
        Me.DataColumn120.AutoIncrementSeed = 1
        Me.DataColumn120.ColumnName = "ITEM"
        Me.DataColumn120.DataType = GetType(Integer)
        '
        'DataColumn121
        '
        Me.DataColumn121.ColumnName = "PACK_NO"
        '
        'DataColumn122
        '
        Me.DataColumn122.ColumnName = "CUST_PO_NO"
        '
        'DataColumn123
        '
        Me.DataColumn123.ColumnName = "CUST_REF_NO"
        '
        'DataColumn124
        '
        Me.DataColumn124.ColumnName = "SIZE"
        '
        'DataColumn125
        '
        Me.DataColumn125.ColumnName = "QTY"
        Me.DataColumn125.DataType = GetType(Integer)
        '
        'DataColumn126
        '
        Me.DataColumn126.ColumnName = "WT"
        Me.DataColumn126.DataType = GetType(Decimal)
        '
        'DataColumn127
        '
        Me.DataColumn127.ColumnName = "EYE"
        '
        'DataColumn128
        '
        Me.DataColumn128.ColumnName = "RESULT_TYPE"
        '
        'DataColumn129
        '
        Me.DataColumn129.ColumnName = "REMARK"
        '
        'DataColumn130
        '
        Me.DataColumn130.ColumnName = "MAT_NO"
        '
        'DataColumn131
        '
        Me.DataColumn131.ColumnName = "SUB_COIL_NO"
        '
        'DataColumn132
        '
        Me.DataColumn132.ColumnName = "CUT_L"
        Me.DataColumn132.DataType = GetType(Integer)
        '
        'DataColumn133
        '
        Me.DataColumn133.ColumnName = "CUT_W"
        Me.DataColumn133.DataType = GetType(Integer)
        '
        'DataColumn134
        '
        Me.DataColumn134.ColumnName = "WIDTH"
        '
        'DataColumn135
        '
        Me.DataColumn135.ColumnName = "COIL_WT"
        Me.DataColumn135.DataType = GetType(Decimal)
        '
        'DataColumn136
        '
        Me.DataColumn136.ColumnName = "DELIVERY_TO"
        '
        'DataColumn137
        '
        Me.DataColumn137.ColumnName = "I_DELIVERY_DATE"
        '
        'DataColumn138
        '
        Me.DataColumn138.ColumnName = "CONSIGNEE"
        '
        'DataColumn139
        '
        Me.DataColumn139.ColumnName = "SUP_NAME"
        '
        'DataColumn140
        '
        Me.DataColumn140.ColumnName = "SUBCON_FLAG"
        '
        'DataColumn141
        '
        Me.DataColumn141.ColumnName = "RUN_NO"
        '
        'DataColumn142
        '
        Me.DataColumn142.ColumnName = "PART_CODE"
        '
        'DataColumn143
        '
        Me.DataColumn143.ColumnName = "ACTUAL_COIL_WT"
        Me.DataColumn143.DataType = GetType(Decimal)
        '
        'DataColumn144
        '
        Me.DataColumn144.ColumnName = "RUN_ORDER"
        Me.DataColumn144.DataType = GetType(Integer)
        '
        'DataColumn145
        '
        Me.DataColumn145.ColumnName = "CUT_ORDER"
        Me.DataColumn145.DataType = GetType(Integer)
        '
        'DataColumn146
        '
        Me.DataColumn146.ColumnName = "LIMIT_THICK_PLUS"
        Me.DataColumn146.DataType = GetType(Decimal)
        '
        'DataColumn147
        '
        Me.DataColumn147.ColumnName = "LIMIT_THICK_MINUS"
        Me.DataColumn147.DataType = GetType(Decimal)
        '
        'DataColumn148
        '
        Me.DataColumn148.ColumnName = "LIMIT_THICK_MIN"
        Me.DataColumn148.DataType = GetType(Decimal)
        '
        'DataColumn149
        '
        Me.DataColumn149.ColumnName = "LIMIT_THICK_MAX"
        Me.DataColumn149.DataType = GetType(Decimal)
        '
        'DataColumn150
        '
        Me.DataColumn150.ColumnName = "LIMIT_WIDTH_PLUS"
        Me.DataColumn150.DataType = GetType(Decimal)
        '
        'DataColumn151
        '
        Me.DataColumn151.ColumnName = "LIMIT_WIDTH_MINUS"
        Me.DataColumn151.DataType = GetType(Decimal)
        '
        'DataColumn152
        '
        Me.DataColumn152.ColumnName = "LIMIT_WIDTH_MIN"
        Me.DataColumn152.DataType = GetType(Decimal)
        '
        'DataColumn153
        '
        Me.DataColumn153.ColumnName = "LIMIT_WIDTH_MAX"
        Me.DataColumn153.DataType = GetType(Decimal)
        '
        'DataColumn154
        '
        Me.DataColumn154.ColumnName = "LIMIT_LENGTH_PLUS"
        Me.DataColumn154.DataType = GetType(Decimal)
        '
        'DataColumn155
        '
        Me.DataColumn155.ColumnName = "LIMIT_LENGTH_MINUS"
        Me.DataColumn155.DataType = GetType(Decimal)
        '
        'DataColumn156
        '
        Me.DataColumn156.ColumnName = "LIMIT_LENGTH_MIN"
        Me.DataColumn156.DataType = GetType(Decimal)
        '
        'DataColumn157
        '
        Me.DataColumn157.ColumnName = "LIMIT_LENGTH_MAX"
        Me.DataColumn157.DataType = GetType(Decimal)
        '
        'DataColumn158
        '
        Me.DataColumn158.ColumnName = "LIMIT_CROSS_PLUS"
        Me.DataColumn158.DataType = GetType(Decimal)
        '
        'DataColumn159
        '
        Me.DataColumn159.ColumnName = "LIMIT_CROSS_MINUS"
        Me.DataColumn159.DataType = GetType(Decimal)
        '
        'DataColumn160
        '
        Me.DataColumn160.ColumnName = "LIMIT_CROSS_MIN"
        Me.DataColumn160.DataType = GetType(Decimal)
        '
        'DataColumn161
        '
        Me.DataColumn161.ColumnName = "LIMIT_CROSS_MAX"
        Me.DataColumn161.DataType = GetType(Decimal)
        '
        'DataColumn162
        '
        Me.DataColumn162.ColumnName = "LIMIT_BURR_MAX"
        Me.DataColumn162.DataType = GetType(Decimal)
        '
        'DataColumn163
        '
        Me.DataColumn163.ColumnName = "LIMIT_CAMBER_MAX"
        Me.DataColumn163.DataType = GetType(Decimal)
        '
        'DataColumn164
        '
        Me.DataColumn164.ColumnName = "LIMIT_WAVE_MAX"
        Me.DataColumn164.DataType = GetType(Decimal)
        '
        'DataColumn165
        '
        Me.DataColumn165.ColumnName = "LIMIT_FLATNESS_MAX"
        Me.DataColumn165.DataType = GetType(Decimal)
        '
        'DataColumn166
        '
        Me.DataColumn166.ColumnName = "W1"
        Me.DataColumn166.DataType = GetType(Decimal)
        '
        'DataColumn167
        '
        Me.DataColumn167.ColumnName = "W2"
        Me.DataColumn167.DataType = GetType(Decimal)
        '
        'DataColumn168
        '
        Me.DataColumn168.ColumnName = "T1"
        Me.DataColumn168.DataType = GetType(Decimal)
        '
        'DataColumn169
        '
        Me.DataColumn169.ColumnName = "T2"
        Me.DataColumn169.DataType = GetType(Decimal)
        '
        'DataColumn170
        '
        Me.DataColumn170.ColumnName = "B1"
        Me.DataColumn170.DataType = GetType(Decimal)
        '
        'DataColumn171
        '
        Me.DataColumn171.ColumnName = "B2"
        Me.DataColumn171.DataType = GetType(Decimal)
        '
        'DataColumn172
        '
        Me.DataColumn172.ColumnName = "L1"
        Me.DataColumn172.DataType = GetType(Decimal)
        '
        'DataColumn173
        '
        Me.DataColumn173.ColumnName = "L2"
        Me.DataColumn173.DataType = GetType(Decimal)
        '
        'DataColumn174
        '
        Me.DataColumn174.ColumnName = "OD"
        Me.DataColumn174.DataType = GetType(Decimal)
        '
        'DataColumn175
        '
        Me.DataColumn175.ColumnName = "C1"
        Me.DataColumn175.DataType = GetType(Decimal)
        '
        'DataColumn176
        '
        Me.DataColumn176.ColumnName = "C2"
        Me.DataColumn176.DataType = GetType(Decimal)
        '
        'DataColumn177
        '
        Me.DataColumn177.ColumnName = "P1"
        Me.DataColumn177.DataType = GetType(Decimal)
        '
        'DataColumn178
        '
        Me.DataColumn178.ColumnName = "P2"
        Me.DataColumn178.DataType = GetType(Decimal)
        '
        'DataColumn179
        '
        Me.DataColumn179.ColumnName = "BURR"
        Me.DataColumn179.DataType = GetType(Decimal)
        '
        'DataColumn180
        '
        Me.DataColumn180.ColumnName = "WAVE"
        Me.DataColumn180.DataType = GetType(Decimal)
        '
        'DataColumn181
        '
        Me.DataColumn181.ColumnName = "FLATNESS"
        Me.DataColumn181.DataType = GetType(Decimal)
        '
        'DataColumn182
        '
        Me.DataColumn182.ColumnName = "PROBLEM"
        '
        'DataColumn183
        '
        Me.DataColumn183.ColumnName = "RANK"
        '
        'DataColumn187
        '
        Me.DataColumn187.ColumnName = "INSPECTION_REMARK"
        '
        'DataColumn188
        '
        Me.DataColumn188.ColumnName = "W1_C"
        '
        'DataColumn189
        '
        Me.DataColumn189.ColumnName = "W2_C"
        '
        'DataColumn190
        '
        Me.DataColumn190.ColumnName = "T1_C"
        '
        'DataColumn191
        '
        Me.DataColumn191.ColumnName = "T2_C"
        '
        'DataColumn192
        '
        Me.DataColumn192.ColumnName = "B1_C"
        '
        'DataColumn193
        '
        Me.DataColumn193.ColumnName = "B2_C"
        '
        'DataColumn194
        '
        Me.DataColumn194.ColumnName = "C1_C"
        '
        'DataColumn195
        '
        Me.DataColumn195.ColumnName = "C2_C"
        '
        'DataColumn196
        '
        Me.DataColumn196.ColumnName = "L1_C"
        '
        'DataColumn197
        '
        Me.DataColumn197.ColumnName = "L2_C"
        '
        'DataColumn198
        '
        Me.DataColumn198.ColumnName = "P1_C"
        '
        'DataColumn199
        '
        Me.DataColumn199.ColumnName = "P2_C"
        '
        'DataColumn200
        '
        Me.DataColumn200.ColumnName = "BURR_C"
        '
        'DataColumn201
        '
        Me.DataColumn201.ColumnName = "WAVE_C"
        '
        'DataColumn202
        '
        Me.DataColumn202.ColumnName = "FLATNESS_C"
        '
        'DataColumn203
        '
        Me.DataColumn203.ColumnName = "MC_SIZE"
        '
        'DataColumn204
        '
        Me.DataColumn204.ColumnName = "CUT_MACHINE"
        '
        'DataColumn205
        '
        Me.DataColumn205.ColumnName = "CUST_CODE"
        '
        'DataColumn206
        '
        Me.DataColumn206.ColumnName = "ACTUAL_CUST_DATE"
        '
        'DataColumn207
        '
        Me.DataColumn207.ColumnName = "MAT_SPEC"
        '
        'DataColumn208
        '
        Me.DataColumn208.ColumnName = "HEAT_NO"
        '
        'DataColumn209
        '
        Me.DataColumn209.ColumnName = "ACTUAL_CUT_DATE"
        '
        'DataColumn210
        '
        Me.DataColumn210.ColumnName = "TIMES"
        '
        'DataColumn184
        '
        Me.DataColumn184.ColumnName = "OK_COIL"
        '
        'DataColumn185
        '
        Me.DataColumn185.ColumnName = "NG_COIL"
        '
        'DataColumn186
        '
        Me.DataColumn186.ColumnName = "SP_COIL"
        '
        'DataColumn214
        '
        Me.DataColumn214.ColumnName = "ID"
        '
        'DataColumn220
        '
        Me.DataColumn220.ColumnName = "INSPECTION_USER_ID"
        '
        'DataColumn221
        '
        Me.DataColumn221.ColumnName = "FILM_COLOR"
        '
        'DataColumn222
        '
        Me.DataColumn222.ColumnName = "NO_FILM"
        '
        'DataColumn223
        '
        Me.DataColumn223.ColumnName = "EX_BESIDE"
        '
        'DataColumn224
        '
        Me.DataColumn224.ColumnName = "EX_ON_FIRE"
        '
        'DataColumn225
        '
        Me.DataColumn225.ColumnName = "BOTTOM_MELT"
        '
        'DataColumn226
        '
        Me.DataColumn226.ColumnName = "TOP_MELT"
        '
        'DataColumn227
        '
        Me.DataColumn227.ColumnName = "COLOR_TEXT"
        '
        'DataColumn228
        '
        Me.DataColumn228.ColumnName = "LENGTH_MC"
        '
        'DTKnifeSetting
        '
        Me.DTKnifeSetting.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn230, Me.DataColumn231, Me.DataColumn232, Me.DataColumn233, Me.DataColumn234, Me.DataColumn235, Me.DataColumn236, Me.DataColumn237, Me.DataColumn238, Me.DataColumn239, Me.DataColumn250})
        Me.DTKnifeSetting.TableName = "KnifeSettingTable"
        '
        'DataColumn230
        '
        Me.DataColumn230.ColumnName = "KNIFE_SIZE"
        '
        'DataColumn231
        '
        Me.DataColumn231.ColumnName = "SIZE_PLUS"
        '
        'DataColumn232
        '
        Me.DataColumn232.ColumnName = "SIZE_MINUS"
        '
        'DataColumn233
        '
        Me.DataColumn233.ColumnName = "CLEARANCE_CENTER"
        '
        'DataColumn234
        '
        Me.DataColumn234.ColumnName = "CLEARANCE_SIDE"
        '
        'DataColumn235
        '
        Me.DataColumn235.ColumnName = "FINGER"
        '
        'DataColumn236
        '
        Me.DataColumn236.ColumnName = "THICK"
        '
        'DataColumn237
        '
        Me.DataColumn237.ColumnName = "WIDTH"
        '
        'DataColumn238
        '
        Me.DataColumn238.ColumnName = "QTY"
        '
        'DataColumn239
        '
        Me.DataColumn239.ColumnName = "PROCESS"
        '
        'DataColumn250
        '
        Me.DataColumn250.ColumnName = "KNIFE_SET"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPALLET_NO, Me.colRESULT_AS, Me.colCUST_PO_NO, Me.colPART_CODE, Me.colSIZE, Me.colWT_PCS, Me.colST_AREA, Me.colWH_CODE, Me.colREMARK, Me.colTOTAL_QTY, Me.colTOTAL_WT, Me.colCOIL_DETAIL, Me.colOUT_NO, Me.colPrint, Me.colCOST_PER_KGS})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsDetail.ShowDetailTabs = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPALLET_NO
        '
        Me.colPALLET_NO.Caption = "PALLET NO"
        Me.colPALLET_NO.FieldName = "PACK_NO"
        Me.colPALLET_NO.Name = "colPALLET_NO"
        Me.colPALLET_NO.OptionsColumn.AllowEdit = False
        Me.colPALLET_NO.OptionsColumn.AllowFocus = False
        Me.colPALLET_NO.Visible = True
        Me.colPALLET_NO.VisibleIndex = 0
        '
        'colRESULT_AS
        '
        Me.colRESULT_AS.Caption = "RESULT AS"
        Me.colRESULT_AS.FieldName = "RESULT_TYPE"
        Me.colRESULT_AS.Name = "colRESULT_AS"
        Me.colRESULT_AS.OptionsColumn.AllowEdit = False
        Me.colRESULT_AS.OptionsColumn.AllowFocus = False
        Me.colRESULT_AS.Visible = True
        Me.colRESULT_AS.VisibleIndex = 1
        Me.colRESULT_AS.Width = 110
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.Caption = "CUST PO NO"
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.OptionsColumn.AllowEdit = False
        Me.colCUST_PO_NO.OptionsColumn.AllowFocus = False
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 2
        Me.colCUST_PO_NO.Width = 111
        '
        'colPART_CODE
        '
        Me.colPART_CODE.Caption = "PART CODE"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.OptionsColumn.AllowEdit = False
        Me.colPART_CODE.OptionsColumn.AllowFocus = False
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 3
        Me.colPART_CODE.Width = 85
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.OptionsColumn.AllowEdit = False
        Me.colSIZE.OptionsColumn.AllowFocus = False
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 4
        Me.colSIZE.Width = 101
        '
        'colWT_PCS
        '
        Me.colWT_PCS.Caption = "WT PCS"
        Me.colWT_PCS.FieldName = "PC_WT"
        Me.colWT_PCS.Name = "colWT_PCS"
        Me.colWT_PCS.OptionsColumn.AllowEdit = False
        Me.colWT_PCS.OptionsColumn.AllowFocus = False
        Me.colWT_PCS.Visible = True
        Me.colWT_PCS.VisibleIndex = 5
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colST_AREA.AppearanceCell.Options.UseBackColor = True
        Me.colST_AREA.Caption = "ST AREA"
        Me.colST_AREA.ColumnEdit = Me.ResST_AREA
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
    End Sub

End Class
