<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP36_EXCEL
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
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
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUP_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUPPLIER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_PLACE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDUE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTERM_OF_PAYMENT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_PER_KGS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVAT_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCLOSE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCANCEL_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAPPROVE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAPPROVE_USER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_LENGTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_NO = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.LabelControl1.Text = "[CSP36 EXCEL] OUTSOURCE P/O REPORT EXCEL"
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35})
        Me.DataTable1.TableName = "Table1"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPO_NO, Me.colSUP_PO_NO, Me.colPO_DATE, Me.colSUPPLIER_CODE, Me.colDELIVERY_PLACE, Me.colCUST_CODE, Me.colDUE_DATE, Me.colTERM_OF_PAYMENT, Me.colCUST_PER_KGS, Me.colREMARK, Me.colTOTAL_AMT, Me.colVAT_AMT, Me.colCLOSE_FLAG, Me.colCANCEL_FLAG, Me.colAPPROVE_FLAG, Me.colAPPROVE_USER, Me.colITEM, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colMAT_SPEC, Me.colMAT_NO, Me.colMAT_SIZE, Me.colCUT_SIZE, Me.colT, Me.colW, Me.colL, Me.colLIMIT_THICK, Me.colLIMIT_WIDTH, Me.colLIMIT_LENGTH, Me.colPO_QTY, Me.colPO_WT, Me.colUNIT_PRICE_TYPE, Me.colUNIT_PRICE, Me.colAMOUNT, Me.colPART_NO})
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
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PO_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "SUP_PO_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PO_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SUPPLIER_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "DELIVERY_PLACE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "CUST_CODE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "DUE_DATE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "TERM_OF_PAYMENT"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "CUST_PER_KGS"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "REMARK"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "TOTAL_AMT"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "VAT_AMT"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CLOSE_FLAG"
        Me.DataColumn13.DataType = GetType(Boolean)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "CANCEL_FLAG"
        Me.DataColumn14.DataType = GetType(Boolean)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "APPROVE_FLAG"
        Me.DataColumn15.DataType = GetType(Boolean)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "APPROVE_USER"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ITEM"
        Me.DataColumn17.DataType = GetType(Integer)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "JOB_NO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "MAT_SPEC"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "MAT_NO"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "MAT_SIZE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "CUT_SIZE"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "T"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "W"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "L"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "LIMIT_THICK"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "LIMIT_WIDTH"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "LIMIT_LENGTH"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "PO_QTY"
        Me.DataColumn30.DataType = GetType(Integer)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "PO_WT"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "UNIT_PRICE_TYPE"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "UNIT_PRICE"
        Me.DataColumn33.DataType = GetType(Decimal)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "AMOUNT"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "PART_NO"
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "PO No"
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 0
        Me.colPO_NO.Width = 95
        '
        'colSUP_PO_NO
        '
        Me.colSUP_PO_NO.Caption = "Supplier PO No"
        Me.colSUP_PO_NO.FieldName = "SUP_PO_NO"
        Me.colSUP_PO_NO.Name = "colSUP_PO_NO"
        Me.colSUP_PO_NO.Visible = True
        Me.colSUP_PO_NO.VisibleIndex = 1
        Me.colSUP_PO_NO.Width = 109
        '
        'colPO_DATE
        '
        Me.colPO_DATE.Caption = "PO Date"
        Me.colPO_DATE.FieldName = "PO_DATE"
        Me.colPO_DATE.Name = "colPO_DATE"
        Me.colPO_DATE.Visible = True
        Me.colPO_DATE.VisibleIndex = 2
        '
        'colSUPPLIER_CODE
        '
        Me.colSUPPLIER_CODE.Caption = "Supplier Code"
        Me.colSUPPLIER_CODE.FieldName = "SUPPLIER_CODE"
        Me.colSUPPLIER_CODE.Name = "colSUPPLIER_CODE"
        Me.colSUPPLIER_CODE.Visible = True
        Me.colSUPPLIER_CODE.VisibleIndex = 3
        Me.colSUPPLIER_CODE.Width = 114
        '
        'colDELIVERY_PLACE
        '
        Me.colDELIVERY_PLACE.Caption = "Delivery Condition"
        Me.colDELIVERY_PLACE.FieldName = "DELIVERY_PLACE"
        Me.colDELIVERY_PLACE.Name = "colDELIVERY_PLACE"
        Me.colDELIVERY_PLACE.Visible = True
        Me.colDELIVERY_PLACE.VisibleIndex = 4
        Me.colDELIVERY_PLACE.Width = 154
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "Customer Code"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 5
        Me.colCUST_CODE.Width = 113
        '
        'colDUE_DATE
        '
        Me.colDUE_DATE.Caption = "Delivery Date"
        Me.colDUE_DATE.FieldName = "DUE_DATE"
        Me.colDUE_DATE.Name = "colDUE_DATE"
        Me.colDUE_DATE.Visible = True
        Me.colDUE_DATE.VisibleIndex = 6
        Me.colDUE_DATE.Width = 102
        '
        'colTERM_OF_PAYMENT
        '
        Me.colTERM_OF_PAYMENT.Caption = "Term of Payment"
        Me.colTERM_OF_PAYMENT.FieldName = "TERM_OF_PAYMENT"
        Me.colTERM_OF_PAYMENT.Name = "colTERM_OF_PAYMENT"
        Me.colTERM_OF_PAYMENT.Visible = True
        Me.colTERM_OF_PAYMENT.VisibleIndex = 7
        Me.colTERM_OF_PAYMENT.Width = 81
        '
        'colCUST_PER_KGS
        '
        Me.colCUST_PER_KGS.Caption = "Cost Per KGS"
        Me.colCUST_PER_KGS.FieldName = "CUST_PER_KGS"
        Me.colCUST_PER_KGS.Name = "colCUST_PER_KGS"
        Me.colCUST_PER_KGS.Visible = True
        Me.colCUST_PER_KGS.VisibleIndex = 8
        Me.colCUST_PER_KGS.Width = 76
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 9
        Me.colREMARK.Width = 179
        '
        'colTOTAL_AMT
        '
        Me.colTOTAL_AMT.Caption = "Total Amount"
        Me.colTOTAL_AMT.FieldName = "TOTAL_AMT"
        Me.colTOTAL_AMT.Name = "colTOTAL_AMT"
        Me.colTOTAL_AMT.Visible = True
        Me.colTOTAL_AMT.VisibleIndex = 10
        Me.colTOTAL_AMT.Width = 103
        '
        'colVAT_AMT
        '
        Me.colVAT_AMT.Caption = "Vat Amount"
        Me.colVAT_AMT.FieldName = "VAT_AMT"
        Me.colVAT_AMT.Name = "colVAT_AMT"
        Me.colVAT_AMT.Visible = True
        Me.colVAT_AMT.VisibleIndex = 11
        Me.colVAT_AMT.Width = 96
        '
        'colCLOSE_FLAG
        '
        Me.colCLOSE_FLAG.Caption = "Close Flag"
        Me.colCLOSE_FLAG.FieldName = "CLOSE_FLAG"
        Me.colCLOSE_FLAG.Name = "colCLOSE_FLAG"
        Me.colCLOSE_FLAG.Visible = True
        Me.colCLOSE_FLAG.VisibleIndex = 12
        '
        'colCANCEL_FLAG
        '
        Me.colCANCEL_FLAG.Caption = "Cancel Flag"
        Me.colCANCEL_FLAG.FieldName = "CANCEL_FLAG"
        Me.colCANCEL_FLAG.Name = "colCANCEL_FLAG"
        Me.colCANCEL_FLAG.Visible = True
        Me.colCANCEL_FLAG.VisibleIndex = 13
        '
        'colAPPROVE_FLAG
        '
        Me.colAPPROVE_FLAG.Caption = "Approve Flag"
        Me.colAPPROVE_FLAG.FieldName = "APPROVE_FLAG"
        Me.colAPPROVE_FLAG.Name = "colAPPROVE_FLAG"
        Me.colAPPROVE_FLAG.Visible = True
        Me.colAPPROVE_FLAG.VisibleIndex = 14
        Me.colAPPROVE_FLAG.Width = 94
        '
        'colAPPROVE_USER
        '
        Me.colAPPROVE_USER.Caption = "Approve User"
        Me.colAPPROVE_USER.FieldName = "APPROVE_USER"
        Me.colAPPROVE_USER.Name = "colAPPROVE_USER"
        Me.colAPPROVE_USER.Visible = True
        Me.colAPPROVE_USER.VisibleIndex = 15
        Me.colAPPROVE_USER.Width = 102
        '
        'colITEM
        '
        Me.colITEM.Caption = "Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 16
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "Order Sheet No"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 17
        Me.colORDER_SHEET_NO.Width = 107
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "Job No"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 18
        Me.colJOB_NO.Width = 63
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 19
        Me.colMAT_SPEC.Width = 122
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "Mat No"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 20
        Me.colMAT_NO.Width = 163
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "Mat Size"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        Me.colMAT_SIZE.Visible = True
        Me.colMAT_SIZE.VisibleIndex = 21
        Me.colMAT_SIZE.Width = 154
        '
        'colCUT_SIZE
        '
        Me.colCUT_SIZE.Caption = "Cut Size"
        Me.colCUT_SIZE.FieldName = "CUT_SIZE"
        Me.colCUT_SIZE.Name = "colCUT_SIZE"
        Me.colCUT_SIZE.Visible = True
        Me.colCUT_SIZE.VisibleIndex = 22
        Me.colCUT_SIZE.Width = 146
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 23
        Me.colT.Width = 50
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 24
        Me.colW.Width = 48
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 25
        Me.colL.Width = 45
        '
        'colLIMIT_THICK
        '
        Me.colLIMIT_THICK.Caption = "Limit Thick"
        Me.colLIMIT_THICK.FieldName = "LIMIT_THICK"
        Me.colLIMIT_THICK.Name = "colLIMIT_THICK"
        Me.colLIMIT_THICK.Visible = True
        Me.colLIMIT_THICK.VisibleIndex = 26
        Me.colLIMIT_THICK.Width = 97
        '
        'colLIMIT_WIDTH
        '
        Me.colLIMIT_WIDTH.Caption = "Limit Width"
        Me.colLIMIT_WIDTH.FieldName = "LIMIT_WIDTH"
        Me.colLIMIT_WIDTH.Name = "colLIMIT_WIDTH"
        Me.colLIMIT_WIDTH.Visible = True
        Me.colLIMIT_WIDTH.VisibleIndex = 27
        Me.colLIMIT_WIDTH.Width = 100
        '
        'colLIMIT_LENGTH
        '
        Me.colLIMIT_LENGTH.Caption = "Limit Length"
        Me.colLIMIT_LENGTH.FieldName = "LIMIT_LENGTH"
        Me.colLIMIT_LENGTH.Name = "colLIMIT_LENGTH"
        Me.colLIMIT_LENGTH.Visible = True
        Me.colLIMIT_LENGTH.VisibleIndex = 28
        Me.colLIMIT_LENGTH.Width = 103
        '
        'colPO_QTY
        '
        Me.colPO_QTY.Caption = "PO Qty"
        Me.colPO_QTY.FieldName = "PO_QTY"
        Me.colPO_QTY.Name = "colPO_QTY"
        Me.colPO_QTY.Visible = True
        Me.colPO_QTY.VisibleIndex = 29
        '
        'colPO_WT
        '
        Me.colPO_WT.Caption = "PO Wt"
        Me.colPO_WT.FieldName = "PO_WT"
        Me.colPO_WT.Name = "colPO_WT"
        Me.colPO_WT.Visible = True
        Me.colPO_WT.VisibleIndex = 30
        '
        'colUNIT_PRICE_TYPE
        '
        Me.colUNIT_PRICE_TYPE.Caption = "Unit Price Type"
        Me.colUNIT_PRICE_TYPE.FieldName = "UNIT_PRICE_TYPE"
        Me.colUNIT_PRICE_TYPE.Name = "colUNIT_PRICE_TYPE"
        Me.colUNIT_PRICE_TYPE.Visible = True
        Me.colUNIT_PRICE_TYPE.VisibleIndex = 31
        Me.colUNIT_PRICE_TYPE.Width = 97
        '
        'colUNIT_PRICE
        '
        Me.colUNIT_PRICE.Caption = "Unit Price"
        Me.colUNIT_PRICE.FieldName = "UNIT_PRICE"
        Me.colUNIT_PRICE.Name = "colUNIT_PRICE"
        Me.colUNIT_PRICE.Visible = True
        Me.colUNIT_PRICE.VisibleIndex = 32
        '
        'colAMOUNT
        '
        Me.colAMOUNT.Caption = "Amount"
        Me.colAMOUNT.FieldName = "AMOUNT"
        Me.colAMOUNT.Name = "colAMOUNT"
        Me.colAMOUNT.Visible = True
        Me.colAMOUNT.VisibleIndex = 33
        Me.colAMOUNT.Width = 90
        '
        'colPART_NO
        '
        Me.colPART_NO.Caption = "Part No"
        Me.colPART_NO.FieldName = "PART_NO"
        Me.colPART_NO.Name = "colPART_NO"
        Me.colPART_NO.Visible = True
        Me.colPART_NO.VisibleIndex = 34
        Me.colPART_NO.Width = 91
        '
        'CSP36_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 610)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP36_EXCEL"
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
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUP_PO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLIER_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_PLACE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDUE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTERM_OF_PAYMENT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_PER_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCLOSE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCANCEL_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPPROVE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAPPROVE_USER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_THICK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_WIDTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_LENGTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_NO As DevExpress.XtraGrid.Columns.GridColumn
End Class
