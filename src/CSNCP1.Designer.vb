Partial Class CSNCP1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GtbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxPROBLEM_DESC = New DevExpress.XtraEditors.MemoEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tbxCloseDate = New DevExpress.XtraEditors.TextEdit
        Me.ChkCLOSE = New DevExpress.XtraEditors.CheckEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxInputDate = New DevExpress.XtraEditors.TextEdit
        Me.CboTYPE = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxNCPNO = New FenvoRix.TextBoxWithSearch
        Me.Label2 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.ChkDetailCloseFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxDetailCloseDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit23 = New DevExpress.XtraEditors.TextEdit
        Me.cboProblem = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TextEdit33 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBarcode = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.CboStatus = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatNO = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit21 = New DevExpress.XtraEditors.TextEdit
        Me.BtnClose = New DevExpress.XtraEditors.SimpleButton
        Me.GCboPalletNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxITEM = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit19 = New DevExpress.XtraEditors.TextEdit
        Me.GtbxOSNO = New DevExpress.XtraEditors.TextEdit
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit32 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxDetail = New DevExpress.XtraEditors.TextEdit
        Me.GTbxWT = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxQTY = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxSize = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMaker = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxHeatNo = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit
        Me.GtbxOrderNo = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.GTbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.GLueJobNo = New DevExpress.XtraEditors.LookUpEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.tbxUPDATE_TIME = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.tbxUSER_ID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHEAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepDecimal3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colDETAIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROBLEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCAUSED_BY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCLOSE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepJOBNO = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.RepPACKNO = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.TbxIssueBy = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.CboPDIncharge = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CboCSIncharge = New DevExpress.XtraEditors.ComboBoxEdit
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.TbxCustCode = New FenvoRix.TextBoxWithSearch
        Me.ImageBox1 = New FenvoRix.ImageBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.CboCauseby = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CboLINE = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxNCPDATE = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.LookUpEdit3 = New DevExpress.XtraEditors.LookUpEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.TextBoxWithSearch1 = New FenvoRix.TextBoxWithSearch
        Me.ImageBox2 = New FenvoRix.ImageBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GtbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPROBLEM_DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.tbxCloseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCLOSE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInputDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboTYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.ChkDetailCloseFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDetailCloseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProblem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCboPalletNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxITEM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GtbxOSNO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMaker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GtbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLueJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_TIME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDecimal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepJOBNO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepPACKNO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIssueBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboPDIncharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCSIncharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCauseby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboLINE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNCPDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.GtbxMatCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TbxPROBLEM_DESC)
        Me.PanelControl1.Controls.Add(Me.Label13)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(992, 50)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'GtbxMatCode
        '
        Me.GtbxMatCode.EnterMoveNextControl = True
        Me.GtbxMatCode.Location = New System.Drawing.Point(770, 12)
        Me.GtbxMatCode.Name = "GtbxMatCode"
        Me.GtbxMatCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GtbxMatCode.Properties.Appearance.Options.UseFont = True
        Me.GtbxMatCode.Size = New System.Drawing.Size(82, 22)
        Me.GtbxMatCode.TabIndex = 104
        Me.GtbxMatCode.Visible = False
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
        Me.LabelControl1.Size = New System.Drawing.Size(561, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSNCP1) NON-CONFORMING PRODUCT (NEW)"
        '
        'TbxPROBLEM_DESC
        '
        Me.TbxPROBLEM_DESC.EnterMoveNextControl = True
        Me.TbxPROBLEM_DESC.Location = New System.Drawing.Point(703, 12)
        Me.TbxPROBLEM_DESC.Name = "TbxPROBLEM_DESC"
        Me.TbxPROBLEM_DESC.Size = New System.Drawing.Size(51, 21)
        Me.TbxPROBLEM_DESC.TabIndex = 16
        Me.TbxPROBLEM_DESC.TabStop = False
        Me.TbxPROBLEM_DESC.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(576, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 16)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Description of problem :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label13.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tbxCloseDate)
        Me.Panel1.Controls.Add(Me.ChkCLOSE)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TbxInputDate)
        Me.Panel1.Controls.Add(Me.CboTYPE)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TbxNCPNO)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(980, 34)
        Me.Panel1.TabIndex = 1
        '
        'tbxCloseDate
        '
        Me.tbxCloseDate.EnterMoveNextControl = True
        Me.tbxCloseDate.Location = New System.Drawing.Point(836, 6)
        Me.tbxCloseDate.Name = "tbxCloseDate"
        Me.tbxCloseDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxCloseDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxCloseDate.Properties.Mask.ShowPlaceHolders = False
        Me.tbxCloseDate.Size = New System.Drawing.Size(116, 20)
        Me.tbxCloseDate.TabIndex = 7
        '
        'ChkCLOSE
        '
        Me.ChkCLOSE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCLOSE.Enabled = False
        Me.ChkCLOSE.Location = New System.Drawing.Point(763, 6)
        Me.ChkCLOSE.Name = "ChkCLOSE"
        Me.ChkCLOSE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCLOSE.Properties.Appearance.Options.UseFont = True
        Me.ChkCLOSE.Properties.Caption = "CLOSED"
        Me.ChkCLOSE.Size = New System.Drawing.Size(95, 21)
        Me.ChkCLOSE.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(537, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Input Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInputDate
        '
        Me.TbxInputDate.EnterMoveNextControl = True
        Me.TbxInputDate.Location = New System.Drawing.Point(613, 5)
        Me.TbxInputDate.Name = "TbxInputDate"
        Me.TbxInputDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInputDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInputDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInputDate.Properties.ReadOnly = True
        Me.TbxInputDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInputDate.TabIndex = 5
        '
        'CboTYPE
        '
        Me.CboTYPE.EnterMoveNextControl = True
        Me.CboTYPE.Location = New System.Drawing.Point(316, 5)
        Me.CboTYPE.Name = "CboTYPE"
        Me.CboTYPE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboTYPE.Properties.Items.AddRange(New Object() {"IN PROCESS", "CUSTOMER CLAIM", "OTHER"})
        Me.CboTYPE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboTYPE.Size = New System.Drawing.Size(203, 20)
        Me.CboTYPE.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(238, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 17)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "NCP TYPE :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNCPNO
        '
        Me.TbxNCPNO.Location = New System.Drawing.Point(115, 6)
        Me.TbxNCPNO.Name = "TbxNCPNO"
        Me.TbxNCPNO.Size = New System.Drawing.Size(116, 20)
        Me.TbxNCPNO.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "NCP NO. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 94)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(980, 632)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ChkDetailCloseFlag)
        Me.XtraTabPage1.Controls.Add(Me.TbxDetailCloseDate)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit25)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit23)
        Me.XtraTabPage1.Controls.Add(Me.cboProblem)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit33)
        Me.XtraTabPage1.Controls.Add(Me.TbxBarcode)
        Me.XtraTabPage1.Controls.Add(Me.Label18)
        Me.XtraTabPage1.Controls.Add(Me.CboStatus)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit4)
        Me.XtraTabPage1.Controls.Add(Me.GTbxMatNO)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit21)
        Me.XtraTabPage1.Controls.Add(Me.BtnClose)
        Me.XtraTabPage1.Controls.Add(Me.GCboPalletNo)
        Me.XtraTabPage1.Controls.Add(Me.GTbxITEM)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit19)
        Me.XtraTabPage1.Controls.Add(Me.GtbxOSNO)
        Me.XtraTabPage1.Controls.Add(Me.BtnDel)
        Me.XtraTabPage1.Controls.Add(Me.BtnUpdateRow)
        Me.XtraTabPage1.Controls.Add(Me.BtnAdd)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit32)
        Me.XtraTabPage1.Controls.Add(Me.GTbxDetail)
        Me.XtraTabPage1.Controls.Add(Me.GTbxWT)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit30)
        Me.XtraTabPage1.Controls.Add(Me.GTbxQTY)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit28)
        Me.XtraTabPage1.Controls.Add(Me.GTbxSize)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit26)
        Me.XtraTabPage1.Controls.Add(Me.GTbxMatSpec)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit24)
        Me.XtraTabPage1.Controls.Add(Me.GTbxMaker)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit22)
        Me.XtraTabPage1.Controls.Add(Me.GTbxHeatNo)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit20)
        Me.XtraTabPage1.Controls.Add(Me.GtbxOrderNo)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit5)
        Me.XtraTabPage1.Controls.Add(Me.GTbxCoilNo)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit8)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit3)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit1)
        Me.XtraTabPage1.Controls.Add(Me.TextEdit2)
        Me.XtraTabPage1.Controls.Add(Me.GLueJobNo)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.TbxIssueBy)
        Me.XtraTabPage1.Controls.Add(Me.Label7)
        Me.XtraTabPage1.Controls.Add(Me.CboPDIncharge)
        Me.XtraTabPage1.Controls.Add(Me.CboCSIncharge)
        Me.XtraTabPage1.Controls.Add(Me.BtnDelete)
        Me.XtraTabPage1.Controls.Add(Me.BtnPrint)
        Me.XtraTabPage1.Controls.Add(Me.BtnSave)
        Me.XtraTabPage1.Controls.Add(Me.BtnClear)
        Me.XtraTabPage1.Controls.Add(Me.TbxCustCode)
        Me.XtraTabPage1.Controls.Add(Me.ImageBox1)
        Me.XtraTabPage1.Controls.Add(Me.Label12)
        Me.XtraTabPage1.Controls.Add(Me.Label5)
        Me.XtraTabPage1.Controls.Add(Me.TbxCustName)
        Me.XtraTabPage1.Controls.Add(Me.Label3)
        Me.XtraTabPage1.Controls.Add(Me.CboCauseby)
        Me.XtraTabPage1.Controls.Add(Me.CboLINE)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Controls.Add(Me.Label8)
        Me.XtraTabPage1.Controls.Add(Me.TbxNCPDATE)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(971, 601)
        Me.XtraTabPage1.Text = "Data"
        '
        'ChkDetailCloseFlag
        '
        Me.ChkDetailCloseFlag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkDetailCloseFlag.Location = New System.Drawing.Point(460, 202)
        Me.ChkDetailCloseFlag.Name = "ChkDetailCloseFlag"
        Me.ChkDetailCloseFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDetailCloseFlag.Properties.Appearance.Options.UseFont = True
        Me.ChkDetailCloseFlag.Properties.Caption = "CLOSED"
        Me.ChkDetailCloseFlag.Size = New System.Drawing.Size(95, 21)
        Me.ChkDetailCloseFlag.TabIndex = 63
        '
        'TbxDetailCloseDate
        '
        Me.TbxDetailCloseDate.EnterMoveNextControl = True
        Me.TbxDetailCloseDate.Location = New System.Drawing.Point(338, 202)
        Me.TbxDetailCloseDate.Name = "TbxDetailCloseDate"
        Me.TbxDetailCloseDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.TbxDetailCloseDate.Properties.Appearance.Options.UseFont = True
        Me.TbxDetailCloseDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDetailCloseDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDetailCloseDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDetailCloseDate.Size = New System.Drawing.Size(116, 22)
        Me.TbxDetailCloseDate.TabIndex = 62
        '
        'TextEdit25
        '
        Me.TextEdit25.EditValue = "CLOSE DATE"
        Me.TextEdit25.Location = New System.Drawing.Point(248, 202)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit25.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit25.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit25.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit25.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit25.Size = New System.Drawing.Size(91, 22)
        Me.TextEdit25.TabIndex = 60
        Me.TextEdit25.TabStop = False
        '
        'TextEdit23
        '
        Me.TextEdit23.EditValue = "CAUSED BY"
        Me.TextEdit23.Enabled = False
        Me.TextEdit23.Location = New System.Drawing.Point(14, 202)
        Me.TextEdit23.Name = "TextEdit23"
        Me.TextEdit23.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit23.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit23.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseFont = True
        Me.TextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit23.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit23.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit23.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit23.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit23.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit23.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit23.Size = New System.Drawing.Size(87, 22)
        Me.TextEdit23.TabIndex = 49
        Me.TextEdit23.TabStop = False
        '
        'cboProblem
        '
        Me.cboProblem.Location = New System.Drawing.Point(325, 174)
        Me.cboProblem.Name = "cboProblem"
        Me.cboProblem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProblem.Properties.Appearance.Options.UseFont = True
        Me.cboProblem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProblem.Properties.Items.AddRange(New Object() {"BLACK SPOT", "BURR", "CAMBER", "DEFORM", "DELIVERY", "DENT", "DIFFERENT COLOR", "FLATNESS", "MECHA PRO", "PEEL OFF", "PIT", "SCRATCH", "SIZE", "STAIN", "OTHER"})
        Me.cboProblem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboProblem.Size = New System.Drawing.Size(100, 22)
        Me.cboProblem.TabIndex = 44
        '
        'TextEdit33
        '
        Me.TextEdit33.EditValue = "PROBLEM"
        Me.TextEdit33.Location = New System.Drawing.Point(250, 174)
        Me.TextEdit33.Name = "TextEdit33"
        Me.TextEdit33.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit33.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit33.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit33.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseFont = True
        Me.TextEdit33.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit33.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit33.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit33.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit33.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit33.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit33.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit33.Size = New System.Drawing.Size(76, 22)
        Me.TextEdit33.TabIndex = 43
        Me.TextEdit33.TabStop = False
        '
        'TbxBarcode
        '
        Me.TbxBarcode.EnterMoveNextControl = True
        Me.TbxBarcode.Location = New System.Drawing.Point(345, 4)
        Me.TbxBarcode.Name = "TbxBarcode"
        Me.TbxBarcode.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxBarcode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxBarcode.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxBarcode.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxBarcode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBarcode.Size = New System.Drawing.Size(203, 20)
        Me.TbxBarcode.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(257, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 18)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Barcode :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboStatus
        '
        Me.CboStatus.Location = New System.Drawing.Point(790, 174)
        Me.CboStatus.Name = "CboStatus"
        Me.CboStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboStatus.Properties.Appearance.Options.UseFont = True
        Me.CboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboStatus.Properties.Items.AddRange(New Object() {"CLAIM", "REPAIR", "SCRAP DOWN", "CLAIM INSURANCE", "SPECIAL ACCEPT"})
        Me.CboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboStatus.Size = New System.Drawing.Size(100, 22)
        Me.CboStatus.TabIndex = 48
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "STATUS"
        Me.TextEdit4.Location = New System.Drawing.Point(730, 174)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
