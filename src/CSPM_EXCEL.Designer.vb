<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSPM_EXCEL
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxEDATE = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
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
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colACTUAL_CUT_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_MACHINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOY_ABV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_OD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOOL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSHIFT = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1062, 50)
        Me.PanelControl1.TabIndex = 3
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(1058, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "[CSPM Excel] PRODUCTIVITY EXCEL"
        '
        'TbxEDATE
        '
        Me.TbxEDATE.EnterMoveNextControl = True
        Me.TbxEDATE.Location = New System.Drawing.Point(308, 10)
        Me.TbxEDATE.Name = "TbxEDATE"
        Me.TbxEDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxEDATE.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(128, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.DataColumn1.ColumnName = "ACTUAL_CUT_DATE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "JOB_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "CUT_MACHINE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PACK_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAKER_CODE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "MAT_SPEC"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "SIZE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "IN_QTY"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "IN_WT"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "FG_SIZE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "SCRAP_QTY"
        Me.DataColumn13.DataType = GetType(Integer)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "SCRAP_WT"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ALLOY"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "ALLOY_ABV"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "FG_ID"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "FG_OD"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "SPOOL"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "CUST_CODE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "SHIFT"
        '
        'TbxBDATE
        '
        Me.TbxBDATE.EnterMoveNextControl = True
        Me.TbxBDATE.Location = New System.Drawing.Point(200, 10)
        Me.TbxBDATE.Name = "TbxBDATE"
        Me.TbxBDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxBDATE.TabIndex = 2
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BtnSearch.Location = New System.Drawing.Point(558, 12)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(90, 30)
        Me.BtnSearch.TabIndex = 1
        Me.BtnSearch.Text = "Search"
        '
        'BtnExport
        '
        Me.BtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BtnExport.Location = New System.Drawing.Point(654, 12)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(113, 30)
        Me.BtnExport.TabIndex = 2
        Me.BtnExport.Text = "Export (Excel)"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BtnClear.Location = New System.Drawing.Point(773, 12)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(96, 30)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "Clear"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxEDATE)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxBDATE)
        Me.PanelControl3.Location = New System.Drawing.Point(5, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(537, 41)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.BtnExport)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1060, 50)
        Me.PanelControl2.TabIndex = 4
        Me.PanelControl2.Text = "PanelControl2"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.GridControl1)
        Me.PanelControl4.Location = New System.Drawing.Point(0, 104)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1062, 506)
        Me.PanelControl4.TabIndex = 5
        Me.PanelControl4.Text = "PanelControl4"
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
        Me.GridControl1.Size = New System.Drawing.Size(1058, 502)
        Me.GridControl1.TabIndex = 14
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colACTUAL_CUT_DATE, Me.colMAT_NO, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colCUT_MACHINE, Me.colPACK_NO, Me.colMAKER_CODE, Me.colMAT_SPEC, Me.colSIZE, Me.colIN_QTY, Me.colIN_WT, Me.colFG_SIZE, Me.colSCRAP_QTY, Me.colSCRAP_WT, Me.colALLOY, Me.colALLOY_ABV, Me.colFG_ID, Me.colFG_OD, Me.colSPOOL, Me.colCUST_CODE, Me.colSHIFT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colACTUAL_CUT_DATE
        '
        Me.colACTUAL_CUT_DATE.Caption = "ACTUAL CUT DATE"
        Me.colACTUAL_CUT_DATE.FieldName = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.Name = "colACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.Visible = True
        Me.colACTUAL_CUT_DATE.VisibleIndex = 0
        Me.colACTUAL_CUT_DATE.Width = 114
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 1
        Me.colMAT_NO.Width = 88
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 2
        Me.colORDER_SHEET_NO.Width = 112
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 3
        Me.colJOB_NO.Width = 61
        '
        'colCUT_MACHINE
        '
        Me.colCUT_MACHINE.Caption = "CUT MACHINE"
        Me.colCUT_MACHINE.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE.Name = "colCUT_MACHINE"
        Me.colCUT_MACHINE.Visible = True
        Me.colCUT_MACHINE.VisibleIndex = 4
        Me.colCUT_MACHINE.Width = 93
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PACK NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 5
        '
        'colMAKER_CODE
        '
        Me.colMAKER_CODE.Caption = "MAKER CODE"
        Me.colMAKER_CODE.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE.Name = "colMAKER_CODE"
        Me.colMAKER_CODE.Visible = True
        Me.colMAKER_CODE.VisibleIndex = 6
        Me.colMAKER_CODE.Width = 85
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 7
        Me.colMAT_SPEC.Width = 194
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 8
        Me.colSIZE.Width = 91
        '
        'colIN_QTY
        '
        Me.colIN_QTY.Caption = "IN QTY"
        Me.colIN_QTY.FieldName = "IN_QTY"
        Me.colIN_QTY.Name = "colIN_QTY"
        Me.colIN_QTY.Visible = True
        Me.colIN_QTY.VisibleIndex = 10
        Me.colIN_QTY.Width = 66
        '
        'colIN_WT
        '
        Me.colIN_WT.Caption = "IN WT"
        Me.colIN_WT.FieldName = "IN_WT"
        Me.colIN_WT.Name = "colIN_WT"
        Me.colIN_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colIN_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_WT.Visible = True
        Me.colIN_WT.VisibleIndex = 11
        '
        'colFG_SIZE
        '
        Me.colFG_SIZE.Caption = "FG SIZE"
        Me.colFG_SIZE.FieldName = "FG_SIZE"
        Me.colFG_SIZE.Name = "colFG_SIZE"
        Me.colFG_SIZE.Visible = True
        Me.colFG_SIZE.VisibleIndex = 9
        Me.colFG_SIZE.Width = 96
        '
        'colSCRAP_QTY
        '
        Me.colSCRAP_QTY.Caption = "Scrap QTY"
        Me.colSCRAP_QTY.FieldName = "SCRAP_QTY"
        Me.colSCRAP_QTY.Name = "colSCRAP_QTY"
        Me.colSCRAP_QTY.Visible = True
        Me.colSCRAP_QTY.VisibleIndex = 12
        '
        'colSCRAP_WT
        '
        Me.colSCRAP_WT.Caption = "Scrap WT"
        Me.colSCRAP_WT.FieldName = "SCRAP_WT"
        Me.colSCRAP_WT.Name = "colSCRAP_WT"
        Me.colSCRAP_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colSCRAP_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colSCRAP_WT.Visible = True
        Me.colSCRAP_WT.VisibleIndex = 13
        '
        'colALLOY
        '
        Me.colALLOY.Caption = "Alloy"
        Me.colALLOY.FieldName = "ALLOY"
        Me.colALLOY.Name = "colALLOY"
        Me.colALLOY.Visible = True
        Me.colALLOY.VisibleIndex = 14
        Me.colALLOY.Width = 112
        '
        'colALLOY_ABV
        '
        Me.colALLOY_ABV.Caption = "Alloy ABV"
        Me.colALLOY_ABV.FieldName = "ALLOY_ABV"
        Me.colALLOY_ABV.Name = "colALLOY_ABV"
        Me.colALLOY_ABV.Visible = True
        Me.colALLOY_ABV.VisibleIndex = 15
        '
        'colFG_ID
        '
        Me.colFG_ID.Caption = "FG ID"
        Me.colFG_ID.FieldName = "FG_ID"
        Me.colFG_ID.Name = "colFG_ID"
        Me.colFG_ID.Visible = True
        Me.colFG_ID.VisibleIndex = 16
        Me.colFG_ID.Width = 57
        '
        'colFG_OD
        '
        Me.colFG_OD.Caption = "FG OD"
        Me.colFG_OD.FieldName = "FG_OD"
        Me.colFG_OD.Name = "colFG_OD"
        Me.colFG_OD.Visible = True
        Me.colFG_OD.VisibleIndex = 17
        Me.colFG_OD.Width = 64
        '
        'colSPOOL
        '
        Me.colSPOOL.Caption = "SPOOL"
        Me.colSPOOL.FieldName = "SPOOL"
        Me.colSPOOL.Name = "colSPOOL"
        Me.colSPOOL.Visible = True
        Me.colSPOOL.VisibleIndex = 18
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUSTOMER"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 19
        Me.colCUST_CODE.Width = 111
        '
        'colSHIFT
        '
        Me.colSHIFT.Caption = "SHIFT"
        Me.colSHIFT.FieldName = "SHIFT"
        Me.colSHIFT.Name = "colSHIFT"
        Me.colSHIFT.Visible = True
        Me.colSHIFT.VisibleIndex = 20
        '
        'CSPM_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 610)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "CSPM_EXCEL"
        Me.Text = "CSPM_EXCEL"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxEDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents TbxBDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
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
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colACTUAL_CUT_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_MACHINE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAKER_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents colFG_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents colSCRAP_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLOY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLOY_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents colFG_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_OD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents colSHIFT As DevExpress.XtraGrid.Columns.GridColumn
End Class
