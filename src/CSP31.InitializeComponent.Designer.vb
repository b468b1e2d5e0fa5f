Partial Class CSP31
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PopupContainerSearch = New DevExpress.XtraEditors.PopupContainerControl()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LueMatSpec = New DevExpress.XtraEditors.LookUpEdit()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIZE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCHOOSE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepChoose = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.tbxSearchSize = New DevExpress.XtraEditors.TextEdit()
        Me.BtnAddPackSMTL = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNEW_MAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNEW_MAT_CODE_SELECT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepNewMatCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colNEW_MAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepNewMatSpec = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRCV_FLAG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_UNDER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepPlatingSpec = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colS_UNDER_MIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_UNDER_MAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_TOP1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_TOP1_MIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_TOP1_MAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_TOP2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_TOP2_MIN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_TOP2_MAX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colS_FINISH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepFinish = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colS_SIDE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepSide = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colCOST_PER_KGS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepoMatSpec = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.CboVat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ChkApprove = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.tbxDeliveryPlace = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkCloseFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.tbxDueDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lueCustomer = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueSupplier = New DevExpress.XtraEditors.LookUpEdit()
        Me.PopupSearch = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.TbxCostPerKG = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TbxCustomerName = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TbxSupplierName = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TbxCredit = New DevExpress.XtraEditors.TextEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ChkCancel = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkResult = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxOrderDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxPPONO = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PopupContainerSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerSearch.SuspendLayout()
        CType(Me.LueMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepChoose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSearchSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNewMatCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNewMatSpec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepPlatingSpec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepFinish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepoMatSpec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CboVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkApprove.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.ChkResult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSP31)   PLATING PURCHASE ORDER"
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
        Me.XtraTabPage1.Size = New System.Drawing.Size(1007, 587)
        Me.XtraTabPage1.Text = "Data"
        '
        'PopupContainerSearch
        '
        Me.PopupContainerSearch.AutoSize = True
        Me.PopupContainerSearch.Controls.Add(Me.btnSearch)
        Me.PopupContainerSearch.Controls.Add(Me.Label3)
        Me.PopupContainerSearch.Controls.Add(Me.LueMatSpec)
        Me.PopupContainerSearch.Controls.Add(Me.GridControl2)
        Me.PopupContainerSearch.Controls.Add(Me.Label48)
        Me.PopupContainerSearch.Controls.Add(Me.tbxSearchSize)
        Me.PopupContainerSearch.Controls.Add(Me.BtnAddPackSMTL)
        Me.PopupContainerSearch.Location = New System.Drawing.Point(24, 241)
        Me.PopupContainerSearch.Name = "PopupContainerSearch"
        Me.PopupContainerSearch.Size = New System.Drawing.Size(983, 336)
        Me.PopupContainerSearch.TabIndex = 63
        Me.PopupContainerSearch.Text = "PopupContainerSearch"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Location = New System.Drawing.Point(392, 5)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(78, 21)
        Me.btnSearch.TabIndex = 69
        Me.btnSearch.Text = "SEARCH"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 19)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Mat Spec:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LueMatSpec
        '
        Me.LueMatSpec.EnterMoveNextControl = True
        Me.LueMatSpec.Location = New System.Drawing.Point(92, 6)
        Me.LueMatSpec.Name = "LueMatSpec"
        Me.LueMatSpec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueMatSpec.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "MAT SPEC", 200)})
        Me.LueMatSpec.Properties.NullText = ""
        Me.LueMatSpec.Properties.PopupSizeable = False
        Me.LueMatSpec.Properties.PopupWidth = 250
        Me.LueMatSpec.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueMatSpec.Properties.ShowFooter = False
        Me.LueMatSpec.Properties.ShowHeader = False
        Me.LueMatSpec.Properties.ShowLines = False
        Me.LueMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.LueMatSpec.TabIndex = 67
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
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
        Me.GridControl2.Size = New System.Drawing.Size(977, 253)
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"MAT_NO"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn2}
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.AllowDBNull = False
        Me.DataColumn2.ColumnName = "MAT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "MAT_SPEC"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "NEW_MAT_CODE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "NEW_MAT_SPEC"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "SIZE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "QTY"
        Me.DataColumn12.DataType = GetType(Integer)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "WT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "COST"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "T"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "W"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "L"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "RCV_FLAG"
        Me.DataColumn26.DataType = GetType(Boolean)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "S_UNDER"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "S_UNDER_MIN"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "S_UNDER_MAX"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "S_TOP1"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "S_TOP1_MIN"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "S_TOP1_MAX"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "S_TOP2"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "S_TOP2_MIN"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "S_TOP2_MAX"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "S_FINISH"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "S_SIDE"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "COST_PER_KGS"
        Me.DataColumn38.DataType = GetType(Decimal)
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "NEW_MAT_CODE_SELECT"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ITEM"
        Me.DataColumn7.DataType = GetType(Integer)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "MAT_NO"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "MAT_CODE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MAT_SPEC"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "SIZE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "QTY"
        Me.DataColumn16.DataType = GetType(Integer)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "WT"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "COST"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "CHOOSE"
        Me.DataColumn19.DataType = GetType(Boolean)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "T"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "W"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "L"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn4, Me.GridColumn5, Me.colSIZE1, Me.colQTY1, Me.colWT1, Me.colCOST1, Me.colCHOOSE})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "MAT NO"
        Me.GridColumn2.FieldName = "MAT_NO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 160
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "MAT CODE"
        Me.GridColumn4.FieldName = "MAT_CODE"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 123
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "MAT SPEC"
        Me.GridColumn5.FieldName = "MAT_SPEC"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 164
        '
        'colSIZE1
        '
        Me.colSIZE1.Caption = "SIZE"
        Me.colSIZE1.FieldName = "SIZE"
        Me.colSIZE1.Name = "colSIZE1"
        Me.colSIZE1.Visible = True
        Me.colSIZE1.VisibleIndex = 4
        Me.colSIZE1.Width = 148
        '
        'colQTY1
        '
        Me.colQTY1.Caption = "QTY"
        Me.colQTY1.FieldName = "QTY"
        Me.colQTY1.Name = "colQTY1"
        Me.colQTY1.Visible = True
        Me.colQTY1.VisibleIndex = 5
        Me.colQTY1.Width = 107
        '
        'colWT1
        '
        Me.colWT1.Caption = "WEIGHT"
        Me.colWT1.FieldName = "WT"
        Me.colWT1.Name = "colWT1"
        Me.colWT1.Visible = True
        Me.colWT1.VisibleIndex = 6
        Me.colWT1.Width = 104
        '
        'colCOST1
        '
        Me.colCOST1.Caption = "COST"
        Me.colCOST1.FieldName = "COST"
        Me.colCOST1.Name = "colCOST1"
        Me.colCOST1.Visible = True
        Me.colCOST1.VisibleIndex = 7
        Me.colCOST1.Width = 96
        '
        'colCHOOSE
        '
        Me.colCHOOSE.Caption = "CHOOSE"
        Me.colCHOOSE.FieldName = "CHOOSE"
        Me.colCHOOSE.Name = "colCHOOSE"
        Me.colCHOOSE.Visible = True
        Me.colCHOOSE.VisibleIndex = 0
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
        Me.Label48.Location = New System.Drawing.Point(190, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 17)
        Me.Label48.TabIndex = 60
        Me.Label48.Text = "Size:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxSearchSize
        '
        Me.tbxSearchSize.Location = New System.Drawing.Point(255, 5)
        Me.tbxSearchSize.Name = "tbxSearchSize"
        Me.tbxSearchSize.Size = New System.Drawing.Size(138, 20)
        Me.tbxSearchSize.TabIndex = 59
        Me.tbxSearchSize.TabStop = False
        '
        'BtnAddPackSMTL
        '
        Me.BtnAddPackSMTL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddPackSMTL.Appearance.Options.UseTextOptions = True
        Me.BtnAddPackSMTL.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAddPackSMTL.Image = My.Resources.Resources.add
        Me.BtnAddPackSMTL.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAddPackSMTL.Location = New System.Drawing.Point(918, 6)
        Me.BtnAddPackSMTL.Name = "BtnAddPackSMTL"
        Me.BtnAddPackSMTL.Size = New System.Drawing.Size(40, 40)
        Me.BtnAddPackSMTL.TabIndex = 1
        Me.BtnAddPackSMTL.Text = "Add"
        '
        'GridControl1
        '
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
        Me.GridControl1.Location = New System.Drawing.Point(0, 235)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepNewMatCode, Me.RepPlatingSpec, Me.RepFinish, Me.RepSide, Me.RepoMatSpec, Me.RepNewMatSpec})
        Me.GridControl1.Size = New System.Drawing.Size(1007, 352)
        Me.GridControl1.TabIndex = 64
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colMAT_NO, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colNEW_MAT_CODE, Me.colNEW_MAT_CODE_SELECT, Me.colNEW_MAT_SPEC, Me.colSIZE, Me.colQTY, Me.colWT, Me.colRCV_FLAG, Me.colS_UNDER, Me.colS_UNDER_MIN, Me.colS_UNDER_MAX, Me.colS_TOP1, Me.colS_TOP1_MIN, Me.colS_TOP1_MAX, Me.colS_TOP2, Me.colS_TOP2_MIN, Me.colS_TOP2_MAX, Me.colS_FINISH, Me.colS_SIDE, Me.colCOST_PER_KGS})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 1
        Me.colITEM.Width = 56
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.OptionsColumn.AllowEdit = False
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 2
        Me.colMAT_NO.Width = 118
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.OptionsColumn.AllowEdit = False
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 3
        Me.colMAT_CODE.Width = 79
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.OptionsColumn.AllowEdit = False
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 4
        Me.colMAT_SPEC.Width = 132
        '
        'colNEW_MAT_CODE
        '
        Me.colNEW_MAT_CODE.AppearanceHeader.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.colNEW_MAT_CODE.AppearanceHeader.Options.UseForeColor = True
        Me.colNEW_MAT_CODE.Caption = "NEW MAT CODE"
        Me.colNEW_MAT_CODE.FieldName = "NEW_MAT_CODE"
        Me.colNEW_MAT_CODE.Name = "colNEW_MAT_CODE"
        Me.colNEW_MAT_CODE.OptionsColumn.AllowEdit = False
        Me.colNEW_MAT_CODE.Visible = True
        Me.colNEW_MAT_CODE.VisibleIndex = 7
        Me.colNEW_MAT_CODE.Width = 111
        '
        'colNEW_MAT_CODE_SELECT
        '
        Me.colNEW_MAT_CODE_SELECT.Caption = "CHOOSE"
        Me.colNEW_MAT_CODE_SELECT.ColumnEdit = Me.RepNewMatCode
        Me.colNEW_MAT_CODE_SELECT.FieldName = "NEW_MAT_CODE_SELECT"
        Me.colNEW_MAT_CODE_SELECT.Name = "colNEW_MAT_CODE_SELECT"
        Me.colNEW_MAT_CODE_SELECT.Visible = True
        Me.colNEW_MAT_CODE_SELECT.VisibleIndex = 6
        Me.colNEW_MAT_CODE_SELECT.Width = 122
        '
        'RepNewMatCode
        '
        Me.RepNewMatCode.AutoHeight = False
        Me.RepNewMatCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNewMatCode.Name = "RepNewMatCode"
        Me.RepNewMatCode.NullText = ""
        '
        'colNEW_MAT_SPEC
        '
        Me.colNEW_MAT_SPEC.AppearanceHeader.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.colNEW_MAT_SPEC.AppearanceHeader.Options.UseForeColor = True
        Me.colNEW_MAT_SPEC.Caption = "NEW MAT SPEC"
        Me.colNEW_MAT_SPEC.ColumnEdit = Me.RepNewMatSpec
        Me.colNEW_MAT_SPEC.FieldName = "NEW_MAT_SPEC"
        Me.colNEW_MAT_SPEC.Name = "colNEW_MAT_SPEC"
        Me.colNEW_MAT_SPEC.Visible = True
        Me.colNEW_MAT_SPEC.VisibleIndex = 5
        Me.colNEW_MAT_SPEC.Width = 140
        '
        'RepNewMatSpec
        '
        Me.RepNewMatSpec.AutoHeight = False
        Me.RepNewMatSpec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNewMatSpec.Name = "RepNewMatSpec"
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.OptionsColumn.AllowEdit = False
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 8
        Me.colSIZE.Width = 125
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 9
        Me.colQTY.Width = 59
        '
        'colWT
        '
        Me.colWT.Caption = "WEIGHT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.OptionsColumn.AllowEdit = False
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 10
        Me.colWT.Width = 64
        '
        'colRCV_FLAG
        '
        Me.colRCV_FLAG.Caption = "RCV"
        Me.colRCV_FLAG.FieldName = "RCV_FLAG"
        Me.colRCV_FLAG.Name = "colRCV_FLAG"
        Me.colRCV_FLAG.OptionsColumn.AllowEdit = False
        Me.colRCV_FLAG.Visible = True
        Me.colRCV_FLAG.VisibleIndex = 0
        Me.colRCV_FLAG.Width = 41
        '
        'colS_UNDER
        '
        Me.colS_UNDER.Caption = "UNDER"
        Me.colS_UNDER.ColumnEdit = Me.RepPlatingSpec
        Me.colS_UNDER.FieldName = "S_UNDER"
        Me.colS_UNDER.Name = "colS_UNDER"
        Me.colS_UNDER.Visible = True
        Me.colS_UNDER.VisibleIndex = 12
        '
        'RepPlatingSpec
        '
        Me.RepPlatingSpec.AutoHeight = False
        Me.RepPlatingSpec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepPlatingSpec.Items.AddRange(New Object() {"None", "Ag", "Au", "Cu", "Ni", "Sn"})
        Me.RepPlatingSpec.Name = "RepPlatingSpec"
        '
        'colS_UNDER_MIN
        '
        Me.colS_UNDER_MIN.Caption = "Min"
        Me.colS_UNDER_MIN.FieldName = "S_UNDER_MIN"
        Me.colS_UNDER_MIN.Name = "colS_UNDER_MIN"
        Me.colS_UNDER_MIN.Visible = True
        Me.colS_UNDER_MIN.VisibleIndex = 13
        Me.colS_UNDER_MIN.Width = 49
        '
        'colS_UNDER_MAX
        '
        Me.colS_UNDER_MAX.Caption = "Max"
        Me.colS_UNDER_MAX.FieldName = "S_UNDER_MAX"
        Me.colS_UNDER_MAX.Name = "colS_UNDER_MAX"
        Me.colS_UNDER_MAX.Visible = True
        Me.colS_UNDER_MAX.VisibleIndex = 14
        Me.colS_UNDER_MAX.Width = 50
        '
        'colS_TOP1
        '
        Me.colS_TOP1.Caption = "TOP1"
        Me.colS_TOP1.ColumnEdit = Me.RepPlatingSpec
        Me.colS_TOP1.FieldName = "S_TOP1"
        Me.colS_TOP1.Name = "colS_TOP1"
        Me.colS_TOP1.Visible = True
        Me.colS_TOP1.VisibleIndex = 15
        '
        'colS_TOP1_MIN
        '
        Me.colS_TOP1_MIN.Caption = "Min"
        Me.colS_TOP1_MIN.FieldName = "S_TOP1_MIN"
        Me.colS_TOP1_MIN.Name = "colS_TOP1_MIN"
        Me.colS_TOP1_MIN.Visible = True
        Me.colS_TOP1_MIN.VisibleIndex = 16
        Me.colS_TOP1_MIN.Width = 51
        '
        'colS_TOP1_MAX
        '
        Me.colS_TOP1_MAX.Caption = "Max"
        Me.colS_TOP1_MAX.FieldName = "S_TOP1_MAX"
        Me.colS_TOP1_MAX.Name = "colS_TOP1_MAX"
        Me.colS_TOP1_MAX.Visible = True
        Me.colS_TOP1_MAX.VisibleIndex = 17
        Me.colS_TOP1_MAX.Width = 47
        '
        'colS_TOP2
        '
        Me.colS_TOP2.Caption = "TOP2"
        Me.colS_TOP2.ColumnEdit = Me.RepPlatingSpec
        Me.colS_TOP2.FieldName = "S_TOP2"
        Me.colS_TOP2.Name = "colS_TOP2"
        Me.colS_TOP2.Visible = True
        Me.colS_TOP2.VisibleIndex = 18
        '
        'colS_TOP2_MIN
        '
        Me.colS_TOP2_MIN.Caption = "Min"
        Me.colS_TOP2_MIN.FieldName = "S_TOP2_MIN"
        Me.colS_TOP2_MIN.Name = "colS_TOP2_MIN"
        Me.colS_TOP2_MIN.Visible = True
        Me.colS_TOP2_MIN.VisibleIndex = 19
        Me.colS_TOP2_MIN.Width = 50
        '
        'colS_TOP2_MAX
        '
        Me.colS_TOP2_MAX.Caption = "Max"
        Me.colS_TOP2_MAX.FieldName = "S_TOP2_MAX"
        Me.colS_TOP2_MAX.Name = "colS_TOP2_MAX"
        Me.colS_TOP2_MAX.Visible = True
        Me.colS_TOP2_MAX.VisibleIndex = 20
        Me.colS_TOP2_MAX.Width = 49
        '
        'colS_FINISH
        '
        Me.colS_FINISH.Caption = "Finish"
        Me.colS_FINISH.ColumnEdit = Me.RepFinish
        Me.colS_FINISH.FieldName = "S_FINISH"
        Me.colS_FINISH.Name = "colS_FINISH"
        Me.colS_FINISH.Visible = True
        Me.colS_FINISH.VisibleIndex = 21
        '
        'RepFinish
        '
        Me.RepFinish.AutoHeight = False
        Me.RepFinish.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepFinish.Items.AddRange(New Object() {"None", "Reflow", "Non flash", "Flash", "Stripe", "Spot"})
        Me.RepFinish.Name = "RepFinish"
        '
        'colS_SIDE
        '
        Me.colS_SIDE.Caption = "Side"
        Me.colS_SIDE.ColumnEdit = Me.RepSide
        Me.colS_SIDE.FieldName = "S_SIDE"
        Me.colS_SIDE.Name = "colS_SIDE"
        Me.colS_SIDE.Visible = True
        Me.colS_SIDE.VisibleIndex = 22
        '
        'RepSide
        '
        Me.RepSide.AutoHeight = False
        Me.RepSide.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepSide.Items.AddRange(New Object() {"One side", "Both side"})
        Me.RepSide.Name = "RepSide"
        '
        'colCOST_PER_KGS
        '
        Me.colCOST_PER_KGS.Caption = "COST/KGS"
        Me.colCOST_PER_KGS.FieldName = "COST_PER_KGS"
        Me.colCOST_PER_KGS.Name = "colCOST_PER_KGS"
        Me.colCOST_PER_KGS.Visible = True
        Me.colCOST_PER_KGS.VisibleIndex = 11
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
        'RepoMatSpec
        '
        Me.RepoMatSpec.AutoHeight = False
        Me.RepoMatSpec.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepoMatSpec.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NEW_MAT_SPEC", "MAT SPEC", 150)})
        Me.RepoMatSpec.Name = "RepoMatSpec"
        Me.RepoMatSpec.NullText = ""
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CboVat)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Controls.Add(Me.ChkApprove)
        Me.PanelControl4.Controls.Add(Me.TbxRemark)
        Me.PanelControl4.Controls.Add(Me.tbxDeliveryPlace)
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
        Me.PanelControl4.Controls.Add(Me.ChkResult)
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
        Me.CboVat.Location = New System.Drawing.Point(904, 177)
        Me.CboVat.Name = "CboVat"
        Me.CboVat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboVat.Properties.Items.AddRange(New Object() {"0", "7"})
        Me.CboVat.Size = New System.Drawing.Size(56, 20)
        Me.CboVat.TabIndex = 80
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(820, 181)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 19)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "Vat Percent :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkApprove
        '
        Me.ChkApprove.Enabled = False
        Me.ChkApprove.Location = New System.Drawing.Point(723, 14)
        Me.ChkApprove.Name = "ChkApprove"
        Me.ChkApprove.Properties.Caption = "Approved"
        Me.ChkApprove.Properties.ReadOnly = True
        Me.ChkApprove.Size = New System.Drawing.Size(75, 19)
        Me.ChkApprove.TabIndex = 73
        '
        'TbxRemark
        '
        Me.TbxRemark.Location = New System.Drawing.Point(125, 176)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(651, 50)
        Me.TbxRemark.TabIndex = 72
        '
        'tbxDeliveryPlace
        '
        Me.tbxDeliveryPlace.EnterMoveNextControl = True
        Me.tbxDeliveryPlace.Location = New System.Drawing.Point(92, 150)
        Me.tbxDeliveryPlace.Name = "tbxDeliveryPlace"
        Me.tbxDeliveryPlace.Size = New System.Drawing.Size(684, 20)
        Me.tbxDeliveryPlace.TabIndex = 70
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(-3, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 17)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Delivery Place :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkCloseFlag
        '
        Me.chkCloseFlag.Location = New System.Drawing.Point(514, 17)
        Me.chkCloseFlag.Name = "chkCloseFlag"
        Me.chkCloseFlag.Properties.Caption = "Close"
        Me.chkCloseFlag.Size = New System.Drawing.Size(75, 19)
        Me.chkCloseFlag.TabIndex = 69
        '
        'tbxDueDate
        '
        Me.tbxDueDate.EnterMoveNextControl = True
        Me.tbxDueDate.Location = New System.Drawing.Point(844, 151)
        Me.tbxDueDate.Name = "tbxDueDate"
        Me.tbxDueDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxDueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxDueDate.Properties.Mask.ShowPlaceHolders = False
        Me.tbxDueDate.Size = New System.Drawing.Size(116, 20)
        Me.tbxDueDate.TabIndex = 68
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(782, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Due Date:"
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
        Me.LueSupplier.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SUP_CODE", "SUPPLIER CODE", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME_ENG", "NAME", 100), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ADDRESS1", "ADDRESS1", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ADDRESS2", "ADDRESS2", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CREDIT", "CREDIT", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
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
        Me.TbxCostPerKG.Location = New System.Drawing.Point(844, 125)
        Me.TbxCostPerKG.Name = "TbxCostPerKG"
        Me.TbxCostPerKG.Size = New System.Drawing.Size(116, 20)
        Me.TbxCostPerKG.TabIndex = 61
        Me.TbxCostPerKG.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(782, 129)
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
        Me.TbxCredit.Location = New System.Drawing.Point(844, 98)
        Me.TbxCredit.Name = "TbxCredit"
        Me.TbxCredit.Properties.ReadOnly = True
        Me.TbxCredit.Size = New System.Drawing.Size(116, 20)
        Me.TbxCredit.TabIndex = 45
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(798, 102)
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
        Me.ChkCancel.Location = New System.Drawing.Point(907, 14)
        Me.ChkCancel.Name = "ChkCancel"
        Me.ChkCancel.Properties.Caption = "Cancel"
        Me.ChkCancel.Properties.ReadOnly = True
        Me.ChkCancel.Size = New System.Drawing.Size(75, 19)
        Me.ChkCancel.TabIndex = 44
        '
        'ChkResult
        '
        Me.ChkResult.Enabled = False
        Me.ChkResult.Location = New System.Drawing.Point(826, 14)
        Me.ChkResult.Name = "ChkResult"
        Me.ChkResult.Properties.Caption = "Result"
        Me.ChkResult.Properties.ReadOnly = True
        Me.ChkResult.Size = New System.Drawing.Size(75, 19)
        Me.ChkResult.TabIndex = 43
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
        Me.Label1.Text = "(PPYYMMXXX)"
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
        Me.Label10.Text = "PPO NO :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1007, 587)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(1007, 587)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSP31
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP31"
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
        CType(Me.LueMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepChoose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSearchSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNewMatCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNewMatSpec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepPlatingSpec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepFinish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepoMatSpec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.CboVat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkApprove.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.ChkResult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPPONO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
