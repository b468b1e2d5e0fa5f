Partial Class CSNSC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ChkCancel = New DevExpress.XtraEditors.CheckEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxSCFDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxSCFNo = New FenvoRix.TextBoxWithSearch
        Me.Label2 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.tbxCancelReason = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CboCurrencyType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.ChkAnalysisReport = New DevExpress.XtraEditors.CheckEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.tbxClaimAmount = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.tbxEClaim = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.tbxDScrap = New DevExpress.XtraEditors.TextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.tbxCOther = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.tbxBImportDuty = New DevExpress.XtraEditors.TextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.tbxAUnitPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.tbxOther = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.tbxPackingNo = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.tbxHeatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.tbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.tbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.tbxAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.tbxWT = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.tbxQty = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbxInvoiceNo = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbxManufacturer = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbxSupplier = New DevExpress.XtraEditors.TextEdit
        Me.TbxSearchNCPNo = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colNCP_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNCP_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROBLEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepCboProblem = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPHOTO_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSAMPLE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCLAIM_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.TbxIssueBy = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.chkFollowUp = New DevExpress.XtraEditors.CheckEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.CboDecision = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.tbxAnalysisCorrective = New DevExpress.XtraEditors.MemoEdit
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.tbxFinalClaimDate = New DevExpress.XtraEditors.TextEdit
        Me.Label32 = New System.Windows.Forms.Label
        Me.tbxFinalClaimAmount = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.tbxFinalClaimWT = New DevExpress.XtraEditors.TextEdit
        Me.Label37 = New System.Windows.Forms.Label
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
        Me.Panel1.SuspendLayout()
        CType(Me.ChkCancel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSCFDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.tbxCancelReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.CboCurrencyType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkAnalysisReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.tbxClaimAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxEClaim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxBImportDuty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxAUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPackingNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSearchNCPNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxUPDATE_TIME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCboProblem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIssueBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.chkFollowUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboDecision.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxAnalysisCorrective.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.tbxFinalClaimDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxFinalClaimAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxFinalClaimWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(992, 50)
        Me.PanelControl1.TabIndex = 0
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
        Me.LabelControl1.Size = New System.Drawing.Size(561, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSNSC) SUPPLIER CLAIM"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ChkCancel)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TbxSCFDate)
        Me.Panel1.Controls.Add(Me.TbxSCFNo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(6, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(980, 34)
        Me.Panel1.TabIndex = 1
        '
        'ChkCancel
        '
        Me.ChkCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCancel.Enabled = False
        Me.ChkCancel.Location = New System.Drawing.Point(765, 5)
        Me.ChkCancel.Name = "ChkCancel"
        Me.ChkCancel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancel.Properties.Appearance.Options.UseFont = True
        Me.ChkCancel.Properties.Caption = "Cancel"
        Me.ChkCancel.Size = New System.Drawing.Size(95, 21)
        Me.ChkCancel.TabIndex = 87
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(537, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "SCF Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSCFDate
        '
        Me.TbxSCFDate.EnterMoveNextControl = True
        Me.TbxSCFDate.Location = New System.Drawing.Point(613, 5)
        Me.TbxSCFDate.Name = "TbxSCFDate"
        Me.TbxSCFDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxSCFDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSCFDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSCFDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxSCFDate.TabIndex = 5
        '
        'TbxSCFNo
        '
        Me.TbxSCFNo.Location = New System.Drawing.Point(115, 6)
        Me.TbxSCFNo.Name = "TbxSCFNo"
        Me.TbxSCFNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxSCFNo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(14, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "SCF NO. :"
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
        Me.XtraTabControl1.Size = New System.Drawing.Size(980, 641)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.tbxCancelReason)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.Panel3)
        Me.XtraTabPage1.Controls.Add(Me.Panel2)
        Me.XtraTabPage1.Controls.Add(Me.tbxOther)
        Me.XtraTabPage1.Controls.Add(Me.Label22)
        Me.XtraTabPage1.Controls.Add(Me.tbxPackingNo)
        Me.XtraTabPage1.Controls.Add(Me.Label23)
        Me.XtraTabPage1.Controls.Add(Me.tbxHeatNo)
        Me.XtraTabPage1.Controls.Add(Me.Label20)
        Me.XtraTabPage1.Controls.Add(Me.tbxCoilNo)
        Me.XtraTabPage1.Controls.Add(Me.Label21)
        Me.XtraTabPage1.Controls.Add(Me.tbxSize)
        Me.XtraTabPage1.Controls.Add(Me.Label19)
        Me.XtraTabPage1.Controls.Add(Me.tbxAlloy)
        Me.XtraTabPage1.Controls.Add(Me.Label13)
        Me.XtraTabPage1.Controls.Add(Me.tbxWT)
        Me.XtraTabPage1.Controls.Add(Me.Label12)
        Me.XtraTabPage1.Controls.Add(Me.tbxQty)
        Me.XtraTabPage1.Controls.Add(Me.Label8)
        Me.XtraTabPage1.Controls.Add(Me.tbxInvoiceNo)
        Me.XtraTabPage1.Controls.Add(Me.Label5)
        Me.XtraTabPage1.Controls.Add(Me.tbxPONo)
        Me.XtraTabPage1.Controls.Add(Me.Label3)
        Me.XtraTabPage1.Controls.Add(Me.tbxManufacturer)
        Me.XtraTabPage1.Controls.Add(Me.Label1)
        Me.XtraTabPage1.Controls.Add(Me.tbxSupplier)
        Me.XtraTabPage1.Controls.Add(Me.TbxSearchNCPNo)
        Me.XtraTabPage1.Controls.Add(Me.Label18)
        Me.XtraTabPage1.Controls.Add(Me.BtnDel)
        Me.XtraTabPage1.Controls.Add(Me.BtnUpdateRow)
        Me.XtraTabPage1.Controls.Add(Me.BtnAdd)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.TbxIssueBy)
        Me.XtraTabPage1.Controls.Add(Me.Label7)
        Me.XtraTabPage1.Controls.Add(Me.BtnDelete)
        Me.XtraTabPage1.Controls.Add(Me.BtnPrint)
        Me.XtraTabPage1.Controls.Add(Me.BtnSave)
        Me.XtraTabPage1.Controls.Add(Me.BtnClear)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(971, 610)
        Me.XtraTabPage1.Text = "Information (by QA)"
        '
        'tbxCancelReason
        '
        Me.tbxCancelReason.EnterMoveNextControl = True
        Me.tbxCancelReason.Location = New System.Drawing.Point(127, 581)
        Me.tbxCancelReason.Name = "tbxCancelReason"
        Me.tbxCancelReason.Size = New System.Drawing.Size(109, 20)
        Me.tbxCancelReason.TabIndex = 86
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(131, 563)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl4.TabIndex = 85
        Me.LabelControl4.Text = "Cancel Reason :"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CboCurrencyType)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.ChkAnalysisReport)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Location = New System.Drawing.Point(0, 525)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(965, 32)
        Me.Panel3.TabIndex = 84
        '
        'CboCurrencyType
        '
        Me.CboCurrencyType.Location = New System.Drawing.Point(120, 5)
        Me.CboCurrencyType.Name = "CboCurrencyType"
        Me.CboCurrencyType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCurrencyType.Properties.Items.AddRange(New Object() {"USD", "JPY", "THB"})
        Me.CboCurrencyType.Size = New System.Drawing.Size(101, 20)
        Me.CboCurrencyType.TabIndex = 14
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(3, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(111, 15)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "Currency Type :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkAnalysisReport
        '
        Me.ChkAnalysisReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkAnalysisReport.Location = New System.Drawing.Point(548, 3)
        Me.ChkAnalysisReport.Name = "ChkAnalysisReport"
        Me.ChkAnalysisReport.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkAnalysisReport.Properties.Appearance.Options.UseFont = True
        Me.ChkAnalysisReport.Properties.Caption = "Necessary"
        Me.ChkAnalysisReport.Size = New System.Drawing.Size(95, 21)
        Me.ChkAnalysisReport.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(433, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(111, 15)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Analysis Report :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.tbxClaimAmount)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.tbxEClaim)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.tbxDScrap)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.tbxCOther)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.tbxBImportDuty)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.tbxAUnitPrice)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Location = New System.Drawing.Point(0, 488)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(965, 31)
        Me.Panel2.TabIndex = 83
        '
        'tbxClaimAmount
        '
        Me.tbxClaimAmount.EnterMoveNextControl = True
        Me.tbxClaimAmount.Location = New System.Drawing.Point(863, 5)
        Me.tbxClaimAmount.Name = "tbxClaimAmount"
        Me.tbxClaimAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxClaimAmount.Size = New System.Drawing.Size(95, 20)
        Me.tbxClaimAmount.TabIndex = 79
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(775, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 17)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "Claim Amount"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxEClaim
        '
        Me.tbxEClaim.EnterMoveNextControl = True
        Me.tbxEClaim.Location = New System.Drawing.Point(687, 5)
        Me.tbxEClaim.Name = "tbxEClaim"
        Me.tbxEClaim.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxEClaim.Size = New System.Drawing.Size(82, 20)
        Me.tbxEClaim.TabIndex = 77
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(608, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(79, 17)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "E.Claim Weight"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxDScrap
        '
        Me.tbxDScrap.EnterMoveNextControl = True
        Me.tbxDScrap.Location = New System.Drawing.Point(534, 5)
        Me.tbxDScrap.Name = "tbxDScrap"
        Me.tbxDScrap.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxDScrap.Size = New System.Drawing.Size(70, 20)
        Me.tbxDScrap.TabIndex = 75
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(477, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 16)
        Me.Label28.TabIndex = 74
        Me.Label28.Text = "D. Scrap"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxCOther
        '
        Me.tbxCOther.EnterMoveNextControl = True
        Me.tbxCOther.Location = New System.Drawing.Point(387, 5)
        Me.tbxCOther.Name = "tbxCOther"
        Me.tbxCOther.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxCOther.Size = New System.Drawing.Size(81, 20)
        Me.tbxCOther.TabIndex = 73
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(333, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(51, 16)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "C. Others"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxBImportDuty
        '
        Me.tbxBImportDuty.EnterMoveNextControl = True
        Me.tbxBImportDuty.Location = New System.Drawing.Point(246, 5)
        Me.tbxBImportDuty.Name = "tbxBImportDuty"
        Me.tbxBImportDuty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxBImportDuty.Size = New System.Drawing.Size(81, 20)
        Me.tbxBImportDuty.TabIndex = 71
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(165, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 16)
        Me.Label24.TabIndex = 70
        Me.Label24.Text = "B.Import Duty"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxAUnitPrice
        '
        Me.tbxAUnitPrice.EnterMoveNextControl = True
        Me.tbxAUnitPrice.Location = New System.Drawing.Point(83, 5)
        Me.tbxAUnitPrice.Name = "tbxAUnitPrice"
        Me.tbxAUnitPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxAUnitPrice.Size = New System.Drawing.Size(81, 20)
        Me.tbxAUnitPrice.TabIndex = 69
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(2, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "A. Unit Price"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxOther
        '
        Me.tbxOther.EnterMoveNextControl = True
        Me.tbxOther.Location = New System.Drawing.Point(503, 130)
        Me.tbxOther.Name = "tbxOther"
        Me.tbxOther.Size = New System.Drawing.Size(277, 20)
        Me.tbxOther.TabIndex = 82
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(417, 133)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 17)
        Me.Label22.TabIndex = 81
        Me.Label22.Text = "Other :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxPackingNo
        '
        Me.tbxPackingNo.EnterMoveNextControl = True
        Me.tbxPackingNo.Location = New System.Drawing.Point(112, 130)
        Me.tbxPackingNo.Name = "tbxPackingNo"
        Me.tbxPackingNo.Size = New System.Drawing.Size(277, 20)
        Me.tbxPackingNo.TabIndex = 80
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(28, 134)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 22)
        Me.Label23.TabIndex = 79
        Me.Label23.Text = "Packing No  :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxHeatNo
        '
        Me.tbxHeatNo.EnterMoveNextControl = True
        Me.tbxHeatNo.Location = New System.Drawing.Point(503, 106)
        Me.tbxHeatNo.Name = "tbxHeatNo"
        Me.tbxHeatNo.Size = New System.Drawing.Size(277, 20)
        Me.tbxHeatNo.TabIndex = 78
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(417, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 17)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "Heat No :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxCoilNo
        '
        Me.tbxCoilNo.EnterMoveNextControl = True
        Me.tbxCoilNo.Location = New System.Drawing.Point(112, 106)
        Me.tbxCoilNo.Name = "tbxCoilNo"
        Me.tbxCoilNo.Size = New System.Drawing.Size(277, 20)
        Me.tbxCoilNo.TabIndex = 76
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(54, 110)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 17)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Coil No  :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxSize
        '
        Me.tbxSize.EnterMoveNextControl = True
        Me.tbxSize.Location = New System.Drawing.Point(503, 82)
        Me.tbxSize.Name = "tbxSize"
        Me.tbxSize.Size = New System.Drawing.Size(277, 20)
        Me.tbxSize.TabIndex = 74
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(417, 85)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 17)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Size :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxAlloy
        '
        Me.tbxAlloy.EnterMoveNextControl = True
        Me.tbxAlloy.Location = New System.Drawing.Point(112, 82)
        Me.tbxAlloy.Name = "tbxAlloy"
        Me.tbxAlloy.Size = New System.Drawing.Size(277, 20)
        Me.tbxAlloy.TabIndex = 72
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(54, 86)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 17)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "Alloy  :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxWT
        '
        Me.tbxWT.EnterMoveNextControl = True
        Me.tbxWT.Location = New System.Drawing.Point(503, 55)
        Me.tbxWT.Name = "tbxWT"
        Me.tbxWT.Size = New System.Drawing.Size(124, 20)
        Me.tbxWT.TabIndex = 70
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(405, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 17)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "Contract WT :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxQty
        '
        Me.tbxQty.EnterMoveNextControl = True
        Me.tbxQty.Location = New System.Drawing.Point(112, 56)
        Me.tbxQty.Name = "tbxQty"
        Me.tbxQty.Size = New System.Drawing.Size(124, 20)
        Me.tbxQty.TabIndex = 68
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(14, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 17)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "Contract QTY :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxInvoiceNo
        '
        Me.tbxInvoiceNo.EnterMoveNextControl = True
        Me.tbxInvoiceNo.Location = New System.Drawing.Point(503, 29)
        Me.tbxInvoiceNo.Name = "tbxInvoiceNo"
        Me.tbxInvoiceNo.Size = New System.Drawing.Size(277, 20)
        Me.tbxInvoiceNo.TabIndex = 66
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(420, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 17)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "Invoice No :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxPONo
        '
        Me.tbxPONo.EnterMoveNextControl = True
        Me.tbxPONo.Location = New System.Drawing.Point(112, 30)
        Me.tbxPONo.Name = "tbxPONo"
        Me.tbxPONo.Size = New System.Drawing.Size(277, 20)
        Me.tbxPONo.TabIndex = 64
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(46, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "PO No :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxManufacturer
        '
        Me.tbxManufacturer.EnterMoveNextControl = True
        Me.tbxManufacturer.Location = New System.Drawing.Point(503, 4)
        Me.tbxManufacturer.Name = "tbxManufacturer"
        Me.tbxManufacturer.Size = New System.Drawing.Size(277, 20)
        Me.tbxManufacturer.TabIndex = 62
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(417, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Manufacturer :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxSupplier
        '
        Me.tbxSupplier.EnterMoveNextControl = True
        Me.tbxSupplier.Location = New System.Drawing.Point(112, 4)
        Me.tbxSupplier.Name = "tbxSupplier"
        Me.tbxSupplier.Size = New System.Drawing.Size(277, 20)
        Me.tbxSupplier.TabIndex = 60
        '
        'TbxSearchNCPNo
        '
        Me.TbxSearchNCPNo.EnterMoveNextControl = True
        Me.TbxSearchNCPNo.Location = New System.Drawing.Point(112, 154)
        Me.TbxSearchNCPNo.Name = "TbxSearchNCPNo"
        Me.TbxSearchNCPNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxSearchNCPNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxSearchNCPNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxSearchNCPNo.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxSearchNCPNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSearchNCPNo.Size = New System.Drawing.Size(203, 20)
        Me.TbxSearchNCPNo.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(24, 157)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 18)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "NCP No :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Image = My.Resources.Resources.edit_remove20
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnDel.Location = New System.Drawing.Point(852, 127)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(35, 35)
        Me.BtnDel.TabIndex = 53
        Me.BtnDel.Text = "Del."
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(930, 127)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(35, 35)
        Me.BtnUpdateRow.TabIndex = 52
        Me.BtnUpdateRow.Text = "Update"
        Me.BtnUpdateRow.Visible = False
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = My.Resources.Resources.edit_add20
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(893, 127)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(35, 35)
        Me.BtnAdd.TabIndex = 51
        Me.BtnAdd.Text = "Add"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_TIME)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(246, 563)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(385, 42)
        Me.GroupControl1.TabIndex = 55
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_TIME
        '
        Me.tbxUPDATE_TIME.Enabled = False
        Me.tbxUPDATE_TIME.Location = New System.Drawing.Point(253, 10)
        Me.tbxUPDATE_TIME.Name = "tbxUPDATE_TIME"
        Me.tbxUPDATE_TIME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_TIME.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_TIME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATE_TIME.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_TIME.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.Location = New System.Drawing.Point(166, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(80, 10)
        Me.tbxUSER_ID.Name = "tbxUSER_ID"
        Me.tbxUSER_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSER_ID.Size = New System.Drawing.Size(71, 24)
        Me.tbxUSER_ID.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.Location = New System.Drawing.Point(18, 13)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "User ID :"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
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
        Me.GridControl1.Location = New System.Drawing.Point(0, 182)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepCboProblem})
        Me.GridControl1.Size = New System.Drawing.Size(971, 301)
        Me.GridControl1.TabIndex = 54
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "SCF_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ITEM"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "NCP_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "NCP_DATE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "COIL_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "SIZE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "T"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "W"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "L"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PROBLEM"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "REMARK"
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
        Me.DataColumn14.ColumnName = "PHOTO_FLAG"
        Me.DataColumn14.DataType = GetType(Boolean)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "SAMPLE_FLAG"
        Me.DataColumn15.DataType = GetType(Boolean)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "CERT_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "CLAIM_FLAG"
        Me.DataColumn17.DataType = GetType(Boolean)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNCP_NO, Me.colNCP_DATE, Me.colCOIL_NO, Me.colT, Me.colW, Me.colL, Me.colPROBLEM, Me.colREMARK, Me.colQTY, Me.colWT, Me.colPHOTO_FLAG, Me.colSAMPLE_FLAG, Me.colCLAIM_FLAG})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colNCP_NO
        '
        Me.colNCP_NO.Caption = "NCPR No."
        Me.colNCP_NO.FieldName = "NCP_NO"
        Me.colNCP_NO.Name = "colNCP_NO"
        Me.colNCP_NO.OptionsColumn.AllowEdit = False
        Me.colNCP_NO.Visible = True
        Me.colNCP_NO.VisibleIndex = 0
        Me.colNCP_NO.Width = 90
        '
        'colNCP_DATE
        '
        Me.colNCP_DATE.Caption = "Date"
        Me.colNCP_DATE.FieldName = "NCP_DATE"
        Me.colNCP_DATE.Name = "colNCP_DATE"
        Me.colNCP_DATE.OptionsColumn.AllowEdit = False
        Me.colNCP_DATE.Visible = True
        Me.colNCP_DATE.VisibleIndex = 1
        Me.colNCP_DATE.Width = 66
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "Coil No."
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.OptionsColumn.AllowEdit = False
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 2
        Me.colCOIL_NO.Width = 163
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.OptionsColumn.AllowEdit = False
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 3
        Me.colT.Width = 45
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.OptionsColumn.AllowEdit = False
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 4
        Me.colW.Width = 40
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.OptionsColumn.AllowEdit = False
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 5
        Me.colL.Width = 42
        '
        'colPROBLEM
        '
        Me.colPROBLEM.Caption = "Problem"
        Me.colPROBLEM.ColumnEdit = Me.RepCboProblem
        Me.colPROBLEM.FieldName = "PROBLEM"
        Me.colPROBLEM.Name = "colPROBLEM"
        Me.colPROBLEM.Visible = True
        Me.colPROBLEM.VisibleIndex = 6
        Me.colPROBLEM.Width = 117
        '
        'RepCboProblem
        '
        Me.RepCboProblem.AutoHeight = False
        Me.RepCboProblem.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepCboProblem.Items.AddRange(New Object() {"Black Spot", "Burr", "Camber", "Deform", "Dent", "Different Color", "Flatness", "Mecha Pro", "Oil Stain", "Peel Off", "Pit", "Scratch", "Size", "Stain", "Other"})
        Me.RepCboProblem.Name = "RepCboProblem"
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 7
        Me.colREMARK.Width = 112
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 8
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 9
        '
        'colPHOTO_FLAG
        '
        Me.colPHOTO_FLAG.Caption = "Photo"
        Me.colPHOTO_FLAG.FieldName = "PHOTO_FLAG"
        Me.colPHOTO_FLAG.Name = "colPHOTO_FLAG"
        Me.colPHOTO_FLAG.Visible = True
        Me.colPHOTO_FLAG.VisibleIndex = 10
        Me.colPHOTO_FLAG.Width = 50
        '
        'colSAMPLE_FLAG
        '
        Me.colSAMPLE_FLAG.Caption = "Sample"
        Me.colSAMPLE_FLAG.FieldName = "SAMPLE_FLAG"
        Me.colSAMPLE_FLAG.Name = "colSAMPLE_FLAG"
        Me.colSAMPLE_FLAG.Visible = True
        Me.colSAMPLE_FLAG.VisibleIndex = 11
        Me.colSAMPLE_FLAG.Width = 53
        '
        'colCLAIM_FLAG
        '
        Me.colCLAIM_FLAG.Caption = "Claim"
        Me.colCLAIM_FLAG.FieldName = "CLAIM_FLAG"
        Me.colCLAIM_FLAG.Name = "colCLAIM_FLAG"
        Me.colCLAIM_FLAG.Visible = True
        Me.colCLAIM_FLAG.VisibleIndex = 12
        Me.colCLAIM_FLAG.Width = 56
        '
        'TbxIssueBy
        '
        Me.TbxIssueBy.EnterMoveNextControl = True
        Me.TbxIssueBy.Location = New System.Drawing.Point(503, 156)
        Me.TbxIssueBy.Name = "TbxIssueBy"
        Me.TbxIssueBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxIssueBy.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(416, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Issue By :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnDelete
        '
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Image = My.Resources.Resources.trash_can
        Me.BtnDelete.Location = New System.Drawing.Point(6, 568)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(119, 35)
        Me.BtnDelete.TabIndex = 59
        Me.BtnDelete.Text = "CANCEL"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.Image = My.Resources.Resources.print
        Me.BtnPrint.Location = New System.Drawing.Point(863, 565)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(105, 41)
        Me.BtnPrint.TabIndex = 58
        Me.BtnPrint.Text = "PRINT"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = My.Resources.Resources.diskette
        Me.BtnSave.Location = New System.Drawing.Point(648, 565)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(97, 41)
        Me.BtnSave.TabIndex = 56
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.reload
        Me.BtnClear.Location = New System.Drawing.Point(754, 565)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(103, 41)
        Me.BtnClear.TabIndex = 57
        Me.BtnClear.Text = "CLEAR"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(46, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Supplier :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.btnUpdate)
        Me.XtraTabPage3.Controls.Add(Me.chkFollowUp)
        Me.XtraTabPage3.Controls.Add(Me.Label39)
        Me.XtraTabPage3.Controls.Add(Me.CboDecision)
        Me.XtraTabPage3.Controls.Add(Me.Label38)
        Me.XtraTabPage3.Controls.Add(Me.Label31)
        Me.XtraTabPage3.Controls.Add(Me.tbxAnalysisCorrective)
        Me.XtraTabPage3.Controls.Add(Me.Panel5)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(971, 610)
        Me.XtraTabPage3.Text = "Analysis && Corrective"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Image = My.Resources.Resources.diskette
        Me.btnUpdate.Location = New System.Drawing.Point(561, 285)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(124, 41)
        Me.btnUpdate.TabIndex = 92
        Me.btnUpdate.Text = "UPDATE"
        '
        'chkFollowUp
        '
        Me.chkFollowUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFollowUp.Location = New System.Drawing.Point(153, 165)
        Me.chkFollowUp.Name = "chkFollowUp"
        Me.chkFollowUp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFollowUp.Properties.Appearance.Options.UseFont = True
        Me.chkFollowUp.Properties.Caption = "Necessary"
        Me.chkFollowUp.Size = New System.Drawing.Size(95, 21)
        Me.chkFollowUp.TabIndex = 91
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(74, 167)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 19)
        Me.Label39.TabIndex = 90
        Me.Label39.Text = "Follow Up :"
        '
        'CboDecision
        '
        Me.CboDecision.EnterMoveNextControl = True
        Me.CboDecision.Location = New System.Drawing.Point(153, 136)
        Me.CboDecision.Name = "CboDecision"
        Me.CboDecision.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboDecision.Properties.Items.AddRange(New Object() {"Accept", "Reject", "Others"})
        Me.CboDecision.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboDecision.Size = New System.Drawing.Size(116, 20)
        Me.CboDecision.TabIndex = 89
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(17, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(434, 15)
        Me.Label38.TabIndex = 88
        Me.Label38.Text = "Analysis && Corrective / Preventive Action (by Supplier) * Or manufacturer's offi" & _
            "cial report: "
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(17, 139)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(130, 17)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Decision (by Supplier) :"
        '
        'tbxAnalysisCorrective
        '
        Me.tbxAnalysisCorrective.Location = New System.Drawing.Point(20, 40)
        Me.tbxAnalysisCorrective.Name = "tbxAnalysisCorrective"
        Me.tbxAnalysisCorrective.Size = New System.Drawing.Size(665, 86)
        Me.tbxAnalysisCorrective.TabIndex = 87
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.tbxFinalClaimDate)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.tbxFinalClaimAmount)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.tbxFinalClaimWT)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Location = New System.Drawing.Point(20, 203)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(665, 64)
        Me.Panel5.TabIndex = 85
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(420, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 16)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "Final Claim Date :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxFinalClaimDate
        '
        Me.tbxFinalClaimDate.EnterMoveNextControl = True
        Me.tbxFinalClaimDate.Location = New System.Drawing.Point(517, 25)
        Me.tbxFinalClaimDate.Name = "tbxFinalClaimDate"
        Me.tbxFinalClaimDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxFinalClaimDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxFinalClaimDate.Properties.Mask.ShowPlaceHolders = False
        Me.tbxFinalClaimDate.Properties.ReadOnly = True
        Me.tbxFinalClaimDate.Size = New System.Drawing.Size(116, 20)
        Me.tbxFinalClaimDate.TabIndex = 74
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(3, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(212, 19)
        Me.Label32.TabIndex = 72
        Me.Label32.Text = "Compensation (By Customer Service)"
        '
        'tbxFinalClaimAmount
        '
        Me.tbxFinalClaimAmount.EnterMoveNextControl = True
        Me.tbxFinalClaimAmount.Location = New System.Drawing.Point(314, 26)
        Me.tbxFinalClaimAmount.Name = "tbxFinalClaimAmount"
        Me.tbxFinalClaimAmount.Size = New System.Drawing.Size(81, 20)
        Me.tbxFinalClaimAmount.TabIndex = 71
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(229, 30)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(78, 16)
        Me.Label36.TabIndex = 70
        Me.Label36.Text = "Claim Amount"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxFinalClaimWT
        '
        Me.tbxFinalClaimWT.EnterMoveNextControl = True
        Me.tbxFinalClaimWT.Location = New System.Drawing.Point(127, 26)
        Me.tbxFinalClaimWT.Name = "tbxFinalClaimWT"
        Me.tbxFinalClaimWT.Size = New System.Drawing.Size(81, 20)
        Me.tbxFinalClaimWT.TabIndex = 69
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(6, 29)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(115, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Final Claim Weight"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(971, 610)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(971, 610)
        Me.ReportViewerMini1.TabIndex = 8
        '
        'TextEdit6
        '
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(379, 141)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit6.TabIndex = 82
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "ORDER NO"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(379, 120)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit7.TabIndex = 83
        '
        'TextEdit9
        '
        Me.TextEdit9.EnterMoveNextControl = True
        Me.TextEdit9.Location = New System.Drawing.Point(306, 141)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit9.TabIndex = 80
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "COIL NO"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(306, 120)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit10.TabIndex = 81
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "PALLET NO"
        Me.TextEdit11.Location = New System.Drawing.Point(199, 120)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Size = New System.Drawing.Size(108, 22)
        Me.TextEdit11.TabIndex = 75
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.EnterMoveNextControl = True
        Me.LookUpEdit2.Location = New System.Drawing.Point(199, 141)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Size = New System.Drawing.Size(108, 22)
        Me.LookUpEdit2.TabIndex = 74
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "OS NO"
        Me.TextEdit12.Location = New System.Drawing.Point(66, 120)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Size = New System.Drawing.Size(78, 22)
        Me.TextEdit12.TabIndex = 72
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "JOB NO"
        Me.TextEdit13.Location = New System.Drawing.Point(144, 120)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Size = New System.Drawing.Size(56, 22)
        Me.TextEdit13.TabIndex = 73
        '
        'LookUpEdit3
        '
        Me.LookUpEdit3.EnterMoveNextControl = True
        Me.LookUpEdit3.Location = New System.Drawing.Point(144, 141)
        Me.LookUpEdit3.Name = "LookUpEdit3"
        Me.LookUpEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit3.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit3.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LookUpEdit3.Properties.NullText = ""
        Me.LookUpEdit3.Size = New System.Drawing.Size(56, 22)
        Me.LookUpEdit3.TabIndex = 71
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.TextEdit14)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.TextEdit15)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Location = New System.Drawing.Point(116, 552)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(567, 42)
        Me.GroupControl2.TabIndex = 19
        Me.GroupControl2.Text = "GroupControl1"
        '
        'TextEdit14
        '
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(253, 10)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit14.Size = New System.Drawing.Size(107, 24)
        Me.TextEdit14.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(166, 13)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Updated at :"
        '
        'TextEdit15
        '
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(80, 10)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.TextEdit15.Size = New System.Drawing.Size(71, 24)
        Me.TextEdit15.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(18, 13)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "User ID :"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table1"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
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
        Me.GridControl2.Location = New System.Drawing.Point(0, 169)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemTextEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(975, 377)
        Me.GridControl2.TabIndex = 18
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "ITEM"
        Me.GridColumn1.FieldName = "ITEM"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 47
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "OS NO"
        Me.GridColumn2.FieldName = "ORDER_SHEET_NO"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 78
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "JOB NO"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn3.FieldName = "JOB_NO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 56
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.NullText = ""
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "PACK NO"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn4.FieldName = "PACK_NO"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 107
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.NullText = ""
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "COIL NO"
        Me.GridColumn5.FieldName = "COIL_NO"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 72
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "ORDER NO"
        Me.GridColumn6.FieldName = "ORDER_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "HEAT NO"
        Me.GridColumn7.FieldName = "HEAT_NO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowFocus = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 107
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "MAKER"
        Me.GridColumn8.FieldName = "MAKER_CODE"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowFocus = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 53
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "MAT SPEC"
        Me.GridColumn9.FieldName = "MAT_SPEC"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowFocus = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 8
        Me.GridColumn9.Width = 79
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "SIZE"
        Me.GridColumn10.FieldName = "SIZE"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowFocus = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 84
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "QTY"
        Me.GridColumn11.FieldName = "QTY"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 10
        Me.GridColumn11.Width = 42
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "WT"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.GridColumn12.FieldName = "WT"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        Me.GridColumn12.Width = 69
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatString = "n3"
        Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.EditFormat.FormatString = "n3"
        Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n3"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "REMARK"
        Me.GridColumn13.FieldName = "REMARK"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        Me.GridColumn13.Width = 85
        '
        'TextEdit16
        '
        Me.TextEdit16.EnterMoveNextControl = True
        Me.TextEdit16.Location = New System.Drawing.Point(131, 99)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Size = New System.Drawing.Size(116, 20)
        Me.TextEdit16.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(44, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 16)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Issue By :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EnterMoveNextControl = True
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(345, 74)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"MR.ADAM BAKER", "MR.BRIAN CLARK", "MR.CARL DAVIS", "MR.DAVID EVANS", "MR.ERIC FOSTER", "MR.FRANK GRANT", "MR.GARY HILL", "MR.HENRY IRWIN", "MR.IVAN JONES"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(203, 20)
        Me.ComboBoxEdit1.TabIndex = 12
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.EnterMoveNextControl = True
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(131, 75)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit2.Properties.Items.AddRange(New Object() {"MR.KEVIN LANE", "MR.LEO MORGAN", "MR.MARK", "MR.NEIL OWEN", "MS.PAULA QUINN", "MR.ROBERT STONE"})
        Me.ComboBoxEdit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(116, 20)
        Me.ComboBoxEdit2.TabIndex = 10
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(200, 552)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(107, 41)
        Me.SimpleButton1.TabIndex = 23
        Me.SimpleButton1.Text = "DELETE"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(884, 549)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(88, 41)
        Me.SimpleButton2.TabIndex = 22
        Me.SimpleButton2.Text = "PRINT"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(686, 549)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(97, 41)
        Me.SimpleButton3.TabIndex = 20
        Me.SimpleButton3.Text = "SAVE"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(789, 549)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(89, 41)
        Me.SimpleButton4.TabIndex = 21
        Me.SimpleButton4.Text = "CLEAR"
        '
        'TextBoxWithSearch1
        '
        Me.TextBoxWithSearch1.Location = New System.Drawing.Point(131, 51)
        Me.TextBoxWithSearch1.Name = "TextBoxWithSearch1"
        Me.TextBoxWithSearch1.Size = New System.Drawing.Size(116, 20)
        Me.TextBoxWithSearch1.TabIndex = 7
        '
        'ImageBox2
        '
        Me.ImageBox2.Image = Nothing
        Me.ImageBox2.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
        Me.ImageBox2.LimitImageSize = New System.Drawing.Size(0, 0)
        Me.ImageBox2.Location = New System.Drawing.Point(643, 0)
        Me.ImageBox2.Name = "ImageBox2"
        Me.ImageBox2.Size = New System.Drawing.Size(121, 125)
        Me.ImageBox2.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(254, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "PD. Incharge :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(40, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "CS. Incharge :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextEdit17
        '
        Me.TextEdit17.Location = New System.Drawing.Point(253, 51)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.ReadOnly = True
        Me.TextEdit17.Size = New System.Drawing.Size(384, 20)
        Me.TextEdit17.TabIndex = 8
        Me.TextEdit17.TabStop = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(40, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Customer :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.EnterMoveNextControl = True
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(131, 28)
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit3.Properties.Items.AddRange(New Object() {"LORROZA", "MAKER", "TRANSPORTATION", "OUTSOURCE"})
        Me.ComboBoxEdit3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(116, 20)
        Me.ComboBoxEdit3.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(56, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 17)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Caused By :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxEdit4
        '
        Me.ComboBoxEdit4.EnterMoveNextControl = True
        Me.ComboBoxEdit4.Location = New System.Drawing.Point(345, 4)
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        Me.ComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit4.Properties.Items.AddRange(New Object() {"MN1", "MN2", "WD1", "WD2", "SH", "L-SH", "S-MN", "WH"})
        Me.ComboBoxEdit4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit4.Size = New System.Drawing.Size(203, 20)
        Me.ComboBoxEdit4.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(279, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 17)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "LINE :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(55, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "NCP Date :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextEdit18
        '
        Me.TextEdit18.EnterMoveNextControl = True
        Me.TextEdit18.Location = New System.Drawing.Point(131, 5)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TextEdit18.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TextEdit18.Properties.Mask.ShowPlaceHolders = False
        Me.TextEdit18.Size = New System.Drawing.Size(116, 20)
        Me.TextEdit18.TabIndex = 1
        '
        'CSNSC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 732)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSNSC"
        Me.Text = "CSNSC"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.ChkCancel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSCFDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.tbxCancelReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.CboCurrencyType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkAnalysisReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.tbxClaimAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxEClaim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxBImportDuty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxAUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPackingNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSearchNCPNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxUPDATE_TIME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxUSER_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCboProblem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIssueBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.chkFollowUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboDecision.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxAnalysisCorrective.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.tbxFinalClaimDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxFinalClaimAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxFinalClaimWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
