<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSPO_SALE_CLOSE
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.TbxMonth = New DevExpress.XtraEditors.TextEdit
        Me.TbxYear = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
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
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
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
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCLOSE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepCheckClose = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDeliveryDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCURRENCY_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCurrencyType = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colSELLER_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_PO_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTOCK_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOT_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOT_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIMPORT_DUTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUSTOM_CLEARANCE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_PURCHASE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVAT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDUMPING = New DevExpress.XtraGrid.Columns.GridColumn
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPO_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPEC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_DATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRUN_ITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClearClosePO = New DevExpress.XtraEditors.SimpleButton
        Me.ChkClose = New DevExpress.XtraEditors.CheckEdit
        Me.BtnViewPOClose = New DevExpress.XtraEditors.SimpleButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCheckClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDeliveryDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCurrencyType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkClose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colINVOICE_NO
        '
        Me.colINVOICE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colINVOICE_NO.AppearanceHeader.Options.UseFont = True
        Me.colINVOICE_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colINVOICE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colINVOICE_NO.Caption = "Invoice No."
        Me.colINVOICE_NO.FieldName = "INVOICE_NO"
        Me.colINVOICE_NO.Name = "colINVOICE_NO"
        Me.colINVOICE_NO.OptionsColumn.AllowEdit = False
        Me.colINVOICE_NO.OptionsColumn.AllowFocus = False
        Me.colINVOICE_NO.Width = 120
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.BtnView)
        Me.PanelControl5.Controls.Add(Me.TbxMonth)
        Me.PanelControl5.Controls.Add(Me.TbxYear)
        Me.PanelControl5.Controls.Add(Me.Label2)
        Me.PanelControl5.Controls.Add(Me.Label1)
        Me.PanelControl5.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(883, 88)
        Me.PanelControl5.TabIndex = 0
        Me.PanelControl5.Text = "PanelControl5"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(278, 10)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 25)
        Me.BtnView.TabIndex = 15
        Me.BtnView.Text = "VIEW"
        '
        'TbxMonth
        '
        Me.TbxMonth.EnterMoveNextControl = True
        Me.TbxMonth.Location = New System.Drawing.Point(135, 38)
        Me.TbxMonth.Name = "TbxMonth"
        Me.TbxMonth.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxMonth.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMonth.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxMonth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMonth.Size = New System.Drawing.Size(116, 20)
        Me.TbxMonth.TabIndex = 6
        '
        'TbxYear
        '
        Me.TbxYear.EnterMoveNextControl = True
        Me.TbxYear.Location = New System.Drawing.Point(135, 12)
        Me.TbxYear.Name = "TbxYear"
        Me.TbxYear.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxYear.Properties.Appearance.Options.UseBackColor = True
        Me.TbxYear.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYear.Size = New System.Drawing.Size(116, 20)
        Me.TbxYear.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(44, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "MONTH"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(44, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "YEAR"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(901, 56)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 2
        Me.BtnSave.Text = "SAVE"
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
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSPO_SALE_CLOSE)   CLOSE PURCHASE ORDER by SALES"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(902, 103)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "CLEAR"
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
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResDeliveryDate, Me.ResCurrencyType, Me.RepCheckClose})
        Me.GridControl1.Size = New System.Drawing.Size(988, 541)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "SPEC"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PO_QTY"
        Me.DataColumn5.DataType = GetType(Integer)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PO_WT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PRICE"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PO_AMT"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "INVOICE_NO"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DELIVERY_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "DELIVERY_QTY"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "DELIVERY_DATE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "SELLER_RATE"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "STOCK_RATE"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "SPOT_RATE"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "SPOT_AMT"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "IMPORT_DUTY"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "CUSTOM_CLEARANCE"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "TOTAL_PURCHASE"
        Me.DataColumn22.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "VAT"
        Me.DataColumn23.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "CURRENCY_TYPE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "BOOK_AMT1"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "BOOK_RATE1"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "BOOK_AMT2"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "BOOK_RATE2"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "BOOK_AMT3"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "BOOK_RATE3"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "BOOK_AMT4"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "BOOK_RATE4"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "BOOK_AMT5"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "BOOK_RATE5"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "PO_NO"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "INVOICE_DATE"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "DUMPING"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "SALE_CLOSE_FLAG"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "SET_FLAG"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "CUST_PO_NO"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "PO_NO"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ITEM"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "MILL"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "MAT_CODE"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "SPEC"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "SIZE"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "PO_QTY"
        Me.DataColumn41.DataType = GetType(Integer)
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "PO_WT"
        Me.DataColumn42.DataType = GetType(Decimal)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "PO_AMT"
        Me.DataColumn43.DataType = GetType(Decimal)
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "AMT_TYPE"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "CUST_PO_NO"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "RUN_ITEM"
        Me.DataColumn49.DataType = GetType(Integer)
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "DELIVERY_DATE"
        '
        'DataColumn51
        '
        Me.DataColumn51.Caption = "DELIVERY_QTY"
        Me.DataColumn51.ColumnName = "DELIVERY_QTY"
        Me.DataColumn51.DataType = GetType(Integer)
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "DELIVERY_WT"
        Me.DataColumn52.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colCLOSE_FLAG, Me.colPO_NO, Me.colMAT_CODE, Me.colSPEC, Me.colSIZE, Me.colPO_QTY, Me.colPO_WT, Me.colPRICE, Me.colPO_AMT, Me.colINVOICE_NO, Me.colDELIVERY_WT, Me.colDELIVERY_QTY, Me.colDELIVERY_DATE, Me.colCURRENCY_TYPE, Me.colSELLER_RATE, Me.colCUST_PO_NO1, Me.colSTOCK_RATE, Me.colSPOT_RATE, Me.colSPOT_AMT, Me.colBOOK_AMT1, Me.colBOOK_RATE1, Me.colBOOK_AMT2, Me.colBOOK_RATE2, Me.colBOOK_AMT3, Me.colBOOK_RATE3, Me.colBOOK_AMT4, Me.colBOOK_RATE4, Me.colBOOK_AMT5, Me.colBOOK_RATE5, Me.colIMPORT_DUTY, Me.colCUSTOM_CLEARANCE, Me.colTOTAL_PURCHASE, Me.colVAT, Me.colDUMPING})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(803, 317, 208, 168)
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.DarkGray
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colINVOICE_NO
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "No."
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 39
        '
        'colCLOSE_FLAG
        '
        Me.colCLOSE_FLAG.Caption = "Closed"
        Me.colCLOSE_FLAG.ColumnEdit = Me.RepCheckClose
        Me.colCLOSE_FLAG.FieldName = "SET_FLAG"
        Me.colCLOSE_FLAG.Name = "colCLOSE_FLAG"
        Me.colCLOSE_FLAG.Visible = True
        Me.colCLOSE_FLAG.VisibleIndex = 1
        Me.colCLOSE_FLAG.Width = 50
        '
        'RepCheckClose
        '
        Me.RepCheckClose.AutoHeight = False
        Me.RepCheckClose.Name = "RepCheckClose"
        Me.RepCheckClose.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepCheckClose.ValueChecked = "*"
        Me.RepCheckClose.ValueUnchecked = Nothing
        '
        'colPO_NO
        '
        Me.colPO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_NO.AppearanceHeader.Options.UseFont = True
        Me.colPO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_NO.Caption = "P/O No."
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.OptionsColumn.AllowEdit = False
        Me.colPO_NO.OptionsColumn.AllowFocus = False
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 2
        Me.colPO_NO.Width = 95
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMAT_CODE.AppearanceHeader.Options.UseFont = True
        Me.colMAT_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.OptionsColumn.AllowEdit = False
        Me.colMAT_CODE.OptionsColumn.AllowFocus = False
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 4
        Me.colMAT_CODE.Width = 99
        '
        'colSPEC
        '
        Me.colSPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPEC.AppearanceHeader.Options.UseFont = True
        Me.colSPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPEC.Caption = "Spec"
        Me.colSPEC.FieldName = "SPEC"
        Me.colSPEC.Name = "colSPEC"
        Me.colSPEC.OptionsColumn.AllowEdit = False
        Me.colSPEC.OptionsColumn.AllowFocus = False
        Me.colSPEC.Visible = True
        Me.colSPEC.VisibleIndex = 5
        Me.colSPEC.Width = 95
        '
        'colSIZE
        '
        Me.colSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE.AppearanceHeader.Options.UseFont = True
        Me.colSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.OptionsColumn.AllowEdit = False
        Me.colSIZE.OptionsColumn.AllowFocus = False
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 6
        Me.colSIZE.Width = 127
        '
        'colPO_QTY
        '
        Me.colPO_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_QTY.AppearanceHeader.Options.UseFont = True
        Me.colPO_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_QTY.Caption = "P/O Qty"
        Me.colPO_QTY.FieldName = "PO_QTY"
        Me.colPO_QTY.Name = "colPO_QTY"
        Me.colPO_QTY.OptionsColumn.AllowEdit = False
        Me.colPO_QTY.OptionsColumn.AllowFocus = False
        Me.colPO_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_QTY.Visible = True
        Me.colPO_QTY.VisibleIndex = 9
        Me.colPO_QTY.Width = 69
        '
        'colPO_WT
        '
        Me.colPO_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_WT.AppearanceHeader.Options.UseFont = True
        Me.colPO_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_WT.Caption = "P/O Wt"
        Me.colPO_WT.FieldName = "PO_WT"
        Me.colPO_WT.Name = "colPO_WT"
        Me.colPO_WT.OptionsColumn.AllowEdit = False
        Me.colPO_WT.OptionsColumn.AllowFocus = False
        Me.colPO_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_WT.Visible = True
        Me.colPO_WT.VisibleIndex = 10
        Me.colPO_WT.Width = 71
        '
        'colPRICE
        '
        Me.colPRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPRICE.AppearanceHeader.Options.UseFont = True
        Me.colPRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRICE.Caption = "Unit Price"
        Me.colPRICE.DisplayFormat.FormatString = "n2"
        Me.colPRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.OptionsColumn.AllowEdit = False
        Me.colPRICE.OptionsColumn.AllowFocus = False
        Me.colPRICE.Width = 84
        '
        'colPO_AMT
        '
        Me.colPO_AMT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_AMT.AppearanceHeader.Options.UseFont = True
        Me.colPO_AMT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_AMT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_AMT.Caption = "Amount"
        Me.colPO_AMT.DisplayFormat.FormatString = "n2"
        Me.colPO_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPO_AMT.FieldName = "PO_AMT"
        Me.colPO_AMT.Name = "colPO_AMT"
        Me.colPO_AMT.OptionsColumn.AllowEdit = False
        Me.colPO_AMT.OptionsColumn.AllowFocus = False
        Me.colPO_AMT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colPO_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_AMT.Width = 105
        '
        'colDELIVERY_WT
        '
        Me.colDELIVERY_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_WT.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_WT.Caption = "Delivery Wt"
        Me.colDELIVERY_WT.FieldName = "DELIVERY_WT"
        Me.colDELIVERY_WT.Name = "colDELIVERY_WT"
        Me.colDELIVERY_WT.OptionsColumn.AllowEdit = False
        Me.colDELIVERY_WT.OptionsColumn.AllowFocus = False
        Me.colDELIVERY_WT.Visible = True
        Me.colDELIVERY_WT.VisibleIndex = 8
        Me.colDELIVERY_WT.Width = 89
        '
        'colDELIVERY_QTY
        '
        Me.colDELIVERY_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_QTY.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_QTY.Caption = "Delivery Qty"
        Me.colDELIVERY_QTY.FieldName = "DELIVERY_QTY"
        Me.colDELIVERY_QTY.Name = "colDELIVERY_QTY"
        Me.colDELIVERY_QTY.OptionsColumn.AllowEdit = False
        Me.colDELIVERY_QTY.OptionsColumn.AllowFocus = False
        Me.colDELIVERY_QTY.Visible = True
        Me.colDELIVERY_QTY.VisibleIndex = 7
        Me.colDELIVERY_QTY.Width = 87
        '
        'colDELIVERY_DATE
        '
        Me.colDELIVERY_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_DATE.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_DATE.Caption = "Delivery Date"
        Me.colDELIVERY_DATE.ColumnEdit = Me.ResDeliveryDate
        Me.colDELIVERY_DATE.FieldName = "DELIVERY_DATE"
        Me.colDELIVERY_DATE.Name = "colDELIVERY_DATE"
        Me.colDELIVERY_DATE.OptionsColumn.AllowEdit = False
        Me.colDELIVERY_DATE.OptionsColumn.AllowFocus = False
        Me.colDELIVERY_DATE.Visible = True
        Me.colDELIVERY_DATE.VisibleIndex = 11
        Me.colDELIVERY_DATE.Width = 88
        '
        'ResDeliveryDate
        '
        Me.ResDeliveryDate.AutoHeight = False
        Me.ResDeliveryDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDeliveryDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDeliveryDate.Mask.ShowPlaceHolders = False
        Me.ResDeliveryDate.Name = "ResDeliveryDate"
        '
        'colCURRENCY_TYPE
        '
        Me.colCURRENCY_TYPE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCURRENCY_TYPE.AppearanceHeader.Options.UseFont = True
        Me.colCURRENCY_TYPE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCURRENCY_TYPE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCURRENCY_TYPE.Caption = "Currency Type"
        Me.colCURRENCY_TYPE.ColumnEdit = Me.ResCurrencyType
        Me.colCURRENCY_TYPE.FieldName = "CURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Name = "colCURRENCY_TYPE"
        Me.colCURRENCY_TYPE.OptionsColumn.AllowEdit = False
        Me.colCURRENCY_TYPE.OptionsColumn.AllowFocus = False
        Me.colCURRENCY_TYPE.Width = 97
        '
        'ResCurrencyType
        '
        Me.ResCurrencyType.AutoHeight = False
        Me.ResCurrencyType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCurrencyType.Items.AddRange(New Object() {"USD", "BAHT", "YEN"})
        Me.ResCurrencyType.Name = "ResCurrencyType"
        Me.ResCurrencyType.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colSELLER_RATE
        '
        Me.colSELLER_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSELLER_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSELLER_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSELLER_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSELLER_RATE.Caption = "Seller Rate"
        Me.colSELLER_RATE.DisplayFormat.FormatString = "n2"
        Me.colSELLER_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSELLER_RATE.FieldName = "SELLER_RATE"
        Me.colSELLER_RATE.Name = "colSELLER_RATE"
        Me.colSELLER_RATE.OptionsColumn.AllowEdit = False
        Me.colSELLER_RATE.OptionsColumn.AllowFocus = False
        Me.colSELLER_RATE.Width = 92
        '
        'colCUST_PO_NO1
        '
        Me.colCUST_PO_NO1.Caption = "Cust P/O"
        Me.colCUST_PO_NO1.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO1.Name = "colCUST_PO_NO1"
        Me.colCUST_PO_NO1.Visible = True
        Me.colCUST_PO_NO1.VisibleIndex = 3
        '
        'colSTOCK_RATE
        '
        Me.colSTOCK_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSTOCK_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSTOCK_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTOCK_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTOCK_RATE.Caption = "Stock Rate"
        Me.colSTOCK_RATE.DisplayFormat.FormatString = "n2"
        Me.colSTOCK_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOCK_RATE.FieldName = "STOCK_RATE"
        Me.colSTOCK_RATE.Name = "colSTOCK_RATE"
        Me.colSTOCK_RATE.OptionsColumn.AllowEdit = False
        Me.colSTOCK_RATE.OptionsColumn.AllowFocus = False
        Me.colSTOCK_RATE.Width = 86
        '
        'colSPOT_RATE
        '
        Me.colSPOT_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPOT_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSPOT_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPOT_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPOT_RATE.Caption = "Spot Rate"
        Me.colSPOT_RATE.DisplayFormat.FormatString = "n2"
        Me.colSPOT_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSPOT_RATE.FieldName = "SPOT_RATE"
        Me.colSPOT_RATE.Name = "colSPOT_RATE"
        Me.colSPOT_RATE.OptionsColumn.AllowEdit = False
        Me.colSPOT_RATE.OptionsColumn.AllowFocus = False
        Me.colSPOT_RATE.Width = 77
        '
        'colSPOT_AMT
        '
        Me.colSPOT_AMT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPOT_AMT.AppearanceHeader.Options.UseFont = True
        Me.colSPOT_AMT.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPOT_AMT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPOT_AMT.Caption = "Spot Amount"
        Me.colSPOT_AMT.DisplayFormat.FormatString = "n2"
        Me.colSPOT_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSPOT_AMT.FieldName = "SPOT_AMT"
        Me.colSPOT_AMT.Name = "colSPOT_AMT"
        Me.colSPOT_AMT.OptionsColumn.AllowEdit = False
        Me.colSPOT_AMT.OptionsColumn.AllowFocus = False
        Me.colSPOT_AMT.Width = 105
        '
        'colBOOK_AMT1
        '
        Me.colBOOK_AMT1.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT1.Caption = "Book Amount1"
        Me.colBOOK_AMT1.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT1.FieldName = "BOOK_AMT1"
        Me.colBOOK_AMT1.Name = "colBOOK_AMT1"
        Me.colBOOK_AMT1.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT1.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT1.Width = 100
        '
        'colBOOK_RATE1
        '
        Me.colBOOK_RATE1.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE1.Caption = "Book Rate1"
        Me.colBOOK_RATE1.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE1.FieldName = "BOOK_RATE1"
        Me.colBOOK_RATE1.Name = "colBOOK_RATE1"
        Me.colBOOK_RATE1.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE1.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE1.Width = 100
        '
        'colBOOK_AMT2
        '
        Me.colBOOK_AMT2.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT2.Caption = "Book Amount2"
        Me.colBOOK_AMT2.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT2.FieldName = "BOOK_AMT2"
        Me.colBOOK_AMT2.Name = "colBOOK_AMT2"
        Me.colBOOK_AMT2.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT2.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT2.Width = 100
        '
        'colBOOK_RATE2
        '
        Me.colBOOK_RATE2.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE2.Caption = "Book Rate2"
        Me.colBOOK_RATE2.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE2.FieldName = "BOOK_RATE2"
        Me.colBOOK_RATE2.Name = "colBOOK_RATE2"
        Me.colBOOK_RATE2.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE2.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE2.Width = 100
        '
        'colBOOK_AMT3
        '
        Me.colBOOK_AMT3.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT3.Caption = "Book Amount3"
        Me.colBOOK_AMT3.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT3.FieldName = "BOOK_AMT3"
        Me.colBOOK_AMT3.Name = "colBOOK_AMT3"
        Me.colBOOK_AMT3.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT3.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT3.Width = 100
        '
        'colBOOK_RATE3
        '
        Me.colBOOK_RATE3.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE3.Caption = "Book Rate3"
        Me.colBOOK_RATE3.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE3.FieldName = "BOOK_RATE3"
        Me.colBOOK_RATE3.Name = "colBOOK_RATE3"
        Me.colBOOK_RATE3.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE3.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE3.Width = 100
        '
        'colBOOK_AMT4
        '
        Me.colBOOK_AMT4.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT4.Caption = "Book Amount4"
        Me.colBOOK_AMT4.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT4.FieldName = "BOOK_AMT4"
        Me.colBOOK_AMT4.Name = "colBOOK_AMT4"
        Me.colBOOK_AMT4.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT4.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT4.Width = 100
        '
        'colBOOK_RATE4
        '
        Me.colBOOK_RATE4.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE4.Caption = "Book Rate4"
        Me.colBOOK_RATE4.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE4.FieldName = "BOOK_RATE4"
        Me.colBOOK_RATE4.Name = "colBOOK_RATE4"
        Me.colBOOK_RATE4.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE4.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE4.Width = 100
        '
        'colBOOK_AMT5
        '
        Me.colBOOK_AMT5.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT5.Caption = "Book Amount5"
        Me.colBOOK_AMT5.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT5.FieldName = "BOOK_AMT5"
        Me.colBOOK_AMT5.Name = "colBOOK_AMT5"
        Me.colBOOK_AMT5.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT5.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT5.Width = 100
        '
        'colBOOK_RATE5
        '
        Me.colBOOK_RATE5.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE5.Caption = "Book Rate5"
        Me.colBOOK_RATE5.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE5.FieldName = "BOOK_RATE5"
        Me.colBOOK_RATE5.Name = "colBOOK_RATE5"
        Me.colBOOK_RATE5.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE5.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE5.Width = 100
        '
        'colIMPORT_DUTY
        '
        Me.colIMPORT_DUTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colIMPORT_DUTY.AppearanceHeader.Options.UseFont = True
        Me.colIMPORT_DUTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colIMPORT_DUTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIMPORT_DUTY.Caption = "Import Duty"
        Me.colIMPORT_DUTY.DisplayFormat.FormatString = "n2"
        Me.colIMPORT_DUTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIMPORT_DUTY.FieldName = "IMPORT_DUTY"
        Me.colIMPORT_DUTY.Name = "colIMPORT_DUTY"
        Me.colIMPORT_DUTY.OptionsColumn.AllowEdit = False
        Me.colIMPORT_DUTY.OptionsColumn.AllowFocus = False
        Me.colIMPORT_DUTY.Width = 96
        '
        'colCUSTOM_CLEARANCE
        '
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Options.UseFont = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUSTOM_CLEARANCE.Caption = "Custom Clearance"
        Me.colCUSTOM_CLEARANCE.DisplayFormat.FormatString = "n2"
        Me.colCUSTOM_CLEARANCE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUSTOM_CLEARANCE.FieldName = "CUSTOM_CLEARANCE"
        Me.colCUSTOM_CLEARANCE.Name = "colCUSTOM_CLEARANCE"
        Me.colCUSTOM_CLEARANCE.OptionsColumn.AllowEdit = False
        Me.colCUSTOM_CLEARANCE.OptionsColumn.AllowFocus = False
        Me.colCUSTOM_CLEARANCE.Width = 135
        '
        'colTOTAL_PURCHASE
        '
        Me.colTOTAL_PURCHASE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTOTAL_PURCHASE.AppearanceHeader.Options.UseFont = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.Options.UseTextOptions = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTOTAL_PURCHASE.Caption = "Total Purchase"
        Me.colTOTAL_PURCHASE.DisplayFormat.FormatString = "n2"
        Me.colTOTAL_PURCHASE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_PURCHASE.FieldName = "TOTAL_PURCHASE"
        Me.colTOTAL_PURCHASE.Name = "colTOTAL_PURCHASE"
        Me.colTOTAL_PURCHASE.OptionsColumn.AllowEdit = False
        Me.colTOTAL_PURCHASE.OptionsColumn.AllowFocus = False
        Me.colTOTAL_PURCHASE.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colTOTAL_PURCHASE.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_PURCHASE.Width = 113
        '
        'colVAT
        '
        Me.colVAT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVAT.AppearanceHeader.Options.UseFont = True
        Me.colVAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colVAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVAT.Caption = "VAT"
        Me.colVAT.DisplayFormat.FormatString = "n2"
        Me.colVAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVAT.FieldName = "VAT"
        Me.colVAT.Name = "colVAT"
        Me.colVAT.OptionsColumn.AllowEdit = False
        Me.colVAT.OptionsColumn.AllowFocus = False
        '
        'colDUMPING
        '
        Me.colDUMPING.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDUMPING.AppearanceHeader.Options.UseFont = True
        Me.colDUMPING.AppearanceHeader.Options.UseTextOptions = True
        Me.colDUMPING.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDUMPING.Caption = "DUMPING"
        Me.colDUMPING.FieldName = "DUMPING"
        Me.colDUMPING.Name = "colDUMPING"
        Me.colDUMPING.OptionsColumn.AllowEdit = False
        Me.colDUMPING.OptionsColumn.AllowFocus = False
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderButtons = DevExpress.XtraTab.TabButtons.None
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 145)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(997, 571)
        Me.XtraTabControl1.TabIndex = 6
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(988, 541)
        Me.XtraTabPage1.Text = "Data"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Controls.Add(Me.BtnExcel)
        Me.XtraTabPage2.Controls.Add(Me.BtnClearClosePO)
        Me.XtraTabPage2.Controls.Add(Me.ChkClose)
        Me.XtraTabPage2.Controls.Add(Me.BtnViewPOClose)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(988, 540)
        Me.XtraTabPage2.Text = "Report"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(3, 31)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(982, 510)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPO_NO1, Me.colMAT_CODE1, Me.colSPEC1, Me.colSIZE1, Me.colPO_QTY1, Me.colPO_WT1, Me.colPO_QTY2, Me.colPO_WT2, Me.colCUST_PO_NO, Me.colDELIVERY_DATE1, Me.colRUN_ITEM})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colPO_NO1
        '
        Me.colPO_NO1.Caption = "P/O No."
        Me.colPO_NO1.FieldName = "PO_NO"
        Me.colPO_NO1.Name = "colPO_NO1"
        Me.colPO_NO1.Visible = True
        Me.colPO_NO1.VisibleIndex = 1
        Me.colPO_NO1.Width = 77
        '
        'colMAT_CODE1
        '
        Me.colMAT_CODE1.Caption = "MAT CODE"
        Me.colMAT_CODE1.FieldName = "MAT_CODE"
        Me.colMAT_CODE1.Name = "colMAT_CODE1"
        Me.colMAT_CODE1.Visible = True
        Me.colMAT_CODE1.VisibleIndex = 3
        Me.colMAT_CODE1.Width = 91
        '
        'colSPEC1
        '
        Me.colSPEC1.Caption = "SPEC"
        Me.colSPEC1.FieldName = "SPEC"
        Me.colSPEC1.Name = "colSPEC1"
        Me.colSPEC1.Visible = True
        Me.colSPEC1.VisibleIndex = 4
        '
        'colSIZE1
        '
        Me.colSIZE1.Caption = "SIZE"
        Me.colSIZE1.FieldName = "SIZE"
        Me.colSIZE1.Name = "colSIZE1"
        Me.colSIZE1.Visible = True
        Me.colSIZE1.VisibleIndex = 5
        '
        'colPO_QTY1
        '
        Me.colPO_QTY1.Caption = "Delivery QTY"
        Me.colPO_QTY1.FieldName = "DELIVERY_QTY"
        Me.colPO_QTY1.Name = "colPO_QTY1"
        Me.colPO_QTY1.SummaryItem.FieldName = "DELIVERY_QTY"
        Me.colPO_QTY1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_QTY1.Visible = True
        Me.colPO_QTY1.VisibleIndex = 6
        Me.colPO_QTY1.Width = 101
        '
        'colPO_WT1
        '
        Me.colPO_WT1.Caption = "Delivery WT"
        Me.colPO_WT1.FieldName = "DELIVERY_WT"
        Me.colPO_WT1.Name = "colPO_WT1"
        Me.colPO_WT1.SummaryItem.FieldName = "DELIVERY_WT"
        Me.colPO_WT1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_WT1.Visible = True
        Me.colPO_WT1.VisibleIndex = 7
        Me.colPO_WT1.Width = 109
        '
        'colPO_QTY2
        '
        Me.colPO_QTY2.Caption = "P/O QTY"
        Me.colPO_QTY2.FieldName = "PO_QTY"
        Me.colPO_QTY2.Name = "colPO_QTY2"
        Me.colPO_QTY2.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_QTY2.Visible = True
        Me.colPO_QTY2.VisibleIndex = 8
        Me.colPO_QTY2.Width = 76
        '
        'colPO_WT2
        '
        Me.colPO_WT2.Caption = "P/O WT"
        Me.colPO_WT2.FieldName = "PO_WT"
        Me.colPO_WT2.Name = "colPO_WT2"
        Me.colPO_WT2.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_WT2.Visible = True
        Me.colPO_WT2.VisibleIndex = 9
        Me.colPO_WT2.Width = 88
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.Caption = "CUST P/O"
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 2
        Me.colCUST_PO_NO.Width = 90
        '
        'colDELIVERY_DATE1
        '
        Me.colDELIVERY_DATE1.Caption = "DELIVERY DATE"
        Me.colDELIVERY_DATE1.FieldName = "DELIVERY_DATE"
        Me.colDELIVERY_DATE1.Name = "colDELIVERY_DATE1"
        Me.colDELIVERY_DATE1.Visible = True
        Me.colDELIVERY_DATE1.VisibleIndex = 10
        Me.colDELIVERY_DATE1.Width = 134
        '
        'colRUN_ITEM
        '
        Me.colRUN_ITEM.Caption = "NO"
        Me.colRUN_ITEM.FieldName = "RUN_ITEM"
        Me.colRUN_ITEM.Name = "colRUN_ITEM"
        Me.colRUN_ITEM.Visible = True
        Me.colRUN_ITEM.VisibleIndex = 0
        Me.colRUN_ITEM.Width = 45
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.Appearance.Options.UseFont = True
        Me.BtnExcel.Location = New System.Drawing.Point(316, 4)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(128, 25)
        Me.BtnExcel.TabIndex = 17
        Me.BtnExcel.Text = "EXCEL"
        '
        'BtnClearClosePO
        '
        Me.BtnClearClosePO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClearClosePO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearClosePO.Appearance.Options.UseFont = True
        Me.BtnClearClosePO.Location = New System.Drawing.Point(469, 4)
        Me.BtnClearClosePO.Name = "BtnClearClosePO"
        Me.BtnClearClosePO.Size = New System.Drawing.Size(128, 25)
        Me.BtnClearClosePO.TabIndex = 16
        Me.BtnClearClosePO.Text = "CLEAR"
        '
        'ChkClose
        '
        Me.ChkClose.Location = New System.Drawing.Point(89, 5)
        Me.ChkClose.Name = "ChkClose"
        Me.ChkClose.Properties.Caption = "Not Closed"
        Me.ChkClose.Size = New System.Drawing.Size(92, 18)
        Me.ChkClose.TabIndex = 15
        '
        'BtnViewPOClose
        '
        Me.BtnViewPOClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewPOClose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewPOClose.Appearance.Options.UseFont = True
        Me.BtnViewPOClose.Location = New System.Drawing.Point(187, 4)
        Me.BtnViewPOClose.Name = "BtnViewPOClose"
        Me.BtnViewPOClose.Size = New System.Drawing.Size(107, 25)
        Me.BtnViewPOClose.TabIndex = 14
        Me.BtnViewPOClose.Text = "VIEW"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        '
        'CSPO_SALE_CLOSE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSPO_SALE_CLOSE"
        Me.Text = "CSPO_SALE_CLOSE"
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDeliveryDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCurrencyType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkClose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCLOSE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepCheckClose As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResDeliveryDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCURRENCY_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResCurrencyType As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colSELLER_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTOCK_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMPORT_DUTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUSTOM_CLEARANCE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_PURCHASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDUMPING As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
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
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClearClosePO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChkClose As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnViewPOClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents colPO_NO1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TbxMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents colPO_QTY2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_PO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_DATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRUN_ITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents colCUST_PO_NO1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
