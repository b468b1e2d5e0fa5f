Partial Class CSP02
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataTable3 = New System.Data.DataTable()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MatspecLookUp1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemSTArea2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemWHCode2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCONSIGN_FLAG1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREMARK1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MatSpecComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemSTArea = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemWHCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LueLotNo = New DevExpress.XtraEditors.LookUpEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxWLDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TbxLCNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMakerCode = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbxYear = New DevExpress.XtraEditors.TextEdit()
        Me.DataTable4 = New System.Data.DataTable()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TbxCustPONO = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatspecLookUp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemSTArea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemWHCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatSpecComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemSTArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemWHCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.LueLotNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.tbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Location = New System.Drawing.Point(897, 120)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 8
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Location = New System.Drawing.Point(897, 167)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 9
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl2)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 214)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 491)
        Me.PanelControl3.TabIndex = 7
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(5, 275)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.ItemSTArea2, Me.ItemWHCode2, Me.RepositoryItemTextEdit1, Me.MatSpecComboBox1, Me.MatspecLookUp1})
        Me.GridControl2.Size = New System.Drawing.Size(982, 211)
        Me.GridControl2.TabIndex = 9
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3, Me.DataTable4})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn29, Me.DataColumn31, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "IN_FLAG"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "HEAT_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "COIL_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "OD"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ID"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "HRB"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "IN_QTY"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "IN_WT"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "GRADE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "ST_AREA"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "WH_CODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "IN_DATE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "REMARK"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "CONSIGN_FLAG"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "USED"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "SIZE"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "MAT_SPEC"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn20, Me.DataColumn19, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn30, Me.DataColumn32, Me.DataColumn36, Me.DataColumn37})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ITEM"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "MAT_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "HEAT_NO"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "COIL_NO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "IN_FLAG"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "OD"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "ID"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "HRB"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "IN_QTY"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "IN_WT"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "GRADE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "ST_AREA"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "WH_CODE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "IN_DATE"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "REMARK"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "CONSIGN_FLAG"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "SIZE"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "MAT_SPEC"
        '
        'DataTable3
        '
        Me.DataTable3.TableName = "Table3"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn32, Me.GridColumn31, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.colCONSIGN_FLAG1, Me.colREMARK1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "No."
        Me.GridColumn1.FieldName = "ITEM"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 40
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "In Flag"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn2.FieldName = "IN_FLAG"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 60
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "CSN-ID"
        Me.GridColumn3.FieldName = "MAT_NO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 90
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Heat No."
        Me.GridColumn4.FieldName = "HEAT_NO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowFocus = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 90
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Coil No."
        Me.GridColumn5.FieldName = "COIL_NO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 90
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "SIZE"
        Me.GridColumn32.FieldName = "SIZE"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 5
        Me.GridColumn32.Width = 121
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "MAT_SPEC"
        Me.GridColumn31.ColumnEdit = Me.MatspecLookUp1
        Me.GridColumn31.FieldName = "MAT_SPEC"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 6
        Me.GridColumn31.Width = 97
        '
        'MatspecLookUp1
        '
        Me.MatspecLookUp1.AutoHeight = False
        Me.MatspecLookUp1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MatspecLookUp1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "MAT_SPEC", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.MatspecLookUp1.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.AutoSearch
        Me.MatspecLookUp1.Name = "MatspecLookUp1"
        Me.MatspecLookUp1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "OD"
        Me.GridColumn6.FieldName = "OD"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        Me.GridColumn6.Width = 50
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "ID"
        Me.GridColumn7.FieldName = "ID"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 8
        Me.GridColumn7.Width = 50
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "MCP No."
        Me.GridColumn8.FieldName = "HRB"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 9
        Me.GridColumn8.Width = 70
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "QTY"
        Me.GridColumn9.FieldName = "IN_QTY"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 10
        Me.GridColumn9.Width = 80
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Net WT"
        Me.GridColumn10.FieldName = "IN_WT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 11
        Me.GridColumn10.Width = 80
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Grade"
        Me.GridColumn11.FieldName = "GRADE"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowFocus = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 12
        Me.GridColumn11.Width = 60
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "ST Area"
        Me.GridColumn12.ColumnEdit = Me.ItemSTArea2
        Me.GridColumn12.FieldName = "ST_AREA"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 13
        Me.GridColumn12.Width = 65
        '
        'ItemSTArea2
        '
        Me.ItemSTArea2.AutoHeight = False
        Me.ItemSTArea2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ItemSTArea2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ST_AREA", "ST Area", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AREA_NAME", "Area Name", 40)})
        Me.ItemSTArea2.DisplayMember = "ST_AREA"
        Me.ItemSTArea2.Name = "ItemSTArea2"
        Me.ItemSTArea2.NullText = ""
        Me.ItemSTArea2.ValueMember = "ST_AREA"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "WH Code"
        Me.GridColumn13.ColumnEdit = Me.ItemWHCode2
        Me.GridColumn13.FieldName = "WH_CODE"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 14
        Me.GridColumn13.Width = 70
        '
        'ItemWHCode2
        '
        Me.ItemWHCode2.AutoHeight = False
        Me.ItemWHCode2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ItemWHCode2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("WH_CODE", "WH Code", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("WH_NAME", "WH Name", 40)})
        Me.ItemWHCode2.DisplayMember = "WH_CODE"
        Me.ItemWHCode2.Name = "ItemWHCode2"
        Me.ItemWHCode2.NullText = ""
        Me.ItemWHCode2.ValueMember = "WH_CODE"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Actual IN Date"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn14.FieldName = "IN_DATE"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 15
        Me.GridColumn14.Width = 103
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colCONSIGN_FLAG1
        '
        Me.colCONSIGN_FLAG1.Caption = "Consignment"
        Me.colCONSIGN_FLAG1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colCONSIGN_FLAG1.FieldName = "CONSIGN_FLAG"
        Me.colCONSIGN_FLAG1.Name = "colCONSIGN_FLAG1"
        Me.colCONSIGN_FLAG1.OptionsColumn.AllowEdit = False
        Me.colCONSIGN_FLAG1.OptionsColumn.AllowFocus = False
        Me.colCONSIGN_FLAG1.Visible = True
        Me.colCONSIGN_FLAG1.VisibleIndex = 16
        Me.colCONSIGN_FLAG1.Width = 98
        '
        'colREMARK1
        '
        Me.colREMARK1.Caption = "Remark"
        Me.colREMARK1.FieldName = "REMARK"
        Me.colREMARK1.Name = "colREMARK1"
        Me.colREMARK1.Visible = True
        Me.colREMARK1.VisibleIndex = 17
        '
        'MatSpecComboBox1
        '
        Me.MatSpecComboBox1.AutoHeight = False
        Me.MatSpecComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.MatSpecComboBox1.Name = "MatSpecComboBox1"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.Location = New System.Drawing.Point(5, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(218, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Not Check IN Master Coil List"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 27)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.ItemSTArea, Me.ItemWHCode, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(982, 211)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn18, Me.GridColumn17, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn28, Me.GridColumn30, Me.GridColumn26, Me.GridColumn27, Me.GridColumn29, Me.GridColumn33, Me.GridColumn34})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "No."
        Me.GridColumn15.FieldName = "ITEM"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.AllowFocus = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 40
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "In Flag"
        Me.GridColumn16.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn16.FieldName = "IN_FLAG"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 60
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit2.ValueChecked = "*"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = Nothing
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "CSN-ID"
        Me.GridColumn19.FieldName = "MAT_NO"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowFocus = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        Me.GridColumn19.Width = 90
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Heat No."
        Me.GridColumn20.FieldName = "HEAT_NO"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.AllowFocus = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 3
        Me.GridColumn20.Width = 90
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Coil No."
        Me.GridColumn21.FieldName = "COIL_NO"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowFocus = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 4
        Me.GridColumn21.Width = 90
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "SIZE"
        Me.GridColumn18.FieldName = "SIZE"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowFocus = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "MAT_SPEC"
        Me.GridColumn17.FieldName = "MAT_SPEC"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "OD"
        Me.GridColumn22.FieldName = "OD"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.AllowFocus = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 7
        Me.GridColumn22.Width = 50
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "ID"
        Me.GridColumn23.FieldName = "ID"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.AllowFocus = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 8
        Me.GridColumn23.Width = 50
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "HRB"
        Me.GridColumn24.FieldName = "HRB"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.OptionsColumn.AllowFocus = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 9
        Me.GridColumn24.Width = 50
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Sheet"
        Me.GridColumn25.FieldName = "IN_QTY"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.OptionsColumn.AllowFocus = False
        Me.GridColumn25.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 10
        Me.GridColumn25.Width = 80
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Net WT"
        Me.GridColumn28.FieldName = "IN_WT"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.AllowFocus = False
        Me.GridColumn28.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 11
        Me.GridColumn28.Width = 80
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Grade"
        Me.GridColumn30.FieldName = "GRADE"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.AllowFocus = False
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 12
        Me.GridColumn30.Width = 60
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "ST Area"
        Me.GridColumn26.ColumnEdit = Me.ItemSTArea
        Me.GridColumn26.FieldName = "ST_AREA"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.AllowFocus = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 13
        Me.GridColumn26.Width = 65
        '
        'ItemSTArea
        '
        Me.ItemSTArea.AutoHeight = False
        Me.ItemSTArea.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ItemSTArea.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ST_AREA", "ST Area", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AREA_NAME", "Area Name", 40)})
        Me.ItemSTArea.DisplayMember = "ST_AREA"
        Me.ItemSTArea.Name = "ItemSTArea"
        Me.ItemSTArea.NullText = ""
        Me.ItemSTArea.ValueMember = "ST_AREA"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "WH Code"
        Me.GridColumn27.ColumnEdit = Me.ItemWHCode
        Me.GridColumn27.FieldName = "WH_CODE"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.AllowFocus = False
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 14
        Me.GridColumn27.Width = 70
        '
        'ItemWHCode
        '
        Me.ItemWHCode.AutoHeight = False
        Me.ItemWHCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ItemWHCode.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("WH_CODE", "WH Code", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("WH_NAME", "WH Name", 40)})
        Me.ItemWHCode.DisplayMember = "WH_CODE"
        Me.ItemWHCode.Name = "ItemWHCode"
        Me.ItemWHCode.NullText = ""
        Me.ItemWHCode.ValueMember = "WH_CODE"
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Actual IN Date"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.GridColumn29.FieldName = "IN_DATE"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.AllowFocus = False
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 15
        Me.GridColumn29.Width = 103
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Consignment"
        Me.GridColumn33.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn33.FieldName = "CONSIGN_FLAG"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.AllowFocus = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 16
        Me.GridColumn33.Width = 97
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Remark"
        Me.GridColumn34.FieldName = "REMARK"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.OptionsColumn.AllowFocus = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 17
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(5, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(245, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Aready Check IN Master Coil List"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LueLotNo)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.TbxContractNo)
        Me.PanelControl2.Controls.Add(Me.TbxWLDate)
        Me.PanelControl2.Controls.Add(Me.Label15)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxLCNo)
        Me.PanelControl2.Controls.Add(Me.TbxMakerCode)
        Me.PanelControl2.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxPONo)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.TbxCustPONO)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 152)
        Me.PanelControl2.TabIndex = 6
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LueLotNo
        '
        Me.LueLotNo.EnterMoveNextControl = True
        Me.LueLotNo.Location = New System.Drawing.Point(466, 18)
        Me.LueLotNo.Name = "LueLotNo"
        Me.LueLotNo.Size = New System.Drawing.Size(80, 20)
        Me.LueLotNo.TabIndex = 18
        Me.LueLotNo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "Lot No.", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPEC", "Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30)})
        Me.LueLotNo.Properties.DisplayMember = "ITEM"
        Me.LueLotNo.Properties.ValueMember = "ITEM"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(375, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Lot No. :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxContractNo
        '
        Me.TbxContractNo.Location = New System.Drawing.Point(466, 70)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Properties.ReadOnly = True
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 6
        Me.TbxContractNo.TabStop = False
        '
        'TbxWLDate
        '
        Me.TbxWLDate.Location = New System.Drawing.Point(466, 44)
        Me.TbxWLDate.Name = "TbxWLDate"
        Me.TbxWLDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWLDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWLDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWLDate.Properties.ReadOnly = True
        Me.TbxWLDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxWLDate.TabIndex = 4
        Me.TbxWLDate.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(350, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 16)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Contract No. :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(353, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Weight List Date :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLCNo
        '
        Me.TbxLCNo.Location = New System.Drawing.Point(134, 96)
        Me.TbxLCNo.Name = "TbxLCNo"
        Me.TbxLCNo.Properties.ReadOnly = True
        Me.TbxLCNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxLCNo.TabIndex = 7
        Me.TbxLCNo.TabStop = False
        '
        'TbxMakerCode
        '
        Me.TbxMakerCode.Location = New System.Drawing.Point(134, 45)
        Me.TbxMakerCode.Name = "TbxMakerCode"
        Me.TbxMakerCode.Properties.ReadOnly = True
        Me.TbxMakerCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMakerCode.TabIndex = 3
        Me.TbxMakerCode.TabStop = False
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.Location = New System.Drawing.Point(134, 70)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Properties.ReadOnly = True
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 5
        Me.TbxOrderNo.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(43, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "L/C No. :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(43, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Order No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(43, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Maker Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPONo
        '
        Me.TbxPONo.EnterMoveNextControl = True
        Me.TbxPONo.Location = New System.Drawing.Point(134, 17)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(43, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "PO No. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = ""
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 50)
        Me.PanelControl1.TabIndex = 5
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSP02)   MASTER COIL RECEIVEING #2"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(901, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 15)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "YEAR"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbxYear
        '
        Me.tbxYear.Location = New System.Drawing.Point(900, 67)
        Me.tbxYear.Name = "tbxYear"
        Me.tbxYear.Properties.Mask.EditMask = "f"
        Me.tbxYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxYear.Properties.ReadOnly = True
        Me.tbxYear.Size = New System.Drawing.Size(98, 39)
        Me.tbxYear.TabIndex = 35
        Me.tbxYear.TabStop = False
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn38})
        Me.DataTable4.TableName = "Table4"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "Column1"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(43, 126)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Cust PO No. :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustPONO
        '
        Me.TbxCustPONO.EnterMoveNextControl = True
        Me.TbxCustPONO.Location = New System.Drawing.Point(134, 122)
        Me.TbxCustPONO.Name = "TbxCustPONO"
        Me.TbxCustPONO.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustPONO.TabIndex = 31
        '
        'CSP02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.tbxYear)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP02"
        Me.Text = "[CSP02] MASTER COIL RECEIVEING #2"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatspecLookUp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemSTArea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemWHCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatSpecComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemSTArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemWHCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.LueLotNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.tbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
