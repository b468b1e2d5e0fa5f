Partial Class CSPO_CLOSE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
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
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn45 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.DataColumn44 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCLOSE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepCheckClose = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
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
        Me.colDUMPING = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxRptInvoiceNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TbxRptSize = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TbxRptMatCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClearClosePO = New DevExpress.XtraEditors.SimpleButton()
        Me.ChkClose = New DevExpress.XtraEditors.CheckEdit()
        Me.BtnViewPOClose = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPO_NO1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEM1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMILL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSPEC1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIZE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_QTY1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_WT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_AMT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxPaymentDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.BtnCalAvg = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxCalCustomClearance = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCalImprtDuty = New DevExpress.XtraEditors.TextEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TbxCalBookAmount = New DevExpress.XtraEditors.TextEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TbxInvoiceDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TbxInvoiceNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TbxSupplierPO = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TbxPayment = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TbxDeliveryPlace = New DevExpress.XtraEditors.TextEdit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TbxLaminate = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSupplierName = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbxPORefNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSupplierCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxOrderDate = New DevExpress.XtraEditors.TextEdit()
        Me.RdoUnitPrice = New DevExpress.XtraEditors.RadioGroup()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataColumn46 = New System.Data.DataColumn()
        Me.colPO_ITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCheckClose, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.TbxRptInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRptSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRptMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.ChkClose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxPaymentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCalCustomClearance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCalImprtDuty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCalBookAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvoiceDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLaminate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPORefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        'colINVOICE_NO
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
        'BtnSave
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(896, 108)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "SAVE"
        'PanelControl1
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
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        'LabelControl1
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSPO_CLOSE)   CLOSE PURCHASE ORDER"
        'BtnClear
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 155)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        'PanelControl3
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
        Me.PanelControl3.Size = New System.Drawing.Size(988, 480)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        'GridControl1
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResDeliveryDate, Me.ResCurrencyType, Me.RepCheckClose})
        Me.GridControl1.Size = New System.Drawing.Size(978, 465)
        Me.GridControl1.TabIndex = 20
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        'DataSet1
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        'DataTable1
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn45, Me.DataColumn46})
        Me.DataTable1.TableName = "Table1"
        'DataColumn1
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        'DataColumn2
        Me.DataColumn2.ColumnName = "MAT_CODE"
        'DataColumn3
        Me.DataColumn3.ColumnName = "SPEC"
        'DataColumn4
        Me.DataColumn4.ColumnName = "SIZE"
        'DataColumn5
        Me.DataColumn5.ColumnName = "PO_QTY"
        Me.DataColumn5.DataType = GetType(Integer)
        'DataColumn6
        Me.DataColumn6.ColumnName = "PO_WT"
        Me.DataColumn6.DataType = GetType(Decimal)
        'DataColumn7
        Me.DataColumn7.ColumnName = "PRICE"
        Me.DataColumn7.DataType = GetType(Decimal)
        'DataColumn8
        Me.DataColumn8.ColumnName = "PO_AMT"
        Me.DataColumn8.DataType = GetType(Decimal)
        'DataColumn9
        Me.DataColumn9.ColumnName = "INVOICE_NO"
        'DataColumn10
        Me.DataColumn10.ColumnName = "DELIVERY_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        'DataColumn11
        Me.DataColumn11.ColumnName = "DELIVERY_QTY"
        Me.DataColumn11.DataType = GetType(Integer)
        'DataColumn12
        Me.DataColumn12.ColumnName = "DELIVERY_DATE"
        'DataColumn13
        Me.DataColumn13.ColumnName = "SELLER_RATE"
        Me.DataColumn13.DataType = GetType(Decimal)
        'DataColumn14
        Me.DataColumn14.ColumnName = "STOCK_RATE"
        Me.DataColumn14.DataType = GetType(Decimal)
        'DataColumn18
        Me.DataColumn18.ColumnName = "SPOT_RATE"
        Me.DataColumn18.DataType = GetType(Decimal)
        'DataColumn19
        Me.DataColumn19.ColumnName = "SPOT_AMT"
        Me.DataColumn19.DataType = GetType(Decimal)
        'DataColumn20
        Me.DataColumn20.ColumnName = "IMPORT_DUTY"
        Me.DataColumn20.DataType = GetType(Decimal)
        'DataColumn21
        Me.DataColumn21.ColumnName = "CUSTOM_CLEARANCE"
        Me.DataColumn21.DataType = GetType(Decimal)
        'DataColumn22
        Me.DataColumn22.ColumnName = "TOTAL_PURCHASE"
        Me.DataColumn22.DataType = GetType(Decimal)
        'DataColumn23
        Me.DataColumn23.ColumnName = "VAT"
        Me.DataColumn23.DataType = GetType(Decimal)
        'DataColumn24
        Me.DataColumn24.ColumnName = "CURRENCY_TYPE"
        'DataColumn15
        Me.DataColumn15.ColumnName = "BOOK_AMT1"
        Me.DataColumn15.DataType = GetType(Decimal)
        'DataColumn16
        Me.DataColumn16.ColumnName = "BOOK_RATE1"
        Me.DataColumn16.DataType = GetType(Decimal)
        'DataColumn17
        Me.DataColumn17.ColumnName = "BOOK_AMT2"
        Me.DataColumn17.DataType = GetType(Decimal)
        'DataColumn25
        Me.DataColumn25.ColumnName = "BOOK_RATE2"
        Me.DataColumn25.DataType = GetType(Decimal)
        'DataColumn26
        Me.DataColumn26.ColumnName = "BOOK_AMT3"
        Me.DataColumn26.DataType = GetType(Decimal)
        'DataColumn27
        Me.DataColumn27.ColumnName = "BOOK_RATE3"
        Me.DataColumn27.DataType = GetType(Decimal)
        'DataColumn28
        Me.DataColumn28.ColumnName = "BOOK_AMT4"
        Me.DataColumn28.DataType = GetType(Decimal)
        'DataColumn29
        Me.DataColumn29.ColumnName = "BOOK_RATE4"
        Me.DataColumn29.DataType = GetType(Decimal)
        'DataColumn30
        Me.DataColumn30.ColumnName = "BOOK_AMT5"
        Me.DataColumn30.DataType = GetType(Decimal)
        'DataColumn31
        Me.DataColumn31.ColumnName = "BOOK_RATE5"
        Me.DataColumn31.DataType = GetType(Decimal)
        'DataColumn32
        Me.DataColumn32.ColumnName = "PO_NO"
        'DataColumn33
        Me.DataColumn33.ColumnName = "INVOICE_DATE"
        'DataColumn34
        Me.DataColumn34.ColumnName = "DUMPING"
        Me.DataColumn34.DataType = GetType(Decimal)
        'DataColumn45
        Me.DataColumn45.ColumnName = "CLOSE_FLAG"
        'DataTable2
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44})
        Me.DataTable2.TableName = "Table2"
        'DataColumn35
        Me.DataColumn35.ColumnName = "PO_NO"
        'DataColumn36
        Me.DataColumn36.ColumnName = "ITEM"
        'DataColumn37
        Me.DataColumn37.ColumnName = "MILL"
        'DataColumn38
        Me.DataColumn38.ColumnName = "MAT_CODE"
        'DataColumn39
        Me.DataColumn39.ColumnName = "SPEC"
        'DataColumn40
        Me.DataColumn40.ColumnName = "SIZE"
        'DataColumn41
        Me.DataColumn41.ColumnName = "PO_QTY"
        Me.DataColumn41.DataType = GetType(Integer)
        'DataColumn42
        Me.DataColumn42.ColumnName = "PO_WT"
        Me.DataColumn42.DataType = GetType(Decimal)
        'DataColumn43
        Me.DataColumn43.ColumnName = "PO_AMT"
        Me.DataColumn43.DataType = GetType(Decimal)
        'DataColumn44
        Me.DataColumn44.ColumnName = "AMT_TYPE"
        'GridView1
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colCLOSE_FLAG, Me.colPO_NO, Me.colMAT_CODE, Me.colSPEC, Me.colSIZE, Me.colPO_QTY, Me.colPO_WT, Me.colPRICE, Me.colPO_AMT, Me.colINVOICE_NO, Me.colDELIVERY_WT, Me.colDELIVERY_QTY, Me.colDELIVERY_DATE, Me.colCURRENCY_TYPE, Me.colSELLER_RATE, Me.colSTOCK_RATE, Me.colSPOT_RATE, Me.colSPOT_AMT, Me.colBOOK_AMT1, Me.colBOOK_RATE1, Me.colBOOK_AMT2, Me.colBOOK_RATE2, Me.colBOOK_AMT3, Me.colBOOK_RATE3, Me.colBOOK_AMT4, Me.colBOOK_RATE4, Me.colBOOK_AMT5, Me.colBOOK_RATE5, Me.colIMPORT_DUTY, Me.colCUSTOM_CLEARANCE, Me.colTOTAL_PURCHASE, Me.colVAT, Me.colDUMPING, Me.colPO_ITEM})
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
        'colITEM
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
        'colCLOSE_FLAG
        Me.colCLOSE_FLAG.Caption = "CLOSE_FLAG"
        Me.colCLOSE_FLAG.ColumnEdit = Me.RepCheckClose
        Me.colCLOSE_FLAG.FieldName = "CLOSE_FLAG"
        Me.colCLOSE_FLAG.Name = "colCLOSE_FLAG"
        Me.colCLOSE_FLAG.Visible = True
        Me.colCLOSE_FLAG.VisibleIndex = 1
        'RepCheckClose
        Me.RepCheckClose.AutoHeight = False
        Me.RepCheckClose.Name = "RepCheckClose"
        Me.RepCheckClose.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepCheckClose.ValueChecked = "*"
        Me.RepCheckClose.ValueUnchecked = Nothing
        'colPO_NO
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
        'colMAT_CODE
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
        'colSPEC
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
        'colSIZE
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
        'colPO_QTY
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
        Me.colPO_QTY.VisibleIndex = 7
        'colPO_WT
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
        Me.colPO_WT.VisibleIndex = 8
        'colPRICE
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
        Me.colPRICE.VisibleIndex = 9
        Me.colPRICE.Width = 84
        'colPO_AMT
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
        Me.colPO_AMT.VisibleIndex = 10
        Me.colPO_AMT.Width = 105
        'colDELIVERY_WT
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
        Me.colDELIVERY_WT.VisibleIndex = 11
        Me.colDELIVERY_WT.Width = 97
        'colDELIVERY_QTY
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
        Me.colDELIVERY_QTY.VisibleIndex = 12
        Me.colDELIVERY_QTY.Width = 99
        'colDELIVERY_DATE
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
        Me.colDELIVERY_DATE.VisibleIndex = 13
        Me.colDELIVERY_DATE.Width = 102
        'ResDeliveryDate
        Me.ResDeliveryDate.AutoHeight = False
        Me.ResDeliveryDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDeliveryDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDeliveryDate.Mask.ShowPlaceHolders = False
        Me.ResDeliveryDate.Name = "ResDeliveryDate"
        'colCURRENCY_TYPE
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
        Me.colCURRENCY_TYPE.VisibleIndex = 14
        Me.colCURRENCY_TYPE.Width = 97
        'ResCurrencyType
        Me.ResCurrencyType.AutoHeight = False
        Me.ResCurrencyType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCurrencyType.Items.AddRange(New Object() {"USD", "BAHT", "YEN"})
        Me.ResCurrencyType.Name = "ResCurrencyType"
        Me.ResCurrencyType.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        'colSELLER_RATE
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
        Me.colSELLER_RATE.VisibleIndex = 15
        Me.colSELLER_RATE.Width = 92
        'colSTOCK_RATE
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
        Me.colSTOCK_RATE.VisibleIndex = 16
        Me.colSTOCK_RATE.Width = 86
        'colSPOT_RATE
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
        Me.colSPOT_RATE.VisibleIndex = 17
        Me.colSPOT_RATE.Width = 77
        'colSPOT_AMT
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
        Me.colSPOT_AMT.VisibleIndex = 18
        Me.colSPOT_AMT.Width = 105
        'colBOOK_AMT1
        Me.colBOOK_AMT1.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT1.AppearanceCell.Options.UseBackColor = True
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
        Me.colBOOK_AMT1.Visible = True
        Me.colBOOK_AMT1.VisibleIndex = 19
        Me.colBOOK_AMT1.Width = 100
        'colBOOK_RATE1
        Me.colBOOK_RATE1.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE1.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE1.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE1.Caption = "Book Rate1"
        Me.colBOOK_RATE1.DisplayFormat.FormatString = "n5"
        Me.colBOOK_RATE1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE1.FieldName = "BOOK_RATE1"
        Me.colBOOK_RATE1.Name = "colBOOK_RATE1"
        Me.colBOOK_RATE1.Visible = True
        Me.colBOOK_RATE1.VisibleIndex = 20
        Me.colBOOK_RATE1.Width = 100
        'colBOOK_AMT2
        Me.colBOOK_AMT2.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT2.AppearanceCell.Options.UseBackColor = True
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
        Me.colBOOK_AMT2.Visible = True
        Me.colBOOK_AMT2.VisibleIndex = 21
        Me.colBOOK_AMT2.Width = 100
        'colBOOK_RATE2
        Me.colBOOK_RATE2.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE2.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE2.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE2.Caption = "Book Rate2"
        Me.colBOOK_RATE2.DisplayFormat.FormatString = "n5"
        Me.colBOOK_RATE2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE2.FieldName = "BOOK_RATE2"
        Me.colBOOK_RATE2.Name = "colBOOK_RATE2"
        Me.colBOOK_RATE2.Visible = True
        Me.colBOOK_RATE2.VisibleIndex = 22
        Me.colBOOK_RATE2.Width = 100
        'colBOOK_AMT3
        Me.colBOOK_AMT3.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT3.AppearanceCell.Options.UseBackColor = True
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
        Me.colBOOK_AMT3.Visible = True
        Me.colBOOK_AMT3.VisibleIndex = 23
        Me.colBOOK_AMT3.Width = 100
        'colBOOK_RATE3
        Me.colBOOK_RATE3.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE3.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE3.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE3.Caption = "Book Rate3"
        Me.colBOOK_RATE3.DisplayFormat.FormatString = "n5"
        Me.colBOOK_RATE3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE3.FieldName = "BOOK_RATE3"
        Me.colBOOK_RATE3.Name = "colBOOK_RATE3"
        Me.colBOOK_RATE3.Visible = True
        Me.colBOOK_RATE3.VisibleIndex = 24
        Me.colBOOK_RATE3.Width = 100
        'colBOOK_AMT4
        Me.colBOOK_AMT4.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT4.AppearanceCell.Options.UseBackColor = True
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
        Me.colBOOK_AMT4.Visible = True
        Me.colBOOK_AMT4.VisibleIndex = 25
        Me.colBOOK_AMT4.Width = 100
        'colBOOK_RATE4
        Me.colBOOK_RATE4.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE4.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE4.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE4.Caption = "Book Rate4"
        Me.colBOOK_RATE4.DisplayFormat.FormatString = "n5"
        Me.colBOOK_RATE4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE4.FieldName = "BOOK_RATE4"
        Me.colBOOK_RATE4.Name = "colBOOK_RATE4"
        Me.colBOOK_RATE4.Visible = True
        Me.colBOOK_RATE4.VisibleIndex = 26
        Me.colBOOK_RATE4.Width = 100
        'colBOOK_AMT5
        Me.colBOOK_AMT5.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT5.AppearanceCell.Options.UseBackColor = True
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
        Me.colBOOK_AMT5.Visible = True
        Me.colBOOK_AMT5.VisibleIndex = 27
        Me.colBOOK_AMT5.Width = 100
        'colBOOK_RATE5
        Me.colBOOK_RATE5.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE5.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE5.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE5.Caption = "Book Rate5"
        Me.colBOOK_RATE5.DisplayFormat.FormatString = "n5"
        Me.colBOOK_RATE5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE5.FieldName = "BOOK_RATE5"
        Me.colBOOK_RATE5.Name = "colBOOK_RATE5"
        Me.colBOOK_RATE5.Visible = True
        Me.colBOOK_RATE5.VisibleIndex = 28
        Me.colBOOK_RATE5.Width = 100
        'colIMPORT_DUTY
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
        Me.colIMPORT_DUTY.VisibleIndex = 29
        Me.colIMPORT_DUTY.Width = 96
        'colCUSTOM_CLEARANCE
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
        Me.colCUSTOM_CLEARANCE.VisibleIndex = 30
        Me.colCUSTOM_CLEARANCE.Width = 135
        'colTOTAL_PURCHASE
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
        Me.colTOTAL_PURCHASE.VisibleIndex = 31
        Me.colTOTAL_PURCHASE.Width = 113
        'colVAT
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
        Me.colVAT.VisibleIndex = 32
        'colDUMPING
        Me.colDUMPING.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colDUMPING.AppearanceCell.Options.UseBackColor = True
        Me.colDUMPING.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDUMPING.AppearanceHeader.Options.UseFont = True
        Me.colDUMPING.AppearanceHeader.Options.UseTextOptions = True
        Me.colDUMPING.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDUMPING.Caption = "DUMPING"
        Me.colDUMPING.FieldName = "DUMPING"
        Me.colDUMPING.Name = "colDUMPING"
        Me.colDUMPING.Visible = True
        Me.colDUMPING.VisibleIndex = 33
        'TbxTotalAmount2
        Me.TbxTotalAmount2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalAmount2.EnterMoveNextControl = True
        Me.TbxTotalAmount2.Location = New System.Drawing.Point(899, 374)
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
        'TbxTotalAmount
        Me.TbxTotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalAmount.EnterMoveNextControl = True
        Me.TbxTotalAmount.Location = New System.Drawing.Point(585, 374)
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
        'TbxVATpercent
        Me.TbxVATpercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVATpercent.EnterMoveNextControl = True
        Me.TbxVATpercent.Location = New System.Drawing.Point(531, 353)
        Me.TbxVATpercent.Name = "TbxVATpercent"
        Me.TbxVATpercent.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVATpercent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVATpercent.Properties.ReadOnly = True
        Me.TbxVATpercent.Size = New System.Drawing.Size(27, 20)
        Me.TbxVATpercent.TabIndex = 18
        Me.TbxVATpercent.TabStop = False
        Me.TbxVATpercent.Visible = False
        'TbxVAT2
        Me.TbxVAT2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT2.EnterMoveNextControl = True
        Me.TbxVAT2.Location = New System.Drawing.Point(899, 353)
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
        'TbxVAT
        Me.TbxVAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT.EnterMoveNextControl = True
        Me.TbxVAT.Location = New System.Drawing.Point(585, 353)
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
        'Label10
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Location = New System.Drawing.Point(716, 377)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(177, 16)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Grand TOTAL Purchase Amount :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label10.Visible = False
        'Label19
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Location = New System.Drawing.Point(465, 378)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "TOTAL P/O Amount :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label19.Visible = False
        'Label20
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Location = New System.Drawing.Point(560, 357)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "% ="
        Me.Label20.Visible = False
        'Label11
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Location = New System.Drawing.Point(850, 356)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 16)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "VAT :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label11.Visible = False
        'Label18
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Location = New System.Drawing.Point(487, 357)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 16)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "VAT :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label18.Visible = False
        'PanelControl4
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
        Me.PanelControl4.Location = New System.Drawing.Point(3, 396)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(980, 79)
        Me.PanelControl4.TabIndex = 1
        Me.PanelControl4.Text = "PanelControl4"
        Me.PanelControl4.Visible = False
        'TbxRemark
        Me.TbxRemark.Location = New System.Drawing.Point(105, 31)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.ReadOnly = True
        Me.TbxRemark.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TbxRemark.Size = New System.Drawing.Size(700, 42)
        Me.TbxRemark.TabIndex = 7
        Me.TbxRemark.TabStop = False
        'TbxCheckBy
        Me.TbxCheckBy.Location = New System.Drawing.Point(394, 5)
        Me.TbxCheckBy.Name = "TbxCheckBy"
        Me.TbxCheckBy.Properties.ReadOnly = True
        Me.TbxCheckBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxCheckBy.TabIndex = 4
        Me.TbxCheckBy.TabStop = False
        'TbxApprovedBy
        Me.TbxApprovedBy.Location = New System.Drawing.Point(689, 5)
        Me.TbxApprovedBy.Name = "TbxApprovedBy"
        Me.TbxApprovedBy.Properties.ReadOnly = True
        Me.TbxApprovedBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxApprovedBy.TabIndex = 4
        Me.TbxApprovedBy.TabStop = False
        'TbxPurchasingBy
        Me.TbxPurchasingBy.Location = New System.Drawing.Point(105, 5)
        Me.TbxPurchasingBy.Name = "TbxPurchasingBy"
        Me.TbxPurchasingBy.Properties.ReadOnly = True
        Me.TbxPurchasingBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxPurchasingBy.TabIndex = 4
        Me.TbxPurchasingBy.TabStop = False
        'Label13
        Me.Label13.Location = New System.Drawing.Point(14, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Purchasing By :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label16
        Me.Label16.Location = New System.Drawing.Point(598, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Approved By :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label15
        Me.Label15.Location = New System.Drawing.Point(303, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Checked By :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label17
        Me.Label17.Location = New System.Drawing.Point(14, 34)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Remark :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        'sqlconn
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        'XtraTabControl1
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(7, 198)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 516)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.TabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        'XtraTabPage1
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 486)
        Me.XtraTabPage1.Text = "Data Detail"
        'XtraTabPage2
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Controls.Add(Me.TbxRptInvoiceNo)
        Me.XtraTabPage2.Controls.Add(Me.Label25)
        Me.XtraTabPage2.Controls.Add(Me.TbxRptSize)
        Me.XtraTabPage2.Controls.Add(Me.Label24)
        Me.XtraTabPage2.Controls.Add(Me.TbxRptMatCode)
        Me.XtraTabPage2.Controls.Add(Me.Label12)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(997, 486)
        Me.XtraTabPage2.Text = "Report"
        'ReportViewerMini1
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(1, 33)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(996, 393)
        Me.ReportViewerMini1.TabIndex = 7
        'BtnView
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(703, 4)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 25)
        Me.BtnView.TabIndex = 8
        Me.BtnView.Text = "VIEW REPORT"
        'TbxRptInvoiceNo
        Me.TbxRptInvoiceNo.Location = New System.Drawing.Point(481, 7)
        Me.TbxRptInvoiceNo.Name = "TbxRptInvoiceNo"
        Me.TbxRptInvoiceNo.Properties.ReadOnly = True
        Me.TbxRptInvoiceNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxRptInvoiceNo.TabIndex = 9
        Me.TbxRptInvoiceNo.TabStop = False
        'Label25
        Me.Label25.Location = New System.Drawing.Point(405, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(70, 16)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Invoice No. :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxRptSize
        Me.TbxRptSize.Location = New System.Drawing.Point(283, 7)
        Me.TbxRptSize.Name = "TbxRptSize"
        Me.TbxRptSize.Properties.ReadOnly = True
        Me.TbxRptSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxRptSize.TabIndex = 9
        Me.TbxRptSize.TabStop = False
        'Label24
        Me.Label24.Location = New System.Drawing.Point(232, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 16)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Size :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxRptMatCode
        Me.TbxRptMatCode.Location = New System.Drawing.Point(110, 7)
        Me.TbxRptMatCode.Name = "TbxRptMatCode"
        Me.TbxRptMatCode.Properties.ReadOnly = True
        Me.TbxRptMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxRptMatCode.TabIndex = 9
        Me.TbxRptMatCode.TabStop = False
        'Label12
        Me.Label12.Location = New System.Drawing.Point(2, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Mat Code :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TabPage3
        Me.TabPage3.Controls.Add(Me.BtnExcel)
        Me.TabPage3.Controls.Add(Me.BtnClearClosePO)
        Me.TabPage3.Controls.Add(Me.ChkClose)
        Me.TabPage3.Controls.Add(Me.BtnViewPOClose)
        Me.TabPage3.Controls.Add(Me.GridControl2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(997, 486)
        Me.TabPage3.Text = "PO CLOSE Report"
        'BtnExcel
        Me.BtnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.Appearance.Options.UseFont = True
        Me.BtnExcel.Location = New System.Drawing.Point(322, 2)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(128, 25)
        Me.BtnExcel.TabIndex = 12
        Me.BtnExcel.Text = "EXCEL"
        'BtnClearClosePO
        Me.BtnClearClosePO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClearClosePO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearClosePO.Appearance.Options.UseFont = True
        Me.BtnClearClosePO.Location = New System.Drawing.Point(475, 2)
        Me.BtnClearClosePO.Name = "BtnClearClosePO"
        Me.BtnClearClosePO.Size = New System.Drawing.Size(128, 25)
        Me.BtnClearClosePO.TabIndex = 11
        Me.BtnClearClosePO.Text = "CLEAR"
        'ChkClose
        Me.ChkClose.Location = New System.Drawing.Point(95, 3)
        Me.ChkClose.Name = "ChkClose"
        Me.ChkClose.Properties.Caption = "Not Closed"
        Me.ChkClose.Size = New System.Drawing.Size(92, 18)
        Me.ChkClose.TabIndex = 10
        'BtnViewPOClose
        Me.BtnViewPOClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewPOClose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewPOClose.Appearance.Options.UseFont = True
        Me.BtnViewPOClose.Location = New System.Drawing.Point(193, 2)
        Me.BtnViewPOClose.Name = "BtnViewPOClose"
        Me.BtnViewPOClose.Size = New System.Drawing.Size(107, 25)
        Me.BtnViewPOClose.TabIndex = 9
        Me.BtnViewPOClose.Text = "VIEW"
        'GridControl2
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(3, 28)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(994, 460)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        'GridView2
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPO_NO1, Me.colITEM1, Me.colMILL, Me.colMAT_CODE1, Me.colSPEC1, Me.colSIZE1, Me.colPO_QTY1, Me.colPO_WT1, Me.colPO_AMT1, Me.colAMT_TYPE})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        'colPO_NO1
        Me.colPO_NO1.Caption = "PO_NO"
        Me.colPO_NO1.FieldName = "PO_NO"
        Me.colPO_NO1.Name = "colPO_NO1"
        Me.colPO_NO1.Visible = True
        Me.colPO_NO1.VisibleIndex = 0
        'colITEM1
        Me.colITEM1.Caption = "ITEM"
        Me.colITEM1.FieldName = "ITEM"
        Me.colITEM1.Name = "colITEM1"
        Me.colITEM1.Visible = True
        Me.colITEM1.VisibleIndex = 1
        'colMILL
        Me.colMILL.Caption = "MILL"
        Me.colMILL.FieldName = "MILL"
        Me.colMILL.Name = "colMILL"
        Me.colMILL.Visible = True
        Me.colMILL.VisibleIndex = 2
        'colMAT_CODE1
        Me.colMAT_CODE1.Caption = "MAT_CODE"
        Me.colMAT_CODE1.FieldName = "MAT_CODE"
        Me.colMAT_CODE1.Name = "colMAT_CODE1"
        Me.colMAT_CODE1.Visible = True
        Me.colMAT_CODE1.VisibleIndex = 3
        'colSPEC1
        Me.colSPEC1.Caption = "SPEC"
        Me.colSPEC1.FieldName = "SPEC"
        Me.colSPEC1.Name = "colSPEC1"
        Me.colSPEC1.Visible = True
        Me.colSPEC1.VisibleIndex = 4
        'colSIZE1
        Me.colSIZE1.Caption = "SIZE"
        Me.colSIZE1.FieldName = "SIZE"
        Me.colSIZE1.Name = "colSIZE1"
        Me.colSIZE1.Visible = True
        Me.colSIZE1.VisibleIndex = 5
        'colPO_QTY1
        Me.colPO_QTY1.Caption = "PO_QTY"
        Me.colPO_QTY1.FieldName = "PO_QTY"
        Me.colPO_QTY1.Name = "colPO_QTY1"
        Me.colPO_QTY1.Visible = True
        Me.colPO_QTY1.VisibleIndex = 6
        'colPO_WT1
        Me.colPO_WT1.Caption = "PO_WT"
        Me.colPO_WT1.DisplayFormat.FormatString = "N2"
        Me.colPO_WT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPO_WT1.FieldName = "PO_WT"
        Me.colPO_WT1.Name = "colPO_WT1"
        Me.colPO_WT1.Visible = True
        Me.colPO_WT1.VisibleIndex = 7
        'colPO_AMT1
        Me.colPO_AMT1.Caption = "PO_AMT"
        Me.colPO_AMT1.DisplayFormat.FormatString = "N2"
        Me.colPO_AMT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPO_AMT1.FieldName = "PO_AMT"
        Me.colPO_AMT1.Name = "colPO_AMT1"
        Me.colPO_AMT1.Visible = True
        Me.colPO_AMT1.VisibleIndex = 8
        'colAMT_TYPE
        Me.colAMT_TYPE.Caption = "AMT_TYPE"
        Me.colAMT_TYPE.FieldName = "AMT_TYPE"
        Me.colAMT_TYPE.Name = "colAMT_TYPE"
        Me.colAMT_TYPE.Visible = True
        Me.colAMT_TYPE.VisibleIndex = 9
        'PanelControl5
        Me.PanelControl5.Controls.Add(Me.TbxPaymentDate)
        Me.PanelControl5.Controls.Add(Me.Label31)
        Me.PanelControl5.Controls.Add(Me.BtnCalAvg)
        Me.PanelControl5.Controls.Add(Me.TbxCalCustomClearance)
        Me.PanelControl5.Controls.Add(Me.TbxCalImprtDuty)
        Me.PanelControl5.Controls.Add(Me.Label29)
        Me.PanelControl5.Controls.Add(Me.TbxCalBookAmount)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.TbxInvoiceDate)
        Me.PanelControl5.Controls.Add(Me.Label27)
        Me.PanelControl5.Controls.Add(Me.Label30)
        Me.PanelControl5.Controls.Add(Me.TbxInvoiceNo)
        Me.PanelControl5.Controls.Add(Me.Label26)
        Me.PanelControl5.Location = New System.Drawing.Point(7, 56)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(883, 140)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        'TbxPaymentDate
        Me.TbxPaymentDate.EnterMoveNextControl = True
        Me.TbxPaymentDate.Location = New System.Drawing.Point(115, 79)
        Me.TbxPaymentDate.Name = "TbxPaymentDate"
        Me.TbxPaymentDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPaymentDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPaymentDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPaymentDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxPaymentDate.TabIndex = 2
        'Label31
        Me.Label31.Location = New System.Drawing.Point(2, 83)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(107, 16)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Payment Date :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        'BtnCalAvg
        Me.BtnCalAvg.Location = New System.Drawing.Point(700, 77)
        Me.BtnCalAvg.Name = "BtnCalAvg"
        Me.BtnCalAvg.Size = New System.Drawing.Size(75, 23)
        Me.BtnCalAvg.TabIndex = 6
        Me.BtnCalAvg.Text = "Cal. Avg."
        'TbxCalCustomClearance
        Me.TbxCalCustomClearance.EnterMoveNextControl = True
        Me.TbxCalCustomClearance.Location = New System.Drawing.Point(544, 80)
        Me.TbxCalCustomClearance.Name = "TbxCalCustomClearance"
        Me.TbxCalCustomClearance.Properties.Mask.EditMask = "n"
        Me.TbxCalCustomClearance.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCalCustomClearance.Size = New System.Drawing.Size(146, 20)
        Me.TbxCalCustomClearance.TabIndex = 5
        'TbxCalImprtDuty
        Me.TbxCalImprtDuty.EnterMoveNextControl = True
        Me.TbxCalImprtDuty.Location = New System.Drawing.Point(544, 54)
        Me.TbxCalImprtDuty.Name = "TbxCalImprtDuty"
        Me.TbxCalImprtDuty.Properties.Mask.EditMask = "n"
        Me.TbxCalImprtDuty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCalImprtDuty.Size = New System.Drawing.Size(146, 20)
        Me.TbxCalImprtDuty.TabIndex = 4
        'Label29
        Me.Label29.Location = New System.Drawing.Point(431, 84)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(107, 16)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "Custom Clearance :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxCalBookAmount
        Me.TbxCalBookAmount.EnterMoveNextControl = True
        Me.TbxCalBookAmount.Location = New System.Drawing.Point(544, 27)
        Me.TbxCalBookAmount.Name = "TbxCalBookAmount"
        Me.TbxCalBookAmount.Properties.Mask.EditMask = "n"
        Me.TbxCalBookAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCalBookAmount.Size = New System.Drawing.Size(146, 20)
        Me.TbxCalBookAmount.TabIndex = 3
        'Label28
        Me.Label28.Location = New System.Drawing.Point(431, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(107, 16)
        Me.Label28.TabIndex = 27
        Me.Label28.Text = "Import Duty :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxInvoiceDate
        Me.TbxInvoiceDate.EnterMoveNextControl = True
        Me.TbxInvoiceDate.Location = New System.Drawing.Point(116, 54)
        Me.TbxInvoiceDate.Name = "TbxInvoiceDate"
        Me.TbxInvoiceDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInvoiceDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInvoiceDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInvoiceDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInvoiceDate.TabIndex = 1
        'Label27
        Me.Label27.Location = New System.Drawing.Point(431, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(107, 16)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Book Amount :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label30
        Me.Label30.Location = New System.Drawing.Point(3, 58)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(107, 16)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "Invoice Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxInvoiceNo
        Me.TbxInvoiceNo.EnterMoveNextControl = True
        Me.TbxInvoiceNo.Location = New System.Drawing.Point(116, 28)
        Me.TbxInvoiceNo.Name = "TbxInvoiceNo"
        Me.TbxInvoiceNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxInvoiceNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxInvoiceNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxInvoiceNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInvoiceNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInvoiceNo.TabIndex = 0
        'Label26
        Me.Label26.Location = New System.Drawing.Point(25, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Invoice No. :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label4
        Me.Label4.Location = New System.Drawing.Point(17, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "P/O No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxPONo
        Me.TbxPONo.EnterMoveNextControl = True
        Me.TbxPONo.Location = New System.Drawing.Point(108, 9)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxPONo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 0
        'Label21
        Me.Label21.Location = New System.Drawing.Point(601, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Supplier P/O :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxSupplierPO
        Me.TbxSupplierPO.Location = New System.Drawing.Point(692, 9)
        Me.TbxSupplierPO.Name = "TbxSupplierPO"
        Me.TbxSupplierPO.Properties.ReadOnly = True
        Me.TbxSupplierPO.Size = New System.Drawing.Size(116, 20)
        Me.TbxSupplierPO.TabIndex = 1
        Me.TbxSupplierPO.TabStop = False
        'Label6
        Me.Label6.Location = New System.Drawing.Point(0, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Term of Payment :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label8
        Me.Label8.Location = New System.Drawing.Point(17, 169)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Unit Price :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxPayment
        Me.TbxPayment.Location = New System.Drawing.Point(108, 139)
        Me.TbxPayment.Name = "TbxPayment"
        Me.TbxPayment.Properties.ReadOnly = True
        Me.TbxPayment.Size = New System.Drawing.Size(116, 20)
        Me.TbxPayment.TabIndex = 9
        Me.TbxPayment.TabStop = False
        'Label7
        Me.Label7.Location = New System.Drawing.Point(293, 143)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Place of Delivery :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxDeliveryPlace
        Me.TbxDeliveryPlace.Location = New System.Drawing.Point(403, 139)
        Me.TbxDeliveryPlace.Name = "TbxDeliveryPlace"
        Me.TbxDeliveryPlace.Properties.ReadOnly = True
        Me.TbxDeliveryPlace.Size = New System.Drawing.Size(405, 20)
        Me.TbxDeliveryPlace.TabIndex = 10
        Me.TbxDeliveryPlace.TabStop = False
        'Label22
        Me.Label22.Location = New System.Drawing.Point(293, 169)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Laminate :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxLaminate
        Me.TbxLaminate.Location = New System.Drawing.Point(403, 165)
        Me.TbxLaminate.Name = "TbxLaminate"
        Me.TbxLaminate.Properties.ReadOnly = True
        Me.TbxLaminate.Size = New System.Drawing.Size(116, 20)
        Me.TbxLaminate.TabIndex = 12
        Me.TbxLaminate.TabStop = False
        'Label3
        Me.Label3.Location = New System.Drawing.Point(17, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Supplier Code :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label5
        Me.Label5.Location = New System.Drawing.Point(17, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Address 1 :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label9
        Me.Label9.Location = New System.Drawing.Point(17, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "2 :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxAddress1
        Me.TbxAddress1.Location = New System.Drawing.Point(108, 87)
        Me.TbxAddress1.Name = "TbxAddress1"
        Me.TbxAddress1.Properties.ReadOnly = True
        Me.TbxAddress1.Size = New System.Drawing.Size(700, 20)
        Me.TbxAddress1.TabIndex = 7
        Me.TbxAddress1.TabStop = False
        'TbxAddress2
        Me.TbxAddress2.Location = New System.Drawing.Point(108, 113)
        Me.TbxAddress2.Name = "TbxAddress2"
        Me.TbxAddress2.Properties.ReadOnly = True
        Me.TbxAddress2.Size = New System.Drawing.Size(700, 20)
        Me.TbxAddress2.TabIndex = 8
        Me.TbxAddress2.TabStop = False
        'TbxSupplierName
        Me.TbxSupplierName.Location = New System.Drawing.Point(230, 61)
        Me.TbxSupplierName.Name = "TbxSupplierName"
        Me.TbxSupplierName.Properties.ReadOnly = True
        Me.TbxSupplierName.Size = New System.Drawing.Size(289, 20)
        Me.TbxSupplierName.TabIndex = 6
        Me.TbxSupplierName.TabStop = False
        'Label2
        Me.Label2.Location = New System.Drawing.Point(-2, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Purchase Ref No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxPORefNo
        Me.TbxPORefNo.Location = New System.Drawing.Point(108, 35)
        Me.TbxPORefNo.Name = "TbxPORefNo"
        Me.TbxPORefNo.Properties.ReadOnly = True
        Me.TbxPORefNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPORefNo.TabIndex = 2
        Me.TbxPORefNo.TabStop = False
        'TbxSupplierCode
        Me.TbxSupplierCode.Location = New System.Drawing.Point(108, 61)
        Me.TbxSupplierCode.Name = "TbxSupplierCode"
        Me.TbxSupplierCode.Properties.ReadOnly = True
        Me.TbxSupplierCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxSupplierCode.TabIndex = 2
        Me.TbxSupplierCode.TabStop = False
        'Label14
        Me.Label14.Location = New System.Drawing.Point(290, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Delivery Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxDeliveryDate
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(403, 35)
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDeliveryDate.Properties.ReadOnly = True
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 3
        Me.TbxDeliveryDate.TabStop = False
        'Label1
        Me.Label1.Location = New System.Drawing.Point(579, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Order Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxOrderDate
        Me.TbxOrderDate.Location = New System.Drawing.Point(692, 35)
        Me.TbxOrderDate.Name = "TbxOrderDate"
        Me.TbxOrderDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOrderDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderDate.Properties.ReadOnly = True
        Me.TbxOrderDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderDate.TabIndex = 4
        Me.TbxOrderDate.TabStop = False
        'RdoUnitPrice
        Me.RdoUnitPrice.Location = New System.Drawing.Point(108, 163)
        Me.RdoUnitPrice.Name = "RdoUnitPrice"
        Me.RdoUnitPrice.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoUnitPrice.Properties.Appearance.Options.UseBackColor = True
        Me.RdoUnitPrice.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoUnitPrice.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "USD"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "BAHT"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "YEN")})
        Me.RdoUnitPrice.Properties.ReadOnly = True
        Me.RdoUnitPrice.Size = New System.Drawing.Size(177, 26)
        Me.RdoUnitPrice.TabIndex = 11
        Me.RdoUnitPrice.TabStop = False
        'Label23
        Me.Label23.Location = New System.Drawing.Point(227, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "(CSNYYMM999)"
        'PanelControl2
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.RdoUnitPrice)
        Me.PanelControl2.Controls.Add(Me.TbxOrderDate)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.TbxSupplierCode)
        Me.PanelControl2.Controls.Add(Me.TbxPORefNo)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.TbxSupplierName)
        Me.PanelControl2.Controls.Add(Me.TbxAddress2)
        Me.PanelControl2.Controls.Add(Me.TbxAddress1)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.TbxLaminate)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryPlace)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxPayment)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxSupplierPO)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.TbxPONo)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(896, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(102, 48)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        Me.PanelControl2.Visible = False
        'SaveFileDialog1
        Me.SaveFileDialog1.DefaultExt = "xls"
        'DataColumn46
        Me.DataColumn46.ColumnName = "PO_ITEM"
        'colPO_ITEM
        Me.colPO_ITEM.Caption = "P/O Item"
        Me.colPO_ITEM.FieldName = "PO_ITEM"
        Me.colPO_ITEM.Name = "colPO_ITEM"
        Me.colPO_ITEM.Visible = True
        Me.colPO_ITEM.VisibleIndex = 3
        Me.colPO_ITEM.Width = 71
        'CSPO_CLOSE
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSPO_CLOSE"
        Me.Text = "CSPO_CLOSE"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckClose, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.TbxRptInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRptSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRptMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.ChkClose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxPaymentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCalCustomClearance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCalImprtDuty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCalBookAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvoiceDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLaminate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPORefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
