<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP02_SUBCON
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCHECK_IN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemCheckIn = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHEAT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHRB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRADE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemSTArea = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colWH_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemWHCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ItemINDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCONSIGN_FLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.CboLotNo = New DevExpress.XtraEditors.ComboBoxEdit()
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
        Me.TbxInNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.tbxYear = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatspecLookUp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemSTArea2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemWHCode2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatSpecComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemSTArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemWHCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemINDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CboLotNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 120)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 8
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 167)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 9
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3})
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
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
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
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn32.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn32.AppearanceHeader.Options.UseFont = True
        Me.GridColumn32.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.Caption = "SIZE"
        Me.GridColumn32.FieldName = "SIZE"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 5
        Me.GridColumn32.Width = 121
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn31.AppearanceHeader.Options.UseFont = True
        Me.GridColumn31.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn8.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn8.AppearanceHeader.Options.UseFont = True
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn9.AppearanceHeader.Options.UseFont = True
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn10.AppearanceHeader.Options.UseFont = True
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn11.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn11.AppearanceHeader.Options.UseFont = True
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn12.AppearanceHeader.Options.UseFont = True
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn13.AppearanceHeader.Options.UseFont = True
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn14.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn14.AppearanceHeader.Options.UseFont = True
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.colCONSIGN_FLAG1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCONSIGN_FLAG1.AppearanceHeader.Options.UseFont = True
        Me.colCONSIGN_FLAG1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCONSIGN_FLAG1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.colREMARK1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK1.AppearanceHeader.Options.UseFont = True
        Me.colREMARK1.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkRed
        Me.Label7.Location = New System.Drawing.Point(5, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(218, 16)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Not Check IN Master Coil List"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 27)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ItemCheckIn, Me.ItemSTArea, Me.ItemWHCode, Me.ItemINDate})
        Me.GridControl1.Size = New System.Drawing.Size(982, 211)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.colCHECK_IN, Me.colMAT_NO, Me.colHEAT_NO, Me.colCOIL_NO, Me.GridColumn18, Me.GridColumn17, Me.colOD, Me.colID, Me.colHRB, Me.colIN_QTY, Me.colIN_WT, Me.colGRADE, Me.colST_AREA, Me.colWH_CODE, Me.colIN_DATE, Me.colCONSIGN_FLAG, Me.colREMARK})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colitem
        '
        Me.colitem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colitem.AppearanceHeader.Options.UseFont = True
        Me.colitem.AppearanceHeader.Options.UseTextOptions = True
        Me.colitem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colitem.Caption = "No."
        Me.colitem.FieldName = "ITEM"
        Me.colitem.Name = "colitem"
        Me.colitem.OptionsColumn.AllowEdit = False
        Me.colitem.OptionsColumn.AllowFocus = False
        Me.colitem.Visible = True
        Me.colitem.VisibleIndex = 0
        Me.colitem.Width = 40
        '
        'colCHECK_IN
        '
        Me.colCHECK_IN.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCHECK_IN.AppearanceHeader.Options.UseFont = True
        Me.colCHECK_IN.AppearanceHeader.Options.UseTextOptions = True
        Me.colCHECK_IN.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCHECK_IN.Caption = "In Flag"
        Me.colCHECK_IN.ColumnEdit = Me.ItemCheckIn
        Me.colCHECK_IN.FieldName = "IN_FLAG"
        Me.colCHECK_IN.Name = "colCHECK_IN"
        Me.colCHECK_IN.Visible = True
        Me.colCHECK_IN.VisibleIndex = 1
        Me.colCHECK_IN.Width = 60
        '
        'ItemCheckIn
        '
        Me.ItemCheckIn.AutoHeight = False
        Me.ItemCheckIn.Name = "ItemCheckIn"
        Me.ItemCheckIn.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ItemCheckIn.ValueChecked = "*"
        Me.ItemCheckIn.ValueUnchecked = Nothing
        '
        'colMAT_NO
        '
        Me.colMAT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colMAT_NO.AppearanceHeader.Options.UseFont = True
        Me.colMAT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_NO.Caption = "CSN-ID"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.OptionsColumn.AllowEdit = False
        Me.colMAT_NO.OptionsColumn.AllowFocus = False
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 2
        Me.colMAT_NO.Width = 90
        '
        'colHEAT_NO
        '
        Me.colHEAT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colHEAT_NO.AppearanceHeader.Options.UseFont = True
        Me.colHEAT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colHEAT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHEAT_NO.Caption = "Heat No."
        Me.colHEAT_NO.FieldName = "HEAT_NO"
        Me.colHEAT_NO.Name = "colHEAT_NO"
        Me.colHEAT_NO.OptionsColumn.AllowEdit = False
        Me.colHEAT_NO.OptionsColumn.AllowFocus = False
        Me.colHEAT_NO.Visible = True
        Me.colHEAT_NO.VisibleIndex = 3
        Me.colHEAT_NO.Width = 90
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colCOIL_NO.AppearanceHeader.Options.UseFont = True
        Me.colCOIL_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colCOIL_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCOIL_NO.Caption = "Coil No."
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.OptionsColumn.AllowEdit = False
        Me.colCOIL_NO.OptionsColumn.AllowFocus = False
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 4
        Me.colCOIL_NO.Width = 90
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn18.AppearanceHeader.Options.UseFont = True
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.GridColumn17.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn17.AppearanceHeader.Options.UseFont = True
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "MAT_SPEC"
        Me.GridColumn17.FieldName = "MAT_SPEC"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowFocus = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        '
        'colOD
        '
        Me.colOD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colOD.AppearanceHeader.Options.UseFont = True
        Me.colOD.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD.Caption = "OD"
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.OptionsColumn.AllowEdit = False
        Me.colOD.OptionsColumn.AllowFocus = False
        Me.colOD.Visible = True
        Me.colOD.VisibleIndex = 7
        Me.colOD.Width = 50
        '
        'colID
        '
        Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colID.AppearanceHeader.Options.UseFont = True
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 8
        Me.colID.Width = 50
        '
        'colHRB
        '
        Me.colHRB.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colHRB.AppearanceHeader.Options.UseFont = True
        Me.colHRB.AppearanceHeader.Options.UseTextOptions = True
        Me.colHRB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHRB.Caption = "HRB"
        Me.colHRB.FieldName = "HRB"
        Me.colHRB.Name = "colHRB"
        Me.colHRB.OptionsColumn.AllowEdit = False
        Me.colHRB.OptionsColumn.AllowFocus = False
        Me.colHRB.Visible = True
        Me.colHRB.VisibleIndex = 9
        Me.colHRB.Width = 50
        '
        'colIN_QTY
        '
        Me.colIN_QTY.AppearanceCell.Options.UseTextOptions = True
        Me.colIN_QTY.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIN_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colIN_QTY.AppearanceHeader.Options.UseFont = True
        Me.colIN_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colIN_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIN_QTY.Caption = "Sheet"
        Me.colIN_QTY.FieldName = "IN_QTY"
        Me.colIN_QTY.Name = "colIN_QTY"
        Me.colIN_QTY.OptionsColumn.AllowEdit = False
        Me.colIN_QTY.OptionsColumn.AllowFocus = False
        Me.colIN_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_QTY.Visible = True
        Me.colIN_QTY.VisibleIndex = 10
        Me.colIN_QTY.Width = 80
        '
        'colIN_WT
        '
        Me.colIN_WT.AppearanceCell.Options.UseTextOptions = True
        Me.colIN_WT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIN_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colIN_WT.AppearanceHeader.Options.UseFont = True
        Me.colIN_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colIN_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIN_WT.Caption = "Net WT"
        Me.colIN_WT.FieldName = "IN_WT"
        Me.colIN_WT.Name = "colIN_WT"
        Me.colIN_WT.OptionsColumn.AllowEdit = False
        Me.colIN_WT.OptionsColumn.AllowFocus = False
        Me.colIN_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_WT.Visible = True
        Me.colIN_WT.VisibleIndex = 11
        Me.colIN_WT.Width = 80
        '
        'colGRADE
        '
        Me.colGRADE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colGRADE.AppearanceHeader.Options.UseFont = True
        Me.colGRADE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGRADE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGRADE.Caption = "Grade"
        Me.colGRADE.FieldName = "GRADE"
        Me.colGRADE.Name = "colGRADE"
        Me.colGRADE.OptionsColumn.AllowEdit = False
        Me.colGRADE.OptionsColumn.AllowFocus = False
        Me.colGRADE.Visible = True
        Me.colGRADE.VisibleIndex = 12
        Me.colGRADE.Width = 60
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.ColumnEdit = Me.ItemSTArea
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.OptionsColumn.AllowEdit = False
        Me.colST_AREA.OptionsColumn.AllowFocus = False
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 13
        Me.colST_AREA.Width = 65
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
        'colWH_CODE
        '
        Me.colWH_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWH_CODE.AppearanceHeader.Options.UseFont = True
        Me.colWH_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colWH_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWH_CODE.Caption = "WH Code"
        Me.colWH_CODE.ColumnEdit = Me.ItemWHCode
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.OptionsColumn.AllowEdit = False
        Me.colWH_CODE.OptionsColumn.AllowFocus = False
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 14
        Me.colWH_CODE.Width = 70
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
        'colIN_DATE
        '
        Me.colIN_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colIN_DATE.AppearanceHeader.Options.UseFont = True
        Me.colIN_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colIN_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIN_DATE.Caption = "Actual IN Date"
        Me.colIN_DATE.ColumnEdit = Me.ItemINDate
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.OptionsColumn.AllowEdit = False
        Me.colIN_DATE.OptionsColumn.AllowFocus = False
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 15
        Me.colIN_DATE.Width = 103
        '
        'ItemINDate
        '
        Me.ItemINDate.AutoHeight = False
        Me.ItemINDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ItemINDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ItemINDate.Mask.ShowPlaceHolders = False
        Me.ItemINDate.Name = "ItemINDate"
        '
        'colCONSIGN_FLAG
        '
        Me.colCONSIGN_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCONSIGN_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colCONSIGN_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colCONSIGN_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCONSIGN_FLAG.Caption = "Consignment"
        Me.colCONSIGN_FLAG.ColumnEdit = Me.ItemCheckIn
        Me.colCONSIGN_FLAG.FieldName = "CONSIGN_FLAG"
        Me.colCONSIGN_FLAG.Name = "colCONSIGN_FLAG"
        Me.colCONSIGN_FLAG.OptionsColumn.AllowEdit = False
        Me.colCONSIGN_FLAG.OptionsColumn.AllowFocus = False
        Me.colCONSIGN_FLAG.Visible = True
        Me.colCONSIGN_FLAG.VisibleIndex = 16
        Me.colCONSIGN_FLAG.Width = 97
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
        Me.colREMARK.OptionsColumn.AllowEdit = False
        Me.colREMARK.OptionsColumn.AllowFocus = False
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 17
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(5, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(245, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Aready Check IN Master Coil List"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.CboLotNo)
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
        Me.PanelControl2.Controls.Add(Me.TbxInNo)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 152)
        Me.PanelControl2.TabIndex = 6
        Me.PanelControl2.Text = "PanelControl2"
        '
        'CboLotNo
        '
        Me.CboLotNo.EnterMoveNextControl = True
        Me.CboLotNo.Location = New System.Drawing.Point(466, 18)
        Me.CboLotNo.Name = "CboLotNo"
        Me.CboLotNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboLotNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboLotNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboLotNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboLotNo.Size = New System.Drawing.Size(60, 20)
        Me.CboLotNo.TabIndex = 18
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
        'TbxInNo
        '
        Me.TbxInNo.EnterMoveNextControl = True
        Me.TbxInNo.Location = New System.Drawing.Point(134, 17)
        Me.TbxInNo.Name = "TbxInNo"
        Me.TbxInNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxInNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxInNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxInNo.Properties.Mask.EditMask = "I\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxInNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(43, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "In No. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "(IYYMM999)"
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
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 50)
        Me.PanelControl1.TabIndex = 5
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
        Me.LabelControl1.Text = "(CSP02_SUBCON)   โปรแกรมกรอกรับ MASTER COIL RECEIVEING #2 FOR SUBCON"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.DarkGray
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.Location = New System.Drawing.Point(901, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 15)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "YEAR"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbxYear
        '
        Me.tbxYear.EditValue = "2014"
        Me.tbxYear.Location = New System.Drawing.Point(900, 67)
        Me.tbxYear.Name = "tbxYear"
        Me.tbxYear.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxYear.Properties.Appearance.Options.UseFont = True
        Me.tbxYear.Properties.Appearance.Options.UseTextOptions = True
        Me.tbxYear.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbxYear.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.tbxYear.Properties.Mask.EditMask = "f"
        Me.tbxYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxYear.Properties.ReadOnly = True
        Me.tbxYear.Size = New System.Drawing.Size(98, 39)
        Me.tbxYear.TabIndex = 35
        Me.tbxYear.TabStop = False
        '
        'CSP02_SUBCON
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
        Me.Name = "CSP02_SUBCON"
        Me.Text = "CSP02_SUBCON"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatspecLookUp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemSTArea2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemWHCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatSpecComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemSTArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemWHCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemINDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CboLotNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.tbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colitem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCHECK_IN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemCheckIn As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHEAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHRB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRADE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colST_AREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemSTArea As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colWH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemWHCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemINDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TbxContractNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWLDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxLCNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMakerCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxInNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboLotNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colCONSIGN_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataTable3 As System.Data.DataTable
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MatspecLookUp1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemSTArea2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemWHCode2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCONSIGN_FLAG1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MatSpecComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents tbxYear As DevExpress.XtraEditors.TextEdit
End Class
