Partial Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim GridView2_Level1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.XtraTabInspection.SuspendLayout()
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
        CType(Me.RepCheckOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.TbxInspectionUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDialGuage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVernier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMicrometer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabSheetInspection.SuspendLayout()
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
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCustCode_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResID_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResOD_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSize_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResQty_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWt_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSTArea_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rescoildetail2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnWg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxTop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTopWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO3, Me.colCOIL_NO1, Me.colSIZE4, Me.colCOIL_QTY1, Me.colCOIL_WT1, Me.colCOIL_REMARK1})
        Me.GridView2.GridControl = Me.GridControl_FG
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsDetail.ShowDetailTabs = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ShowColumnHeaders = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colPACK_NO3
        '
        Me.colPACK_NO3.Caption = "PACK_NO"
        Me.colPACK_NO3.FieldName = "PACK_NO"
        Me.colPACK_NO3.Name = "colPACK_NO3"
        Me.colPACK_NO3.OptionsColumn.AllowEdit = False
        Me.colPACK_NO3.OptionsColumn.AllowFocus = False
        Me.colPACK_NO3.Visible = True
        Me.colPACK_NO3.VisibleIndex = 0
        '
        'colCOIL_NO1
        '
        Me.colCOIL_NO1.Caption = "COIL_NO"
        Me.colCOIL_NO1.FieldName = "COIL_NO"
        Me.colCOIL_NO1.Name = "colCOIL_NO1"
        Me.colCOIL_NO1.OptionsColumn.AllowEdit = False
        Me.colCOIL_NO1.OptionsColumn.AllowFocus = False
        Me.colCOIL_NO1.Visible = True
        Me.colCOIL_NO1.VisibleIndex = 1
        '
        'colSIZE4
        '
        Me.colSIZE4.Caption = "SIZE"
        Me.colSIZE4.FieldName = "SIZE"
        Me.colSIZE4.Name = "colSIZE4"
        Me.colSIZE4.OptionsColumn.AllowEdit = False
        Me.colSIZE4.OptionsColumn.AllowFocus = False
        Me.colSIZE4.Visible = True
        Me.colSIZE4.VisibleIndex = 2
        '
        'colCOIL_QTY1
        '
        Me.colCOIL_QTY1.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colCOIL_QTY1.AppearanceCell.Options.UseBackColor = True
        Me.colCOIL_QTY1.Caption = "COIL_QTY"
        Me.colCOIL_QTY1.ColumnEdit = Me.Repn
        Me.colCOIL_QTY1.FieldName = "COIL_QTY"
        Me.colCOIL_QTY1.Name = "colCOIL_QTY1"
        Me.colCOIL_QTY1.Visible = True
        Me.colCOIL_QTY1.VisibleIndex = 3
        '
        'Repn
        '
        Me.Repn.AutoHeight = False
        Me.Repn.DisplayFormat.FormatString = "n0"
        Me.Repn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Repn.EditFormat.FormatString = "n0"
        Me.Repn.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Repn.Mask.EditMask = "n0"
        Me.Repn.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Repn.Name = "Repn"
        '
        'colCOIL_WT1
        '
        Me.colCOIL_WT1.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.colCOIL_WT1.AppearanceCell.Options.UseBackColor = True
        Me.colCOIL_WT1.Caption = "COIL_WT"
        Me.colCOIL_WT1.ColumnEdit = Me.Repn3
        Me.colCOIL_WT1.FieldName = "COIL_WT"
        Me.colCOIL_WT1.Name = "colCOIL_WT1"
        Me.colCOIL_WT1.Visible = True
        Me.colCOIL_WT1.VisibleIndex = 4
        '
        'Repn3
        '
        Me.Repn3.AutoHeight = False
        Me.Repn3.DisplayFormat.FormatString = "n3"
        Me.Repn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Repn3.EditFormat.FormatString = "n3"
        Me.Repn3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.Repn3.Mask.EditMask = "n3"
        Me.Repn3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Repn3.Name = "Repn3"
        '
        'colCOIL_REMARK1
        '
        Me.colCOIL_REMARK1.Caption = "COIL_REMARK"
        Me.colCOIL_REMARK1.FieldName = "COIL_REMARK"
        Me.colCOIL_REMARK1.Name = "colCOIL_REMARK1"
        Me.colCOIL_REMARK1.Visible = True
        Me.colCOIL_REMARK1.VisibleIndex = 5
        '
        'GridControl_FG
        '
        Me.GridControl_FG.DataMember = "REMAIN_FG"
        Me.GridControl_FG.DataSource = Me.DataSet1
        Me.GridControl_FG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Name = ""
        Me.GridControl_FG.EmbeddedNavigator.TextStringFormat = ""
        GridView2_Level1.LevelTemplate = Me.GridView2
        GridView2_Level1.RelationName = "CoilDetail2"
        Me.GridControl_FG.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridView2_Level1})
        Me.GridControl_FG.Location = New System.Drawing.Point(2, 20)
        Me.GridControl_FG.MainView = Me.GridView_FG
        Me.GridControl_FG.Name = "GridControl_FG"
        Me.GridControl_FG.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResPartCode_FG, Me.ResCustPoNo_FG, Me.ResSTArea_FG, Me.ResSize_FG, Me.ResCoilDetail1, Me.RepCustPoNo_FG, Me.Repn, Me.Repn3})
        Me.GridControl_FG.Size = New System.Drawing.Size(990, 206)
        Me.GridControl_FG.TabIndex = 0
        Me.GridControl_FG.UseEmbeddedNavigator = True
        Me.GridControl_FG.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_FG, Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Relations.AddRange(New System.Data.DataRelation() {New System.Data.DataRelation("CoilDetail1", "REMAIN_MAT", "Table1", New String() {"PALLETE_NO"}, New String() {"PACK_NO"}, False), New System.Data.DataRelation("CoilDetail2", "REMAIN_FG", "Table2", New String() {"PACK_NO"}, New String() {"PACK_NO"}, False)})
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable_RemainMat, Me.DataTable_FG, Me.DataTable_Defect, Me.DataTable_CustPoNo, Me.DataTable1, Me.DataTable2, Me.DataTable4, Me.DataTable5})
        '
        'DataTable_RemainMat
        '
        Me.DataTable_RemainMat.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn15, Me.DataColumn16, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn36, Me.DataColumn37, Me.DataColumn10, Me.DataColumn33, Me.DataColumn34})
        Me.DataTable_RemainMat.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"PALLETE_NO"}, False)})
        Me.DataTable_RemainMat.TableName = "REMAIN_MAT"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PALLETE_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.AllowDBNull = False
        Me.DataColumn16.ColumnName = "SIZE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "ID"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "OD"
        '
        'DataColumn22
        '
        Me.DataColumn22.AllowDBNull = False
        Me.DataColumn22.ColumnName = "CUST_CODE"
        '
        'DataColumn23
        '
        Me.DataColumn23.AllowDBNull = False
        Me.DataColumn23.ColumnName = "QTY"
        '
        'DataColumn24
        '
        Me.DataColumn24.AllowDBNull = False
        Me.DataColumn24.ColumnName = "WT"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ST_AREA"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "REMARK"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "COIL_DETAIL"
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
        'DataTable_FG
        '
        Me.DataTable_FG.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn11, Me.DataColumn35, Me.DataColumn49})
        Me.DataTable_FG.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"PACK_NO"}, False)})
        Me.DataTable_FG.TableName = "REMAIN_FG"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "PACK_NO"
        '
        'DataColumn39
        '
        Me.DataColumn39.AllowDBNull = False
        Me.DataColumn39.ColumnName = "CUST_CODE"
        '
        'DataColumn40
        '
        Me.DataColumn40.AllowDBNull = False
        Me.DataColumn40.ColumnName = "PART_CODE"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "CUST_PO_NO"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "OD"
        Me.DataColumn42.DataType = GetType(Integer)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "ID"
        Me.DataColumn43.DataType = GetType(Integer)
        '
        'DataColumn44
        '
        Me.DataColumn44.AllowDBNull = False
        Me.DataColumn44.ColumnName = "SIZE"
        '
        'DataColumn45
        '
        Me.DataColumn45.AllowDBNull = False
        Me.DataColumn45.ColumnName = "ACTUAL_PC"
        Me.DataColumn45.DataType = GetType(Integer)
        '
        'DataColumn46
        '
        Me.DataColumn46.AllowDBNull = False
        Me.DataColumn46.ColumnName = "ACTUAL_WT"
        Me.DataColumn46.DataType = GetType(Decimal)
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "ST_AREA"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "REMARK"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "COIL_DETAIL"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "TOTAL_QTY"
        Me.DataColumn35.DataType = GetType(Integer)
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "TOTAL_WT"
        Me.DataColumn49.DataType = GetType(Decimal)
        '
        'DataTable_Defect
        '
        Me.DataTable_Defect.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn12})
        Me.DataTable_Defect.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"PACK_NO"}, True)})
        Me.DataTable_Defect.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.DataTable_Defect.TableName = "DEFECT"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.ColumnName = "PACK_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CUST_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "OD"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ID"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn5
        '
        Me.DataColumn5.AllowDBNull = False
        Me.DataColumn5.ColumnName = "SIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.AllowDBNull = False
        Me.DataColumn6.ColumnName = "ACTUAL_PC"
        Me.DataColumn6.DataType = GetType(Integer)
        '
        'DataColumn7
        '
        Me.DataColumn7.AllowDBNull = False
        Me.DataColumn7.ColumnName = "ACTUAL_WT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "ST_AREA"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMARK"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "COIL_DETAIL"
        '
        'DataTable_CustPoNo
        '
        Me.DataTable_CustPoNo.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn13})
        Me.DataTable_CustPoNo.TableName = "CustPoNo"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CUST_PO_NO"
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn14, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn25, Me.DataColumn26})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.ForeignKeyConstraint("CoilDetail1", "REMAIN_MAT", New String() {"PALLETE_NO"}, New String() {"PACK_NO"}, System.Data.AcceptRejectRule.None, System.Data.Rule.Cascade, System.Data.Rule.Cascade)})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PACK_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "COIL_NO"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "SIZE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "COIL_QTY"
        Me.DataColumn19.DataType = GetType(Integer)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "COIL_WT"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "COIL_REMARK"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32})
        Me.DataTable2.Constraints.AddRange(New System.Data.Constraint() {New System.Data.ForeignKeyConstraint("CoilDetail2", "REMAIN_FG", New String() {"PACK_NO"}, New String() {"PACK_NO"}, System.Data.AcceptRejectRule.None, System.Data.Rule.Cascade, System.Data.Rule.Cascade)})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "PACK_NO"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "COIL_NO"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "SIZE"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "COIL_QTY"
        Me.DataColumn30.DataType = GetType(Integer)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "COIL_WT"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "COIL_REMARK"
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84, Me.DataColumn85, Me.DataColumn86, Me.DataColumn87, Me.DataColumn88, Me.DataColumn89, Me.DataColumn90, Me.DataColumn91, Me.DataColumn92, Me.DataColumn93, Me.DataColumn94, Me.DataColumn95, Me.DataColumn96, Me.DataColumn97, Me.DataColumn98, Me.DataColumn99, Me.DataColumn100, Me.DataColumn101, Me.DataColumn102, Me.DataColumn103, Me.DataColumn104, Me.DataColumn105, Me.DataColumn106, Me.DataColumn107, Me.DataColumn108, Me.DataColumn109, Me.DataColumn110, Me.DataColumn111, Me.DataColumn112, Me.DataColumn113, Me.DataColumn114, Me.DataColumn115, Me.DataColumn116, Me.DataColumn117, Me.DataColumn118, Me.DataColumn119, Me.DataColumn120, Me.DataColumn121, Me.DataColumn122, Me.DataColumn123, Me.DataColumn124, Me.DataColumn125, Me.DataColumn126, Me.DataColumn127, Me.DataColumn128, Me.DataColumn129, Me.DataColumn130, Me.DataColumn131, Me.DataColumn132, Me.DataColumn133, Me.DataColumn237, Me.DataColumn239})
        Me.DataTable4.TableName = "Table4"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "JOB_NO"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "ITEM"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "PACK_NO"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "CUST_PO_NO"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "CUST_REF_NO"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "SIZE"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "QTY"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "WT"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "EYE"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "RESULT_TYPE"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "REMARK"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "MAT_NO"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "SUB_COIL_NO"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "CUT_L"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "CUT_W"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "WIDTH"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "COIL_WT"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "DELIVERY_TO"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "I_DELIVERY_DATE"
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "CONSIGNEE"
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "SUP_NAME"
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "SUBCON_FLAG"
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "RUN_NO"
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "PART_CODE"
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "ACTUAL_COIL_WT"
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "RUN_ORDER"
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "CUT_ORDER"
        '
        'DataColumn78
        '
        Me.DataColumn78.ColumnName = "LIMIT_THICK_PLUS"
        '
        'DataColumn79
        '
        Me.DataColumn79.ColumnName = "LIMIT_THICK_MINUS"
        '
        'DataColumn80
        '
        Me.DataColumn80.ColumnName = "LIMIT_THICK_MIN"
        '
        'DataColumn81
        '
        Me.DataColumn81.ColumnName = "LIMIT_THICK_MAX"
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "LIMIT_WIDTH_PLUS"
        '
        'DataColumn83
        '
        Me.DataColumn83.ColumnName = "LIMIT_WIDTH_MINUS"
        '
        'DataColumn84
        '
        Me.DataColumn84.ColumnName = "LIMIT_WIDTH_MIN"
        '
        'DataColumn85
        '
        Me.DataColumn85.ColumnName = "LIMIT_WIDTH_MAX"
        '
        'DataColumn86
        '
        Me.DataColumn86.ColumnName = "LIMIT_LENGTH_PLUS"
        '
        'DataColumn87
        '
        Me.DataColumn87.ColumnName = "LIMIT_LENGTH_MINUS"
        '
        'DataColumn88
        '
        Me.DataColumn88.ColumnName = "LIMIT_LENGTH_MIN"
        '
        'DataColumn89
        '
        Me.DataColumn89.ColumnName = "LIMIT_LENGTH_MAX"
        '
        'DataColumn90
        '
        Me.DataColumn90.ColumnName = "LIMIT_CROSS_PLUS"
        '
        'DataColumn91
        '
        Me.DataColumn91.ColumnName = "LIMIT_CROSS_MINUS"
        '
        'DataColumn92
        '
        Me.DataColumn92.ColumnName = "LIMIT_CROSS_MIN"
        '
        'DataColumn93
        '
        Me.DataColumn93.ColumnName = "LIMIT_CROSS_MAX"
        '
        'DataColumn94
        '
        Me.DataColumn94.ColumnName = "LIMIT_BURR_MAX"
        '
        'DataColumn95
        '
        Me.DataColumn95.ColumnName = "LIMIT_CAMBER_MAX"
        '
        'DataColumn96
        '
        Me.DataColumn96.ColumnName = "LIMIT_WAVE_MAX"
        '
        'DataColumn97
        '
        Me.DataColumn97.ColumnName = "LIMT_FLATNESS_MAX"
        '
        'DataColumn98
        '
        Me.DataColumn98.ColumnName = "W1"
        '
        'DataColumn99
        '
        Me.DataColumn99.ColumnName = "W2"
        '
        'DataColumn100
        '
        Me.DataColumn100.ColumnName = "T1"
        '
        'DataColumn101
        '
        Me.DataColumn101.ColumnName = "T2"
        '
        'DataColumn102
        '
        Me.DataColumn102.ColumnName = "B1"
        '
        'DataColumn103
        '
        Me.DataColumn103.ColumnName = "B2"
        '
        'DataColumn104
        '
        Me.DataColumn104.ColumnName = "L1"
        '
        'DataColumn105
        '
        Me.DataColumn105.ColumnName = "OD"
        '
        'DataColumn106
        '
        Me.DataColumn106.ColumnName = "C1"
        '
        'DataColumn107
        '
        Me.DataColumn107.ColumnName = "C2"
        '
        'DataColumn108
        '
        Me.DataColumn108.ColumnName = "OK"
        '
        'DataColumn109
        '
        Me.DataColumn109.ColumnName = "NG"
        '
        'DataColumn110
        '
        Me.DataColumn110.ColumnName = "SP"
        '
        'DataColumn111
        '
        Me.DataColumn111.ColumnName = "INSPECTION_REMARK"
        '
        'DataColumn112
        '
        Me.DataColumn112.ColumnName = "W1_C"
        '
        'DataColumn113
        '
        Me.DataColumn113.ColumnName = "W2_C"
        '
        'DataColumn114
        '
        Me.DataColumn114.ColumnName = "T1_C"
        '
        'DataColumn115
        '
        Me.DataColumn115.ColumnName = "T2_C"
        '
        'DataColumn116
        '
        Me.DataColumn116.Caption = "B1_C"
        Me.DataColumn116.ColumnName = "B1_C"
        '
        'DataColumn117
        '
        Me.DataColumn117.ColumnName = "B2_C"
        '
        'DataColumn118
        '
        Me.DataColumn118.ColumnName = "C1_C"
        '
        'DataColumn119
        '
        Me.DataColumn119.ColumnName = "C2_C"
        '
        'DataColumn120
        '
        Me.DataColumn120.ColumnName = "MC_SIZE"
        '
        'DataColumn121
        '
        Me.DataColumn121.ColumnName = "CUT_MACHINE"
        '
        'DataColumn122
        '
        Me.DataColumn122.ColumnName = "CUST_CODE"
        '
        'DataColumn123
        '
        Me.DataColumn123.ColumnName = "ACTUAL_CUT_DATE"
        '
        'DataColumn124
        '
        Me.DataColumn124.ColumnName = "MAT_SPEC"
        '
        'DataColumn125
        '
        Me.DataColumn125.ColumnName = "HEAT_NO"
        '
        'DataColumn126
        '
        Me.DataColumn126.ColumnName = "OK_SLIT"
        '
        'DataColumn127
        '
        Me.DataColumn127.ColumnName = "NG_SLIT"
        '
        'DataColumn128
        '
        Me.DataColumn128.ColumnName = "SP_SLIT"
        '
        'DataColumn129
        '
        Me.DataColumn129.ColumnName = "ID"
        '
        'DataColumn130
        '
        Me.DataColumn130.ColumnName = "BK"
        '
        'DataColumn131
        '
        Me.DataColumn131.ColumnName = "TL"
        '
        'DataColumn132
        '
        Me.DataColumn132.ColumnName = "SL"
        '
        'DataColumn133
        '
        Me.DataColumn133.ColumnName = "INSPECTION_USER_ID"
        '
        'DataColumn237
        '
        Me.DataColumn237.ColumnName = "F"
        '
        'DataColumn239
        '
        Me.DataColumn239.ColumnName = "F_C"
        '
        'DataTable5
        '
        Me.DataTable5.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn134, Me.DataColumn135, Me.DataColumn136, Me.DataColumn137, Me.DataColumn138, Me.DataColumn139, Me.DataColumn140, Me.DataColumn141, Me.DataColumn142, Me.DataColumn143, Me.DataColumn144, Me.DataColumn145, Me.DataColumn146, Me.DataColumn147, Me.DataColumn148, Me.DataColumn149, Me.DataColumn150, Me.DataColumn151, Me.DataColumn152, Me.DataColumn153, Me.DataColumn154, Me.DataColumn155, Me.DataColumn156, Me.DataColumn157, Me.DataColumn158, Me.DataColumn159, Me.DataColumn160, Me.DataColumn161, Me.DataColumn162, Me.DataColumn163, Me.DataColumn164, Me.DataColumn165, Me.DataColumn166, Me.DataColumn167, Me.DataColumn168, Me.DataColumn169, Me.DataColumn170, Me.DataColumn171, Me.DataColumn172, Me.DataColumn173, Me.DataColumn174, Me.DataColumn175, Me.DataColumn176, Me.DataColumn177, Me.DataColumn178, Me.DataColumn179, Me.DataColumn180, Me.DataColumn181, Me.DataColumn182, Me.DataColumn183, Me.DataColumn184, Me.DataColumn185, Me.DataColumn186, Me.DataColumn187, Me.DataColumn188, Me.DataColumn189, Me.DataColumn190, Me.DataColumn191, Me.DataColumn192, Me.DataColumn193, Me.DataColumn194, Me.DataColumn195, Me.DataColumn196, Me.DataColumn197, Me.DataColumn198, Me.DataColumn199, Me.DataColumn200, Me.DataColumn201, Me.DataColumn202, Me.DataColumn203, Me.DataColumn204, Me.DataColumn205, Me.DataColumn206, Me.DataColumn207, Me.DataColumn208, Me.DataColumn209, Me.DataColumn210, Me.DataColumn211, Me.DataColumn212, Me.DataColumn213, Me.DataColumn214, Me.DataColumn215, Me.DataColumn216, Me.DataColumn217, Me.DataColumn218, Me.DataColumn219, Me.DataColumn220, Me.DataColumn221, Me.DataColumn222, Me.DataColumn223, Me.DataColumn224, Me.DataColumn225, Me.DataColumn226, Me.DataColumn227, Me.DataColumn228, Me.DataColumn229, Me.DataColumn230, Me.DataColumn231, Me.DataColumn232, Me.DataColumn233, Me.DataColumn234, Me.DataColumn235, Me.DataColumn236, Me.DataColumn238, Me.DataColumn240})
        Me.DataTable5.TableName = "Table5"
        '
        'DataColumn134
        '
        Me.DataColumn134.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn135
        '
        Me.DataColumn135.ColumnName = "JOB_NO"
        '
        'DataColumn136
        '
        Me.DataColumn136.ColumnName = "ITEM"
        '
        'DataColumn137
        '
        Me.DataColumn137.ColumnName = "PACK_NO"
        '
        'DataColumn138
        '
        Me.DataColumn138.ColumnName = "CUST_PO_NO"
        '
        'DataColumn139
        '
        Me.DataColumn139.ColumnName = "CUST_REF_NO"
        '
        'DataColumn140
        '
        Me.DataColumn140.ColumnName = "SIZE"
        '
        'DataColumn141
        '
        Me.DataColumn141.ColumnName = "QTY"
        '
        'DataColumn142
        '
        Me.DataColumn142.ColumnName = "WT"
        '
        'DataColumn143
        '
        Me.DataColumn143.ColumnName = "EYE"
        '
        'DataColumn144
        '
        Me.DataColumn144.ColumnName = "RESULT_TYPE"
        '
        'DataColumn145
        '
        Me.DataColumn145.ColumnName = "REMARK"
        '
        'DataColumn146
        '
        Me.DataColumn146.ColumnName = "MAT_NO"
        '
        'DataColumn147
        '
        Me.DataColumn147.ColumnName = "SUB_COIL_NO"
        '
        'DataColumn148
        '
        Me.DataColumn148.ColumnName = "CUT_L"
        '
        'DataColumn149
        '
        Me.DataColumn149.ColumnName = "CUT_W"
        '
        'DataColumn150
        '
        Me.DataColumn150.ColumnName = "WIDTH"
        '
        'DataColumn151
        '
        Me.DataColumn151.ColumnName = "COIL_WT"
        '
        'DataColumn152
        '
        Me.DataColumn152.ColumnName = "DELIVERY_TO"
        '
        'DataColumn153
        '
        Me.DataColumn153.ColumnName = "I_DELIVERY_DATE"
        '
        'DataColumn154
        '
        Me.DataColumn154.ColumnName = "CONSIGNEE"
        '
        'DataColumn155
        '
        Me.DataColumn155.ColumnName = "SUP_NAME"
        '
        'DataColumn156
        '
        Me.DataColumn156.ColumnName = "SUBCON_FLAG"
        '
        'DataColumn157
        '
        Me.DataColumn157.ColumnName = "RUN_NO"
        '
        'DataColumn158
        '
        Me.DataColumn158.ColumnName = "PART_CODE"
        '
        'DataColumn159
        '
        Me.DataColumn159.ColumnName = "ACTUAL_COIL_WT"
        '
        'DataColumn160
        '
        Me.DataColumn160.ColumnName = "RUN_ORDER"
        '
        'DataColumn161
        '
        Me.DataColumn161.ColumnName = "CUT_ORDER"
        '
        'DataColumn162
        '
        Me.DataColumn162.ColumnName = "LIMIT_THICK_PLUS"
        '
        'DataColumn163
        '
        Me.DataColumn163.ColumnName = "LIMIT_THICK_MINUS"
        '
        'DataColumn164
        '
        Me.DataColumn164.ColumnName = "LIMIT_THICK_MIN"
        '
        'DataColumn165
        '
        Me.DataColumn165.ColumnName = "LIMIT_THICK_MAX"
        '
        'DataColumn166
        '
        Me.DataColumn166.ColumnName = "LIMIT_WIDTH_PLUS"
        '
        'DataColumn167
        '
        Me.DataColumn167.ColumnName = "LIMIT_WIDTH_MINUS"
        '
        'DataColumn168
        '
        Me.DataColumn168.ColumnName = "LIMIT_WIDTH_MIN"
        '
        'DataColumn169
        '
        Me.DataColumn169.ColumnName = "LIMIT_WIDTH_MAX"
        '
        'DataColumn170
        '
        Me.DataColumn170.ColumnName = "LIMIT_LENGTH_PLUS"
        '
        'DataColumn171
        '
        Me.DataColumn171.ColumnName = "LIMIT_LENGTH_MINUS"
        '
        'DataColumn172
        '
        Me.DataColumn172.ColumnName = "LIMIT_LENGTH_MIN"
        '
        'DataColumn173
        '
        Me.DataColumn173.ColumnName = "LIMIT_LENGTH_MAX"
        '
        'DataColumn174
        '
        Me.DataColumn174.ColumnName = "LIMIT_CROSS_PLUS"
        '
        'DataColumn175
        '
        Me.DataColumn175.ColumnName = "LIMIT_CROSS_MINUS"
        '
        'DataColumn176
        '
        Me.DataColumn176.ColumnName = "LIMIT_CROSS_MIN"
        '
        'DataColumn177
        '
        Me.DataColumn177.ColumnName = "LIMIT_CROSS_MAX"
        '
        'DataColumn178
        '
        Me.DataColumn178.ColumnName = "LIMIT_BURR_MAX"
        '
        'DataColumn179
        '
        Me.DataColumn179.ColumnName = "LIMIT_CAMBER_MAX"
        '
        'DataColumn180
        '
        Me.DataColumn180.ColumnName = "LIMIT_WAVE_MAX"
        '
        'DataColumn181
        '
        Me.DataColumn181.ColumnName = "LIMIT_FLATNESS_MAX"
        '
        'DataColumn182
        '
        Me.DataColumn182.ColumnName = "W1"
        '
        'DataColumn183
        '
        Me.DataColumn183.ColumnName = "W2"
        '
        'DataColumn184
        '
        Me.DataColumn184.ColumnName = "T1"
        '
        'DataColumn185
        '
        Me.DataColumn185.ColumnName = "T2"
        '
        'DataColumn186
        '
        Me.DataColumn186.ColumnName = "B1"
        '
        'DataColumn187
        '
        Me.DataColumn187.ColumnName = "B2"
        '
        'DataColumn188
        '
        Me.DataColumn188.ColumnName = "L1"
        '
        'DataColumn189
        '
        Me.DataColumn189.ColumnName = "L2"
        '
        'DataColumn190
        '
        Me.DataColumn190.ColumnName = "OD"
        '
        'DataColumn191
        '
        Me.DataColumn191.ColumnName = "C1"
        '
        'DataColumn192
        '
        Me.DataColumn192.ColumnName = "C2"
        '
        'DataColumn193
        '
        Me.DataColumn193.ColumnName = "P1"
        '
        'DataColumn194
        '
        Me.DataColumn194.ColumnName = "P2"
        '
        'DataColumn195
        '
        Me.DataColumn195.ColumnName = "BURR"
        '
        'DataColumn196
        '
        Me.DataColumn196.ColumnName = "WAVE"
        '
        'DataColumn197
        '
        Me.DataColumn197.ColumnName = "FLATNESS"
        '
        'DataColumn198
        '
        Me.DataColumn198.ColumnName = "PROBLEM"
        '
        'DataColumn199
        '
        Me.DataColumn199.ColumnName = "RANK"
        '
        'DataColumn200
        '
        Me.DataColumn200.ColumnName = "INSPECTION_REMARK"
        '
        'DataColumn201
        '
        Me.DataColumn201.ColumnName = "W1_C"
        '
        'DataColumn202
        '
        Me.DataColumn202.ColumnName = "W2_C"
        '
        'DataColumn203
        '
        Me.DataColumn203.ColumnName = "T1_C"
        '
        'DataColumn204
        '
        Me.DataColumn204.ColumnName = "T2_C"
        '
        'DataColumn205
        '
        Me.DataColumn205.ColumnName = "B1_C"
        '
        'DataColumn206
        '
        Me.DataColumn206.ColumnName = "B2_C"
        '
        'DataColumn207
        '
        Me.DataColumn207.ColumnName = "C1_C"
        '
        'DataColumn208
        '
        Me.DataColumn208.ColumnName = "C2_C"
        '
        'DataColumn209
        '
        Me.DataColumn209.ColumnName = "L1_C"
        '
        'DataColumn210
        '
        Me.DataColumn210.ColumnName = "L2_C"
        '
        'DataColumn211
        '
        Me.DataColumn211.ColumnName = "P1_C"
        '
        'DataColumn212
        '
        Me.DataColumn212.ColumnName = "P2_C"
        '
        'DataColumn213
        '
        Me.DataColumn213.ColumnName = "BURR_C"
        '
        'DataColumn214
        '
        Me.DataColumn214.ColumnName = "WAVE_C"
        '
        'DataColumn215
        '
        Me.DataColumn215.ColumnName = "FLATNESS_C"
        '
        'DataColumn216
        '
        Me.DataColumn216.ColumnName = "MC_SIZE"
        '
        'DataColumn217
        '
        Me.DataColumn217.ColumnName = "CUT_MACHINE"
        '
        'DataColumn218
        '
        Me.DataColumn218.ColumnName = "CUST_CODE"
        '
        'DataColumn219
        '
        Me.DataColumn219.ColumnName = "ACTUAL_CUST_DATE"
        '
        'DataColumn220
        '
        Me.DataColumn220.ColumnName = "MAT_SPEC"
        '
        'DataColumn221
        '
        Me.DataColumn221.ColumnName = "HEAT_NO"
        '
        'DataColumn222
        '
        Me.DataColumn222.ColumnName = "ACTUAL_CUT_DATE"
        '
        'DataColumn223
        '
        Me.DataColumn223.ColumnName = "TIMES"
        '
        'DataColumn224
        '
        Me.DataColumn224.ColumnName = "OK_COIL"
        '
        'DataColumn225
        '
        Me.DataColumn225.ColumnName = "NG_COIL"
        '
        'DataColumn226
        '
        Me.DataColumn226.ColumnName = "SP_COIL"
        '
        'DataColumn227
        '
        Me.DataColumn227.ColumnName = "ID"
        '
        'DataColumn228
        '
        Me.DataColumn228.ColumnName = "INSPECTION_USER_ID"
        '
        'DataColumn229
        '
        Me.DataColumn229.ColumnName = "FILM_COLOR"
        '
        'DataColumn230
        '
        Me.DataColumn230.ColumnName = "NO_FILM"
        '
        'DataColumn231
        '
        Me.DataColumn231.ColumnName = "EX_BESIDE"
        '
        'DataColumn232
        '
        Me.DataColumn232.ColumnName = "EX_ON_FIRE"
        '
        'DataColumn233
        '
        Me.DataColumn233.ColumnName = "BOTTOM_MELT"
        '
        'DataColumn234
        '
        Me.DataColumn234.ColumnName = "TOP_MELT"
        '
        'DataColumn235
        '
        Me.DataColumn235.ColumnName = "COLOR_TEXT"
        '
        'DataColumn236
        '
        Me.DataColumn236.ColumnName = "LENGTH_MC"
        '
        'DataColumn238
        '
        Me.DataColumn238.ColumnName = "F"
        '
        'DataColumn240
        '
        Me.DataColumn240.ColumnName = "F_C"
        '
        'GridView_FG
        '
        Me.GridView_FG.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView_FG.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_FG.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_FG.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView_FG.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO1, Me.colPART_CODE, Me.colSIZE1, Me.colCUST_PO_NO, Me.colCUST_CODE1, Me.colID1, Me.colOD1, Me.colACTUAL_PC, Me.colACTUAL_WT, Me.colST_AREA1, Me.colCOIL_DETAIL1, Me.colREMARK1, Me.colTOTAL_QTY1, Me.colTOTAL_WT1})
        Me.GridView_FG.GridControl = Me.GridControl_FG
        Me.GridView_FG.Name = "GridView_FG"
        Me.GridView_FG.OptionsCustomization.AllowColumnMoving = False
        Me.GridView_FG.OptionsCustomization.AllowFilter = False
        Me.GridView_FG.OptionsCustomization.AllowGroup = False
        Me.GridView_FG.OptionsCustomization.AllowSort = False
        Me.GridView_FG.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView_FG.OptionsView.ColumnAutoWidth = False
        Me.GridView_FG.OptionsView.ShowFooter = True
        Me.GridView_FG.OptionsView.ShowGroupPanel = False
        Me.GridView_FG.OptionsView.ShowIndicator = False
        '
        'colPACK_NO1
        '
        Me.colPACK_NO1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPACK_NO1.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO1.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO1.Caption = "Pallet No."
        Me.colPACK_NO1.FieldName = "PACK_NO"
        Me.colPACK_NO1.Name = "colPACK_NO1"
        Me.colPACK_NO1.OptionsColumn.AllowEdit = False
        Me.colPACK_NO1.OptionsColumn.AllowFocus = False
        Me.colPACK_NO1.Visible = True
        Me.colPACK_NO1.VisibleIndex = 0
        Me.colPACK_NO1.Width = 111
        '
        'colPART_CODE
        '
        Me.colPART_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPART_CODE.AppearanceHeader.Options.UseFont = True
        Me.colPART_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPART_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPART_CODE.Caption = "Part Code"
        Me.colPART_CODE.ColumnEdit = Me.ResPartCode_FG
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 1
        Me.colPART_CODE.Width = 93
        '
        'ResPartCode_FG
        '
        Me.ResPartCode_FG.AutoHeight = False
        Me.ResPartCode_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResPartCode_FG.Name = "ResPartCode_FG"
        '
        'colSIZE1
        '
        Me.colSIZE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE1.AppearanceHeader.Options.UseFont = True
        Me.colSIZE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE1.Caption = "Size"
        Me.colSIZE1.ColumnEdit = Me.ResSize_FG
        Me.colSIZE1.FieldName = "SIZE"
        Me.colSIZE1.Name = "colSIZE1"
        Me.colSIZE1.OptionsColumn.AllowEdit = False
        Me.colSIZE1.OptionsColumn.AllowFocus = False
        Me.colSIZE1.Visible = True
        Me.colSIZE1.VisibleIndex = 2
        Me.colSIZE1.Width = 101
        '
        'ResSize_FG
        '
        Me.ResSize_FG.AutoHeight = False
        Me.ResSize_FG.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.ResSize_FG.Mask.EditMask = "\d+(\.\d{1,3})X\d+(\.\d{1,2})?X((\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?|(COIL))"
        Me.ResSize_FG.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResSize_FG.Mask.ShowPlaceHolders = False
        Me.ResSize_FG.Name = "ResSize_FG"
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_PO_NO.AppearanceHeader.Options.UseFont = True
        Me.colCUST_PO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_PO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_PO_NO.Caption = "Cust P/O No."
        Me.colCUST_PO_NO.ColumnEdit = Me.RepCustPoNo_FG
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 3
        Me.colCUST_PO_NO.Width = 94
        '
        'RepCustPoNo_FG
        '
        Me.RepCustPoNo_FG.AutoHeight = False
        Me.RepCustPoNo_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepCustPoNo_FG.DataSource = Me.DataSet1
        Me.RepCustPoNo_FG.Name = "RepCustPoNo_FG"
        Me.RepCustPoNo_FG.NullText = ""
        Me.RepCustPoNo_FG.View = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colCUST_CODE1
        '
        Me.colCUST_CODE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_CODE1.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE1.Caption = "Customer"
        Me.colCUST_CODE1.FieldName = "CUST_CODE"
        Me.colCUST_CODE1.Name = "colCUST_CODE1"
        Me.colCUST_CODE1.OptionsColumn.AllowEdit = False
        Me.colCUST_CODE1.OptionsColumn.AllowFocus = False
        Me.colCUST_CODE1.Visible = True
        Me.colCUST_CODE1.VisibleIndex = 4
        Me.colCUST_CODE1.Width = 78
        '
        'colID1
        '
        Me.colID1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colID1.AppearanceHeader.Options.UseFont = True
        Me.colID1.AppearanceHeader.Options.UseTextOptions = True
        Me.colID1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID1.Caption = "ID"
        Me.colID1.FieldName = "ID"
        Me.colID1.Name = "colID1"
        Me.colID1.Visible = True
        Me.colID1.VisibleIndex = 5
        Me.colID1.Width = 42
        '
        'colOD1
        '
        Me.colOD1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colOD1.AppearanceHeader.Options.UseFont = True
        Me.colOD1.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD1.Caption = "OD"
        Me.colOD1.FieldName = "OD"
        Me.colOD1.Name = "colOD1"
        Me.colOD1.Visible = True
        Me.colOD1.VisibleIndex = 6
        Me.colOD1.Width = 38
        '
        'colACTUAL_PC
        '
        Me.colACTUAL_PC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_PC.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_PC.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_PC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_PC.Caption = "Actual PCs"
        Me.colACTUAL_PC.FieldName = "ACTUAL_PC"
        Me.colACTUAL_PC.Name = "colACTUAL_PC"
        Me.colACTUAL_PC.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_PC.Visible = True
        Me.colACTUAL_PC.VisibleIndex = 7
        Me.colACTUAL_PC.Width = 74
        '
        'colACTUAL_WT
        '
        Me.colACTUAL_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_WT.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_WT.Caption = "Actual Wt"
        Me.colACTUAL_WT.FieldName = "ACTUAL_WT"
        Me.colACTUAL_WT.Name = "colACTUAL_WT"
        Me.colACTUAL_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_WT.Visible = True
        Me.colACTUAL_WT.VisibleIndex = 8
        Me.colACTUAL_WT.Width = 70
        '
        'colST_AREA1
        '
        Me.colST_AREA1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA1.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA1.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA1.Caption = "ST Area"
        Me.colST_AREA1.ColumnEdit = Me.ResSTArea_FG
        Me.colST_AREA1.FieldName = "ST_AREA"
        Me.colST_AREA1.Name = "colST_AREA1"
        Me.colST_AREA1.Visible = True
        Me.colST_AREA1.VisibleIndex = 9
        Me.colST_AREA1.Width = 60
        '
        'ResSTArea_FG
        '
        Me.ResSTArea_FG.AutoHeight = False
        Me.ResSTArea_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResSTArea_FG.Name = "ResSTArea_FG"
        '
        'colCOIL_DETAIL1
        '
        Me.colCOIL_DETAIL1.Caption = "COIL DETAIL"
        Me.colCOIL_DETAIL1.ColumnEdit = Me.ResCoilDetail1
        Me.colCOIL_DETAIL1.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL1.Name = "colCOIL_DETAIL1"
        Me.colCOIL_DETAIL1.Visible = True
        Me.colCOIL_DETAIL1.VisibleIndex = 10
        Me.colCOIL_DETAIL1.Width = 83
        '
        'ResCoilDetail1
        '
        Me.ResCoilDetail1.AutoHeight = False
        Me.ResCoilDetail1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCoilDetail1.Name = "ResCoilDetail1"
        Me.ResCoilDetail1.PopupStartSize = New System.Drawing.Size(400, 200)
        '
        'colREMARK1
        '
        Me.colREMARK1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK1.AppearanceHeader.Options.UseFont = True
        Me.colREMARK1.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK1.Caption = "Remark"
        Me.colREMARK1.FieldName = "REMARK"
        Me.colREMARK1.Name = "colREMARK1"
        Me.colREMARK1.Visible = True
        Me.colREMARK1.VisibleIndex = 11
        Me.colREMARK1.Width = 142
        '
        'colTOTAL_QTY1
        '
        Me.colTOTAL_QTY1.Caption = "TOTAL QTY"
        Me.colTOTAL_QTY1.ColumnEdit = Me.Repn
        Me.colTOTAL_QTY1.FieldName = "TOTAL_QTY"
        Me.colTOTAL_QTY1.Name = "colTOTAL_QTY1"
        Me.colTOTAL_QTY1.OptionsColumn.AllowEdit = False
        Me.colTOTAL_QTY1.OptionsColumn.AllowFocus = False
        Me.colTOTAL_QTY1.Visible = True
        Me.colTOTAL_QTY1.VisibleIndex = 12
        '
        'colTOTAL_WT1
        '
        Me.colTOTAL_WT1.Caption = "TOTAL WT"
        Me.colTOTAL_WT1.ColumnEdit = Me.Repn3
        Me.colTOTAL_WT1.FieldName = "TOTAL_WT"
        Me.colTOTAL_WT1.Name = "colTOTAL_WT1"
        Me.colTOTAL_WT1.OptionsColumn.AllowEdit = False
        Me.colTOTAL_WT1.OptionsColumn.AllowFocus = False
        Me.colTOTAL_WT1.Visible = True
        Me.colTOTAL_WT1.VisibleIndex = 13
        '
        'ResCustPoNo_FG
        '
        Me.ResCustPoNo_FG.AutoHeight = False
    End Sub

End Class
