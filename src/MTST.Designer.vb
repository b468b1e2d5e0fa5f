<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MTST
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
        Me.RdoFG = New DevExpress.XtraEditors.RadioGroup
        Me.ChkTemp = New DevExpress.XtraEditors.CheckEdit
        Me.ChkMC = New DevExpress.XtraEditors.CheckEdit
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
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCOMMODITY_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_YEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_MONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUB_CON = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMAIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMAIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTOCK_VALUE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMILL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMCP_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNCP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNCP_STATUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_ORDER_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUP_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCIF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCURRENCY_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFOR_CUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPLATING_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepINT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.colMAKER2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOUTSOURCE_COST = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.RdoFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepINT, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Size = New System.Drawing.Size(861, 50)
        Me.PanelControl1.TabIndex = 1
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
        Me.LabelControl1.Size = New System.Drawing.Size(849, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(MTST)   RECENT MATERIAL STOCK"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.BtnExport)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 51)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(861, 50)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.RdoFG)
        Me.PanelControl3.Controls.Add(Me.ChkTemp)
        Me.PanelControl3.Controls.Add(Me.ChkMC)
        Me.PanelControl3.Location = New System.Drawing.Point(5, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(614, 41)
        Me.PanelControl3.TabIndex = 5
        Me.PanelControl3.Text = "PanelControl3"
        '
        'RdoFG
        '
        Me.RdoFG.EditValue = "0"
        Me.RdoFG.Location = New System.Drawing.Point(215, 5)
        Me.RdoFG.Name = "RdoFG"
        Me.RdoFG.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("0", "All Finish Goods"), New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Customer F/G"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Remain Coil"), New DevExpress.XtraEditors.Controls.RadioGroupItem("N", "None")})
        Me.RdoFG.Size = New System.Drawing.Size(389, 30)
        Me.RdoFG.TabIndex = 1
        '
        'ChkTemp
        '
        Me.ChkTemp.EditValue = True
        Me.ChkTemp.Location = New System.Drawing.Point(99, 9)
        Me.ChkTemp.Name = "ChkTemp"
        Me.ChkTemp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTemp.Properties.Appearance.Options.UseFont = True
        Me.ChkTemp.Properties.Caption = "Temp Material"
        Me.ChkTemp.Size = New System.Drawing.Size(127, 21)
        Me.ChkTemp.TabIndex = 0
        '
        'ChkMC
        '
        Me.ChkMC.EditValue = True
        Me.ChkMC.Location = New System.Drawing.Point(2, 9)
        Me.ChkMC.Name = "ChkMC"
        Me.ChkMC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkMC.Properties.Appearance.Options.UseFont = True
        Me.ChkMC.Properties.Caption = "Mother Coil"
        Me.ChkMC.Size = New System.Drawing.Size(110, 21)
        Me.ChkMC.TabIndex = 0
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(802, 9)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(57, 30)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "Clear"
        '
        'BtnExport
        '
        Me.BtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnExport.Location = New System.Drawing.Point(697, 9)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(100, 30)
        Me.BtnExport.TabIndex = 3
        Me.BtnExport.Text = "Export (Excel)"
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnSearch.Location = New System.Drawing.Point(625, 9)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(67, 30)
        Me.BtnSearch.TabIndex = 3
        Me.BtnSearch.Text = "Search"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 103)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepINT})
        Me.GridControl1.Size = New System.Drawing.Size(861, 495)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "COMMODITY_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "IN_YEAR"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "IN_MONTH"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CUST_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "IN_NO"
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
        Me.DataColumn8.ColumnName = "SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "OD"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "ID"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "SUB_CON"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "REMAIN_QTY"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "REMAIN_WT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "STOCK_VALUE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "MILL_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "MCP_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "IN_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "REMARK"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "NCP"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "MAKER"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "ST_AREA"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "IN_ORDER_DATE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "SUP_PO_NO"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "PART_CODE"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "CIF"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "BOOK_RATE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "CURRENCY_TYPE"
        '
        'DataColumn28
        '
        Me.DataColumn28.Caption = "FOR CUSTOMER"
        Me.DataColumn28.ColumnName = "FOR_CUST_CODE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "CONTRACT_NO"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "NCP_STATUS"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "JOB_NO"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "T"
        Me.DataColumn33.DataType = GetType(Decimal)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "W"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "L"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "PLATING_SPEC"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCOMMODITY_CODE, Me.colIN_YEAR, Me.colIN_MONTH, Me.colCUST_CODE, Me.colIN_NO, Me.colPALLETE_NO, Me.colMAT_SPEC, Me.colSIZE, Me.colOD, Me.colID, Me.colSUB_CON, Me.colREMAIN_QTY, Me.colREMAIN_WT, Me.colSTOCK_VALUE, Me.colMILL_NO, Me.colMCP_NO, Me.colIN_DATE, Me.colREMARK, Me.colNCP, Me.colNCP_STATUS, Me.colMAKER, Me.colST_AREA, Me.colIN_ORDER_DATE, Me.colSUP_PO_NO, Me.colPART_CODE, Me.colCIF, Me.colBOOK_RATE, Me.colCURRENCY_TYPE, Me.colFOR_CUST_CODE, Me.colCONTRACT_NO, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colT, Me.colW, Me.colL, Me.colPLATING_SPEC, Me.colMAKER2, Me.colOUTSOURCE_COST})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colCOMMODITY_CODE
        '
        Me.colCOMMODITY_CODE.Caption = "COMMO"
        Me.colCOMMODITY_CODE.FieldName = "COMMODITY_CODE"
        Me.colCOMMODITY_CODE.Name = "colCOMMODITY_CODE"
        Me.colCOMMODITY_CODE.Visible = True
        Me.colCOMMODITY_CODE.VisibleIndex = 0
        '
        'colIN_YEAR
        '
        Me.colIN_YEAR.Caption = "YEAR"
        Me.colIN_YEAR.FieldName = "IN_YEAR"
        Me.colIN_YEAR.Name = "colIN_YEAR"
        Me.colIN_YEAR.Visible = True
        Me.colIN_YEAR.VisibleIndex = 1
        Me.colIN_YEAR.Width = 49
        '
        'colIN_MONTH
        '
        Me.colIN_MONTH.Caption = "MM"
        Me.colIN_MONTH.FieldName = "IN_MONTH"
        Me.colIN_MONTH.Name = "colIN_MONTH"
        Me.colIN_MONTH.Visible = True
        Me.colIN_MONTH.VisibleIndex = 2
        Me.colIN_MONTH.Width = 37
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 3
        Me.colCUST_CODE.Width = 50
        '
        'colIN_NO
        '
        Me.colIN_NO.Caption = "IN NO"
        Me.colIN_NO.FieldName = "IN_NO"
        Me.colIN_NO.Name = "colIN_NO"
        Me.colIN_NO.Visible = True
        Me.colIN_NO.VisibleIndex = 4
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.Caption = "PALLETE NO"
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 5
        Me.colPALLETE_NO.Width = 118
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 6
        Me.colMAT_SPEC.Width = 129
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 8
        Me.colSIZE.Width = 124
        '
        'colOD
        '
        Me.colOD.Caption = "OD"
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.Visible = True
        Me.colOD.VisibleIndex = 12
        Me.colOD.Width = 43
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 13
        Me.colID.Width = 37
        '
        'colSUB_CON
        '
        Me.colSUB_CON.Caption = "SUB CON"
        Me.colSUB_CON.FieldName = "SUB_CON"
        Me.colSUB_CON.Name = "colSUB_CON"
        Me.colSUB_CON.Visible = True
        Me.colSUB_CON.VisibleIndex = 14
        Me.colSUB_CON.Width = 65
        '
        'colREMAIN_QTY
        '
        Me.colREMAIN_QTY.Caption = "REMAIN QTY"
        Me.colREMAIN_QTY.FieldName = "REMAIN_QTY"
        Me.colREMAIN_QTY.Name = "colREMAIN_QTY"
        Me.colREMAIN_QTY.Visible = True
        Me.colREMAIN_QTY.VisibleIndex = 15
        '
        'colREMAIN_WT
        '
        Me.colREMAIN_WT.Caption = "REMAIN WT"
        Me.colREMAIN_WT.FieldName = "REMAIN_WT"
        Me.colREMAIN_WT.Name = "colREMAIN_WT"
        Me.colREMAIN_WT.Visible = True
        Me.colREMAIN_WT.VisibleIndex = 16
        '
        'colSTOCK_VALUE
        '
        Me.colSTOCK_VALUE.Caption = "STOCK VALUE"
        Me.colSTOCK_VALUE.FieldName = "STOCK_VALUE"
        Me.colSTOCK_VALUE.Name = "colSTOCK_VALUE"
        Me.colSTOCK_VALUE.Visible = True
        Me.colSTOCK_VALUE.VisibleIndex = 18
        Me.colSTOCK_VALUE.Width = 87
        '
        'colMILL_NO
        '
        Me.colMILL_NO.Caption = "MILL"
        Me.colMILL_NO.FieldName = "MILL_NO"
        Me.colMILL_NO.Name = "colMILL_NO"
        Me.colMILL_NO.Visible = True
        Me.colMILL_NO.VisibleIndex = 19
        '
        'colMCP_NO
        '
        Me.colMCP_NO.Caption = "MCP"
        Me.colMCP_NO.FieldName = "MCP_NO"
        Me.colMCP_NO.Name = "colMCP_NO"
        Me.colMCP_NO.Visible = True
        Me.colMCP_NO.VisibleIndex = 20
        '
        'colIN_DATE
        '
        Me.colIN_DATE.Caption = "INDATE"
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 21
        Me.colIN_DATE.Width = 66
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 22
        '
        'colNCP
        '
        Me.colNCP.Caption = "NCP"
        Me.colNCP.FieldName = "NCP"
        Me.colNCP.Name = "colNCP"
        Me.colNCP.Visible = True
        Me.colNCP.VisibleIndex = 23
        Me.colNCP.Width = 81
        '
        'colNCP_STATUS
        '
        Me.colNCP_STATUS.Caption = "NCP STATUS"
        Me.colNCP_STATUS.FieldName = "NCP_STATUS"
        Me.colNCP_STATUS.Name = "colNCP_STATUS"
        Me.colNCP_STATUS.Visible = True
        Me.colNCP_STATUS.VisibleIndex = 24
        Me.colNCP_STATUS.Width = 99
        '
        'colMAKER
        '
        Me.colMAKER.Caption = "MAKER"
        Me.colMAKER.FieldName = "MAKER"
        Me.colMAKER.Name = "colMAKER"
        Me.colMAKER.Visible = True
        Me.colMAKER.VisibleIndex = 25
        Me.colMAKER.Width = 57
        '
        'colST_AREA
        '
        Me.colST_AREA.Caption = "ST AREA"
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 27
        Me.colST_AREA.Width = 64
        '
        'colIN_ORDER_DATE
        '
        Me.colIN_ORDER_DATE.Caption = "ORDER DATE"
        Me.colIN_ORDER_DATE.FieldName = "IN_ORDER_DATE"
        Me.colIN_ORDER_DATE.Name = "colIN_ORDER_DATE"
        Me.colIN_ORDER_DATE.Visible = True
        Me.colIN_ORDER_DATE.VisibleIndex = 28
        Me.colIN_ORDER_DATE.Width = 85
        '
        'colSUP_PO_NO
        '
        Me.colSUP_PO_NO.Caption = "SUP PO NO"
        Me.colSUP_PO_NO.FieldName = "SUP_PO_NO"
        Me.colSUP_PO_NO.Name = "colSUP_PO_NO"
        Me.colSUP_PO_NO.Visible = True
        Me.colSUP_PO_NO.VisibleIndex = 29
        '
        'colPART_CODE
        '
        Me.colPART_CODE.Caption = "PART CODE"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 30
        Me.colPART_CODE.Width = 78
        '
        'colCIF
        '
        Me.colCIF.Caption = "CIF"
        Me.colCIF.FieldName = "CIF"
        Me.colCIF.Name = "colCIF"
        Me.colCIF.Visible = True
        Me.colCIF.VisibleIndex = 31
        '
        'colBOOK_RATE
        '
        Me.colBOOK_RATE.Caption = "BOOK RATE"
        Me.colBOOK_RATE.FieldName = "BOOK_RATE"
        Me.colBOOK_RATE.Name = "colBOOK_RATE"
        Me.colBOOK_RATE.Visible = True
        Me.colBOOK_RATE.VisibleIndex = 32
        '
        'colCURRENCY_TYPE
        '
        Me.colCURRENCY_TYPE.Caption = "CR"
        Me.colCURRENCY_TYPE.FieldName = "CURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Name = "colCURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Visible = True
        Me.colCURRENCY_TYPE.VisibleIndex = 33
        '
        'colFOR_CUST_CODE
        '
        Me.colFOR_CUST_CODE.Caption = "FOR CUSTOMER"
        Me.colFOR_CUST_CODE.FieldName = "FOR_CUST_CODE"
        Me.colFOR_CUST_CODE.Name = "colFOR_CUST_CODE"
        Me.colFOR_CUST_CODE.Visible = True
        Me.colFOR_CUST_CODE.VisibleIndex = 34
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "INVOICE NO"
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.Visible = True
        Me.colCONTRACT_NO.VisibleIndex = 35
        Me.colCONTRACT_NO.Width = 119
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 36
        Me.colORDER_SHEET_NO.Width = 94
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 37
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 9
        Me.colT.Width = 51
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 10
        Me.colW.Width = 51
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 11
        Me.colL.Width = 61
        '
        'colPLATING_SPEC
        '
        Me.colPLATING_SPEC.Caption = "PLATING SPEC"
        Me.colPLATING_SPEC.FieldName = "PLATING_SPEC"
        Me.colPLATING_SPEC.Name = "colPLATING_SPEC"
        Me.colPLATING_SPEC.Visible = True
        Me.colPLATING_SPEC.VisibleIndex = 7
        Me.colPLATING_SPEC.Width = 114
        '
        'RepINT
        '
        Me.RepINT.AutoHeight = False
        Me.RepINT.Name = "RepINT"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "MAKER2"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "OUTSOURCE_COST"
        Me.DataColumn38.DataType = GetType(Decimal)
        '
        'colMAKER2
        '
        Me.colMAKER2.Caption = "MAKER2"
        Me.colMAKER2.FieldName = "MAKER2"
        Me.colMAKER2.Name = "colMAKER2"
        Me.colMAKER2.Visible = True
        Me.colMAKER2.VisibleIndex = 26
        Me.colMAKER2.Width = 60
        '
        'colOUTSOURCE_COST
        '
        Me.colOUTSOURCE_COST.Caption = "OUTSOURCE COST"
        Me.colOUTSOURCE_COST.FieldName = "OUTSOURCE_COST"
        Me.colOUTSOURCE_COST.Name = "colOUTSOURCE_COST"
        Me.colOUTSOURCE_COST.Visible = True
        Me.colOUTSOURCE_COST.VisibleIndex = 17
        Me.colOUTSOURCE_COST.Width = 130
        '
        'MTST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(861, 610)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "MTST"
        Me.Text = "MTST"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.RdoFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepINT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkTemp As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkMC As DevExpress.XtraEditors.CheckEdit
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
    Friend WithEvents colCOMMODITY_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_YEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_MONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALLETE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUB_CON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMAIN_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMAIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTOCK_VALUE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMILL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMCP_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNCP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAKER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colST_AREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_ORDER_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUP_PO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCIF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepINT As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents colCURRENCY_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RdoFG As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents colFOR_CUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents colCONTRACT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents colNCP_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents colT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents colPLATING_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents colMAKER2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOUTSOURCE_COST As DevExpress.XtraGrid.Columns.GridColumn
End Class
