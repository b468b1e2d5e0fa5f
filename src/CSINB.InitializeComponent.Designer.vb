Partial Class CSINB
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxRptInvoiceNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TbxRptSize = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TbxRptMatCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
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
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_QTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELIVERY_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELIVERY_QTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResDeliveryDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colCURRENCY_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResCurrencyType = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSELLER_RATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTOCK_RATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSPOT_RATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSPOT_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_AMT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_RATE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_AMT2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_RATE2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_AMT3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_RATE3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_AMT4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_RATE4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_AMT5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_RATE5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIMPORT_DUTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUSTOM_CLEARANCE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTOTAL_PURCHASE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TbxTotalAmount2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxTotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.TbxVATpercent = New DevExpress.XtraEditors.TextEdit()
        Me.TbxVAT2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxVAT = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.TbxCheckBy = New DevExpress.XtraEditors.TextEdit()
        Me.TbxApprovedBy = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPurchasingBy = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.TbxBDate = New DevExpress.XtraEditors.TextEdit()
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxEDate = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkJAN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFEB = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMAR = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDEC = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAPR = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNOV = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMAY = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOCT = New DevExpress.XtraEditors.CheckEdit()
        Me.chkJUN = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSEP = New DevExpress.XtraEditors.CheckEdit()
        Me.chkJUL = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAUG = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.LabelControl()
        Me.TbxUpdateUser = New DevExpress.XtraEditors.LabelControl()
        Me.LblUpdateTime = New DevExpress.XtraEditors.LabelControl()
        Me.LblUpdateUser = New DevExpress.XtraEditors.LabelControl()
        Me.btnCLEAR = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSAVE = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.CbxYEAR = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.TbxRptInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRptSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRptMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDeliveryDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCurrencyType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalAmount2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVATpercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCheckBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxApprovedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPurchasingBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxEDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkJAN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFEB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAPR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNOV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMAY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOCT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJUN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSEP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJUL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAUG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CbxYEAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(1, 33)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(996, 394)
        Me.ReportViewerMini1.TabIndex = 7
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(703, 4)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 25)
        Me.BtnView.TabIndex = 8
        Me.BtnView.Text = "VIEW REPORT"
        '
        'TbxRptInvoiceNo
        '
        Me.TbxRptInvoiceNo.Location = New System.Drawing.Point(481, 7)
        Me.TbxRptInvoiceNo.Name = "TbxRptInvoiceNo"
        Me.TbxRptInvoiceNo.Properties.ReadOnly = True
        Me.TbxRptInvoiceNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxRptInvoiceNo.TabIndex = 9
        Me.TbxRptInvoiceNo.TabStop = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(405, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 16)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Invoice No. :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRptSize
        '
        Me.TbxRptSize.Location = New System.Drawing.Point(283, 7)
        Me.TbxRptSize.Name = "TbxRptSize"
        Me.TbxRptSize.Properties.ReadOnly = True
        Me.TbxRptSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxRptSize.TabIndex = 9
        Me.TbxRptSize.TabStop = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(232, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 16)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Size :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRptMatCode
        '
        Me.TbxRptMatCode.Location = New System.Drawing.Point(110, 7)
        Me.TbxRptMatCode.Name = "TbxRptMatCode"
        Me.TbxRptMatCode.Properties.ReadOnly = True
        Me.TbxRptMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxRptMatCode.TabIndex = 9
        Me.TbxRptMatCode.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(2, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Mat Code :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.TbxTotalAmount2)
        Me.PanelControl3.Controls.Add(Me.TbxTotalAmount)
        Me.PanelControl3.Controls.Add(Me.TbxVATpercent)
        Me.PanelControl3.Controls.Add(Me.TbxVAT2)
        Me.PanelControl3.Controls.Add(Me.TbxVAT)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.Label19)
        Me.PanelControl3.Controls.Add(Me.Label20)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.Label18)
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Location = New System.Drawing.Point(5, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(988, 482)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResDeliveryDate, Me.ResCurrencyType})
        Me.GridControl1.Size = New System.Drawing.Size(978, 467)
        Me.GridControl1.TabIndex = 20
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33})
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
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPO_NO, Me.colMAT_CODE, Me.colSPEC, Me.colSIZE, Me.colPO_QTY, Me.colPO_WT, Me.colPRICE, Me.colPO_AMT, Me.colINVOICE_NO, Me.colDELIVERY_WT, Me.colDELIVERY_QTY, Me.colDELIVERY_DATE, Me.colCURRENCY_TYPE, Me.colSELLER_RATE, Me.colSTOCK_RATE, Me.colSPOT_RATE, Me.colSPOT_AMT, Me.colBOOK_AMT1, Me.colBOOK_RATE1, Me.colBOOK_AMT2, Me.colBOOK_RATE2, Me.colBOOK_AMT3, Me.colBOOK_RATE3, Me.colBOOK_AMT4, Me.colBOOK_RATE4, Me.colBOOK_AMT5, Me.colBOOK_RATE5, Me.colIMPORT_DUTY, Me.colCUSTOM_CLEARANCE, Me.colTOTAL_PURCHASE, Me.colVAT})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.DarkGray
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colINVOICE_NO
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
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
        Me.colITEM.Width = 50
        '
        'colPO_NO
        '
        Me.colPO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPO_NO.AppearanceHeader.Options.UseFont = True
        Me.colPO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_NO.Caption = "P/O No."
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.OptionsColumn.AllowEdit = False
        Me.colPO_NO.OptionsColumn.AllowFocus = False
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 1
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
        Me.colMAT_CODE.VisibleIndex = 2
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
        Me.colSPEC.VisibleIndex = 3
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
        Me.colSIZE.VisibleIndex = 4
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
        Me.colPO_QTY.VisibleIndex = 5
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
        Me.colPO_WT.VisibleIndex = 6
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
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 7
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
        Me.colPO_AMT.Visible = True
        Me.colPO_AMT.VisibleIndex = 8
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
        Me.colDELIVERY_WT.VisibleIndex = 9
        Me.colDELIVERY_WT.Width = 97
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
        Me.colDELIVERY_QTY.VisibleIndex = 10
        Me.colDELIVERY_QTY.Width = 99
        '
        'colDELIVERY_DATE
        '
        Me.colDELIVERY_DATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colDELIVERY_DATE.AppearanceCell.Options.UseBackColor = True
        Me.colDELIVERY_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_DATE.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_DATE.Caption = "Delivery Date"
        Me.colDELIVERY_DATE.ColumnEdit = Me.ResDeliveryDate
        Me.colDELIVERY_DATE.FieldName = "DELIVERY_DATE"
        Me.colDELIVERY_DATE.Name = "colDELIVERY_DATE"
        Me.colDELIVERY_DATE.Visible = True
        Me.colDELIVERY_DATE.VisibleIndex = 11
        Me.colDELIVERY_DATE.Width = 102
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
        Me.colCURRENCY_TYPE.AppearanceCell.Options.UseFont = True
        Me.colCURRENCY_TYPE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCURRENCY_TYPE.AppearanceHeader.Options.UseFont = True
        Me.colCURRENCY_TYPE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCURRENCY_TYPE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCURRENCY_TYPE.Caption = "Currency Type"
        Me.colCURRENCY_TYPE.ColumnEdit = Me.ResCurrencyType
        Me.colCURRENCY_TYPE.FieldName = "CURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Name = "colCURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Visible = True
        Me.colCURRENCY_TYPE.VisibleIndex = 12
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
        Me.colSELLER_RATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSELLER_RATE.AppearanceCell.Options.UseBackColor = True
        Me.colSELLER_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSELLER_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSELLER_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSELLER_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSELLER_RATE.Caption = "Seller Rate"
        Me.colSELLER_RATE.DisplayFormat.FormatString = "n2"
        Me.colSELLER_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSELLER_RATE.FieldName = "SELLER_RATE"
        Me.colSELLER_RATE.Name = "colSELLER_RATE"
        Me.colSELLER_RATE.Visible = True
        Me.colSELLER_RATE.VisibleIndex = 13
        Me.colSELLER_RATE.Width = 92
        '
        'colSTOCK_RATE
        '
        Me.colSTOCK_RATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSTOCK_RATE.AppearanceCell.Options.UseBackColor = True
        Me.colSTOCK_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSTOCK_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSTOCK_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTOCK_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTOCK_RATE.Caption = "Stock Rate"
        Me.colSTOCK_RATE.DisplayFormat.FormatString = "n2"
        Me.colSTOCK_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOCK_RATE.FieldName = "STOCK_RATE"
        Me.colSTOCK_RATE.Name = "colSTOCK_RATE"
        Me.colSTOCK_RATE.Visible = True
        Me.colSTOCK_RATE.VisibleIndex = 14
        Me.colSTOCK_RATE.Width = 86
        '
        'colSPOT_RATE
        '
        Me.colSPOT_RATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSPOT_RATE.AppearanceCell.Options.UseBackColor = True
        Me.colSPOT_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPOT_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSPOT_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPOT_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPOT_RATE.Caption = "Spot Rate"
        Me.colSPOT_RATE.DisplayFormat.FormatString = "n2"
        Me.colSPOT_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSPOT_RATE.FieldName = "SPOT_RATE"
        Me.colSPOT_RATE.Name = "colSPOT_RATE"
        Me.colSPOT_RATE.Visible = True
        Me.colSPOT_RATE.VisibleIndex = 15
        Me.colSPOT_RATE.Width = 77
        '
        'colSPOT_AMT
        '
        Me.colSPOT_AMT.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSPOT_AMT.AppearanceCell.Options.UseBackColor = True
        Me.colSPOT_AMT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPOT_AMT.AppearanceHeader.Options.UseFont = True
        Me.colSPOT_AMT.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPOT_AMT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPOT_AMT.Caption = "Spot Amount"
        Me.colSPOT_AMT.DisplayFormat.FormatString = "n2"
        Me.colSPOT_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSPOT_AMT.FieldName = "SPOT_AMT"
        Me.colSPOT_AMT.Name = "colSPOT_AMT"
        Me.colSPOT_AMT.Visible = True
        Me.colSPOT_AMT.VisibleIndex = 16
        Me.colSPOT_AMT.Width = 105
        '
        'colBOOK_AMT1
        '
        Me.colBOOK_AMT1.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT1.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT1.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT1.Caption = "Book Amount1"
        Me.colBOOK_AMT1.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT1.FieldName = "BOOK_AMT1"
        Me.colBOOK_AMT1.Name = "colBOOK_AMT1"
        Me.colBOOK_AMT1.Visible = True
        Me.colBOOK_AMT1.VisibleIndex = 17
        Me.colBOOK_AMT1.Width = 100
        '
        'colBOOK_RATE1
        '
        Me.colBOOK_RATE1.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE1.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE1.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE1.Caption = "Book Rate1"
        Me.colBOOK_RATE1.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE1.FieldName = "BOOK_RATE1"
        Me.colBOOK_RATE1.Name = "colBOOK_RATE1"
        Me.colBOOK_RATE1.Visible = True
        Me.colBOOK_RATE1.VisibleIndex = 18
        Me.colBOOK_RATE1.Width = 100
        '
        'colBOOK_AMT2
        '
        Me.colBOOK_AMT2.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT2.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT2.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT2.Caption = "Book Amount2"
        Me.colBOOK_AMT2.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT2.FieldName = "BOOK_AMT2"
        Me.colBOOK_AMT2.Name = "colBOOK_AMT2"
        Me.colBOOK_AMT2.Visible = True
        Me.colBOOK_AMT2.VisibleIndex = 19
        Me.colBOOK_AMT2.Width = 100
        '
        'colBOOK_RATE2
        '
        Me.colBOOK_RATE2.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE2.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE2.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE2.Caption = "Book Rate2"
        Me.colBOOK_RATE2.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE2.FieldName = "BOOK_RATE2"
        Me.colBOOK_RATE2.Name = "colBOOK_RATE2"
        Me.colBOOK_RATE2.Visible = True
        Me.colBOOK_RATE2.VisibleIndex = 20
        Me.colBOOK_RATE2.Width = 100
        '
        'colBOOK_AMT3
        '
        Me.colBOOK_AMT3.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT3.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT3.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT3.Caption = "Book Amount3"
        Me.colBOOK_AMT3.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT3.FieldName = "BOOK_AMT3"
        Me.colBOOK_AMT3.Name = "colBOOK_AMT3"
        Me.colBOOK_AMT3.Visible = True
        Me.colBOOK_AMT3.VisibleIndex = 21
        Me.colBOOK_AMT3.Width = 100
        '
        'colBOOK_RATE3
        '
        Me.colBOOK_RATE3.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE3.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE3.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE3.Caption = "Book Rate3"
        Me.colBOOK_RATE3.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE3.FieldName = "BOOK_RATE3"
        Me.colBOOK_RATE3.Name = "colBOOK_RATE3"
        Me.colBOOK_RATE3.Visible = True
        Me.colBOOK_RATE3.VisibleIndex = 22
        Me.colBOOK_RATE3.Width = 100
        '
        'colBOOK_AMT4
        '
        Me.colBOOK_AMT4.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT4.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT4.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT4.Caption = "Book Amount4"
        Me.colBOOK_AMT4.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT4.FieldName = "BOOK_AMT4"
        Me.colBOOK_AMT4.Name = "colBOOK_AMT4"
        Me.colBOOK_AMT4.Visible = True
        Me.colBOOK_AMT4.VisibleIndex = 23
        Me.colBOOK_AMT4.Width = 100
        '
        'colBOOK_RATE4
        '
        Me.colBOOK_RATE4.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE4.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE4.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE4.Caption = "Book Rate4"
        Me.colBOOK_RATE4.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE4.FieldName = "BOOK_RATE4"
        Me.colBOOK_RATE4.Name = "colBOOK_RATE4"
        Me.colBOOK_RATE4.Visible = True
        Me.colBOOK_RATE4.VisibleIndex = 24
        Me.colBOOK_RATE4.Width = 100
        '
        'colBOOK_AMT5
        '
        Me.colBOOK_AMT5.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT5.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT5.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT5.Caption = "Book Amount5"
        Me.colBOOK_AMT5.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT5.FieldName = "BOOK_AMT5"
        Me.colBOOK_AMT5.Name = "colBOOK_AMT5"
        Me.colBOOK_AMT5.Visible = True
        Me.colBOOK_AMT5.VisibleIndex = 25
        Me.colBOOK_AMT5.Width = 100
        '
        'colBOOK_RATE5
        '
        Me.colBOOK_RATE5.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE5.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE5.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE5.Caption = "Book Rate5"
        Me.colBOOK_RATE5.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE5.FieldName = "BOOK_RATE5"
        Me.colBOOK_RATE5.Name = "colBOOK_RATE5"
        Me.colBOOK_RATE5.Visible = True
        Me.colBOOK_RATE5.VisibleIndex = 26
        Me.colBOOK_RATE5.Width = 100
        '
        'colIMPORT_DUTY
        '
        Me.colIMPORT_DUTY.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colIMPORT_DUTY.AppearanceCell.Options.UseBackColor = True
        Me.colIMPORT_DUTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colIMPORT_DUTY.AppearanceHeader.Options.UseFont = True
        Me.colIMPORT_DUTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colIMPORT_DUTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIMPORT_DUTY.Caption = "Import Duty"
        Me.colIMPORT_DUTY.DisplayFormat.FormatString = "n2"
        Me.colIMPORT_DUTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIMPORT_DUTY.FieldName = "IMPORT_DUTY"
        Me.colIMPORT_DUTY.Name = "colIMPORT_DUTY"
        Me.colIMPORT_DUTY.Visible = True
        Me.colIMPORT_DUTY.VisibleIndex = 27
        Me.colIMPORT_DUTY.Width = 96
        '
        'colCUSTOM_CLEARANCE
        '
        Me.colCUSTOM_CLEARANCE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colCUSTOM_CLEARANCE.AppearanceCell.Options.UseBackColor = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Options.UseFont = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUSTOM_CLEARANCE.Caption = "Custom Clearance"
        Me.colCUSTOM_CLEARANCE.DisplayFormat.FormatString = "n2"
        Me.colCUSTOM_CLEARANCE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUSTOM_CLEARANCE.FieldName = "CUSTOM_CLEARANCE"
        Me.colCUSTOM_CLEARANCE.Name = "colCUSTOM_CLEARANCE"
        Me.colCUSTOM_CLEARANCE.Visible = True
        Me.colCUSTOM_CLEARANCE.VisibleIndex = 28
        Me.colCUSTOM_CLEARANCE.Width = 135
        '
        'colTOTAL_PURCHASE
        '
        Me.colTOTAL_PURCHASE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colTOTAL_PURCHASE.AppearanceCell.Options.UseBackColor = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTOTAL_PURCHASE.AppearanceHeader.Options.UseFont = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.Options.UseTextOptions = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTOTAL_PURCHASE.Caption = "Total Purchase"
        Me.colTOTAL_PURCHASE.DisplayFormat.FormatString = "n2"
        Me.colTOTAL_PURCHASE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_PURCHASE.FieldName = "TOTAL_PURCHASE"
        Me.colTOTAL_PURCHASE.Name = "colTOTAL_PURCHASE"
        Me.colTOTAL_PURCHASE.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colTOTAL_PURCHASE.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_PURCHASE.Visible = True
        Me.colTOTAL_PURCHASE.VisibleIndex = 29
        Me.colTOTAL_PURCHASE.Width = 113
        '
        'colVAT
        '
        Me.colVAT.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colVAT.AppearanceCell.Options.UseBackColor = True
        Me.colVAT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVAT.AppearanceHeader.Options.UseFont = True
        Me.colVAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colVAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVAT.Caption = "VAT"
        Me.colVAT.DisplayFormat.FormatString = "n2"
        Me.colVAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVAT.FieldName = "VAT"
        Me.colVAT.Name = "colVAT"
        Me.colVAT.Visible = True
        Me.colVAT.VisibleIndex = 30
        '
        'TbxTotalAmount2
        '
        Me.TbxTotalAmount2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalAmount2.EnterMoveNextControl = True
        Me.TbxTotalAmount2.Location = New System.Drawing.Point(899, 376)
        Me.TbxTotalAmount2.Name = "TbxTotalAmount2"
        Me.TbxTotalAmount2.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalAmount2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalAmount2.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTotalAmount2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTotalAmount2.Properties.ReadOnly = True
        Me.TbxTotalAmount2.Size = New System.Drawing.Size(84, 20)
        Me.TbxTotalAmount2.TabIndex = 17
        Me.TbxTotalAmount2.TabStop = False
        Me.TbxTotalAmount2.Visible = False
        '
        'TbxTotalAmount
        '
        Me.TbxTotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalAmount.EnterMoveNextControl = True
        Me.TbxTotalAmount.Location = New System.Drawing.Point(585, 376)
        Me.TbxTotalAmount.Name = "TbxTotalAmount"
        Me.TbxTotalAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTotalAmount.Properties.ReadOnly = True
        Me.TbxTotalAmount.Size = New System.Drawing.Size(97, 20)
        Me.TbxTotalAmount.TabIndex = 17
        Me.TbxTotalAmount.TabStop = False
        Me.TbxTotalAmount.Visible = False
        '
        'TbxVATpercent
        '
        Me.TbxVATpercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVATpercent.EnterMoveNextControl = True
        Me.TbxVATpercent.Location = New System.Drawing.Point(531, 355)
        Me.TbxVATpercent.Name = "TbxVATpercent"
        Me.TbxVATpercent.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVATpercent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVATpercent.Properties.ReadOnly = True
        Me.TbxVATpercent.Size = New System.Drawing.Size(27, 20)
        Me.TbxVATpercent.TabIndex = 18
        Me.TbxVATpercent.TabStop = False
        Me.TbxVATpercent.Visible = False
        '
        'TbxVAT2
        '
        Me.TbxVAT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT2.EnterMoveNextControl = True
        Me.TbxVAT2.Location = New System.Drawing.Point(899, 355)
        Me.TbxVAT2.Name = "TbxVAT2"
        Me.TbxVAT2.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVAT2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVAT2.Properties.DisplayFormat.FormatString = "n"
        Me.TbxVAT2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT2.Properties.ReadOnly = True
        Me.TbxVAT2.Size = New System.Drawing.Size(84, 20)
        Me.TbxVAT2.TabIndex = 19
        Me.TbxVAT2.TabStop = False
        Me.TbxVAT2.Visible = False
        '
        'TbxVAT
        '
        Me.TbxVAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT.EnterMoveNextControl = True
        Me.TbxVAT.Location = New System.Drawing.Point(585, 355)
        Me.TbxVAT.Name = "TbxVAT"
        Me.TbxVAT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVAT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVAT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxVAT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT.Properties.ReadOnly = True
        Me.TbxVAT.Size = New System.Drawing.Size(97, 20)
        Me.TbxVAT.TabIndex = 19
        Me.TbxVAT.TabStop = False
        Me.TbxVAT.Visible = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Location = New System.Drawing.Point(716, 379)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(177, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Grand TOTAL Purchase Amount :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label10.Visible = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Location = New System.Drawing.Point(465, 380)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "TOTAL P/O Amount :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Location = New System.Drawing.Point(560, 359)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "% ="
        Me.Label20.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Location = New System.Drawing.Point(850, 358)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 16)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "VAT :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label11.Visible = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Location = New System.Drawing.Point(487, 359)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 16)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "VAT :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label18.Visible = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxRemark)
        Me.PanelControl4.Controls.Add(Me.TbxCheckBy)
        Me.PanelControl4.Controls.Add(Me.TbxApprovedBy)
        Me.PanelControl4.Controls.Add(Me.TbxPurchasingBy)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.Label16)
        Me.PanelControl4.Controls.Add(Me.Label15)
        Me.PanelControl4.Controls.Add(Me.Label17)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 398)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(980, 79)
        Me.PanelControl4.TabIndex = 1
        Me.PanelControl4.Text = "PanelControl4"
        Me.PanelControl4.Visible = False
        '
        'TbxRemark
        '
        Me.TbxRemark.Location = New System.Drawing.Point(105, 31)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.ReadOnly = True
        Me.TbxRemark.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TbxRemark.Size = New System.Drawing.Size(700, 42)
        Me.TbxRemark.TabIndex = 7
        Me.TbxRemark.TabStop = False
        '
        'TbxCheckBy
        '
        Me.TbxCheckBy.Location = New System.Drawing.Point(394, 5)
        Me.TbxCheckBy.Name = "TbxCheckBy"
        Me.TbxCheckBy.Properties.ReadOnly = True
        Me.TbxCheckBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckBy.TabIndex = 4
        Me.TbxCheckBy.TabStop = False
        '
        'TbxApprovedBy
        '
        Me.TbxApprovedBy.Location = New System.Drawing.Point(689, 5)
        Me.TbxApprovedBy.Name = "TbxApprovedBy"
        Me.TbxApprovedBy.Properties.ReadOnly = True
        Me.TbxApprovedBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxApprovedBy.TabIndex = 4
        Me.TbxApprovedBy.TabStop = False
        '
        'TbxPurchasingBy
        '
        Me.TbxPurchasingBy.Location = New System.Drawing.Point(105, 5)
        Me.TbxPurchasingBy.Name = "TbxPurchasingBy"
        Me.TbxPurchasingBy.Properties.ReadOnly = True
        Me.TbxPurchasingBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxPurchasingBy.TabIndex = 4
        Me.TbxPurchasingBy.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(14, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Purchasing By :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(598, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Approved By :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(303, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Checked By :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(14, 34)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Remark :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'TbxBDate
        '
        Me.TbxBDate.EnterMoveNextControl = True
        Me.TbxBDate.Location = New System.Drawing.Point(246, 32)
        Me.TbxBDate.Name = "TbxBDate"
        Me.TbxBDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxBDate.TabIndex = 1
        '
        'BtnProcess
        '
        Me.BtnProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcess.Appearance.Options.UseFont = True
        Me.BtnProcess.Location = New System.Drawing.Point(246, 95)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(116, 41)
        Me.BtnProcess.TabIndex = 8
        Me.BtnProcess.Text = "PROCESS"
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
        Me.LabelControl1.Text = "(CSINB)   CS INVENTORY BOOK PROCESS"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.TbxEDate)
        Me.PanelControl2.Controls.Add(Me.BtnProcess)
        Me.PanelControl2.Controls.Add(Me.TbxBDate)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 50)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1016, 667)
        Me.PanelControl2.TabIndex = 9
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(191, 61)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl3.TabIndex = 10
        Me.LabelControl3.Text = "ถึงวันที่ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(202, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl2.TabIndex = 9
        Me.LabelControl2.Text = "วันที่ :"
        '
        'TbxEDate
        '
        Me.TbxEDate.EnterMoveNextControl = True
        Me.TbxEDate.Location = New System.Drawing.Point(246, 58)
        Me.TbxEDate.Name = "TbxEDate"
        Me.TbxEDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxEDate.TabIndex = 2
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.GroupControl1)
        Me.GroupControl3.Controls.Add(Me.GroupControl2)
        Me.GroupControl3.Controls.Add(Me.btnCLEAR)
        Me.GroupControl3.Controls.Add(Me.btnSAVE)
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.CbxYEAR)
        Me.GroupControl3.Location = New System.Drawing.Point(68, 192)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(862, 264)
        Me.GroupControl3.TabIndex = 55
        Me.GroupControl3.Text = "Unlocking"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.chkJAN)
        Me.GroupControl1.Controls.Add(Me.chkFEB)
        Me.GroupControl1.Controls.Add(Me.chkMAR)
        Me.GroupControl1.Controls.Add(Me.chkDEC)
        Me.GroupControl1.Controls.Add(Me.chkAPR)
        Me.GroupControl1.Controls.Add(Me.chkNOV)
        Me.GroupControl1.Controls.Add(Me.chkMAY)
        Me.GroupControl1.Controls.Add(Me.chkOCT)
        Me.GroupControl1.Controls.Add(Me.chkJUN)
        Me.GroupControl1.Controls.Add(Me.chkSEP)
        Me.GroupControl1.Controls.Add(Me.chkJUL)
        Me.GroupControl1.Controls.Add(Me.chkAUG)
        Me.GroupControl1.Location = New System.Drawing.Point(83, 98)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(707, 80)
        Me.GroupControl1.TabIndex = 48
        Me.GroupControl1.Text = "  Month"
        '
        'chkJAN
        '
        Me.chkJAN.Location = New System.Drawing.Point(17, 30)
        Me.chkJAN.Name = "chkJAN"
        Me.chkJAN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJAN.Properties.Appearance.Options.UseFont = True
        Me.chkJAN.Properties.Caption = "JAN"
        Me.chkJAN.Size = New System.Drawing.Size(75, 21)
        Me.chkJAN.TabIndex = 33
        '
        'chkFEB
        '
        Me.chkFEB.Location = New System.Drawing.Point(129, 30)
        Me.chkFEB.Name = "chkFEB"
        Me.chkFEB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFEB.Properties.Appearance.Options.UseFont = True
        Me.chkFEB.Properties.Caption = "FEB"
        Me.chkFEB.Size = New System.Drawing.Size(75, 21)
        Me.chkFEB.TabIndex = 34
        '
        'chkMAR
        '
        Me.chkMAR.Location = New System.Drawing.Point(243, 30)
        Me.chkMAR.Name = "chkMAR"
        Me.chkMAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMAR.Properties.Appearance.Options.UseFont = True
        Me.chkMAR.Properties.Caption = "MAR"
        Me.chkMAR.Size = New System.Drawing.Size(75, 21)
        Me.chkMAR.TabIndex = 35
        '
        'chkDEC
        '
        Me.chkDEC.Location = New System.Drawing.Point(628, 57)
        Me.chkDEC.Name = "chkDEC"
        Me.chkDEC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDEC.Properties.Appearance.Options.UseFont = True
        Me.chkDEC.Properties.Caption = "DEC"
        Me.chkDEC.Size = New System.Drawing.Size(75, 21)
        Me.chkDEC.TabIndex = 44
        '
        'chkAPR
        '
        Me.chkAPR.Location = New System.Drawing.Point(365, 30)
        Me.chkAPR.Name = "chkAPR"
        Me.chkAPR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAPR.Properties.Appearance.Options.UseFont = True
        Me.chkAPR.Properties.Caption = "APR"
        Me.chkAPR.Size = New System.Drawing.Size(75, 21)
        Me.chkAPR.TabIndex = 36
        '
        'chkNOV
        '
        Me.chkNOV.Location = New System.Drawing.Point(497, 57)
        Me.chkNOV.Name = "chkNOV"
        Me.chkNOV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNOV.Properties.Appearance.Options.UseFont = True
        Me.chkNOV.Properties.Caption = "NOV"
        Me.chkNOV.Size = New System.Drawing.Size(75, 21)
        Me.chkNOV.TabIndex = 43
        '
        'chkMAY
        '
        Me.chkMAY.Location = New System.Drawing.Point(497, 30)
        Me.chkMAY.Name = "chkMAY"
        Me.chkMAY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMAY.Properties.Appearance.Options.UseFont = True
        Me.chkMAY.Properties.Caption = "MAY"
        Me.chkMAY.Size = New System.Drawing.Size(75, 21)
        Me.chkMAY.TabIndex = 37
        '
        'chkOCT
        '
        Me.chkOCT.Location = New System.Drawing.Point(365, 57)
        Me.chkOCT.Name = "chkOCT"
        Me.chkOCT.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOCT.Properties.Appearance.Options.UseFont = True
        Me.chkOCT.Properties.Caption = "OCT"
        Me.chkOCT.Size = New System.Drawing.Size(75, 21)
        Me.chkOCT.TabIndex = 42
        '
        'chkJUN
        '
        Me.chkJUN.Location = New System.Drawing.Point(628, 30)
        Me.chkJUN.Name = "chkJUN"
        Me.chkJUN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJUN.Properties.Appearance.Options.UseFont = True
        Me.chkJUN.Properties.Caption = "JUN"
        Me.chkJUN.Size = New System.Drawing.Size(75, 21)
        Me.chkJUN.TabIndex = 38
        '
        'chkSEP
        '
        Me.chkSEP.Location = New System.Drawing.Point(243, 57)
        Me.chkSEP.Name = "chkSEP"
        Me.chkSEP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSEP.Properties.Appearance.Options.UseFont = True
        Me.chkSEP.Properties.Caption = "SEP"
        Me.chkSEP.Size = New System.Drawing.Size(75, 21)
        Me.chkSEP.TabIndex = 41
        '
        'chkJUL
        '
        Me.chkJUL.Location = New System.Drawing.Point(17, 57)
        Me.chkJUL.Name = "chkJUL"
        Me.chkJUL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJUL.Properties.Appearance.Options.UseFont = True
        Me.chkJUL.Properties.Caption = "JUL"
        Me.chkJUL.Size = New System.Drawing.Size(75, 21)
        Me.chkJUL.TabIndex = 39
        '
        'chkAUG
        '
        Me.chkAUG.Location = New System.Drawing.Point(129, 57)
        Me.chkAUG.Name = "chkAUG"
        Me.chkAUG.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAUG.Properties.Appearance.Options.UseFont = True
        Me.chkAUG.Properties.Caption = "AUG"
        Me.chkAUG.Size = New System.Drawing.Size(75, 21)
        Me.chkAUG.TabIndex = 40
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.TbxUpdateTime)
        Me.GroupControl2.Controls.Add(Me.TbxUpdateUser)
        Me.GroupControl2.Controls.Add(Me.LblUpdateTime)
        Me.GroupControl2.Controls.Add(Me.LblUpdateUser)
        Me.GroupControl2.Location = New System.Drawing.Point(83, 184)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(707, 41)
        Me.GroupControl2.TabIndex = 30
        Me.GroupControl2.Text = "GroupControl2"
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxUpdateTime.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TbxUpdateTime.Appearance.Options.UseBackColor = True
        Me.TbxUpdateTime.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TbxUpdateTime.Location = New System.Drawing.Point(354, 7)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Padding = New System.Windows.Forms.Padding(10, 2, 10, 2)
        Me.TbxUpdateTime.Size = New System.Drawing.Size(348, 25)
        Me.TbxUpdateTime.TabIndex = 7
        '
        'TbxUpdateUser
        '
        Me.TbxUpdateUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxUpdateUser.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TbxUpdateUser.Appearance.Options.UseBackColor = True
        Me.TbxUpdateUser.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TbxUpdateUser.Location = New System.Drawing.Point(118, 7)
        Me.TbxUpdateUser.Name = "TbxUpdateUser"
        Me.TbxUpdateUser.Padding = New System.Windows.Forms.Padding(10, 2, 10, 2)
        Me.TbxUpdateUser.Size = New System.Drawing.Size(102, 25)
        Me.TbxUpdateUser.TabIndex = 5
        '
        'LblUpdateTime
        '
        Me.LblUpdateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblUpdateTime.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LblUpdateTime.Appearance.Options.UseBackColor = True
        Me.LblUpdateTime.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblUpdateTime.Location = New System.Drawing.Point(246, 7)
        Me.LblUpdateTime.Name = "LblUpdateTime"
        Me.LblUpdateTime.Padding = New System.Windows.Forms.Padding(10, 2, 10, 2)
        Me.LblUpdateTime.Size = New System.Drawing.Size(108, 25)
        Me.LblUpdateTime.TabIndex = 6
        Me.LblUpdateTime.Text = "Update Time"
        '
        'LblUpdateUser
        '
        Me.LblUpdateUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblUpdateUser.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LblUpdateUser.Appearance.Options.UseBackColor = True
        Me.LblUpdateUser.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblUpdateUser.Location = New System.Drawing.Point(11, 7)
        Me.LblUpdateUser.Name = "LblUpdateUser"
        Me.LblUpdateUser.Padding = New System.Windows.Forms.Padding(10, 2, 10, 2)
        Me.LblUpdateUser.Size = New System.Drawing.Size(106, 25)
        Me.LblUpdateUser.TabIndex = 4
        Me.LblUpdateUser.Text = "Update User"
        '
        'btnCLEAR
        '
        Me.btnCLEAR.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLEAR.Appearance.Options.UseFont = True
        Me.btnCLEAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCLEAR.Location = New System.Drawing.Point(519, 43)
        Me.btnCLEAR.Name = "btnCLEAR"
        Me.btnCLEAR.Size = New System.Drawing.Size(130, 42)
        Me.btnCLEAR.TabIndex = 47
        Me.btnCLEAR.Text = "Clear"
        '
        'btnSAVE
        '
        Me.btnSAVE.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSAVE.Appearance.Options.UseFont = True
        Me.btnSAVE.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSAVE.Location = New System.Drawing.Point(383, 43)
        Me.btnSAVE.Name = "btnSAVE"
        Me.btnSAVE.Size = New System.Drawing.Size(130, 42)
        Me.btnSAVE.TabIndex = 45
        Me.btnSAVE.Text = "Save"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.Location = New System.Drawing.Point(216, 55)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(31, 21)
        Me.LabelControl5.TabIndex = 31
        Me.LabelControl5.Text = "Year"
        '
        'CbxYEAR
        '
        Me.CbxYEAR.Location = New System.Drawing.Point(253, 53)
        Me.CbxYEAR.Name = "CbxYEAR"
        Me.CbxYEAR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxYEAR.Properties.Appearance.Options.UseFont = True
        Me.CbxYEAR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CbxYEAR.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CbxYEAR.Size = New System.Drawing.Size(97, 26)
        Me.CbxYEAR.TabIndex = 32
        '
        'CSINB
        '
        Me.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSINB"
        Me.Text = "CSINB"
        CType(Me.TbxRptInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRptSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRptMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDeliveryDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCurrencyType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalAmount2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVATpercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCheckBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxApprovedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPurchasingBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbxEDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkJAN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFEB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAPR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNOV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMAY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOCT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJUN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSEP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJUL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAUG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.CbxYEAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
