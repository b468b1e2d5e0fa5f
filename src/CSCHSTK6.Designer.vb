Partial Class CSCHSTK6
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataTable3 = New System.Data.DataTable
        Me.DataTable4 = New System.Data.DataTable
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxOutDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxInputDate = New DevExpress.XtraEditors.TextEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ItemSTArea = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.ItemWHCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit
        Me.GTbxQty = New DevExpress.XtraEditors.TextEdit
        Me.GTbxStArea = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.TbxCheckStockMatNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LueImportType = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxJISNo = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxPriceUSD = New DevExpress.XtraEditors.TextEdit
        Me.TbxPriceBath = New DevExpress.XtraEditors.TextEdit
        Me.TbxCerti = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxCertiDate = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxVSSL = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.GTbxSpec = New TextBoxWithSearch
        Me.GTbxSize = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxMatCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxMillNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.TbxWLDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxMakerCode = New TextBoxWithSearch
        Me.TbxMakerName = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxLCNo = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GTbxCustomer = New TextBoxWithSearch
        Me.GChkConsignment = New DevExpress.XtraEditors.CheckEdit
        Me.GTbxGrade = New DevExpress.XtraEditors.TextEdit
        Me.GTbxWT = New DevExpress.XtraEditors.TextEdit
        Me.GTbxHRB = New DevExpress.XtraEditors.TextEdit
        Me.GTbxID = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOD = New DevExpress.XtraEditors.TextEdit
        Me.GTbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BtnInput = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.colIN_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInputDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemSTArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemWHCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxStArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckStockMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueImportType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJISNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPriceUSD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPriceBath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCerti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCertiDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVSSL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GChkConsignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxHRB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3, Me.DataTable4})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn20, Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn21})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "MAT_NO"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "QTY"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "WT"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ST_AREA"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SELECTED"
        Me.DataColumn4.DataType = GetType(Boolean)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "TYPE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "INVOICE_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "IN_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "MAT_CODE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "SIZE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "IN_NO"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn10, Me.DataColumn11, Me.DataColumn13, Me.DataColumn14, Me.DataColumn5, Me.DataColumn9, Me.DataColumn12, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "REMAIN_QTY"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "REMAIN_WT"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "ST_AREA"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MAT_NO"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "TYPE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "MAT_CODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "SIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "in_no"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "ORDER_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "CONTRACT_NO"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "HEAT_NO"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "MAKER_CODE"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "WL_DATE"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "OD"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "ID"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "IN_NO"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "VSSL_NAME"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "CSRT_NO"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "CERT_DATE"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "UNIT_PRICE_THB"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "UNIT_PRICE_USD"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "JIS_NO"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "IMPORT_TYPE"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "CUST_CODE"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "COMMODITY"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "LC_NO"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "MAT_SPEC"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "HRB"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "GRADE"
        '
        'DataTable3
        '
        Me.DataTable3.TableName = "Table3"
        '
        'DataTable4
        '
        Me.DataTable4.TableName = "Table4"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(319, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 16)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Out Date :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Visible = False
        '
        'TbxOutDate
        '
        Me.TbxOutDate.EnterMoveNextControl = True
        Me.TbxOutDate.Location = New System.Drawing.Point(431, 5)
        Me.TbxOutDate.Name = "TbxOutDate"
        Me.TbxOutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutDate.TabIndex = 77
        Me.TbxOutDate.Visible = False
        '
        'TbxInputDate
        '
        Me.TbxInputDate.EnterMoveNextControl = True
        Me.TbxInputDate.Location = New System.Drawing.Point(767, 5)
        Me.TbxInputDate.Name = "TbxInputDate"
        Me.TbxInputDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInputDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInputDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInputDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInputDate.TabIndex = 74
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.[False]
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn30.AppearanceHeader.Options.UseFont = True
        Me.GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.Caption = "ST_AREA"
        Me.GridColumn30.FieldName = "ST_AREA"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 6
        Me.GridColumn30.Width = 95
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn28.AppearanceHeader.Options.UseFont = True
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "WT"
        Me.GridColumn28.FieldName = "REMAIN_WT"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.AllowFocus = False
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 5
        Me.GridColumn28.Width = 59
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn29.AppearanceHeader.Options.UseFont = True
        Me.GridColumn29.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.Caption = "QTY"
        Me.GridColumn29.FieldName = "REMAIN_QTY"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 4
        Me.GridColumn29.Width = 57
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
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BtnDel)
        Me.PanelControl2.Controls.Add(Me.BtnUpdate)
        Me.PanelControl2.Controls.Add(Me.CheckEdit1)
        Me.PanelControl2.Controls.Add(Me.GTbxQty)
        Me.PanelControl2.Controls.Add(Me.GTbxStArea)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.TbxCheckStockMatNo)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LueImportType)
        Me.PanelControl2.Controls.Add(Me.TbxJISNo)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.Label20)
        Me.PanelControl2.Controls.Add(Me.TbxPriceUSD)
        Me.PanelControl2.Controls.Add(Me.TbxPriceBath)
        Me.PanelControl2.Controls.Add(Me.TbxCerti)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.TbxCertiDate)
        Me.PanelControl2.Controls.Add(Me.Label19)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.TbxVSSL)
        Me.PanelControl2.Controls.Add(Me.Label18)
        Me.PanelControl2.Controls.Add(Me.GTbxSpec)
        Me.PanelControl2.Controls.Add(Me.GTbxSize)
        Me.PanelControl2.Controls.Add(Me.GTbxMatCode)
        Me.PanelControl2.Controls.Add(Me.GTbxMillNo)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.LabelControl19)
        Me.PanelControl2.Controls.Add(Me.LabelControl20)
        Me.PanelControl2.Controls.Add(Me.TbxWLDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.TbxMakerCode)
        Me.PanelControl2.Controls.Add(Me.TbxMakerName)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.TbxLCNo)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl2.Controls.Add(Me.TbxContractNo)
        Me.PanelControl2.Controls.Add(Me.Label15)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.GTbxCustomer)
        Me.PanelControl2.Controls.Add(Me.GChkConsignment)
        Me.PanelControl2.Controls.Add(Me.GTbxGrade)
        Me.PanelControl2.Controls.Add(Me.GTbxWT)
        Me.PanelControl2.Controls.Add(Me.GTbxHRB)
        Me.PanelControl2.Controls.Add(Me.GTbxID)
        Me.PanelControl2.Controls.Add(Me.GTbxOD)
        Me.PanelControl2.Controls.Add(Me.GTbxCoilNo)
        Me.PanelControl2.Controls.Add(Me.GTbxMatNo)
        Me.PanelControl2.Controls.Add(Me.LabelControl10)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.GridControl2)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.TbxOutDate)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxInputDate)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.BtnInput)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton3)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 61)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1004, 650)
        Me.PanelControl2.TabIndex = 67
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.Appearance.Options.UseFont = True
        Me.BtnDel.Location = New System.Drawing.Point(859, 312)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(107, 41)
        Me.BtnDel.TabIndex = 158
        Me.BtnDel.Text = "DELETE"
        '
        'BtnUpdate
        '
        Me.BtnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdate.Appearance.Options.UseFont = True
        Me.BtnUpdate.Location = New System.Drawing.Point(859, 265)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(107, 41)
        Me.BtnUpdate.TabIndex = 157
        Me.BtnUpdate.Text = "UPDATE"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(754, 398)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "BOI"
        Me.CheckEdit1.Size = New System.Drawing.Size(83, 19)
        Me.CheckEdit1.TabIndex = 153
        '
        'GTbxQty
        '
        Me.GTbxQty.EnterMoveNextControl = True
        Me.GTbxQty.Location = New System.Drawing.Point(361, 400)
        Me.GTbxQty.Name = "GTbxQty"
        Me.GTbxQty.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxQty.Properties.Mask.EditMask = "d"
        Me.GTbxQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxQty.Size = New System.Drawing.Size(79, 20)
        Me.GTbxQty.TabIndex = 23
        '
        'GTbxStArea
        '
        Me.GTbxStArea.EnterMoveNextControl = True
        Me.GTbxStArea.Location = New System.Drawing.Point(673, 400)
        Me.GTbxStArea.Name = "GTbxStArea"
        Me.GTbxStArea.Size = New System.Drawing.Size(75, 20)
        Me.GTbxStArea.TabIndex = 26
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl15.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl15.Location = New System.Drawing.Point(673, 380)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(75, 20)
        Me.LabelControl15.TabIndex = 149
        Me.LabelControl15.Text = "ST AREA"
        '
        'TbxCheckStockMatNo
        '
        Me.TbxCheckStockMatNo.EnterMoveNextControl = True
        Me.TbxCheckStockMatNo.Location = New System.Drawing.Point(120, 350)
        Me.TbxCheckStockMatNo.Name = "TbxCheckStockMatNo"
        Me.TbxCheckStockMatNo.Size = New System.Drawing.Size(144, 20)
        Me.TbxCheckStockMatNo.TabIndex = 13
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(120, 330)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(144, 20)
        Me.LabelControl2.TabIndex = 148
        Me.LabelControl2.Text = "Check stock MAT NO."
        '
        'LueImportType
        '
        Me.LueImportType.EditValue = "<Null>"
        Me.LueImportType.EnterMoveNextControl = True
        Me.LueImportType.Location = New System.Drawing.Point(417, 295)
        Me.LueImportType.Name = "LueImportType"
        Me.LueImportType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueImportType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IMPORT_DESC", "IMPORT_TYPE", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueImportType.Properties.NullText = ""
        Me.LueImportType.Properties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Simple
        Me.LueImportType.Properties.PopupSizeable = False
        Me.LueImportType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueImportType.Properties.ShowFooter = False
        Me.LueImportType.Properties.ShowHeader = False
        Me.LueImportType.Properties.ShowLines = False
        Me.LueImportType.Size = New System.Drawing.Size(398, 20)
        Me.LueImportType.TabIndex = 12
        '
        'TbxJISNo
        '
        Me.TbxJISNo.EnterMoveNextControl = True
        Me.TbxJISNo.Location = New System.Drawing.Point(95, 295)
        Me.TbxJISNo.Name = "TbxJISNo"
        Me.TbxJISNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJISNo.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 299)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "JIS No. :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(301, 298)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 16)
        Me.Label20.TabIndex = 144
        Me.Label20.Text = "Type of Imported :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPriceUSD
        '
        Me.TbxPriceUSD.EnterMoveNextControl = True
        Me.TbxPriceUSD.Location = New System.Drawing.Point(202, 271)
        Me.TbxPriceUSD.Name = "TbxPriceUSD"
        Me.TbxPriceUSD.Properties.Mask.EditMask = "f"
        Me.TbxPriceUSD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPriceUSD.Size = New System.Drawing.Size(59, 20)
        Me.TbxPriceUSD.TabIndex = 8
        '
        'TbxPriceBath
        '
        Me.TbxPriceBath.EnterMoveNextControl = True
        Me.TbxPriceBath.Location = New System.Drawing.Point(95, 270)
        Me.TbxPriceBath.Name = "TbxPriceBath"
        Me.TbxPriceBath.Properties.Mask.EditMask = "f"
        Me.TbxPriceBath.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPriceBath.Size = New System.Drawing.Size(59, 20)
        Me.TbxPriceBath.TabIndex = 7
        '
        'TbxCerti
        '
        Me.TbxCerti.EnterMoveNextControl = True
        Me.TbxCerti.Location = New System.Drawing.Point(431, 269)
        Me.TbxCerti.Name = "TbxCerti"
        Me.TbxCerti.Size = New System.Drawing.Size(116, 20)
        Me.TbxCerti.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(4, 273)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 137
        Me.Label9.Text = "Unit Price :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(340, 273)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 138
        Me.Label8.Text = "Certificate No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCertiDate
        '
        Me.TbxCertiDate.EnterMoveNextControl = True
        Me.TbxCertiDate.Location = New System.Drawing.Point(700, 268)
        Me.TbxCertiDate.Name = "TbxCertiDate"
        Me.TbxCertiDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCertiDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCertiDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCertiDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxCertiDate.TabIndex = 10
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(584, 272)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 16)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Certificate Date :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(269, 274)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 19)
        Me.Label22.TabIndex = 136
        Me.Label22.Text = "USD"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(160, 273)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 19)
        Me.Label21.TabIndex = 134
        Me.Label21.Text = "Bath"
        '
        'TbxVSSL
        '
        Me.TbxVSSL.EnterMoveNextControl = True
        Me.TbxVSSL.Location = New System.Drawing.Point(699, 214)
        Me.TbxVSSL.Name = "TbxVSSL"
        Me.TbxVSSL.Size = New System.Drawing.Size(116, 20)
        Me.TbxVSSL.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(620, 218)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 16)
        Me.Label18.TabIndex = 132
        Me.Label18.Text = "VSSL Name :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GTbxSpec
        '
        Me.GTbxSpec.Location = New System.Drawing.Point(356, 350)
        Me.GTbxSpec.Name = "GTbxSpec"
        Me.GTbxSpec.Size = New System.Drawing.Size(122, 20)
        Me.GTbxSpec.TabIndex = 15
        '
        'GTbxSize
        '
        Me.GTbxSize.EnterMoveNextControl = True
        Me.GTbxSize.Location = New System.Drawing.Point(589, 350)
        Me.GTbxSize.Name = "GTbxSize"
        Me.GTbxSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxSize.Size = New System.Drawing.Size(129, 20)
        Me.GTbxSize.TabIndex = 17
        '
        'GTbxMatCode
        '
        Me.GTbxMatCode.EnterMoveNextControl = True
        Me.GTbxMatCode.Location = New System.Drawing.Point(477, 350)
        Me.GTbxMatCode.Name = "GTbxMatCode"
        Me.GTbxMatCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxMatCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxMatCode.Size = New System.Drawing.Size(113, 20)
        Me.GTbxMatCode.TabIndex = 16
        '
        'GTbxMillNo
        '
        Me.GTbxMillNo.EnterMoveNextControl = True
        Me.GTbxMillNo.Location = New System.Drawing.Point(263, 350)
        Me.GTbxMillNo.Name = "GTbxMillNo"
        Me.GTbxMillNo.Size = New System.Drawing.Size(95, 20)
        Me.GTbxMillNo.TabIndex = 14
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl17.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl17.Location = New System.Drawing.Point(589, 330)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(129, 20)
        Me.LabelControl17.TabIndex = 124
        Me.LabelControl17.Text = "Size"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl18.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseBackColor = True
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl18.Location = New System.Drawing.Point(477, 330)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(113, 20)
        Me.LabelControl18.TabIndex = 125
        Me.LabelControl18.Text = "Mat Code"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl19.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseBackColor = True
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl19.Location = New System.Drawing.Point(356, 330)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(122, 20)
        Me.LabelControl19.TabIndex = 122
        Me.LabelControl19.Text = "Spec"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl20.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl20.Location = New System.Drawing.Point(263, 330)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl20.TabIndex = 119
        Me.LabelControl20.Text = "Mill"
        '
        'TbxWLDate
        '
        Me.TbxWLDate.EnterMoveNextControl = True
        Me.TbxWLDate.Location = New System.Drawing.Point(699, 240)
        Me.TbxWLDate.Name = "TbxWLDate"
        Me.TbxWLDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWLDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWLDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWLDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxWLDate.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(586, 244)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 112
        Me.Label14.Text = "Weight List Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMakerCode
        '
        Me.TbxMakerCode.Location = New System.Drawing.Point(96, 241)
        Me.TbxMakerCode.Name = "TbxMakerCode"
        Me.TbxMakerCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMakerCode.TabIndex = 5
        '
        'TbxMakerName
        '
        Me.TbxMakerName.EnterMoveNextControl = True
        Me.TbxMakerName.Location = New System.Drawing.Point(218, 241)
        Me.TbxMakerName.Name = "TbxMakerName"
        Me.TbxMakerName.Properties.ReadOnly = True
        Me.TbxMakerName.Size = New System.Drawing.Size(314, 20)
        Me.TbxMakerName.TabIndex = 111
        Me.TbxMakerName.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(5, 244)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Maker Code :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLCNo
        '
        Me.TbxLCNo.EnterMoveNextControl = True
        Me.TbxLCNo.Location = New System.Drawing.Point(484, 215)
        Me.TbxLCNo.Name = "TbxLCNo"
        Me.TbxLCNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxLCNo.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(422, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "L/C No. :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.EnterMoveNextControl = True
        Me.TbxOrderNo.Location = New System.Drawing.Point(96, 215)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 1
        '
        'TbxContractNo
        '
        Me.TbxContractNo.EnterMoveNextControl = True
        Me.TbxContractNo.Location = New System.Drawing.Point(295, 215)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(220, 219)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 16)
        Me.Label15.TabIndex = 103
        Me.Label15.Text = "Invoice No. :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(25, 219)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 16)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Order No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GTbxCustomer
        '
        Me.GTbxCustomer.Location = New System.Drawing.Point(291, 400)
        Me.GTbxCustomer.Name = "GTbxCustomer"
        Me.GTbxCustomer.Size = New System.Drawing.Size(134, 20)
        Me.GTbxCustomer.TabIndex = 22
        '
        'GChkConsignment
        '
        Me.GChkConsignment.Location = New System.Drawing.Point(544, 400)
        Me.GChkConsignment.Name = "GChkConsignment"
        Me.GChkConsignment.Properties.Caption = ""
        Me.GChkConsignment.Size = New System.Drawing.Size(19, 19)
        Me.GChkConsignment.TabIndex = 101
        Me.GChkConsignment.TabStop = False
        '
        'GTbxGrade
        '
        Me.GTbxGrade.EnterMoveNextControl = True
        Me.GTbxGrade.Location = New System.Drawing.Point(587, 400)
        Me.GTbxGrade.Name = "GTbxGrade"
        Me.GTbxGrade.Size = New System.Drawing.Size(89, 20)
        Me.GTbxGrade.TabIndex = 25
        '
        'GTbxWT
        '
        Me.GTbxWT.EnterMoveNextControl = True
        Me.GTbxWT.Location = New System.Drawing.Point(439, 400)
        Me.GTbxWT.Name = "GTbxWT"
        Me.GTbxWT.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxWT.Properties.Mask.EditMask = "f3"
        Me.GTbxWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxWT.Size = New System.Drawing.Size(79, 20)
        Me.GTbxWT.TabIndex = 24
        '
        'GTbxHRB
        '
        Me.GTbxHRB.EnterMoveNextControl = True
        Me.GTbxHRB.Location = New System.Drawing.Point(218, 400)
        Me.GTbxHRB.Name = "GTbxHRB"
        Me.GTbxHRB.Size = New System.Drawing.Size(74, 20)
        Me.GTbxHRB.TabIndex = 21
        '
        'GTbxID
        '
        Me.GTbxID.EnterMoveNextControl = True
        Me.GTbxID.Location = New System.Drawing.Point(169, 400)
        Me.GTbxID.Name = "GTbxID"
        Me.GTbxID.Properties.Mask.EditMask = "d"
        Me.GTbxID.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxID.Size = New System.Drawing.Size(50, 20)
        Me.GTbxID.TabIndex = 20
        '
        'GTbxOD
        '
        Me.GTbxOD.EnterMoveNextControl = True
        Me.GTbxOD.Location = New System.Drawing.Point(120, 400)
        Me.GTbxOD.Name = "GTbxOD"
        Me.GTbxOD.Properties.Mask.EditMask = "d"
        Me.GTbxOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxOD.Size = New System.Drawing.Size(50, 20)
        Me.GTbxOD.TabIndex = 19
        '
        'GTbxCoilNo
        '
        Me.GTbxCoilNo.EnterMoveNextControl = True
        Me.GTbxCoilNo.Location = New System.Drawing.Point(17, 400)
        Me.GTbxCoilNo.Name = "GTbxCoilNo"
        Me.GTbxCoilNo.Size = New System.Drawing.Size(109, 20)
        Me.GTbxCoilNo.TabIndex = 18
        '
        'GTbxMatNo
        '
        Me.GTbxMatNo.EnterMoveNextControl = True
        Me.GTbxMatNo.Location = New System.Drawing.Point(16, 350)
        Me.GTbxMatNo.Name = "GTbxMatNo"
        Me.GTbxMatNo.Properties.ReadOnly = True
        Me.GTbxMatNo.Size = New System.Drawing.Size(110, 20)
        Me.GTbxMatNo.TabIndex = 81
        Me.GTbxMatNo.TabStop = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl10.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl10.Location = New System.Drawing.Point(587, 380)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(89, 20)
        Me.LabelControl10.TabIndex = 95
        Me.LabelControl10.Text = "Grade"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl11.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl11.Location = New System.Drawing.Point(517, 380)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(71, 20)
        Me.LabelControl11.TabIndex = 85
        Me.LabelControl11.Text = "Consigment"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl9.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl9.Location = New System.Drawing.Point(439, 380)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 20)
        Me.LabelControl9.TabIndex = 86
        Me.LabelControl9.Text = "Net WT"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl8.Location = New System.Drawing.Point(361, 380)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(79, 20)
        Me.LabelControl8.TabIndex = 84
        Me.LabelControl8.Text = "Qty"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl12.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl12.Location = New System.Drawing.Point(291, 380)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(71, 20)
        Me.LabelControl12.TabIndex = 87
        Me.LabelControl12.Text = "Customer"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl7.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(218, 380)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 20)
        Me.LabelControl7.TabIndex = 91
        Me.LabelControl7.Text = "MCP No."
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(169, 380)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 20)
        Me.LabelControl6.TabIndex = 92
        Me.LabelControl6.Text = "ID"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(120, 380)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 20)
        Me.LabelControl5.TabIndex = 90
        Me.LabelControl5.Text = "OD"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(17, 380)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(109, 20)
        Me.LabelControl4.TabIndex = 88
        Me.LabelControl4.Text = "Package No."
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(16, 330)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl3.TabIndex = 89
        Me.LabelControl3.Text = "CSN-ID"
        '
        'GridControl2
        '
        Me.GridControl2.DataMember = "Table1"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(28, 30)
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemTextEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(938, 178)
        Me.GridControl2.TabIndex = 80
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn9, Me.GridColumn10, Me.GridColumn18})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn3.AppearanceHeader.Options.UseFont = True
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "CHECK_STOCK_MAT_NO"
        Me.GridColumn3.FieldName = "MAT_NO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowFocus = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 567
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn9.AppearanceHeader.Options.UseFont = True
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "QTY"
        Me.GridColumn9.FieldName = "QTY"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 156
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn10.AppearanceHeader.Options.UseFont = True
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "WT"
        Me.GridColumn10.FieldName = "WT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 115
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn18.AppearanceHeader.Options.UseFont = True
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "ST_AREA"
        Me.GridColumn18.FieldName = "ST_AREA"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        Me.GridColumn18.Width = 93
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.[False]
        Me.RepositoryItemCheckEdit2.ValueChecked = "*"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = Nothing
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ST_AREA", "ST Area", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AREA_NAME", "Area Name", 40)})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "ST_AREA"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        Me.RepositoryItemLookUpEdit1.ValueMember = "ST_AREA"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("WH_CODE", "WH Code", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("WH_NAME", "WH Name", 40)})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "WH_CODE"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        Me.RepositoryItemLookUpEdit2.ValueMember = "WH_CODE"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(655, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Input Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Location = New System.Drawing.Point(16, 426)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(950, 218)
        Me.PanelControl3.TabIndex = 72
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table2"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(1, 0)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.ItemSTArea, Me.ItemWHCode, Me.RepositoryItemTextEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(949, 218)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn15, Me.GridColumn13, Me.GridColumn14, Me.GridColumn29, Me.GridColumn28, Me.GridColumn30})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsSelection.MultiSelect = True
        Me.GridView2.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridColumn19.AppearanceHeader.Options.UseFont = True
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "MAT_NO"
        Me.GridColumn19.FieldName = "MAT_NO"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 0
        Me.GridColumn19.Width = 250
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn15.AppearanceHeader.Options.UseFont = True
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "CHECK STOCK MAT NO."
        Me.GridColumn15.FieldName = "IN_NO"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        Me.GridColumn15.Width = 224
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn13.AppearanceHeader.Options.UseFont = True
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "MAT_CODE"
        Me.GridColumn13.FieldName = "MAT_CODE"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 105
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn14.AppearanceHeader.Options.UseFont = True
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "SIZE"
        Me.GridColumn14.FieldName = "SIZE"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowFocus = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 154
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'BtnInput
        '
        Me.BtnInput.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnInput.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInput.Appearance.Options.UseFont = True
        Me.BtnInput.Location = New System.Drawing.Point(859, 218)
        Me.BtnInput.Name = "BtnInput"
        Me.BtnInput.Size = New System.Drawing.Size(107, 41)
        Me.BtnInput.TabIndex = 27
        Me.BtnInput.Text = "INPUT"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Image = My.Resources.edit_remove20
        Me.SimpleButton1.ImageAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.SimpleButton1.Location = New System.Drawing.Point(1048, 137)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton1.TabIndex = 45
        Me.SimpleButton1.Text = "Del."
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.SimpleButton2.Image = My.Resources.button_ok20
        Me.SimpleButton2.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButton2.Location = New System.Drawing.Point(1048, 45)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton2.TabIndex = 43
        Me.SimpleButton2.Text = "Add"
        Me.SimpleButton2.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.SimpleButton3.Image = My.Resources.edit_add20
        Me.SimpleButton3.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButton3.Location = New System.Drawing.Point(1048, 91)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton3.TabIndex = 44
        Me.SimpleButton3.Text = "Add"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(12, -5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSCHSTK6) "
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT_CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST_CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "MAT_SIZE"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT_SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'colIN_NO
        '
        Me.colIN_NO.Caption = "IN_NO"
        Me.colIN_NO.FieldName = "IN_NO"
        Me.colIN_NO.Name = "colIN_NO"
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
        Me.PanelControl1.TabIndex = 66
        Me.PanelControl1.Text = "PanelControl1"
        '
        'CSCHSTK6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSCHSTK6"
        Me.Text = "CSCHSTK6"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInputDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemSTArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemWHCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxStArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckStockMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueImportType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJISNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPriceUSD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPriceBath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCerti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCertiDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVSSL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GChkConsignment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxHRB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
