Partial Class CSP34
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.PopupContainerSearch = New DevExpress.XtraEditors.PopupContainerControl
        Me.tbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colORDER_SHEET_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_SIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_LENGTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOOL1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_ITEM_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepChoose = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Label48 = New System.Windows.Forms.Label
        Me.tbxJobNo = New DevExpress.XtraEditors.TextEdit
        Me.BtnAddPackSMTL = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepUnitPriceType = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colUNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_LENGTH1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOOL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepSpool = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colLIMIT_BURR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_CAMBER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_FLATNESS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOTHER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_ITEM_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_WT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepNewMatCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.RepPlatingSpec = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.RepFinish = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.RepSide = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.RepoMatSpec = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.CboVat = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.CboDeliveryPlace = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbxSupPONo = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkCloseFlag = New DevExpress.XtraEditors.CheckEdit
        Me.tbxDueDate = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.lueCustomer = New DevExpress.XtraEditors.LookUpEdit
        Me.LueSupplier = New DevExpress.XtraEditors.LookUpEdit
        Me.PopupSearch = New DevExpress.XtraEditors.PopupContainerEdit
        Me.TbxCostPerKG = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxCustomerName = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxSupplierName = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxCredit = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.ChkCancel = New DevExpress.XtraEditors.CheckEdit
        Me.TbxOrderDate = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxPPONO = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PopupContainerSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerSearch.SuspendLayout()
        CType(Me.tbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepChoose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepUnitPriceType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepSpool, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNewMatCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepPlatingSpec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepFinish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepoMatSpec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CboVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSupPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCloseFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueSupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCostPerKG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustomerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCancel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPPONO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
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
        Me.PanelControl1.TabIndex = 1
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
        Me.LabelControl1.Text = "(CSP34)   OUTSOURCE PURCHASE ORDER"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BtnView)
        Me.PanelControl2.Controls.Add(Me.BtnCancel)
        Me.PanelControl2.Controls.Add(Me.BtnSave)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 668)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1016, 49)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(678, 5)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 9
        Me.BtnView.Text = "VIEW REPORT"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(5, 5)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 7
        Me.BtnCancel.Text = "CANCEL"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(791, 5)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 6
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(904, 5)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 8
        Me.BtnClear.Text = "CLEAR"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 50)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1016, 618)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.PopupContainerSearch)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1007, 588)
        Me.XtraTabPage1.Text = "Data"
        '
        'PopupContainerSearch
        '
        Me.PopupContainerSearch.AutoSize = True
        Me.PopupContainerSearch.Controls.Add(Me.tbxOrderSheetNo)
        Me.PopupContainerSearch.Controls.Add(Me.btnSearch)
        Me.PopupContainerSearch.Controls.Add(Me.Label3)
        Me.PopupContainerSearch.Controls.Add(Me.GridControl2)
        Me.PopupContainerSearch.Controls.Add(Me.Label48)
        Me.PopupContainerSearch.Controls.Add(Me.tbxJobNo)
        Me.PopupContainerSearch.Controls.Add(Me.BtnAddPackSMTL)
        Me.PopupContainerSearch.Location = New System.Drawing.Point(43, 241)
        Me.PopupContainerSearch.Name = "PopupContainerSearch"
        Me.PopupContainerSearch.Size = New System.Drawing.Size(964, 255)
        Me.PopupContainerSearch.TabIndex = 63
        Me.PopupContainerSearch.Text = "PopupContainerSearch"
        '
        'tbxOrderSheetNo
        '
        Me.tbxOrderSheetNo.Location = New System.Drawing.Point(132, 5)
        Me.tbxOrderSheetNo.Name = "tbxOrderSheetNo"
        Me.tbxOrderSheetNo.Size = New System.Drawing.Size(125, 20)
        Me.tbxOrderSheetNo.TabIndex = 70
        Me.tbxOrderSheetNo.TabStop = False
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Location = New System.Drawing.Point(392, 5)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(78, 21)
        Me.btnSearch.TabIndex = 72
        Me.btnSearch.Text = "SEARCH"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 19)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Order Sheet No:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(3, 52)
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6, Me.RepChoose})
        Me.GridControl2.Size = New System.Drawing.Size(958, 172)
        Me.GridControl2.TabIndex = 65
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2, Me.DataColumn1, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn26, Me.DataColumn27, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn28, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn47, Me.DataColumn48})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ITEM"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "JOB_NO"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "MAT_SPEC"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "CUT_SIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "T"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "W"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "L"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PO_QTY"
        Me.DataColumn13.DataType = GetType(Integer)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PO_WT"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "UNIT_PRICE_TYPE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "UNIT_PRICE"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "LIMIT_THICK"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "LIMIT_WIDTH"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "AMOUNT"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "LIMIT_LENGTH"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "MAT_NO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "MAT_SIZE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "PART_NO"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "SPOOL"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "LIMIT_BURR"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "LIMIT_CAMBER"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "LIMIT_FLATNESS"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "OTHER"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "ID"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "JOB_ITEM_NO"
        Me.DataColumn47.DataType = GetType(Integer)
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "MC_WT"
        Me.DataColumn48.DataType = GetType(Decimal)
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn49, Me.DataColumn50})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "JOB_NO"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "MAT_SPEC"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "CUT_SIZE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "T"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "W"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "L"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "PO_QTY"
        Me.DataColumn18.DataType = GetType(Integer)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PO_WT"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "LIMIT_THICK"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "LIMIT_WIDTH"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "LIMIT_LENGTH"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "MAT_NO"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "MAT_SIZE"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "PART_NO"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "SPOOL"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "ID"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "LIMIT_BURR"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "LIMIT_CAMBER"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "LIMIT_FLATNESS"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "OTHER"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "JOB_ITEM_NO"
        Me.DataColumn49.DataType = GetType(Integer)
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "MC_WT"
        Me.DataColumn50.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colORDER_SHEET_NO1, Me.colJOB_NO1, Me.colMAT_SPEC1, Me.colCUT_SIZE1, Me.colPO_QTY1, Me.colPO_WT1, Me.colLIMIT_THICK1, Me.colLIMIT_WIDTH1, Me.colLIMIT_LENGTH, Me.colMAT_NO, Me.colMAT_SIZE, Me.colPART_NO, Me.colID1, Me.colSPOOL1, Me.colJOB_ITEM_NO, Me.colMC_WT})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colORDER_SHEET_NO1
        '
        Me.colORDER_SHEET_NO1.Caption = "Order Sheet No"
        Me.colORDER_SHEET_NO1.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO1.Name = "colORDER_SHEET_NO1"
        Me.colORDER_SHEET_NO1.Visible = True
        Me.colORDER_SHEET_NO1.VisibleIndex = 0
        Me.colORDER_SHEET_NO1.Width = 97
        '
        'colJOB_NO1
        '
        Me.colJOB_NO1.Caption = "Job No"
        Me.colJOB_NO1.FieldName = "JOB_NO"
        Me.colJOB_NO1.Name = "colJOB_NO1"
        Me.colJOB_NO1.Visible = True
        Me.colJOB_NO1.VisibleIndex = 1
        Me.colJOB_NO1.Width = 56
        '
        'colMAT_SPEC1
        '
        Me.colMAT_SPEC1.Caption = "Mat Spec"
        Me.colMAT_SPEC1.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC1.Name = "colMAT_SPEC1"
        Me.colMAT_SPEC1.Visible = True
        Me.colMAT_SPEC1.VisibleIndex = 3
        Me.colMAT_SPEC1.Width = 124
        '
        'colCUT_SIZE1
        '
        Me.colCUT_SIZE1.Caption = "Cut Size"
        Me.colCUT_SIZE1.FieldName = "CUT_SIZE"
        Me.colCUT_SIZE1.Name = "colCUT_SIZE1"
        Me.colCUT_SIZE1.Visible = True
        Me.colCUT_SIZE1.VisibleIndex = 4
        Me.colCUT_SIZE1.Width = 131
        '
        'colPO_QTY1
        '
        Me.colPO_QTY1.Caption = "PO QTY"
        Me.colPO_QTY1.FieldName = "PO_QTY"
        Me.colPO_QTY1.Name = "colPO_QTY1"
        Me.colPO_QTY1.Visible = True
        Me.colPO_QTY1.VisibleIndex = 5
        '
        'colPO_WT1
        '
        Me.colPO_WT1.Caption = "PO WT"
        Me.colPO_WT1.FieldName = "PO_WT"
        Me.colPO_WT1.Name = "colPO_WT1"
        Me.colPO_WT1.Visible = True
        Me.colPO_WT1.VisibleIndex = 6
        '
        'colLIMIT_THICK1
        '
        Me.colLIMIT_THICK1.Caption = "Limit Thick"
        Me.colLIMIT_THICK1.FieldName = "LIMIT_THICK"
        Me.colLIMIT_THICK1.Name = "colLIMIT_THICK1"
        Me.colLIMIT_THICK1.Visible = True
        Me.colLIMIT_THICK1.VisibleIndex = 7
        '
        'colLIMIT_WIDTH1
        '
        Me.colLIMIT_WIDTH1.Caption = "Limit Width"
        Me.colLIMIT_WIDTH1.FieldName = "LIMIT_WIDTH"
        Me.colLIMIT_WIDTH1.Name = "colLIMIT_WIDTH1"
        Me.colLIMIT_WIDTH1.Visible = True
        Me.colLIMIT_WIDTH1.VisibleIndex = 8
        '
        'colLIMIT_LENGTH
        '
        Me.colLIMIT_LENGTH.Caption = "Limit Length"
        Me.colLIMIT_LENGTH.FieldName = "LIMIT_LENGTH"
        Me.colLIMIT_LENGTH.Name = "colLIMIT_LENGTH"
        Me.colLIMIT_LENGTH.Visible = True
        Me.colLIMIT_LENGTH.VisibleIndex = 9
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "Mat No"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 10
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "Mat Size"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        Me.colMAT_SIZE.Visible = True
        Me.colMAT_SIZE.VisibleIndex = 11
        '
        'colPART_NO
        '
        Me.colPART_NO.Caption = "Part No"
        Me.colPART_NO.FieldName = "PART_NO"
        Me.colPART_NO.Name = "colPART_NO"
        Me.colPART_NO.Visible = True
        Me.colPART_NO.VisibleIndex = 13
        '
        'colID1
        '
        Me.colID1.Caption = "ID"
        Me.colID1.FieldName = "ID"
        Me.colID1.Name = "colID1"
        Me.colID1.Visible = True
        Me.colID1.VisibleIndex = 14
        Me.colID1.Width = 52
        '
        'colSPOOL1
        '
        Me.colSPOOL1.Caption = "SPOOL"
        Me.colSPOOL1.FieldName = "SPOOL"
        Me.colSPOOL1.Name = "colSPOOL1"
        Me.colSPOOL1.Visible = True
        Me.colSPOOL1.VisibleIndex = 15
        '
        'colJOB_ITEM_NO
        '
        Me.colJOB_ITEM_NO.Caption = "Size No"
        Me.colJOB_ITEM_NO.FieldName = "JOB_ITEM_NO"
        Me.colJOB_ITEM_NO.Name = "colJOB_ITEM_NO"
        Me.colJOB_ITEM_NO.Visible = True
        Me.colJOB_ITEM_NO.VisibleIndex = 2
        Me.colJOB_ITEM_NO.Width = 64
        '
        'colMC_WT
        '
        Me.colMC_WT.Caption = "Mat Wt"
        Me.colMC_WT.FieldName = "MC_WT"
        Me.colMC_WT.Name = "colMC_WT"
        Me.colMC_WT.Visible = True
        Me.colMC_WT.VisibleIndex = 12
        Me.colMC_WT.Width = 63
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Mask.EditMask = "([1-9]|1[012])"
        Me.RepositoryItemTextEdit4.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Mask.EditMask = "[0-9]{4}"
        Me.RepositoryItemTextEdit5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.DisplayFormat.FormatString = "{0:n2}"
        Me.RepositoryItemTextEdit6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit6.EditFormat.FormatString = "{0:n2}"
        Me.RepositoryItemTextEdit6.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit6.Mask.EditMask = "n"
        Me.RepositoryItemTextEdit6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'RepChoose
        '
        Me.RepChoose.AutoHeight = False
        Me.RepChoose.Name = "RepChoose"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label48.Location = New System.Drawing.Point(256, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 17)
        Me.Label48.TabIndex = 60
        Me.Label48.Text = "Job No:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxJobNo
        '
        Me.tbxJobNo.Location = New System.Drawing.Point(325, 5)
        Me.tbxJobNo.Name = "tbxJobNo"
        Me.tbxJobNo.Size = New System.Drawing.Size(52, 20)
        Me.tbxJobNo.TabIndex = 71
        '
        'BtnAddPackSMTL
        '
        Me.BtnAddPackSMTL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddPackSMTL.Appearance.Options.UseTextOptions = True
        Me.BtnAddPackSMTL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAddPackSMTL.Image = My.Resources.Resources.add
        Me.BtnAddPackSMTL.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAddPackSMTL.Location = New System.Drawing.Point(899, 6)
        Me.BtnAddPackSMTL.Name = "BtnAddPackSMTL"
        Me.BtnAddPackSMTL.Size = New System.Drawing.Size(40, 40)
        Me.BtnAddPackSMTL.TabIndex = 73
        Me.BtnAddPackSMTL.Text = "Add"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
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
        Me.GridControl1.Location = New System.Drawing.Point(0, 235)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepNewMatCode, Me.RepPlatingSpec, Me.RepFinish, Me.RepSide, Me.RepoMatSpec, Me.RepUnitPriceType, Me.RepSpool})
        Me.GridControl1.Size = New System.Drawing.Size(1007, 353)
        Me.GridControl1.TabIndex = 64
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colMAT_SPEC, Me.colCUT_SIZE, Me.colLIMIT_THICK, Me.colLIMIT_WIDTH, Me.colPO_QTY, Me.colPO_WT, Me.colUNIT_PRICE_TYPE, Me.colUNIT_PRICE, Me.colAMOUNT, Me.colLIMIT_LENGTH1, Me.colMAT_NO1, Me.colMAT_SIZE1, Me.colPART_NO1, Me.colSPOOL, Me.colLIMIT_BURR, Me.colLIMIT_CAMBER, Me.colLIMIT_FLATNESS, Me.colOTHER, Me.colID, Me.colJOB_ITEM_NO1, Me.colMC_WT1})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "Order Sheet No"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.OptionsColumn.AllowEdit = False
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 1
        Me.colORDER_SHEET_NO.Width = 126
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "Job No"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.OptionsColumn.AllowEdit = False
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 2
        Me.colJOB_NO.Width = 58
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.OptionsColumn.AllowEdit = False
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 6
        Me.colMAT_SPEC.Width = 179
        '
        'colCUT_SIZE
        '
        Me.colCUT_SIZE.Caption = "Cut Size"
        Me.colCUT_SIZE.FieldName = "CUT_SIZE"
        Me.colCUT_SIZE.Name = "colCUT_SIZE"
        Me.colCUT_SIZE.OptionsColumn.AllowEdit = False
        Me.colCUT_SIZE.Visible = True
        Me.colCUT_SIZE.VisibleIndex = 8
        Me.colCUT_SIZE.Width = 156
        '
        'colLIMIT_THICK
        '
        Me.colLIMIT_THICK.Caption = "Limit Thick"
        Me.colLIMIT_THICK.FieldName = "LIMIT_THICK"
        Me.colLIMIT_THICK.Name = "colLIMIT_THICK"
        Me.colLIMIT_THICK.Visible = True
        Me.colLIMIT_THICK.VisibleIndex = 12
        '
        'colLIMIT_WIDTH
        '
        Me.colLIMIT_WIDTH.Caption = "Limit Width"
        Me.colLIMIT_WIDTH.FieldName = "LIMIT_WIDTH"
        Me.colLIMIT_WIDTH.Name = "colLIMIT_WIDTH"
        Me.colLIMIT_WIDTH.Visible = True
        Me.colLIMIT_WIDTH.VisibleIndex = 13
        '
        'colPO_QTY
        '
        Me.colPO_QTY.Caption = "PO Qty"
        Me.colPO_QTY.FieldName = "PO_QTY"
        Me.colPO_QTY.Name = "colPO_QTY"
        Me.colPO_QTY.Visible = True
        Me.colPO_QTY.VisibleIndex = 19
        '
        'colPO_WT
        '
        Me.colPO_WT.Caption = "PO Weight"
        Me.colPO_WT.FieldName = "PO_WT"
        Me.colPO_WT.Name = "colPO_WT"
        Me.colPO_WT.Visible = True
        Me.colPO_WT.VisibleIndex = 20
        '
        'colUNIT_PRICE_TYPE
        '
        Me.colUNIT_PRICE_TYPE.Caption = "Unit Price Type"
        Me.colUNIT_PRICE_TYPE.ColumnEdit = Me.RepUnitPriceType
        Me.colUNIT_PRICE_TYPE.FieldName = "UNIT_PRICE_TYPE"
        Me.colUNIT_PRICE_TYPE.Name = "colUNIT_PRICE_TYPE"
        Me.colUNIT_PRICE_TYPE.Visible = True
        Me.colUNIT_PRICE_TYPE.VisibleIndex = 21
        Me.colUNIT_PRICE_TYPE.Width = 97
        '
        'RepUnitPriceType
        '
        Me.RepUnitPriceType.AutoHeight = False
        Me.RepUnitPriceType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepUnitPriceType.Items.AddRange(New Object() {"KGS", "PCS", "LOT"})
        Me.RepUnitPriceType.Name = "RepUnitPriceType"
        '
        'colUNIT_PRICE
        '
        Me.colUNIT_PRICE.Caption = "Unit Price"
        Me.colUNIT_PRICE.FieldName = "UNIT_PRICE"
        Me.colUNIT_PRICE.Name = "colUNIT_PRICE"
        Me.colUNIT_PRICE.Visible = True
        Me.colUNIT_PRICE.VisibleIndex = 22
        Me.colUNIT_PRICE.Width = 78
        '
        'colAMOUNT
        '
        Me.colAMOUNT.Caption = "Amount"
        Me.colAMOUNT.FieldName = "AMOUNT"
        Me.colAMOUNT.Name = "colAMOUNT"
        Me.colAMOUNT.OptionsColumn.AllowEdit = False
        Me.colAMOUNT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colAMOUNT.Visible = True
        Me.colAMOUNT.VisibleIndex = 23
        Me.colAMOUNT.Width = 106
        '
        'colLIMIT_LENGTH1
        '
        Me.colLIMIT_LENGTH1.Caption = "Limit Length"
        Me.colLIMIT_LENGTH1.FieldName = "LIMIT_LENGTH"
        Me.colLIMIT_LENGTH1.Name = "colLIMIT_LENGTH1"
        Me.colLIMIT_LENGTH1.Visible = True
        Me.colLIMIT_LENGTH1.VisibleIndex = 14
        Me.colLIMIT_LENGTH1.Width = 80
        '
        'colMAT_NO1
        '
        Me.colMAT_NO1.Caption = "Mat No"
        Me.colMAT_NO1.FieldName = "MAT_NO"
        Me.colMAT_NO1.Name = "colMAT_NO1"
        Me.colMAT_NO1.Visible = True
        Me.colMAT_NO1.VisibleIndex = 4
        Me.colMAT_NO1.Width = 128
        '
        'colMAT_SIZE1
        '
        Me.colMAT_SIZE1.Caption = "Mat Size"
        Me.colMAT_SIZE1.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE1.Name = "colMAT_SIZE1"
        Me.colMAT_SIZE1.Visible = True
        Me.colMAT_SIZE1.VisibleIndex = 5
        Me.colMAT_SIZE1.Width = 133
        '
        'colPART_NO1
        '
        Me.colPART_NO1.Caption = "Part No"
        Me.colPART_NO1.FieldName = "PART_NO"
        Me.colPART_NO1.Name = "colPART_NO1"
        Me.colPART_NO1.Visible = True
        Me.colPART_NO1.VisibleIndex = 10
        Me.colPART_NO1.Width = 89
        '
        'colSPOOL
        '
        Me.colSPOOL.Caption = "Spool"
        Me.colSPOOL.ColumnEdit = Me.RepSpool
        Me.colSPOOL.FieldName = "SPOOL"
        Me.colSPOOL.Name = "colSPOOL"
        Me.colSPOOL.Visible = True
        Me.colSPOOL.VisibleIndex = 11
        '
        'RepSpool
        '
        Me.RepSpool.AutoHeight = False
        Me.RepSpool.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepSpool.Items.AddRange(New Object() {"PVC", "PAPER", "PAPER 2 (DENSO)", "BAKELITE", "STEEL", "NON SPOOL", "SPOOL CUSTOMER", "ABS"})
        Me.RepSpool.Name = "RepSpool"
        '
        'colLIMIT_BURR
        '
        Me.colLIMIT_BURR.Caption = "Burr"
        Me.colLIMIT_BURR.FieldName = "LIMIT_BURR"
        Me.colLIMIT_BURR.Name = "colLIMIT_BURR"
        Me.colLIMIT_BURR.Visible = True
        Me.colLIMIT_BURR.VisibleIndex = 15
        Me.colLIMIT_BURR.Width = 62
        '
        'colLIMIT_CAMBER
        '
        Me.colLIMIT_CAMBER.Caption = "Camber"
        Me.colLIMIT_CAMBER.FieldName = "LIMIT_CAMBER"
        Me.colLIMIT_CAMBER.Name = "colLIMIT_CAMBER"
        Me.colLIMIT_CAMBER.Visible = True
        Me.colLIMIT_CAMBER.VisibleIndex = 16
        Me.colLIMIT_CAMBER.Width = 65
        '
        'colLIMIT_FLATNESS
        '
        Me.colLIMIT_FLATNESS.Caption = "Flatness"
        Me.colLIMIT_FLATNESS.FieldName = "LIMIT_FLATNESS"
        Me.colLIMIT_FLATNESS.Name = "colLIMIT_FLATNESS"
        Me.colLIMIT_FLATNESS.Visible = True
        Me.colLIMIT_FLATNESS.VisibleIndex = 17
        Me.colLIMIT_FLATNESS.Width = 61
        '
        'colOTHER
        '
        Me.colOTHER.Caption = "Other"
        Me.colOTHER.FieldName = "OTHER"
        Me.colOTHER.Name = "colOTHER"
        Me.colOTHER.Visible = True
        Me.colOTHER.VisibleIndex = 18
        Me.colOTHER.Width = 65
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 9
        Me.colID.Width = 43
        '
        'colJOB_ITEM_NO1
        '
        Me.colJOB_ITEM_NO1.Caption = "Size No"
        Me.colJOB_ITEM_NO1.FieldName = "JOB_ITEM_NO"
        Me.colJOB_ITEM_NO1.Name = "colJOB_ITEM_NO1"
        Me.colJOB_ITEM_NO1.Visible = True
        Me.colJOB_ITEM_NO1.VisibleIndex = 3
        Me.colJOB_ITEM_NO1.Width = 56
        '
        'colMC_WT1
        '
        Me.colMC_WT1.Caption = "Mat Wt"
        Me.colMC_WT1.FieldName = "MC_WT"
        Me.colMC_WT1.Name = "colMC_WT1"
        Me.colMC_WT1.Visible = True
        Me.colMC_WT1.VisibleIndex = 7
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "([1-9]|1[012])"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "[0-9]{4}"
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.DisplayFormat.FormatString = "{0:n2}"
        Me.RepositoryItemTextEdit3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit3.EditFormat.FormatString = "{0:n2}"
        Me.RepositoryItemTextEdit3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit3.Mask.EditMask = "n"
        Me.RepositoryItemTextEdit3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepNewMatCode
        '
        Me.RepNewMatCode.AutoHeight = False
        Me.RepNewMatCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNewMatCode.Name = "RepNewMatCode"
        Me.RepNewMatCode.NullText = ""
        '
        'RepPlatingSpec
        '
        Me.RepPlatingSpec.AutoHeight = False
        Me.RepPlatingSpec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepPlatingSpec.Items.AddRange(New Object() {"None", "Ag", "Au", "Cu", "Ni", "Sn"})
        Me.RepPlatingSpec.Name = "RepPlatingSpec"
        '
        'RepFinish
        '
        Me.RepFinish.AutoHeight = False
        Me.RepFinish.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepFinish.Items.AddRange(New Object() {"None", "Reflow", "Non flash", "Flash", "Stripe", "Spot"})
        Me.RepFinish.Name = "RepFinish"
        '
        'RepSide
        '
        Me.RepSide.AutoHeight = False
        Me.RepSide.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepSide.Items.AddRange(New Object() {"One side", "Both side"})
        Me.RepSide.Name = "RepSide"
        '
        'RepoMatSpec
        '
        Me.RepoMatSpec.AutoHeight = False
        Me.RepoMatSpec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepoMatSpec.Name = "RepoMatSpec"
        Me.RepoMatSpec.NullText = ""
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CboVat)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Controls.Add(Me.CboDeliveryPlace)
        Me.PanelControl4.Controls.Add(Me.Label11)
        Me.PanelControl4.Controls.Add(Me.tbxSupPONo)
        Me.PanelControl4.Controls.Add(Me.TbxRemark)
        Me.PanelControl4.Controls.Add(Me.Label7)
        Me.PanelControl4.Controls.Add(Me.chkCloseFlag)
        Me.PanelControl4.Controls.Add(Me.tbxDueDate)
        Me.PanelControl4.Controls.Add(Me.Label6)
        Me.PanelControl4.Controls.Add(Me.lueCustomer)
        Me.PanelControl4.Controls.Add(Me.LueSupplier)
        Me.PanelControl4.Controls.Add(Me.PopupSearch)
        Me.PanelControl4.Controls.Add(Me.TbxCostPerKG)
        Me.PanelControl4.Controls.Add(Me.Label18)
        Me.PanelControl4.Controls.Add(Me.TbxCustomerName)
        Me.PanelControl4.Controls.Add(Me.Label16)
        Me.PanelControl4.Controls.Add(Me.Label15)
        Me.PanelControl4.Controls.Add(Me.TbxSupplierName)
        Me.PanelControl4.Controls.Add(Me.Label8)
        Me.PanelControl4.Controls.Add(Me.Label4)
        Me.PanelControl4.Controls.Add(Me.TbxCredit)
        Me.PanelControl4.Controls.Add(Me.Label17)
        Me.PanelControl4.Controls.Add(Me.Label9)
        Me.PanelControl4.Controls.Add(Me.TbxAddress2)
        Me.PanelControl4.Controls.Add(Me.Label2)
        Me.PanelControl4.Controls.Add(Me.TbxAddress1)
        Me.PanelControl4.Controls.Add(Me.Label5)
        Me.PanelControl4.Controls.Add(Me.ChkCancel)
        Me.PanelControl4.Controls.Add(Me.TbxOrderDate)
        Me.PanelControl4.Controls.Add(Me.Label19)
        Me.PanelControl4.Controls.Add(Me.Label1)
        Me.PanelControl4.Controls.Add(Me.TbxPPONO)
        Me.PanelControl4.Controls.Add(Me.Label10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1007, 235)
        Me.PanelControl4.TabIndex = 0
        Me.PanelControl4.Text = "PanelControl4"
        '
        'CboVat
        '
        Me.CboVat.Location = New System.Drawing.Point(866, 172)
        Me.CboVat.Name = "CboVat"
        Me.CboVat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboVat.Properties.Items.AddRange(New Object() {"0", "7"})
        Me.CboVat.Size = New System.Drawing.Size(56, 20)
        Me.CboVat.TabIndex = 78
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(782, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 19)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "Vat Percent :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboDeliveryPlace
        '
        Me.CboDeliveryPlace.EnterMoveNextControl = True
        Me.CboDeliveryPlace.Location = New System.Drawing.Point(125, 150)
        Me.CboDeliveryPlace.Name = "CboDeliveryPlace"
        Me.CboDeliveryPlace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboDeliveryPlace.Properties.Items.AddRange(New Object() {"Pick up by LORROZA", "Delivery by Supplier", "Others"})
        Me.CboDeliveryPlace.Size = New System.Drawing.Size(456, 20)
        Me.CboDeliveryPlace.TabIndex = 75
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(558, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 17)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "Supplier PO No:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxSupPONo
        '
        Me.tbxSupPONo.EnterMoveNextControl = True
        Me.tbxSupPONo.Location = New System.Drawing.Point(662, 14)
        Me.tbxSupPONo.Name = "tbxSupPONo"
        Me.tbxSupPONo.Properties.Mask.ShowPlaceHolders = False
        Me.tbxSupPONo.Size = New System.Drawing.Size(114, 20)
        Me.tbxSupPONo.TabIndex = 73
        '
        'TbxRemark
        '
        Me.TbxRemark.Location = New System.Drawing.Point(125, 176)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(651, 50)
        Me.TbxRemark.TabIndex = 72
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(-3, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 25)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Delivery Condition :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkCloseFlag
        '
        Me.chkCloseFlag.Location = New System.Drawing.Point(845, 14)
        Me.chkCloseFlag.Name = "chkCloseFlag"
        Me.chkCloseFlag.Properties.Caption = "Close"
        Me.chkCloseFlag.Size = New System.Drawing.Size(75, 18)
        Me.chkCloseFlag.TabIndex = 69
        '
        'tbxDueDate
        '
        Me.tbxDueDate.EnterMoveNextControl = True
        Me.tbxDueDate.Location = New System.Drawing.Point(866, 149)
        Me.tbxDueDate.Name = "tbxDueDate"
        Me.tbxDueDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxDueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxDueDate.Properties.Mask.ShowPlaceHolders = False
        Me.tbxDueDate.Size = New System.Drawing.Size(116, 20)
        Me.tbxDueDate.TabIndex = 68
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(786, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 17)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Delivery Date:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lueCustomer
        '
        Me.lueCustomer.EnterMoveNextControl = True
        Me.lueCustomer.Location = New System.Drawing.Point(92, 69)
        Me.lueCustomer.Name = "lueCustomer"
        Me.lueCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueCustomer.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "CUSTOMER", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "NAME", 200)})
        Me.lueCustomer.Properties.NullText = ""
        Me.lueCustomer.Properties.PopupSizeable = False
        Me.lueCustomer.Properties.PopupWidth = 250
        Me.lueCustomer.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.lueCustomer.Properties.ShowFooter = False
        Me.lueCustomer.Properties.ShowHeader = False
        Me.lueCustomer.Properties.ShowLines = False
        Me.lueCustomer.Size = New System.Drawing.Size(116, 20)
        Me.lueCustomer.TabIndex = 66
        '
        'LueSupplier
        '
        Me.LueSupplier.EnterMoveNextControl = True
        Me.LueSupplier.Location = New System.Drawing.Point(92, 43)
        Me.LueSupplier.Name = "LueSupplier"
        Me.LueSupplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueSupplier.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SUP_CODE", "SUPPLIER CODE", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME_ENG", "NAME", 100), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ADDRESS1", "ADDRESS1", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ADDRESS2", "ADDRESS2", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CREDIT", "CREDIT", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueSupplier.Properties.NullText = ""
        Me.LueSupplier.Properties.PopupSizeable = False
        Me.LueSupplier.Properties.PopupWidth = 250
        Me.LueSupplier.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueSupplier.Properties.ShowFooter = False
        Me.LueSupplier.Properties.ShowHeader = False
        Me.LueSupplier.Properties.ShowLines = False
        Me.LueSupplier.Size = New System.Drawing.Size(116, 20)
        Me.LueSupplier.TabIndex = 65
        '
        'PopupSearch
        '
        Me.PopupSearch.Location = New System.Drawing.Point(11, 204)
        Me.PopupSearch.Name = "PopupSearch"
        Me.PopupSearch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopupSearch.Properties.Appearance.Options.UseFont = True
        Me.PopupSearch.Properties.AutoHeight = False
        SerializableAppearanceObject1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject1.Options.UseFont = True
        Me.PopupSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Search", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1)})
        Me.PopupSearch.Properties.PopupControl = Me.PopupContainerSearch
        Me.PopupSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.PopupSearch.Size = New System.Drawing.Size(100, 22)
        Me.PopupSearch.TabIndex = 64
        '
        'TbxCostPerKG
        '
        Me.TbxCostPerKG.EnterMoveNextControl = True
        Me.TbxCostPerKG.Location = New System.Drawing.Point(866, 125)
        Me.TbxCostPerKG.Name = "TbxCostPerKG"
        Me.TbxCostPerKG.Size = New System.Drawing.Size(116, 20)
        Me.TbxCostPerKG.TabIndex = 61
        Me.TbxCostPerKG.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(804, 129)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 16)
        Me.Label18.TabIndex = 62
        Me.Label18.Text = "Cost/Kg :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label18.Visible = False
        '
        'TbxCustomerName
        '
        Me.TbxCustomerName.EnterMoveNextControl = True
        Me.TbxCustomerName.Location = New System.Drawing.Point(378, 72)
        Me.TbxCustomerName.Name = "TbxCustomerName"
        Me.TbxCustomerName.Properties.ReadOnly = True
        Me.TbxCustomerName.Size = New System.Drawing.Size(398, 20)
        Me.TbxCustomerName.TabIndex = 60
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(272, 73)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 16)
        Me.Label16.TabIndex = 59
        Me.Label16.Text = "Customer Name :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(5, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Customer Code :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSupplierName
        '
        Me.TbxSupplierName.EnterMoveNextControl = True
        Me.TbxSupplierName.Location = New System.Drawing.Point(378, 44)
        Me.TbxSupplierName.Name = "TbxSupplierName"
        Me.TbxSupplierName.Properties.ReadOnly = True
        Me.TbxSupplierName.Size = New System.Drawing.Size(398, 20)
        Me.TbxSupplierName.TabIndex = 55
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(272, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Supplier Name :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(5, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Supplier Code :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCredit
        '
        Me.TbxCredit.EnterMoveNextControl = True
        Me.TbxCredit.Location = New System.Drawing.Point(866, 98)
        Me.TbxCredit.Name = "TbxCredit"
        Me.TbxCredit.Properties.ReadOnly = True
        Me.TbxCredit.Size = New System.Drawing.Size(116, 20)
        Me.TbxCredit.TabIndex = 45
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(820, 102)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 17)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "Credit :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(48, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 16)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Remark :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress2
        '
        Me.TbxAddress2.EnterMoveNextControl = True
        Me.TbxAddress2.Location = New System.Drawing.Point(92, 124)
        Me.TbxAddress2.Name = "TbxAddress2"
        Me.TbxAddress2.Properties.ReadOnly = True
        Me.TbxAddress2.Size = New System.Drawing.Size(684, 20)
        Me.TbxAddress2.TabIndex = 47
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 16)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "2 :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress1
        '
        Me.TbxAddress1.EnterMoveNextControl = True
        Me.TbxAddress1.Location = New System.Drawing.Point(92, 98)
        Me.TbxAddress1.Name = "TbxAddress1"
        Me.TbxAddress1.Properties.ReadOnly = True
        Me.TbxAddress1.Size = New System.Drawing.Size(684, 20)
        Me.TbxAddress1.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 16)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Address 1 :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkCancel
        '
        Me.ChkCancel.Enabled = False
        Me.ChkCancel.Location = New System.Drawing.Point(926, 14)
        Me.ChkCancel.Name = "ChkCancel"
        Me.ChkCancel.Properties.Caption = "Cancel"
        Me.ChkCancel.Properties.ReadOnly = True
        Me.ChkCancel.Size = New System.Drawing.Size(75, 18)
        Me.ChkCancel.TabIndex = 44
        '
        'TbxOrderDate
        '
        Me.TbxOrderDate.EnterMoveNextControl = True
        Me.TbxOrderDate.Location = New System.Drawing.Point(378, 15)
        Me.TbxOrderDate.Name = "TbxOrderDate"
        Me.TbxOrderDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOrderDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderDate.TabIndex = 42
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(300, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 17)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Order Date :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(212, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 17)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "(OPYYMMXXX)"
        '
        'TbxPPONO
        '
        Me.TbxPPONO.EnterMoveNextControl = True
        Me.TbxPPONO.Location = New System.Drawing.Point(92, 15)
        Me.TbxPPONO.Name = "TbxPPONO"
        Me.TbxPPONO.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPPONO.Size = New System.Drawing.Size(114, 20)
        Me.TbxPPONO.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(21, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "PO NO :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1007, 588)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(1007, 588)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSP34
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP34"
        Me.Text = "CSP31"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.PopupContainerSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerSearch.ResumeLayout(False)
        CType(Me.tbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepChoose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepUnitPriceType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepSpool, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNewMatCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepPlatingSpec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepFinish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepoMatSpec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.CboVat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSupPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCloseFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueSupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCostPerKG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustomerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPPONO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
