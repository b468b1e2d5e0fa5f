Partial Class CSPO2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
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
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.CbbDeliveryPlace = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.RdoDomestic = New DevExpress.XtraEditors.RadioGroup()
        Me.CboDeliveryDate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TbxShipYear = New DevExpress.XtraEditors.TextEdit()
        Me.TbxShipmonth = New DevExpress.XtraEditors.TextEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TbxPayYear = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPaymonth = New DevExpress.XtraEditors.TextEdit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TbxBookInv_Sale = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBookInv = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBookPO_Sale = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBookPO = New DevExpress.XtraEditors.TextEdit()
        Me.LueBOOK_TYPE = New DevExpress.XtraEditors.LookUpEdit()
        Me.CboSupplierCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.RdoUnitPrice = New DevExpress.XtraEditors.RadioGroup()
        Me.TbxOrderDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxSupplierName = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TbxPayment = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TbxSupplierPO = New DevExpress.XtraEditors.TextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMILL_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepMill = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colSPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepMatSpec = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJIS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMOUNT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepAmountType = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSUP_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepCustCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCOMMODITY_NAME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepCommodityName = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colT_TOLERANCE_PLUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepN3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colT_TOLERANCE_MINUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepPOID = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colLME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEX_RATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_CODE_SELECT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepMatCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colMAT_SIZE_SELECT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepMatSize = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.CboApproveBy = New System.Windows.Forms.ComboBox()
        Me.TbxTotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CboCheckBy = New System.Windows.Forms.ComboBox()
        Me.TbxVATpercent = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPurchasingBy = New DevExpress.XtraEditors.TextEdit()
        Me.TbxVAT = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnViewBookReport = New DevExpress.XtraEditors.SimpleButton()
        Me.ReportViewerMini2 = New FenvoRix.ReportViewerMini()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CbbDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoDomestic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxShipYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxShipmonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPayYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPaymonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookInv_Sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookInv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookPO_Sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueBOOK_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboSupplierCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepMill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepMatSpec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepAmountType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCustCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCommodityName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepPOID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepMatCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepMatSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVATpercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPurchasingBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.SuspendLayout()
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
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 36)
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
        Me.LabelControl1.Size = New System.Drawing.Size(992, 35)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSPO2)   โปรแกรมกรอกทำ PURCHASE ORDER"
        'DataSet1
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        'DataTable1
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn15, Me.DataColumn22})
        Me.DataTable1.TableName = "Table1"
        'DataColumn1
        Me.DataColumn1.ColumnName = "ITEM"
        'DataColumn2
        Me.DataColumn2.ColumnName = "MILL_NO"
        'DataColumn3
        Me.DataColumn3.ColumnName = "SPEC"
        'DataColumn4
        Me.DataColumn4.ColumnName = "SIZE"
        'DataColumn5
        Me.DataColumn5.ColumnName = "QTY"
        Me.DataColumn5.DataType = GetType(Integer)
        'DataColumn6
        Me.DataColumn6.ColumnName = "WT"
        Me.DataColumn6.DataType = GetType(Decimal)
        'DataColumn7
        Me.DataColumn7.ColumnName = "UNIT_PRICE"
        Me.DataColumn7.DataType = GetType(Decimal)
        'DataColumn8
        Me.DataColumn8.ColumnName = "AMOUNT"
        Me.DataColumn8.DataType = GetType(Decimal)
        'DataColumn9
        Me.DataColumn9.ColumnName = "JIS"
        'DataColumn10
        Me.DataColumn10.ColumnName = "MAT_CODE"
        'DataColumn11
        Me.DataColumn11.ColumnName = "AMOUNT_TYPE"
        'DataColumn12
        Me.DataColumn12.ColumnName = "COMMODITY_NAME"
        'DataColumn13
        Me.DataColumn13.ColumnName = "SUP_PO_NO"
        'DataColumn14
        Me.DataColumn14.ColumnName = "CUST_CODE"
        'DataColumn16
        Me.DataColumn16.ColumnName = "PO_ID"
        'DataColumn17
        Me.DataColumn17.ColumnName = "LME"
        'DataColumn18
        Me.DataColumn18.ColumnName = "EX_RATE"
        'DataColumn19
        Me.DataColumn19.ColumnName = "REMARK"
        'DataColumn20
        Me.DataColumn20.ColumnName = "T_TOLERANCE_PLUS"
        'DataColumn21
        Me.DataColumn21.ColumnName = "T_TOLERANCE_MINUS"
        'DataColumn15
        Me.DataColumn15.ColumnName = "MAT_CODE_SELECT"
        'DataColumn22
        Me.DataColumn22.ColumnName = "MAT_SIZE_SELECT"
        'sqlconn
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        'PanelControl2
        Me.PanelControl2.Controls.Add(Me.BtnCancel)
        Me.PanelControl2.Controls.Add(Me.BtnSave)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.CbbDeliveryPlace)
        Me.PanelControl2.Controls.Add(Me.RdoDomestic)
        Me.PanelControl2.Controls.Add(Me.CboDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label34)
        Me.PanelControl2.Controls.Add(Me.TbxShipYear)
        Me.PanelControl2.Controls.Add(Me.TbxShipmonth)
        Me.PanelControl2.Controls.Add(Me.Label35)
        Me.PanelControl2.Controls.Add(Me.Label33)
        Me.PanelControl2.Controls.Add(Me.TbxPayYear)
        Me.PanelControl2.Controls.Add(Me.TbxPaymonth)
        Me.PanelControl2.Controls.Add(Me.Label32)
        Me.PanelControl2.Controls.Add(Me.TbxBookInv_Sale)
        Me.PanelControl2.Controls.Add(Me.TbxBookInv)
        Me.PanelControl2.Controls.Add(Me.TbxBookPO_Sale)
        Me.PanelControl2.Controls.Add(Me.TbxBookPO)
        Me.PanelControl2.Controls.Add(Me.LueBOOK_TYPE)
        Me.PanelControl2.Controls.Add(Me.CboSupplierCode)
        Me.PanelControl2.Controls.Add(Me.RdoUnitPrice)
        Me.PanelControl2.Controls.Add(Me.TbxOrderDate)
        Me.PanelControl2.Controls.Add(Me.Label25)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxSupplierName)
        Me.PanelControl2.Controls.Add(Me.TbxAddress2)
        Me.PanelControl2.Controls.Add(Me.TbxAddress1)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxPayment)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxSupplierPO)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.TbxPONo)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label28)
        Me.PanelControl2.Controls.Add(Me.Label27)
        Me.PanelControl2.Controls.Add(Me.Label31)
        Me.PanelControl2.Controls.Add(Me.Label30)
        Me.PanelControl2.Controls.Add(Me.Label29)
        Me.PanelControl2.Controls.Add(Me.Label26)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 36)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1016, 152)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        'BtnCancel
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(932, 54)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(78, 41)
        Me.BtnCancel.TabIndex = 43
        Me.BtnCancel.Text = "CANCEL"
        'BtnSave
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(932, 7)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(78, 41)
        Me.BtnSave.TabIndex = 42
        Me.BtnSave.Text = "SAVE"
        'BtnClear
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(932, 101)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(78, 41)
        Me.BtnClear.TabIndex = 44
        Me.BtnClear.Text = "CLEAR"
        'CbbDeliveryPlace
        Me.CbbDeliveryPlace.EnterMoveNextControl = True
        Me.CbbDeliveryPlace.Location = New System.Drawing.Point(404, 107)
        Me.CbbDeliveryPlace.Name = "CbbDeliveryPlace"
        Me.CbbDeliveryPlace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CbbDeliveryPlace.Properties.Items.AddRange(New Object() {"LORROZA", "CIF Laem Chabang", "CIF Bangkok", "CIF Siam Seaport", "CIF Suvanabhumi Airport", "CIF Manila", "OTHER"})
        Me.CbbDeliveryPlace.Size = New System.Drawing.Size(456, 20)
        Me.CbbDeliveryPlace.TabIndex = 39
        'RdoDomestic
        Me.RdoDomestic.Location = New System.Drawing.Point(776, 37)
        Me.RdoDomestic.Name = "RdoDomestic"
        Me.RdoDomestic.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoDomestic.Properties.Appearance.Options.UseBackColor = True
        Me.RdoDomestic.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoDomestic.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Domestic"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Inter")})
        Me.RdoDomestic.Size = New System.Drawing.Size(174, 25)
        Me.RdoDomestic.TabIndex = 21
        'CboDeliveryDate
        Me.CboDeliveryDate.EnterMoveNextControl = True
        Me.CboDeliveryDate.Location = New System.Drawing.Point(444, 23)
        Me.CboDeliveryDate.Name = "CboDeliveryDate"
        Me.CboDeliveryDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboDeliveryDate.Size = New System.Drawing.Size(101, 20)
        Me.CboDeliveryDate.TabIndex = 11
        'Label34
        Me.Label34.Location = New System.Drawing.Point(385, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 18)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "/"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxShipYear
        Me.TbxShipYear.EnterMoveNextControl = True
        Me.TbxShipYear.Location = New System.Drawing.Point(395, 23)
        Me.TbxShipYear.Name = "TbxShipYear"
        Me.TbxShipYear.Properties.Mask.EditMask = "([123][0-9])?[0-9][0-9]"
        Me.TbxShipYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxShipYear.Size = New System.Drawing.Size(41, 20)
        Me.TbxShipYear.TabIndex = 10
        'TbxShipmonth
        Me.TbxShipmonth.EnterMoveNextControl = True
        Me.TbxShipmonth.Location = New System.Drawing.Point(355, 22)
        Me.TbxShipmonth.Name = "TbxShipmonth"
        Me.TbxShipmonth.Properties.Mask.EditMask = "(0?[1-9]|1[012])"
        Me.TbxShipmonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxShipmonth.Size = New System.Drawing.Size(28, 20)
        Me.TbxShipmonth.TabIndex = 8
        'Label35
        Me.Label35.Location = New System.Drawing.Point(224, 25)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(119, 17)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "Delivery Month/Year :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label33
        Me.Label33.Location = New System.Drawing.Point(707, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 18)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "/"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxPayYear
        Me.TbxPayYear.EnterMoveNextControl = True
        Me.TbxPayYear.Location = New System.Drawing.Point(721, 23)
        Me.TbxPayYear.Name = "TbxPayYear"
        Me.TbxPayYear.Properties.Mask.EditMask = "([123][0-9])?[0-9][0-9]"
        Me.TbxPayYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPayYear.Size = New System.Drawing.Size(49, 20)
        Me.TbxPayYear.TabIndex = 15
        'TbxPaymonth
        Me.TbxPaymonth.EnterMoveNextControl = True
        Me.TbxPaymonth.Location = New System.Drawing.Point(671, 23)
        Me.TbxPaymonth.Name = "TbxPaymonth"
        Me.TbxPaymonth.Properties.Mask.EditMask = "(0?[1-9]|1[012])"
        Me.TbxPaymonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPaymonth.Size = New System.Drawing.Size(35, 20)
        Me.TbxPaymonth.TabIndex = 13
        'Label32
        Me.Label32.Location = New System.Drawing.Point(578, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(92, 21)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "Pay Month/Year :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxBookInv_Sale
        Me.TbxBookInv_Sale.Location = New System.Drawing.Point(671, 86)
        Me.TbxBookInv_Sale.Name = "TbxBookInv_Sale"
        Me.TbxBookInv_Sale.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookInv_Sale.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookInv_Sale.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookInv_Sale.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookInv_Sale.Properties.Mask.EditMask = "n"
        Me.TbxBookInv_Sale.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookInv_Sale.Properties.ReadOnly = True
        Me.TbxBookInv_Sale.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookInv_Sale.TabIndex = 32
        Me.TbxBookInv_Sale.TabStop = False
        'TbxBookInv
        Me.TbxBookInv.Location = New System.Drawing.Point(770, 86)
        Me.TbxBookInv.Name = "TbxBookInv"
        Me.TbxBookInv.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookInv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookInv.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookInv.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookInv.Properties.Mask.EditMask = "n"
        Me.TbxBookInv.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookInv.Properties.ReadOnly = True
        Me.TbxBookInv.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookInv.TabIndex = 34
        Me.TbxBookInv.TabStop = False
        'TbxBookPO_Sale
        Me.TbxBookPO_Sale.Location = New System.Drawing.Point(671, 65)
        Me.TbxBookPO_Sale.Name = "TbxBookPO_Sale"
        Me.TbxBookPO_Sale.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookPO_Sale.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookPO_Sale.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookPO_Sale.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookPO_Sale.Properties.Mask.EditMask = "n"
        Me.TbxBookPO_Sale.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookPO_Sale.Properties.ReadOnly = True
        Me.TbxBookPO_Sale.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookPO_Sale.TabIndex = 25
        Me.TbxBookPO_Sale.TabStop = False
        'TbxBookPO
        Me.TbxBookPO.Location = New System.Drawing.Point(770, 65)
        Me.TbxBookPO.Name = "TbxBookPO"
        Me.TbxBookPO.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookPO.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookPO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookPO.Properties.Mask.EditMask = "n"
        Me.TbxBookPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookPO.Properties.ReadOnly = True
        Me.TbxBookPO.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookPO.TabIndex = 27
        Me.TbxBookPO.TabStop = False
        'LueBOOK_TYPE
        Me.LueBOOK_TYPE.EditValue = ""
        Me.LueBOOK_TYPE.EnterMoveNextControl = True
        Me.LueBOOK_TYPE.Location = New System.Drawing.Point(671, 44)
        Me.LueBOOK_TYPE.Name = "LueBOOK_TYPE"
        Me.LueBOOK_TYPE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueBOOK_TYPE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BOOK_TYPE_NAME", "BOOK_TYPE_NAME", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BOOK_TYPE", "BOOK_TYPE", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LueBOOK_TYPE.Properties.NullText = ""
        Me.LueBOOK_TYPE.Properties.ShowFooter = False
        Me.LueBOOK_TYPE.Properties.ShowHeader = False
        Me.LueBOOK_TYPE.Properties.ShowLines = False
        Me.LueBOOK_TYPE.Size = New System.Drawing.Size(99, 20)
        Me.LueBOOK_TYPE.TabIndex = 20
        'CboSupplierCode
        Me.CboSupplierCode.EnterMoveNextControl = True
        Me.CboSupplierCode.Location = New System.Drawing.Point(108, 44)
        Me.CboSupplierCode.Name = "CboSupplierCode"
        Me.CboSupplierCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboSupplierCode.Size = New System.Drawing.Size(116, 20)
        Me.CboSupplierCode.TabIndex = 17
        'RdoUnitPrice
        Me.RdoUnitPrice.Location = New System.Drawing.Point(108, 127)
        Me.RdoUnitPrice.Name = "RdoUnitPrice"
        Me.RdoUnitPrice.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoUnitPrice.Properties.Appearance.Options.UseBackColor = True
        Me.RdoUnitPrice.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoUnitPrice.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "USD"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "BAHT"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "YEN")})
        Me.RdoUnitPrice.Size = New System.Drawing.Size(177, 26)
        Me.RdoUnitPrice.TabIndex = 41
        'TbxOrderDate
        Me.TbxOrderDate.EnterMoveNextControl = True
        Me.TbxOrderDate.Location = New System.Drawing.Point(671, 2)
        Me.TbxOrderDate.Name = "TbxOrderDate"
        Me.TbxOrderDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOrderDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderDate.Size = New System.Drawing.Size(99, 20)
        Me.TbxOrderDate.TabIndex = 6
        'Label25
        Me.Label25.Location = New System.Drawing.Point(617, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 16)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "Booking :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label1
        Me.Label1.Location = New System.Drawing.Point(598, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Order Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxSupplierName
        Me.TbxSupplierName.Location = New System.Drawing.Point(230, 44)
        Me.TbxSupplierName.Name = "TbxSupplierName"
        Me.TbxSupplierName.Properties.ReadOnly = True
        Me.TbxSupplierName.Size = New System.Drawing.Size(315, 20)
        Me.TbxSupplierName.TabIndex = 18
        Me.TbxSupplierName.TabStop = False
        'TbxAddress2
        Me.TbxAddress2.Location = New System.Drawing.Point(108, 86)
        Me.TbxAddress2.Name = "TbxAddress2"
        Me.TbxAddress2.Properties.ReadOnly = True
        Me.TbxAddress2.Size = New System.Drawing.Size(437, 20)
        Me.TbxAddress2.TabIndex = 30
        Me.TbxAddress2.TabStop = False
        'TbxAddress1
        Me.TbxAddress1.Location = New System.Drawing.Point(108, 65)
        Me.TbxAddress1.Name = "TbxAddress1"
        Me.TbxAddress1.Properties.ReadOnly = True
        Me.TbxAddress1.Size = New System.Drawing.Size(437, 20)
        Me.TbxAddress1.TabIndex = 23
        Me.TbxAddress1.TabStop = False
        'Label9
        Me.Label9.Location = New System.Drawing.Point(17, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "2 :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label5
        Me.Label5.Location = New System.Drawing.Point(17, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Address 1 :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label3
        Me.Label3.Location = New System.Drawing.Point(17, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Supplier Code :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label7
        Me.Label7.Location = New System.Drawing.Point(293, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Delivery Condition :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxPayment
        Me.TbxPayment.Location = New System.Drawing.Point(108, 107)
        Me.TbxPayment.Name = "TbxPayment"
        Me.TbxPayment.Properties.ReadOnly = True
        Me.TbxPayment.Size = New System.Drawing.Size(116, 20)
        Me.TbxPayment.TabIndex = 37
        Me.TbxPayment.TabStop = False
        'Label8
        Me.Label8.Location = New System.Drawing.Point(17, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Unit Price :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label6
        Me.Label6.Location = New System.Drawing.Point(0, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 16)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Term of Payment :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxSupplierPO
        Me.TbxSupplierPO.Location = New System.Drawing.Point(395, 2)
        Me.TbxSupplierPO.Name = "TbxSupplierPO"
        Me.TbxSupplierPO.Properties.ReadOnly = True
        Me.TbxSupplierPO.Size = New System.Drawing.Size(150, 20)
        Me.TbxSupplierPO.TabIndex = 4
        Me.TbxSupplierPO.TabStop = False
        'Label21
        Me.Label21.Location = New System.Drawing.Point(310, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Supplier P/O :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        'TbxPONo
        Me.TbxPONo.EnterMoveNextControl = True
        Me.TbxPONo.Location = New System.Drawing.Point(108, 2)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxPONo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(LORROZA|BOI|EVN)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 1
        'Label23
        Me.Label23.Location = New System.Drawing.Point(227, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "(CSNYYMM999)"
        'Label4
        Me.Label4.Location = New System.Drawing.Point(17, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "P/O No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label28
        Me.Label28.Location = New System.Drawing.Point(857, 90)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 16)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "Baht"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label27
        Me.Label27.Location = New System.Drawing.Point(857, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 16)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "Baht"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label31
        Me.Label31.Location = New System.Drawing.Point(756, 90)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(14, 16)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "-"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label30
        Me.Label30.Location = New System.Drawing.Point(756, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 16)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "-"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label29
        Me.Label29.Location = New System.Drawing.Point(545, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(127, 16)
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "Book INV (Sale - ACC) :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label26
        Me.Label26.Location = New System.Drawing.Point(545, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(127, 16)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Book P/O (Sale - ACC) :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        'XtraTabControl1
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 188)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1016, 529)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        'XtraTabPage1
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1007, 498)
        Me.XtraTabPage1.Text = "Data Detail"
        'PanelControl3
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.MinimumSize = New System.Drawing.Size(992, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1007, 440)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        'GridControl1
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepMill, Me.RepMatSpec, Me.RepMatCode, Me.RepMatSize, Me.RepCommodityName, Me.RepPOID, Me.RepCustCode, Me.RepAmountType, Me.RepN3})
        Me.GridControl1.Size = New System.Drawing.Size(1003, 436)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        'GridView1
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colMILL_NO, Me.colSPEC, Me.colMAT_CODE, Me.colSIZE, Me.colQTY, Me.colWT, Me.colUNIT_PRICE, Me.colJIS, Me.colAMOUNT, Me.colAMOUNT_TYPE, Me.colSUP_PO_NO, Me.colCUST_CODE, Me.colCOMMODITY_NAME, Me.colT_TOLERANCE_PLUS, Me.colT_TOLERANCE_MINUS, Me.colPO_ID, Me.colLME, Me.colEX_RATE, Me.colREMARK, Me.colMAT_CODE_SELECT, Me.colMAT_SIZE_SELECT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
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
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 39
        'colMILL_NO
        Me.colMILL_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMILL_NO.AppearanceHeader.Options.UseFont = True
        Me.colMILL_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colMILL_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMILL_NO.Caption = "Mill Coil No."
        Me.colMILL_NO.ColumnEdit = Me.RepMill
        Me.colMILL_NO.FieldName = "MILL_NO"
        Me.colMILL_NO.Name = "colMILL_NO"
        Me.colMILL_NO.Visible = True
        Me.colMILL_NO.VisibleIndex = 1
        Me.colMILL_NO.Width = 94
        'RepMill
        Me.RepMill.AutoHeight = False
        Me.RepMill.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepMill.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAKER_CODE", "Maker Code", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAKER_NAME", "Maker Name", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.RepMill.Name = "RepMill"
        Me.RepMill.NullText = ""
        Me.RepMill.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        'colSPEC
        Me.colSPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPEC.AppearanceHeader.Options.UseFont = True
        Me.colSPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPEC.Caption = "Spec"
        Me.colSPEC.ColumnEdit = Me.RepMatSpec
        Me.colSPEC.FieldName = "SPEC"
        Me.colSPEC.Name = "colSPEC"
        Me.colSPEC.Visible = True
        Me.colSPEC.VisibleIndex = 2
        Me.colSPEC.Width = 121
        'RepMatSpec
        Me.RepMatSpec.AutoHeight = False
        Me.RepMatSpec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepMatSpec.Name = "RepMatSpec"
        Me.RepMatSpec.NullText = ""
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
        Me.colMAT_CODE.Width = 112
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
        Me.colSIZE.Width = 128
        'colQTY
        Me.colQTY.AppearanceCell.Options.UseTextOptions = True
        Me.colQTY.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.DisplayFormat.FormatString = "n0"
        Me.colQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 7
        Me.colQTY.Width = 78
        'colWT
        Me.colWT.AppearanceCell.Options.UseTextOptions = True
        Me.colWT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt"
        Me.colWT.DisplayFormat.FormatString = "n2"
        Me.colWT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 8
        Me.colWT.Width = 78
        'colUNIT_PRICE
        Me.colUNIT_PRICE.AppearanceCell.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUNIT_PRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseFont = True
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUNIT_PRICE.Caption = "Unit Price"
        Me.colUNIT_PRICE.DisplayFormat.FormatString = "n6"
        Me.colUNIT_PRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUNIT_PRICE.FieldName = "UNIT_PRICE"
        Me.colUNIT_PRICE.Name = "colUNIT_PRICE"
        Me.colUNIT_PRICE.Visible = True
        Me.colUNIT_PRICE.VisibleIndex = 9
        Me.colUNIT_PRICE.Width = 80
        'colJIS
        Me.colJIS.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colJIS.AppearanceHeader.Options.UseFont = True
        Me.colJIS.AppearanceHeader.Options.UseTextOptions = True
        Me.colJIS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJIS.Caption = "JIS"
        Me.colJIS.FieldName = "JIS"
        Me.colJIS.Name = "colJIS"
        Me.colJIS.Visible = True
        Me.colJIS.VisibleIndex = 10
        Me.colJIS.Width = 60
        'colAMOUNT
        Me.colAMOUNT.AppearanceCell.Options.UseTextOptions = True
        Me.colAMOUNT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAMOUNT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colAMOUNT.AppearanceHeader.Options.UseFont = True
        Me.colAMOUNT.AppearanceHeader.Options.UseTextOptions = True
        Me.colAMOUNT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAMOUNT.Caption = "Amount"
        Me.colAMOUNT.DisplayFormat.FormatString = "n"
        Me.colAMOUNT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAMOUNT.FieldName = "AMOUNT"
        Me.colAMOUNT.Name = "colAMOUNT"
        Me.colAMOUNT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colAMOUNT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colAMOUNT.Visible = True
        Me.colAMOUNT.VisibleIndex = 11
        Me.colAMOUNT.Width = 110
        'colAMOUNT_TYPE
        Me.colAMOUNT_TYPE.Caption = "UNIT TYPE"
        Me.colAMOUNT_TYPE.ColumnEdit = Me.RepAmountType
        Me.colAMOUNT_TYPE.FieldName = "AMOUNT_TYPE"
        Me.colAMOUNT_TYPE.Name = "colAMOUNT_TYPE"
        Me.colAMOUNT_TYPE.Visible = True
        Me.colAMOUNT_TYPE.VisibleIndex = 12
        Me.colAMOUNT_TYPE.Width = 78
        'RepAmountType
        Me.RepAmountType.AutoHeight = False
        Me.RepAmountType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepAmountType.Items.AddRange(New Object() {"KGS", "PCS", "LOT", "BOOK"})
        Me.RepAmountType.Name = "RepAmountType"
        'colSUP_PO_NO
        Me.colSUP_PO_NO.Caption = "Supplier PO NO"
        Me.colSUP_PO_NO.FieldName = "SUP_PO_NO"
        Me.colSUP_PO_NO.Name = "colSUP_PO_NO"
        Me.colSUP_PO_NO.Visible = True
        Me.colSUP_PO_NO.VisibleIndex = 13
        'colCUST_CODE
        Me.colCUST_CODE.Caption = "Cust Code"
        Me.colCUST_CODE.ColumnEdit = Me.RepCustCode
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 14
        Me.colCUST_CODE.Width = 78
        'RepCustCode
        Me.RepCustCode.AutoHeight = False
        Me.RepCustCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepCustCode.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "Cust Code", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "Cust Name", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.RepCustCode.Name = "RepCustCode"
        Me.RepCustCode.NullText = ""
        'colCOMMODITY_NAME
        Me.colCOMMODITY_NAME.Caption = "Community Name"
        Me.colCOMMODITY_NAME.ColumnEdit = Me.RepCommodityName
        Me.colCOMMODITY_NAME.FieldName = "COMMODITY_NAME"
        Me.colCOMMODITY_NAME.Name = "colCOMMODITY_NAME"
        Me.colCOMMODITY_NAME.Visible = True
        Me.colCOMMODITY_NAME.VisibleIndex = 15
        'RepCommodityName
        Me.RepCommodityName.AutoHeight = False
        Me.RepCommodityName.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepCommodityName.Name = "RepCommodityName"
        Me.RepCommodityName.NullText = ""
        'colT_TOLERANCE_PLUS
        Me.colT_TOLERANCE_PLUS.Caption = "T Plus"
        Me.colT_TOLERANCE_PLUS.ColumnEdit = Me.RepN3
        Me.colT_TOLERANCE_PLUS.FieldName = "T_TOLERANCE_PLUS"
        Me.colT_TOLERANCE_PLUS.Name = "colT_TOLERANCE_PLUS"
        Me.colT_TOLERANCE_PLUS.Visible = True
        Me.colT_TOLERANCE_PLUS.VisibleIndex = 16
        'RepN3
        Me.RepN3.AutoHeight = False
        Me.RepN3.Mask.EditMask = "N3"
        Me.RepN3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepN3.Name = "RepN3"
        'colT_TOLERANCE_MINUS
        Me.colT_TOLERANCE_MINUS.Caption = "T Minus"
        Me.colT_TOLERANCE_MINUS.ColumnEdit = Me.RepN3
        Me.colT_TOLERANCE_MINUS.FieldName = "T_TOLERANCE_MINUS"
        Me.colT_TOLERANCE_MINUS.Name = "colT_TOLERANCE_MINUS"
        Me.colT_TOLERANCE_MINUS.Visible = True
        Me.colT_TOLERANCE_MINUS.VisibleIndex = 17
        'colPO_ID
        Me.colPO_ID.Caption = "PO ID"
        Me.colPO_ID.ColumnEdit = Me.RepPOID
        Me.colPO_ID.FieldName = "PO_ID"
        Me.colPO_ID.Name = "colPO_ID"
        Me.colPO_ID.Visible = True
        Me.colPO_ID.VisibleIndex = 18
        'RepPOID
        Me.RepPOID.AutoHeight = False
        Me.RepPOID.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepPOID.Name = "RepPOID"
        Me.RepPOID.NullText = ""
        'colLME
        Me.colLME.Caption = "LME"
        Me.colLME.FieldName = "LME"
        Me.colLME.Name = "colLME"
        Me.colLME.Visible = True
        Me.colLME.VisibleIndex = 19
        'colEX_RATE
        Me.colEX_RATE.Caption = "EX RATE"
        Me.colEX_RATE.FieldName = "EX_RATE"
        Me.colEX_RATE.Name = "colEX_RATE"
        Me.colEX_RATE.Visible = True
        Me.colEX_RATE.VisibleIndex = 20
        'colREMARK
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 21
        'colMAT_CODE_SELECT
        Me.colMAT_CODE_SELECT.Caption = "Choose Mat Code"
        Me.colMAT_CODE_SELECT.ColumnEdit = Me.RepMatCode
        Me.colMAT_CODE_SELECT.FieldName = "MAT_CODE_SELECT"
        Me.colMAT_CODE_SELECT.Name = "colMAT_CODE_SELECT"
        Me.colMAT_CODE_SELECT.Visible = True
        Me.colMAT_CODE_SELECT.VisibleIndex = 3
        Me.colMAT_CODE_SELECT.Width = 119
        'RepMatCode
        Me.RepMatCode.AutoHeight = False
        Me.RepMatCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepMatCode.Name = "RepMatCode"
        Me.RepMatCode.NullText = ""
        'colMAT_SIZE_SELECT
        Me.colMAT_SIZE_SELECT.Caption = "Choose Mat Size"
        Me.colMAT_SIZE_SELECT.ColumnEdit = Me.RepMatSize
        Me.colMAT_SIZE_SELECT.FieldName = "MAT_SIZE_SELECT"
        Me.colMAT_SIZE_SELECT.Name = "colMAT_SIZE_SELECT"
        Me.colMAT_SIZE_SELECT.Visible = True
        Me.colMAT_SIZE_SELECT.VisibleIndex = 5
        Me.colMAT_SIZE_SELECT.Width = 108
        'RepMatSize
        Me.RepMatSize.AutoHeight = False
        Me.RepMatSize.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepMatSize.Name = "RepMatSize"
        Me.RepMatSize.NullText = ""
        'PanelControl4
        Me.PanelControl4.Controls.Add(Me.CboApproveBy)
        Me.PanelControl4.Controls.Add(Me.TbxTotalAmount)
        Me.PanelControl4.Controls.Add(Me.Label19)
        Me.PanelControl4.Controls.Add(Me.CboCheckBy)
        Me.PanelControl4.Controls.Add(Me.TbxVATpercent)
        Me.PanelControl4.Controls.Add(Me.TbxPurchasingBy)
        Me.PanelControl4.Controls.Add(Me.TbxVAT)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.Label20)
        Me.PanelControl4.Controls.Add(Me.Label16)
        Me.PanelControl4.Controls.Add(Me.Label18)
        Me.PanelControl4.Controls.Add(Me.Label15)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 440)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1007, 58)
        Me.PanelControl4.TabIndex = 0
        Me.PanelControl4.Text = "PanelControl4"
        'CboApproveBy
        Me.CboApproveBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboApproveBy.FormattingEnabled = True
        Me.CboApproveBy.Location = New System.Drawing.Point(741, 28)
        Me.CboApproveBy.Name = "CboApproveBy"
        Me.CboApproveBy.Size = New System.Drawing.Size(116, 21)
        Me.CboApproveBy.TabIndex = 11
        'TbxTotalAmount
        Me.TbxTotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalAmount.EnterMoveNextControl = True
        Me.TbxTotalAmount.Location = New System.Drawing.Point(741, 5)
        Me.TbxTotalAmount.Name = "TbxTotalAmount"
        Me.TbxTotalAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTotalAmount.Properties.ReadOnly = True
        Me.TbxTotalAmount.Size = New System.Drawing.Size(116, 20)
        Me.TbxTotalAmount.TabIndex = 5
        Me.TbxTotalAmount.TabStop = False
        'Label19
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.Location = New System.Drawing.Point(650, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "TOTAL :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        'CboCheckBy
        Me.CboCheckBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCheckBy.FormattingEnabled = True
        Me.CboCheckBy.Location = New System.Drawing.Point(426, 30)
        Me.CboCheckBy.Name = "CboCheckBy"
        Me.CboCheckBy.Size = New System.Drawing.Size(116, 21)
        Me.CboCheckBy.TabIndex = 9
        'TbxVATpercent
        Me.TbxVATpercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxVATpercent.EnterMoveNextControl = True
        Me.TbxVATpercent.Location = New System.Drawing.Point(544, 6)
        Me.TbxVATpercent.Name = "TbxVATpercent"
        Me.TbxVATpercent.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVATpercent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVATpercent.Properties.ReadOnly = True
        Me.TbxVATpercent.Size = New System.Drawing.Size(27, 20)
        Me.TbxVATpercent.TabIndex = 2
        Me.TbxVATpercent.TabStop = False
        'TbxPurchasingBy
        Me.TbxPurchasingBy.Location = New System.Drawing.Point(105, 29)
        Me.TbxPurchasingBy.Name = "TbxPurchasingBy"
        Me.TbxPurchasingBy.Properties.ReadOnly = True
        Me.TbxPurchasingBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxPurchasingBy.TabIndex = 7
        Me.TbxPurchasingBy.TabStop = False
        'TbxVAT
        Me.TbxVAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT.EnterMoveNextControl = True
        Me.TbxVAT.Location = New System.Drawing.Point(426, 6)
        Me.TbxVAT.Name = "TbxVAT"
        Me.TbxVAT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVAT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVAT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxVAT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT.Properties.ReadOnly = True
        Me.TbxVAT.Size = New System.Drawing.Size(116, 20)
        Me.TbxVAT.TabIndex = 1
        Me.TbxVAT.TabStop = False
        'Label13
        Me.Label13.Location = New System.Drawing.Point(14, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Purchasing By :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label20
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.Location = New System.Drawing.Point(577, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "%"
        'Label16
        Me.Label16.Location = New System.Drawing.Point(650, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Approved By :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label18
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.Location = New System.Drawing.Point(335, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "VAT :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label15
        Me.Label15.Location = New System.Drawing.Point(335, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Checked By :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        'XtraTabPage2
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1007, 498)
        Me.XtraTabPage2.Text = "Report"
        'ReportViewerMini1
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 493)
        Me.ReportViewerMini1.TabIndex = 0
        'BtnView
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(887, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 6
        Me.BtnView.Text = "VIEW REPORT"
        'XtraTabPage3
        Me.XtraTabPage3.Controls.Add(Me.BtnViewBookReport)
        Me.XtraTabPage3.Controls.Add(Me.ReportViewerMini2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1007, 498)
        Me.XtraTabPage3.Text = "Rate Booking Request"
        'BtnViewBookReport
        Me.BtnViewBookReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewBookReport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewBookReport.Appearance.Options.UseFont = True
        Me.BtnViewBookReport.Location = New System.Drawing.Point(897, 3)
        Me.BtnViewBookReport.Name = "BtnViewBookReport"
        Me.BtnViewBookReport.Size = New System.Drawing.Size(107, 41)
        Me.BtnViewBookReport.TabIndex = 7
        Me.BtnViewBookReport.Text = "VIEW REPORT"
        'ReportViewerMini2
        Me.ReportViewerMini2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini2.Name = "ReportViewerMini2"
        Me.ReportViewerMini2.Size = New System.Drawing.Size(892, 498)
        Me.ReportViewerMini2.TabIndex = 1
        'CSPO2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSPO2"
        Me.Text = "CSPO2"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CbbDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoDomestic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxShipYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxShipmonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPayYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPaymonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookInv_Sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookInv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookPO_Sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueBOOK_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboSupplierCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepMill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepMatSpec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepAmountType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCustCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCommodityName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepPOID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepMatCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepMatSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVATpercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPurchasingBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
