<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR086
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TbxToDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFromDate = New DevExpress.XtraEditors.TextEdit
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPLAN_SCRAP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOMMODITY_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOUT_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOUT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUTTING_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colSCRAP_RATIO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSE_RATIO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_DIFF_RATIO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_ABV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_LINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TbxToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 50)
        Me.PanelControl1.TabIndex = 1
        Me.PanelControl1.Text = "PanelControl1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TbxToDate)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.TbxFromDate)
        Me.GroupBox1.Controls.Add(Me.BtnExcel)
        Me.GroupBox1.Controls.Add(Me.BtnView)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(495, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(514, 40)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parameter"
        '
        'TbxToDate
        '
        Me.TbxToDate.EnterMoveNextControl = True
        Me.TbxToDate.Location = New System.Drawing.Point(249, 13)
        Me.TbxToDate.Name = "TbxToDate"
        Me.TbxToDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxToDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxToDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxToDate.Size = New System.Drawing.Size(99, 20)
        Me.TbxToDate.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(193, 16)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "To Date"
        '
        'TbxFromDate
        '
        Me.TbxFromDate.EnterMoveNextControl = True
        Me.TbxFromDate.Location = New System.Drawing.Point(88, 14)
        Me.TbxFromDate.Name = "TbxFromDate"
        Me.TbxFromDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxFromDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFromDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFromDate.Size = New System.Drawing.Size(99, 20)
        Me.TbxFromDate.TabIndex = 1
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.Appearance.Options.UseFont = True
        Me.BtnExcel.Location = New System.Drawing.Point(434, 12)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(75, 25)
        Me.BtnExcel.TabIndex = 5
        Me.BtnExcel.Text = "EXCEL"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(353, 12)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(75, 25)
        Me.BtnView.TabIndex = 4
        Me.BtnView.Text = "VIEW"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(16, 18)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "From Date"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "CSR086_EXCEL SCRAP FROM PROCESSING LIST"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 50)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1016, 667)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN2, Me.ResN3})
        Me.GridControl1.Size = New System.Drawing.Size(1012, 663)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "COMMODITY_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_SPEC"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PACK_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ORDER_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "CONTRACT_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MAT_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "IN_DATE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "IN_WT"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "OUT_DATE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "OUT_NO"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "JOB_NO"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CUTTING_WT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "SCRAP_RATIO"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "CUST_CODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "CUST_ABV"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "MC_WT"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "USE_RATIO"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "MC_LINE"
        '
        'DataColumn20
        '
        Me.DataColumn20.Caption = "PLAN SCRAP"
        Me.DataColumn20.ColumnName = "PLAN_SCRAP"
        '
        'DataColumn21
        '
        Me.DataColumn21.Caption = "SCRAP DIFF RATIO"
        Me.DataColumn21.ColumnName = "SCRAP_DIFF_RATIO"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMAT_SPEC, Me.colPACK_NO, Me.colORDER_NO, Me.colCONTRACT_NO, Me.colMAT_NO, Me.colIN_DATE, Me.colIN_WT, Me.colPLAN_SCRAP, Me.colCOMMODITY_CODE, Me.colOUT_DATE, Me.colOUT_NO, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colMC_WT, Me.colCUTTING_WT, Me.colSCRAP_RATIO, Me.colUSE_RATIO, Me.colSCRAP_DIFF_RATIO, Me.colCUST_CODE, Me.colCUST_ABV, Me.colMC_LINE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCOMMODITY_CODE, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 1
        Me.colMAT_SPEC.Width = 96
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PACK NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 2
        Me.colPACK_NO.Width = 78
        '
        'colORDER_NO
        '
        Me.colORDER_NO.Caption = "ORDER NO"
        Me.colORDER_NO.FieldName = "ORDER_NO"
        Me.colORDER_NO.Name = "colORDER_NO"
        Me.colORDER_NO.Width = 42
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "CONTRACT NO"
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.Width = 42
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 4
        Me.colMAT_NO.Width = 42
        '
        'colIN_DATE
        '
        Me.colIN_DATE.Caption = "IN DATE"
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 5
        Me.colIN_DATE.Width = 42
        '
        'colIN_WT
        '
        Me.colIN_WT.Caption = "IN WT"
        Me.colIN_WT.ColumnEdit = Me.ResN2
        Me.colIN_WT.FieldName = "IN_WT"
        Me.colIN_WT.Name = "colIN_WT"
        Me.colIN_WT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colIN_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_WT.Visible = True
        Me.colIN_WT.VisibleIndex = 6
        Me.colIN_WT.Width = 42
        '
        'ResN2
        '
        Me.ResN2.AutoHeight = False
        Me.ResN2.DisplayFormat.FormatString = "n2"
        Me.ResN2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.Mask.EditMask = "n2"
        Me.ResN2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN2.Name = "ResN2"
        '
        'colPLAN_SCRAP
        '
        Me.colPLAN_SCRAP.Caption = "PLAN SCRAP"
        Me.colPLAN_SCRAP.FieldName = "PLAN_SCRAP"
        Me.colPLAN_SCRAP.Name = "colPLAN_SCRAP"
        Me.colPLAN_SCRAP.Visible = True
        Me.colPLAN_SCRAP.VisibleIndex = 7
        '
        'colCOMMODITY_CODE
        '
        Me.colCOMMODITY_CODE.Caption = "COMMODITY CODE"
        Me.colCOMMODITY_CODE.FieldName = "COMMODITY_CODE"
        Me.colCOMMODITY_CODE.Name = "colCOMMODITY_CODE"
        Me.colCOMMODITY_CODE.Visible = True
        Me.colCOMMODITY_CODE.VisibleIndex = 0
        Me.colCOMMODITY_CODE.Width = 124
        '
        'colOUT_DATE
        '
        Me.colOUT_DATE.Caption = "OUT DATE"
        Me.colOUT_DATE.FieldName = "OUT_DATE"
        Me.colOUT_DATE.Name = "colOUT_DATE"
        Me.colOUT_DATE.Width = 42
        '
        'colOUT_NO
        '
        Me.colOUT_NO.Caption = "OUT NO"
        Me.colOUT_NO.FieldName = "OUT_NO"
        Me.colOUT_NO.Name = "colOUT_NO"
        Me.colOUT_NO.Width = 42
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 8
        Me.colORDER_SHEET_NO.Width = 42
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 9
        Me.colJOB_NO.Width = 42
        '
        'colMC_WT
        '
        Me.colMC_WT.Caption = "MC WT"
        Me.colMC_WT.FieldName = "MC_WT"
        Me.colMC_WT.Name = "colMC_WT"
        Me.colMC_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colMC_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colMC_WT.Visible = True
        Me.colMC_WT.VisibleIndex = 10
        Me.colMC_WT.Width = 69
        '
        'colCUTTING_WT
        '
        Me.colCUTTING_WT.Caption = "CUTTING WT"
        Me.colCUTTING_WT.ColumnEdit = Me.ResN3
        Me.colCUTTING_WT.FieldName = "CUTTING_WT"
        Me.colCUTTING_WT.Name = "colCUTTING_WT"
        Me.colCUTTING_WT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colCUTTING_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colCUTTING_WT.Visible = True
        Me.colCUTTING_WT.VisibleIndex = 11
        Me.colCUTTING_WT.Width = 57
        '
        'ResN3
        '
        Me.ResN3.AutoHeight = False
        Me.ResN3.DisplayFormat.FormatString = "n3"
        Me.ResN3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN3.Mask.EditMask = "n3"
        Me.ResN3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN3.Name = "ResN3"
        '
        'colSCRAP_RATIO
        '
        Me.colSCRAP_RATIO.Caption = "SCRAP RATIO"
        Me.colSCRAP_RATIO.ColumnEdit = Me.ResN2
        Me.colSCRAP_RATIO.FieldName = "SCRAP_RATIO"
        Me.colSCRAP_RATIO.Name = "colSCRAP_RATIO"
        Me.colSCRAP_RATIO.Visible = True
        Me.colSCRAP_RATIO.VisibleIndex = 12
        Me.colSCRAP_RATIO.Width = 47
        '
        'colUSE_RATIO
        '
        Me.colUSE_RATIO.Caption = "CUTTING/SCRAP RATIO"
        Me.colUSE_RATIO.FieldName = "USE_RATIO"
        Me.colUSE_RATIO.Name = "colUSE_RATIO"
        Me.colUSE_RATIO.Visible = True
        Me.colUSE_RATIO.VisibleIndex = 13
        '
        'colSCRAP_DIFF_RATIO
        '
        Me.colSCRAP_DIFF_RATIO.Caption = "SCRAP DIFF RATIO"
        Me.colSCRAP_DIFF_RATIO.FieldName = "SCRAP_DIFF_RATIO"
        Me.colSCRAP_DIFF_RATIO.Name = "colSCRAP_DIFF_RATIO"
        Me.colSCRAP_DIFF_RATIO.Visible = True
        Me.colSCRAP_DIFF_RATIO.VisibleIndex = 15
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 3
        Me.colCUST_CODE.Width = 47
        '
        'colCUST_ABV
        '
        Me.colCUST_ABV.Caption = "CUST ABV"
        Me.colCUST_ABV.FieldName = "CUST_ABV"
        Me.colCUST_ABV.Name = "colCUST_ABV"
        Me.colCUST_ABV.Width = 95
        '
        'colMC_LINE
        '
        Me.colMC_LINE.Caption = "MC LINE"
        Me.colMC_LINE.FieldName = "MC_LINE"
        Me.colMC_LINE.Name = "colMC_LINE"
        Me.colMC_LINE.Visible = True
        Me.colMC_LINE.VisibleIndex = 14
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        '
        'CSR086
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSR086"
        Me.Text = "CSR086"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TbxToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TbxToDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFromDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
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
    Friend WithEvents colCOMMODITY_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTRACT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colOUT_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOUT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUTTING_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_RATIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResN3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents colMC_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents colUSE_RATIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents colMC_LINE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents colPLAN_SCRAP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_DIFF_RATIO As DevExpress.XtraGrid.Columns.GridColumn
End Class
