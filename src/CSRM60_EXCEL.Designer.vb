<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSRM60_EXCEL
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxEDATE = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPPO_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDUE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUPPLIER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUPPLIER_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINVOICE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNEW_MAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNEW_MAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNEW_MAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_PER_KGS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_AMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWH_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMILL_NO2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_REMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1062, 50)
        Me.PanelControl1.TabIndex = 7
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(2, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(1058, 50)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "[CSRM60] EXPORT PLATING ORDER DATA"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.BtnExport)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 50)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1062, 50)
        Me.PanelControl2.TabIndex = 8
        Me.PanelControl2.Text = "PanelControl2"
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
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(932, 12)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(96, 30)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "Clear"
        '
        'BtnExport
        '
        Me.BtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnExport.Location = New System.Drawing.Point(813, 12)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(113, 30)
        Me.BtnExport.TabIndex = 2
        Me.BtnExport.Text = "Export (Excel)"
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnSearch.Location = New System.Drawing.Point(717, 12)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(90, 30)
        Me.BtnSearch.TabIndex = 1
        Me.BtnSearch.Text = "Search"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 100)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1062, 510)
        Me.GridControl1.TabIndex = 15
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PPO_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PPO_DATE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "DUE_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SUPPLIER_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "SUPPLIER_NAME"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "CUST_CODE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "CUST_NAME"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "REMARK"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "ITEM"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MAT_NO"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "INVOICE_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "INVOICE_DATE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "MAT_CODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MAT_SPEC"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "NEW_MAT_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "NEW_MAT_CODE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "NEW_MAT_SPEC"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "T"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "W"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "L"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "SIZE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "QTY"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "WT"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "COST_PER_KGS"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "COST_AMOUNT"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "WH_CODE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "ST_AREA"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "MAKER_CODE2"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "MILL_NO2"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "MAT_REMARK"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "SCRAP_NO"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "SCRAP_QTY"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "SCRAP_WT"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPPO_NO, Me.colPPO_DATE, Me.colDUE_DATE, Me.colSUPPLIER_CODE, Me.colSUPPLIER_NAME, Me.colCUST_CODE, Me.colCUST_NAME, Me.colREMARK, Me.colITEM, Me.colMAT_NO, Me.colINVOICE_NO, Me.colINVOICE_DATE, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colNEW_MAT_NO, Me.colNEW_MAT_CODE, Me.colNEW_MAT_SPEC, Me.colT, Me.colW, Me.colL, Me.colSIZE, Me.colQTY, Me.colWT, Me.colCOST_PER_KGS, Me.colCOST_AMOUNT, Me.colWH_CODE, Me.colST_AREA, Me.colMAKER_CODE2, Me.colMILL_NO2, Me.colMAT_REMARK, Me.colSCRAP_NO, Me.colSCRAP_QTY, Me.colSCRAP_WT})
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
        'colPPO_NO
        '
        Me.colPPO_NO.Caption = "PPO No."
        Me.colPPO_NO.FieldName = "PPO_NO"
        Me.colPPO_NO.Name = "colPPO_NO"
        Me.colPPO_NO.Visible = True
        Me.colPPO_NO.VisibleIndex = 0
        Me.colPPO_NO.Width = 83
        '
        'colPPO_DATE
        '
        Me.colPPO_DATE.Caption = "PPO Date"
        Me.colPPO_DATE.FieldName = "PPO_DATE"
        Me.colPPO_DATE.Name = "colPPO_DATE"
        Me.colPPO_DATE.Visible = True
        Me.colPPO_DATE.VisibleIndex = 1
        '
        'colDUE_DATE
        '
        Me.colDUE_DATE.Caption = "Due Date"
        Me.colDUE_DATE.FieldName = "DUE_DATE"
        Me.colDUE_DATE.Name = "colDUE_DATE"
        Me.colDUE_DATE.Visible = True
        Me.colDUE_DATE.VisibleIndex = 2
        '
        'colSUPPLIER_CODE
        '
        Me.colSUPPLIER_CODE.Caption = "Supplier Code"
        Me.colSUPPLIER_CODE.FieldName = "SUPPLIER_CODE"
        Me.colSUPPLIER_CODE.Name = "colSUPPLIER_CODE"
        Me.colSUPPLIER_CODE.Visible = True
        Me.colSUPPLIER_CODE.VisibleIndex = 3
        Me.colSUPPLIER_CODE.Width = 87
        '
        'colSUPPLIER_NAME
        '
        Me.colSUPPLIER_NAME.Caption = "Supplier Name"
        Me.colSUPPLIER_NAME.FieldName = "SUPPLIER_NAME"
        Me.colSUPPLIER_NAME.Name = "colSUPPLIER_NAME"
        Me.colSUPPLIER_NAME.Visible = True
        Me.colSUPPLIER_NAME.VisibleIndex = 4
        Me.colSUPPLIER_NAME.Width = 172
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "Customer"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 5
        '
        'colCUST_NAME
        '
        Me.colCUST_NAME.Caption = "Customer Name"
        Me.colCUST_NAME.FieldName = "CUST_NAME"
        Me.colCUST_NAME.Name = "colCUST_NAME"
        Me.colCUST_NAME.Visible = True
        Me.colCUST_NAME.VisibleIndex = 6
        Me.colCUST_NAME.Width = 167
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 7
        '
        'colITEM
        '
        Me.colITEM.Caption = "Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 8
        Me.colITEM.Width = 48
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "Mat No"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 9
        Me.colMAT_NO.Width = 106
        '
        'colINVOICE_NO
        '
        Me.colINVOICE_NO.Caption = "Invoice No"
        Me.colINVOICE_NO.FieldName = "INVOICE_NO"
        Me.colINVOICE_NO.Name = "colINVOICE_NO"
        Me.colINVOICE_NO.Visible = True
        Me.colINVOICE_NO.VisibleIndex = 10
        Me.colINVOICE_NO.Width = 98
        '
        'colINVOICE_DATE
        '
        Me.colINVOICE_DATE.Caption = "Invoice Date"
        Me.colINVOICE_DATE.FieldName = "INVOICE_DATE"
        Me.colINVOICE_DATE.Name = "colINVOICE_DATE"
        Me.colINVOICE_DATE.Visible = True
        Me.colINVOICE_DATE.VisibleIndex = 11
        Me.colINVOICE_DATE.Width = 100
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 12
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 13
        Me.colMAT_SPEC.Width = 152
        '
        'colNEW_MAT_NO
        '
        Me.colNEW_MAT_NO.Caption = "New Mat No"
        Me.colNEW_MAT_NO.FieldName = "NEW_MAT_NO"
        Me.colNEW_MAT_NO.Name = "colNEW_MAT_NO"
        Me.colNEW_MAT_NO.Visible = True
        Me.colNEW_MAT_NO.VisibleIndex = 14
        Me.colNEW_MAT_NO.Width = 114
        '
        'colNEW_MAT_CODE
        '
        Me.colNEW_MAT_CODE.Caption = "New Mat Code"
        Me.colNEW_MAT_CODE.FieldName = "NEW_MAT_CODE"
        Me.colNEW_MAT_CODE.Name = "colNEW_MAT_CODE"
        Me.colNEW_MAT_CODE.Visible = True
        Me.colNEW_MAT_CODE.VisibleIndex = 15
        Me.colNEW_MAT_CODE.Width = 97
        '
        'colNEW_MAT_SPEC
        '
        Me.colNEW_MAT_SPEC.Caption = "New Mat Spec"
        Me.colNEW_MAT_SPEC.FieldName = "NEW_MAT_SPEC"
        Me.colNEW_MAT_SPEC.Name = "colNEW_MAT_SPEC"
        Me.colNEW_MAT_SPEC.Visible = True
        Me.colNEW_MAT_SPEC.VisibleIndex = 16
        Me.colNEW_MAT_SPEC.Width = 213
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 17
        Me.colT.Width = 58
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 18
        Me.colW.Width = 60
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 19
        Me.colL.Width = 51
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 20
        Me.colSIZE.Width = 139
        '
        'colQTY
        '
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 21
        Me.colQTY.Width = 55
        '
        'colWT
        '
        Me.colWT.Caption = "Wt"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 22
        '
        'colCOST_PER_KGS
        '
        Me.colCOST_PER_KGS.Caption = "Cost Per Kgs"
        Me.colCOST_PER_KGS.FieldName = "COST_PER_KGS"
        Me.colCOST_PER_KGS.Name = "colCOST_PER_KGS"
        Me.colCOST_PER_KGS.Visible = True
        Me.colCOST_PER_KGS.VisibleIndex = 23
        Me.colCOST_PER_KGS.Width = 86
        '
        'colCOST_AMOUNT
        '
        Me.colCOST_AMOUNT.Caption = "Cost Amount"
        Me.colCOST_AMOUNT.FieldName = "COST_AMOUNT"
        Me.colCOST_AMOUNT.Name = "colCOST_AMOUNT"
        Me.colCOST_AMOUNT.Visible = True
        Me.colCOST_AMOUNT.VisibleIndex = 24
        Me.colCOST_AMOUNT.Width = 91
        '
        'colWH_CODE
        '
        Me.colWH_CODE.Caption = "WH Code"
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 25
        '
        'colST_AREA
        '
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 26
        '
        'colMAKER_CODE2
        '
        Me.colMAKER_CODE2.Caption = "Maker Code2"
        Me.colMAKER_CODE2.FieldName = "MAKER_CODE2"
        Me.colMAKER_CODE2.Name = "colMAKER_CODE2"
        Me.colMAKER_CODE2.Visible = True
        Me.colMAKER_CODE2.VisibleIndex = 27
        Me.colMAKER_CODE2.Width = 87
        '
        'colMILL_NO2
        '
        Me.colMILL_NO2.Caption = "Mill No2"
        Me.colMILL_NO2.FieldName = "MILL_NO2"
        Me.colMILL_NO2.Name = "colMILL_NO2"
        Me.colMILL_NO2.Visible = True
        Me.colMILL_NO2.VisibleIndex = 28
        Me.colMILL_NO2.Width = 128
        '
        'colMAT_REMARK
        '
        Me.colMAT_REMARK.Caption = "Mat Remark"
        Me.colMAT_REMARK.FieldName = "MAT_REMARK"
        Me.colMAT_REMARK.Name = "colMAT_REMARK"
        Me.colMAT_REMARK.Visible = True
        Me.colMAT_REMARK.VisibleIndex = 29
        Me.colMAT_REMARK.Width = 130
        '
        'colSCRAP_NO
        '
        Me.colSCRAP_NO.Caption = "Scrap No"
        Me.colSCRAP_NO.FieldName = "SCRAP_NO"
        Me.colSCRAP_NO.Name = "colSCRAP_NO"
        Me.colSCRAP_NO.Visible = True
        Me.colSCRAP_NO.VisibleIndex = 30
        Me.colSCRAP_NO.Width = 120
        '
        'colSCRAP_QTY
        '
        Me.colSCRAP_QTY.Caption = "Scrap Qty"
        Me.colSCRAP_QTY.FieldName = "SCRAP_QTY"
        Me.colSCRAP_QTY.Name = "colSCRAP_QTY"
        Me.colSCRAP_QTY.Visible = True
        Me.colSCRAP_QTY.VisibleIndex = 31
        '
        'colSCRAP_WT
        '
        Me.colSCRAP_WT.Caption = "Scrap Wt"
        Me.colSCRAP_WT.FieldName = "SCRAP_WT"
        Me.colSCRAP_WT.Name = "colSCRAP_WT"
        Me.colSCRAP_WT.Visible = True
        Me.colSCRAP_WT.VisibleIndex = 32
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'CSRM60_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 610)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSRM60_EXCEL"
        Me.Text = "CSRM60_EXCEL"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxEDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxBDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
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
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents colPPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPO_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDUE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLIER_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLIER_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEW_MAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEW_MAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEW_MAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOST_PER_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOST_AMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colST_AREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAKER_CODE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMILL_NO2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_REMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_WT As DevExpress.XtraGrid.Columns.GridColumn
End Class
