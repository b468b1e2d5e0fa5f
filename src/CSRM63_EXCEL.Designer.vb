<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSRM63_EXCEL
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
        Me.BtnToExcel = New DevExpress.XtraEditors.SimpleButton
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCUT_YEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_MONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOY_ABV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_MAHCINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPLAN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDIFF_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDIFF_PERCENT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNPLANNED_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TbxEDATE = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit
        Me.btnView = New DevExpress.XtraEditors.SimpleButton
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUP_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(849, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "[CSRM63 EXCEL] PRODUCTIVITY PLAN/ACTUAL WT"
        '
        'BtnToExcel
        '
        Me.BtnToExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnToExcel.Appearance.Options.UseFont = True
        Me.BtnToExcel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnToExcel.Location = New System.Drawing.Point(724, 14)
        Me.BtnToExcel.Name = "BtnToExcel"
        Me.BtnToExcel.Size = New System.Drawing.Size(100, 30)
        Me.BtnToExcel.TabIndex = 10
        Me.BtnToExcel.Text = "To Excel"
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
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(830, 14)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(65, 30)
        Me.BtnClear.TabIndex = 11
        Me.BtnClear.Text = "Clear"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "excel|*.xls"
        '
        'ResN2
        '
        Me.ResN2.AutoHeight = False
        Me.ResN2.DisplayFormat.FormatString = "n2"
        Me.ResN2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.EditFormat.FormatString = "n2"
        Me.ResN2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.Mask.EditMask = "n2"
        Me.ResN2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN2.Name = "ResN2"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCUT_YEAR, Me.colCUT_MONTH, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colCUT_DATE, Me.colPALLETE_NO, Me.colMAT_SPEC, Me.colALLOY_ABV, Me.colCUT_MAHCINE, Me.colPLAN_WT, Me.colACTUAL_WT, Me.colDIFF_WT, Me.colDIFF_PERCENT, Me.colUNPLANNED_FLAG, Me.colMAT_SIZE, Me.colFG_SIZE, Me.colCUST_CODE, Me.colSUP_PO_NO, Me.colCUST_PO_NO})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1147, 557, 216, 199)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCUT_YEAR
        '
        Me.colCUT_YEAR.Caption = "Year"
        Me.colCUT_YEAR.FieldName = "CUT_YEAR"
        Me.colCUT_YEAR.Name = "colCUT_YEAR"
        Me.colCUT_YEAR.Visible = True
        Me.colCUT_YEAR.VisibleIndex = 0
        Me.colCUT_YEAR.Width = 50
        '
        'colCUT_MONTH
        '
        Me.colCUT_MONTH.Caption = "Month"
        Me.colCUT_MONTH.FieldName = "CUT_MONTH"
        Me.colCUT_MONTH.Name = "colCUT_MONTH"
        Me.colCUT_MONTH.Visible = True
        Me.colCUT_MONTH.VisibleIndex = 1
        Me.colCUT_MONTH.Width = 50
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "Order Sheet No"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 2
        Me.colORDER_SHEET_NO.Width = 104
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "Job No"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 3
        Me.colJOB_NO.Width = 53
        '
        'colCUT_DATE
        '
        Me.colCUT_DATE.Caption = "Cut Date"
        Me.colCUT_DATE.FieldName = "CUT_DATE"
        Me.colCUT_DATE.Name = "colCUT_DATE"
        Me.colCUT_DATE.Visible = True
        Me.colCUT_DATE.VisibleIndex = 4
        Me.colCUT_DATE.Width = 86
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.Caption = "Pallete no"
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 5
        Me.colPALLETE_NO.Width = 166
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 6
        Me.colMAT_SPEC.Width = 167
        '
        'colALLOY_ABV
        '
        Me.colALLOY_ABV.Caption = "Alloy ABV"
        Me.colALLOY_ABV.FieldName = "ALLOY_ABV"
        Me.colALLOY_ABV.Name = "colALLOY_ABV"
        Me.colALLOY_ABV.Visible = True
        Me.colALLOY_ABV.VisibleIndex = 7
        '
        'colCUT_MAHCINE
        '
        Me.colCUT_MAHCINE.Caption = "Cut Machine"
        Me.colCUT_MAHCINE.FieldName = "CUT_MACHINE"
        Me.colCUT_MAHCINE.Name = "colCUT_MAHCINE"
        Me.colCUT_MAHCINE.Visible = True
        Me.colCUT_MAHCINE.VisibleIndex = 8
        Me.colCUT_MAHCINE.Width = 94
        '
        'colPLAN_WT
        '
        Me.colPLAN_WT.Caption = "Plan Weight"
        Me.colPLAN_WT.FieldName = "PLAN_WT"
        Me.colPLAN_WT.Name = "colPLAN_WT"
        Me.colPLAN_WT.Visible = True
        Me.colPLAN_WT.VisibleIndex = 9
        Me.colPLAN_WT.Width = 98
        '
        'colACTUAL_WT
        '
        Me.colACTUAL_WT.Caption = "Actual Weight"
        Me.colACTUAL_WT.FieldName = "ACTUAL_WT"
        Me.colACTUAL_WT.Name = "colACTUAL_WT"
        Me.colACTUAL_WT.Visible = True
        Me.colACTUAL_WT.VisibleIndex = 10
        Me.colACTUAL_WT.Width = 102
        '
        'colDIFF_WT
        '
        Me.colDIFF_WT.Caption = "Diff Weight"
        Me.colDIFF_WT.FieldName = "DIFF_WT"
        Me.colDIFF_WT.Name = "colDIFF_WT"
        Me.colDIFF_WT.Visible = True
        Me.colDIFF_WT.VisibleIndex = 11
        '
        'colDIFF_PERCENT
        '
        Me.colDIFF_PERCENT.Caption = "Diff Percent"
        Me.colDIFF_PERCENT.FieldName = "DIFF_PERCENT"
        Me.colDIFF_PERCENT.Name = "colDIFF_PERCENT"
        Me.colDIFF_PERCENT.Visible = True
        Me.colDIFF_PERCENT.VisibleIndex = 12
        Me.colDIFF_PERCENT.Width = 93
        '
        'colUNPLANNED_FLAG
        '
        Me.colUNPLANNED_FLAG.Caption = "Unplan Flag"
        Me.colUNPLANNED_FLAG.FieldName = "UNPLANNED_FLAG"
        Me.colUNPLANNED_FLAG.Name = "colUNPLANNED_FLAG"
        Me.colUNPLANNED_FLAG.Visible = True
        Me.colUNPLANNED_FLAG.VisibleIndex = 13
        Me.colUNPLANNED_FLAG.Width = 96
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(10, 126)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN2, Me.ResN})
        Me.GridControl1.Size = New System.Drawing.Size(994, 543)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "CUT_YEAR"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CUT_MONTH"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "JOB_NO"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "CUT_DATE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PALLETE_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_SPEC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "ALLOY_ABV"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "CUT_MACHINE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PLAN_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "ACTUAL_WT"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "DIFF_WT"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "DIFF_PERCENT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "UNPLANNED_FLAG"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TbxEDATE)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TbxBDATE)
        Me.GroupBox1.Controls.Add(Me.BtnToExcel)
        Me.GroupBox1.Controls.Add(Me.BtnClear)
        Me.GroupBox1.Controls.Add(Me.btnView)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(992, 55)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search"
        '
        'TbxEDATE
        '
        Me.TbxEDATE.EnterMoveNextControl = True
        Me.TbxEDATE.Location = New System.Drawing.Point(244, 19)
        Me.TbxEDATE.Name = "TbxEDATE"
        Me.TbxEDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxEDATE.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(64, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBDATE
        '
        Me.TbxBDATE.EnterMoveNextControl = True
        Me.TbxBDATE.Location = New System.Drawing.Point(136, 19)
        Me.TbxBDATE.Name = "TbxBDATE"
        Me.TbxBDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxBDATE.TabIndex = 16
        '
        'btnView
        '
        Me.btnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.Appearance.Options.UseFont = True
        Me.btnView.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnView.Location = New System.Drawing.Point(618, 14)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(100, 30)
        Me.btnView.TabIndex = 9
        Me.btnView.Text = "View"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "MAT_SIZE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "FG_SIZE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "CUST_CODE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "SUP_PO_NO"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "CUST_PO_NO"
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "Material Size"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        Me.colMAT_SIZE.Visible = True
        Me.colMAT_SIZE.VisibleIndex = 14
        '
        'colFG_SIZE
        '
        Me.colFG_SIZE.Caption = "Finish Goods Size"
        Me.colFG_SIZE.FieldName = "FG_SIZE"
        Me.colFG_SIZE.Name = "colFG_SIZE"
        Me.colFG_SIZE.Visible = True
        Me.colFG_SIZE.VisibleIndex = 15
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "Customer"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 16
        '
        'colSUP_PO_NO
        '
        Me.colSUP_PO_NO.Caption = "Supplier PO No."
        Me.colSUP_PO_NO.FieldName = "SUP_PO_NO"
        Me.colSUP_PO_NO.Name = "colSUP_PO_NO"
        Me.colSUP_PO_NO.Visible = True
        Me.colSUP_PO_NO.VisibleIndex = 17
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.Caption = "Customer PO No."
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 18
        '
        'CSRM63_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 679)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "CSRM63_EXCEL"
        Me.Text = "CSRM63 EXCEL"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnToExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colCUT_YEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_MONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALLETE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLOY_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_MAHCINE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPLAN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACTUAL_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDIFF_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDIFF_PERCENT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNPLANNED_FLAG As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents TbxEDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxBDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUP_PO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_PO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
End Class
