Partial Class CSCTO
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
    Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
    Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
    Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
    Me.GridControl2 = New DevExpress.XtraGrid.GridControl
    Me.DataSet1 = New System.Data.DataSet
    Me.DataTable_SlitItem = New System.Data.DataTable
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
    Me.DataColumn55 = New System.Data.DataColumn
    Me.DataColumn56 = New System.Data.DataColumn
    Me.DataColumn57 = New System.Data.DataColumn
    Me.DataColumn58 = New System.Data.DataColumn
    Me.DataColumn59 = New System.Data.DataColumn
    Me.DataColumn60 = New System.Data.DataColumn
    Me.DataTable_CutItem = New System.Data.DataTable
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
    Me.DataTable_Packing = New System.Data.DataTable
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
    Me.DataColumn37 = New System.Data.DataColumn
    Me.DataColumn38 = New System.Data.DataColumn
    Me.DataColumn39 = New System.Data.DataColumn
    Me.DataTable_RerollItem = New System.Data.DataTable
    Me.DataColumn40 = New System.Data.DataColumn
    Me.DataColumn41 = New System.Data.DataColumn
    Me.DataColumn42 = New System.Data.DataColumn
    Me.DataColumn43 = New System.Data.DataColumn
    Me.DataColumn44 = New System.Data.DataColumn
    Me.DataColumn45 = New System.Data.DataColumn
    Me.DataColumn46 = New System.Data.DataColumn
    Me.DataColumn47 = New System.Data.DataColumn
    Me.DataColumn48 = New System.Data.DataColumn
    Me.DataColumn49 = New System.Data.DataColumn
    Me.DataColumn50 = New System.Data.DataColumn
    Me.DataColumn51 = New System.Data.DataColumn
    Me.DataColumn52 = New System.Data.DataColumn
    Me.DataColumn53 = New System.Data.DataColumn
    Me.DataColumn54 = New System.Data.DataColumn
    Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
    Me.colITEM1 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colRESULT_TYPE1 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colCUST_PO_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colPART_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colSIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colWT1 = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colEYE = New DevExpress.XtraGrid.Columns.GridColumn
    Me.ResEYE = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Me.colDELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
    Me.ResDeliDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colPACK_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
    Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
    Me.CboCustPoNo = New DevExpress.XtraEditors.ComboBoxEdit
    Me.LuePartCode = New DevExpress.XtraEditors.LookUpEdit
    Me.LblPartCode = New System.Windows.Forms.Label
    Me.LblCustPoNo = New System.Windows.Forms.Label
    Me.LuePackStyle = New DevExpress.XtraEditors.LookUpEdit
    Me.BtnReset = New DevExpress.XtraEditors.SimpleButton
    Me.BtnSetPack = New DevExpress.XtraEditors.SimpleButton
    Me.SpnKeepPack = New DevExpress.XtraEditors.SpinEdit
    Me.Label25 = New System.Windows.Forms.Label
    Me.LblKeepPack = New System.Windows.Forms.Label
    Me.SpnPack = New DevExpress.XtraEditors.SpinEdit
    Me.Label13 = New System.Windows.Forms.Label
    Me.GridControl1 = New DevExpress.XtraGrid.GridControl
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
    Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colRESULT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colTEMP_MAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colCUST_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colCUT_W = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colID = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colGAIN_PC = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colGAIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colDELI_PC = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colDELI_WT = New DevExpress.XtraGrid.Columns.GridColumn
    Me.col_LimitW = New DevExpress.XtraGrid.Columns.GridColumn
    Me.col_LimitT = New DevExpress.XtraGrid.Columns.GridColumn
    Me.col_CAMBER = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colBURR = New DevExpress.XtraGrid.Columns.GridColumn
    Me.colCUT_REMARK = New DevExpress.XtraGrid.Columns.GridColumn
    Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
    Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
    Me.BtnView = New DevExpress.XtraEditors.SimpleButton
    Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
    Me.ReportViewerMini2 = New FenvoRix.ReportViewerMini
    Me.BtnView2 = New DevExpress.XtraEditors.SimpleButton
    Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
    Me.BtnPrintCoilLabel2D = New DevExpress.XtraEditors.SimpleButton
    Me.BtnPreview1A4 = New DevExpress.XtraEditors.SimpleButton
    Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
    Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
    Me.BtnPreview3 = New DevExpress.XtraEditors.SimpleButton
    Me.BtnPreview2A4 = New DevExpress.XtraEditors.SimpleButton
    Me.BtnPreview2 = New DevExpress.XtraEditors.SimpleButton
    Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton
    Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
    Me.ChkWholCoil = New DevExpress.XtraEditors.CheckEdit
    Me.Label31 = New System.Windows.Forms.Label
    Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
    Me.Label3 = New System.Windows.Forms.Label
    Me.TbxPalleteNo = New DevExpress.XtraEditors.TextEdit
    Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
    Me.Label15 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.Label60 = New System.Windows.Forms.Label
    Me.Label28 = New System.Windows.Forms.Label
    Me.Label45 = New System.Windows.Forms.Label
    Me.Label41 = New System.Windows.Forms.Label
    Me.Label40 = New System.Windows.Forms.Label
    Me.Label42 = New System.Windows.Forms.Label
    Me.Label46 = New System.Windows.Forms.Label
    Me.Label43 = New System.Windows.Forms.Label
    Me.TbxCondition = New DevExpress.XtraEditors.TextEdit
    Me.TbxMatSize = New DevExpress.XtraEditors.TextEdit
    Me.TbxUseL = New DevExpress.XtraEditors.TextEdit
    Me.TbxUseQty = New DevExpress.XtraEditors.TextEdit
    Me.TbxScrapTo = New DevExpress.XtraEditors.TextEdit
    Me.TbxUseWt = New DevExpress.XtraEditors.TextEdit
    Me.TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
    Me.TbxCutL = New DevExpress.XtraEditors.TextEdit
    Me.TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
    Me.Label9 = New System.Windows.Forms.Label
    Me.TbxMatID = New DevExpress.XtraEditors.TextEdit
    Me.TbxMatTemper = New DevExpress.XtraEditors.TextEdit
    Me.Label59 = New System.Windows.Forms.Label
    Me.TbxMatOD = New DevExpress.XtraEditors.TextEdit
    Me.Label27 = New System.Windows.Forms.Label
    Me.TbxEYE = New DevExpress.XtraEditors.TextEdit
    Me.TbxMatAlloy = New DevExpress.XtraEditors.TextEdit
    Me.Label44 = New System.Windows.Forms.Label
    Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
    Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
    Me.tbxBurr = New DevExpress.XtraEditors.TextEdit
    Me.Label29 = New System.Windows.Forms.Label
    Me.TbxLimitL = New DevExpress.XtraEditors.TextEdit
    Me.Label26 = New System.Windows.Forms.Label
    Me.TbxIssueBy = New DevExpress.XtraEditors.TextEdit
    Me.Label22 = New System.Windows.Forms.Label
    Me.Label21 = New System.Windows.Forms.Label
    Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit
    Me.LueSpool = New DevExpress.XtraEditors.LookUpEdit
    Me.CboUncoiler = New DevExpress.XtraEditors.ComboBoxEdit
    Me.TbxOrderRefNo = New DevExpress.XtraEditors.TextEdit
    Me.Label16 = New System.Windows.Forms.Label
    Me.CboCutMachine = New DevExpress.XtraEditors.ComboBoxEdit
    Me.Label2 = New System.Windows.Forms.Label
    Me.TbxOD = New DevExpress.XtraEditors.TextEdit
    Me.TbxLimitT = New DevExpress.XtraEditors.TextEdit
    Me.Label24 = New System.Windows.Forms.Label
    Me.Label20 = New System.Windows.Forms.Label
    Me.Label18 = New System.Windows.Forms.Label
    Me.TbxID = New DevExpress.XtraEditors.TextEdit
    Me.TbxCamber = New DevExpress.XtraEditors.TextEdit
    Me.Label19 = New System.Windows.Forms.Label
    Me.TbxLimitW = New DevExpress.XtraEditors.TextEdit
    Me.Label17 = New System.Windows.Forms.Label
    Me.TbxJobType = New DevExpress.XtraEditors.TextEdit
    Me.Label6 = New System.Windows.Forms.Label
    Me.TbxDeliveryTo = New DevExpress.XtraEditors.TextEdit
    Me.Label11 = New System.Windows.Forms.Label
    Me.TbxDeliveryTime = New DevExpress.XtraEditors.TextEdit
    Me.Label10 = New System.Windows.Forms.Label
    Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit
    Me.Label12 = New System.Windows.Forms.Label
    Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
    Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
    Me.Label5 = New System.Windows.Forms.Label
    Me.TbxIssuedDate = New DevExpress.XtraEditors.TextEdit
    Me.Label14 = New System.Windows.Forms.Label
    Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit
    Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label23 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
    Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
    Me.sqlconn = New System.Data.SqlClient.SqlConnection
    CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabControl1.SuspendLayout()
    Me.XtraTabPage1.SuspendLayout()
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl2.SuspendLayout()
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataTable_SlitItem, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataTable_CutItem, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataTable_RerollItem, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ResEYE, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ResDeliDate, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LuePackStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpnKeepPack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SpnPack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage2.SuspendLayout()
    Me.XtraTabPage4.SuspendLayout()
    Me.XtraTabPage3.SuspendLayout()
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl4.SuspendLayout()
    CType(Me.ChkWholCoil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl2.SuspendLayout()
    CType(Me.tbxBurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxLimitL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxIssueBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LueSpool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CboUncoiler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxOrderRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CboCutMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxLimitT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxCamber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxLimitW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl1.SuspendLayout()
    Me.SuspendLayout()
    '
    'BtnCancel
    '
    Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnCancel.Appearance.Options.UseFont = True
    Me.BtnCancel.Location = New System.Drawing.Point(899, 103)
    Me.BtnCancel.Name = "BtnCancel"
    Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
    Me.BtnCancel.TabIndex = 5
    Me.BtnCancel.Text = "CANCEL"
    '
    'XtraTabControl1
    '
    Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.XtraTabControl1.Location = New System.Drawing.Point(10, 324)
    Me.XtraTabControl1.Name = "XtraTabControl1"
    Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
    Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 388)
    Me.XtraTabControl1.TabIndex = 3
    Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage3})
    Me.XtraTabControl1.Text = "XtraTabControl1"
    '
    'XtraTabPage1
    '
    Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
    Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
    Me.XtraTabPage1.Name = "XtraTabPage1"
    Me.XtraTabPage1.Size = New System.Drawing.Size(997, 357)
    Me.XtraTabPage1.Text = "Order Detail"
    '
    'GroupControl2
    '
    Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl2.AppearanceCaption.Options.UseFont = True
    Me.GroupControl2.Controls.Add(Me.GridControl2)
    Me.GroupControl2.Location = New System.Drawing.Point(3, 171)
    Me.GroupControl2.Name = "GroupControl2"
    Me.GroupControl2.Size = New System.Drawing.Size(990, 190)
    Me.GroupControl2.TabIndex = 1
    Me.GroupControl2.Text = "Cutting Order + Packing"
    '
    'GridControl2
    '
    Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GridControl2.DataMember = "PACKING"
    Me.GridControl2.DataSource = Me.DataSet1
    Me.GridControl2.EmbeddedNavigator.Name = ""
    Me.GridControl2.Location = New System.Drawing.Point(4, 23)
    Me.GridControl2.MainView = Me.GridView2
    Me.GridControl2.Name = "GridControl2"
    Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResEYE, Me.ResDeliDate})
    Me.GridControl2.Size = New System.Drawing.Size(981, 162)
    Me.GridControl2.TabIndex = 0
    Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
    '
    'DataSet1
    '
    Me.DataSet1.DataSetName = "NewDataSet"
    Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable_SlitItem, Me.DataTable_CutItem, Me.DataTable_Packing, Me.DataTable_RerollItem})
    '
    'DataTable_SlitItem
    '
    Me.DataTable_SlitItem.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60})
    Me.DataTable_SlitItem.TableName = "SLIT_ITEM"
    '
    'DataColumn1
    '
    Me.DataColumn1.ColumnName = "ITEM"
    '
    'DataColumn2
    '
    Me.DataColumn2.ColumnName = "RESULT_TYPE"
    '
    'DataColumn3
    '
    Me.DataColumn3.ColumnName = "TEMP_MAT_NO"
    '
    'DataColumn4
    '
    Me.DataColumn4.ColumnName = "CUST_PO_NO"
    '
    'DataColumn5
    '
    Me.DataColumn5.ColumnName = "PART_CODE"
    '
    'DataColumn6
    '
    Me.DataColumn6.ColumnName = "SIZE"
    '
    'DataColumn7
    '
    Me.DataColumn7.ColumnName = "CUT_W"
    '
    'DataColumn8
    '
    Me.DataColumn8.ColumnName = "ID"
    Me.DataColumn8.DataType = GetType(Integer)
    '
    'DataColumn9
    '
    Me.DataColumn9.ColumnName = "OD"
    Me.DataColumn9.DataType = GetType(Integer)
    '
    'DataColumn10
    '
    Me.DataColumn10.ColumnName = "GAIN_PC"
    Me.DataColumn10.DataType = GetType(Integer)
    '
    'DataColumn11
    '
    Me.DataColumn11.ColumnName = "GAIN_WT"
    Me.DataColumn11.DataType = GetType(Decimal)
    '
    'DataColumn12
    '
    Me.DataColumn12.ColumnName = "DELI_PC"
    Me.DataColumn12.DataType = GetType(Integer)
    '
    'DataColumn13
    '
    Me.DataColumn13.ColumnName = "DELI_WT"
    Me.DataColumn13.DataType = GetType(Decimal)
    '
    'DataColumn55
    '
    Me.DataColumn55.ColumnName = "LIMIT_W"
    '
    'DataColumn56
    '
    Me.DataColumn56.Caption = "LIMIT_T"
    Me.DataColumn56.ColumnName = "LIMIT_T"
    '
    'DataColumn57
    '
    Me.DataColumn57.ColumnName = "CAMBER"
    '
    'DataColumn58
    '
    Me.DataColumn58.ColumnName = "UNCOILER"
    '
    'DataColumn59
    '
    Me.DataColumn59.ColumnName = "BURR"
    '
    'DataColumn60
    '
    Me.DataColumn60.ColumnName = "CUT_REMARK"
    '
    'DataTable_CutItem
    '
    Me.DataTable_CutItem.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24})
    Me.DataTable_CutItem.TableName = "CUT_ITEM"
    '
    'DataColumn14
    '
    Me.DataColumn14.ColumnName = "ITEM"
    '
    'DataColumn15
    '
    Me.DataColumn15.ColumnName = "RESULT_TYPE"
    '
    'DataColumn16
    '
    Me.DataColumn16.ColumnName = "TEMP_MAT_NO"
    '
    'DataColumn17
    '
    Me.DataColumn17.ColumnName = "CUT_PO_NO"
    '
    'DataColumn18
    '
    Me.DataColumn18.ColumnName = "PART_CODE"
    '
    'DataColumn19
    '
    Me.DataColumn19.ColumnName = "SIZE"
    '
    'DataColumn20
    '
    Me.DataColumn20.ColumnName = "CUT_LENGTH"
    '
    'DataColumn21
    '
    Me.DataColumn21.ColumnName = "GAIN_PC"
    Me.DataColumn21.DataType = GetType(Integer)
    '
    'DataColumn22
    '
    Me.DataColumn22.ColumnName = "GAIN_WT"
    Me.DataColumn22.DataType = GetType(Decimal)
    '
    'DataColumn23
    '
    Me.DataColumn23.ColumnName = "DELI_PC"
    Me.DataColumn23.DataType = GetType(Integer)
    '
    'DataColumn24
    '
    Me.DataColumn24.ColumnName = "DELI_WT"
    Me.DataColumn24.DataType = GetType(Decimal)
    '
    'DataTable_Packing
    '
    Me.DataTable_Packing.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39})
    Me.DataTable_Packing.TableName = "PACKING"
    '
    'DataColumn25
    '
    Me.DataColumn25.ColumnName = "ITEM"
    '
    'DataColumn26
    '
    Me.DataColumn26.ColumnName = "PACK_NO"
    '
    'DataColumn27
    '
    Me.DataColumn27.ColumnName = "RESULT_TYPE"
    '
    'DataColumn28
    '
    Me.DataColumn28.ColumnName = "CUST_PO_NO"
    '
    'DataColumn29
    '
    Me.DataColumn29.ColumnName = "SIZE"
    '
    'DataColumn30
    '
    Me.DataColumn30.ColumnName = "QTY"
    Me.DataColumn30.DataType = GetType(Integer)
    '
    'DataColumn31
    '
    Me.DataColumn31.ColumnName = "PC_WT"
    Me.DataColumn31.DataType = GetType(Decimal)
    '
    'DataColumn32
    '
    Me.DataColumn32.ColumnName = "REMARK"
    '
    'DataColumn33
    '
    Me.DataColumn33.ColumnName = "WT"
    Me.DataColumn33.DataType = GetType(Decimal)
    '
    'DataColumn34
    '
    Me.DataColumn34.ColumnName = "PART_CODE"
    '
    'DataColumn35
    '
    Me.DataColumn35.ColumnName = "EYE"
    '
    'DataColumn36
    '
    Me.DataColumn36.ColumnName = "ID"
    Me.DataColumn36.DataType = GetType(Integer)
    '
    'DataColumn37
    '
    Me.DataColumn37.ColumnName = "OD"
    Me.DataColumn37.DataType = GetType(Integer)
    '
    'DataColumn38
    '
    Me.DataColumn38.ColumnName = "PACK_TYPE"
    '
    'DataColumn39
    '
    Me.DataColumn39.ColumnName = "DELIVERY_DATE"
    '
    'DataTable_RerollItem
    '
    Me.DataTable_RerollItem.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54})
    Me.DataTable_RerollItem.TableName = "REROLL_ITEM"
    '
    'DataColumn40
    '
    Me.DataColumn40.ColumnName = "ORDER_SHEET_NO"
    '
    'DataColumn41
    '
    Me.DataColumn41.ColumnName = "JOB_NO"
    Me.DataColumn41.DataType = GetType(Integer)
    '
    'DataColumn42
    '
    Me.DataColumn42.ColumnName = "ITEM"
    Me.DataColumn42.DataType = GetType(Integer)
    '
    'DataColumn43
    '
    Me.DataColumn43.ColumnName = "RESULT_TYPE"
    '
    'DataColumn44
    '
    Me.DataColumn44.ColumnName = "CUST_PO_NO"
    '
    'DataColumn45
    '
    Me.DataColumn45.ColumnName = "PART_CODE"
    '
    'DataColumn46
    '
    Me.DataColumn46.ColumnName = "SPEC"
    '
    'DataColumn47
    '
    Me.DataColumn47.ColumnName = "SIZE"
    '
    'DataColumn48
    '
    Me.DataColumn48.ColumnName = "CUT_LENGTH"
    Me.DataColumn48.DataType = GetType(Decimal)
    '
    'DataColumn49
    '
    Me.DataColumn49.ColumnName = "GAIN_PC"
    Me.DataColumn49.DataType = GetType(Integer)
    '
    'DataColumn50
    '
    Me.DataColumn50.ColumnName = "GAIN_WT"
    Me.DataColumn50.DataType = GetType(Decimal)
    '
    'DataColumn51
    '
    Me.DataColumn51.ColumnName = "DELI_PC"
    Me.DataColumn51.DataType = GetType(Integer)
    '
    'DataColumn52
    '
    Me.DataColumn52.ColumnName = "DELI_WT"
    Me.DataColumn52.DataType = GetType(Decimal)
    '
    'DataColumn53
    '
    Me.DataColumn53.ColumnName = "ID"
    Me.DataColumn53.DataType = GetType(Integer)
    '
    'DataColumn54
    '
    Me.DataColumn54.ColumnName = "OD"
    Me.DataColumn54.DataType = GetType(Integer)
    '
    'GridView2
    '
    Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM1, Me.colPALLETE_NO, Me.colRESULT_TYPE1, Me.colCUST_PO_NO1, Me.colPART_CODE1, Me.colSIZE1, Me.colQTY, Me.colWT, Me.colWT1, Me.colEYE, Me.colDELIVERY_DATE, Me.colREMARK, Me.colPACK_TYPE})
    Me.GridView2.GridControl = Me.GridControl2
    Me.GridView2.Name = "GridView2"
    Me.GridView2.OptionsCustomization.AllowColumnMoving = False
    Me.GridView2.OptionsCustomization.AllowFilter = False
    Me.GridView2.OptionsCustomization.AllowGroup = False
    Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
    Me.GridView2.OptionsView.ColumnAutoWidth = False
    Me.GridView2.OptionsView.ShowDetailButtons = False
    Me.GridView2.OptionsView.ShowGroupPanel = False
    Me.GridView2.OptionsView.ShowIndicator = False
    '
    'colITEM1
    '
    Me.colITEM1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colITEM1.AppearanceHeader.Options.UseFont = True
    Me.colITEM1.AppearanceHeader.Options.UseTextOptions = True
    Me.colITEM1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colITEM1.Caption = "Item"
    Me.colITEM1.FieldName = "ITEM"
    Me.colITEM1.Name = "colITEM1"
    Me.colITEM1.OptionsColumn.AllowEdit = False
    Me.colITEM1.OptionsColumn.AllowFocus = False
    Me.colITEM1.Visible = True
    Me.colITEM1.VisibleIndex = 0
    Me.colITEM1.Width = 52
    '
    'colPALLETE_NO
    '
    Me.colPALLETE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colPALLETE_NO.AppearanceHeader.Options.UseFont = True
    Me.colPALLETE_NO.AppearanceHeader.Options.UseTextOptions = True
    Me.colPALLETE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colPALLETE_NO.Caption = "Pallete No."
    Me.colPALLETE_NO.FieldName = "PACK_NO"
    Me.colPALLETE_NO.Name = "colPALLETE_NO"
    Me.colPALLETE_NO.OptionsColumn.AllowEdit = False
    Me.colPALLETE_NO.OptionsColumn.AllowFocus = False
    Me.colPALLETE_NO.Visible = True
    Me.colPALLETE_NO.VisibleIndex = 1
    Me.colPALLETE_NO.Width = 108
    '
    'colRESULT_TYPE1
    '
    Me.colRESULT_TYPE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colRESULT_TYPE1.AppearanceHeader.Options.UseFont = True
    Me.colRESULT_TYPE1.AppearanceHeader.Options.UseTextOptions = True
    Me.colRESULT_TYPE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colRESULT_TYPE1.Caption = "Result As"
    Me.colRESULT_TYPE1.FieldName = "RESULT_TYPE"
    Me.colRESULT_TYPE1.Name = "colRESULT_TYPE1"
    Me.colRESULT_TYPE1.OptionsColumn.AllowEdit = False
    Me.colRESULT_TYPE1.OptionsColumn.AllowFocus = False
    Me.colRESULT_TYPE1.Visible = True
    Me.colRESULT_TYPE1.VisibleIndex = 2
    Me.colRESULT_TYPE1.Width = 120
    '
    'colCUST_PO_NO1
    '
    Me.colCUST_PO_NO1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colCUST_PO_NO1.AppearanceHeader.Options.UseFont = True
    Me.colCUST_PO_NO1.AppearanceHeader.Options.UseTextOptions = True
    Me.colCUST_PO_NO1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colCUST_PO_NO1.Caption = "Cust P/O No."
    Me.colCUST_PO_NO1.FieldName = "CUST_PO_NO"
    Me.colCUST_PO_NO1.Name = "colCUST_PO_NO1"
    Me.colCUST_PO_NO1.OptionsColumn.AllowEdit = False
    Me.colCUST_PO_NO1.OptionsColumn.AllowFocus = False
    Me.colCUST_PO_NO1.Visible = True
    Me.colCUST_PO_NO1.VisibleIndex = 3
    Me.colCUST_PO_NO1.Width = 97
    '
    'colPART_CODE1
    '
    Me.colPART_CODE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colPART_CODE1.AppearanceHeader.Options.UseFont = True
    Me.colPART_CODE1.AppearanceHeader.Options.UseTextOptions = True
    Me.colPART_CODE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colPART_CODE1.Caption = "Part Code"
    Me.colPART_CODE1.FieldName = "PART_CODE"
    Me.colPART_CODE1.Name = "colPART_CODE1"
    Me.colPART_CODE1.OptionsColumn.AllowEdit = False
    Me.colPART_CODE1.OptionsColumn.AllowFocus = False
    Me.colPART_CODE1.Visible = True
    Me.colPART_CODE1.VisibleIndex = 4
    Me.colPART_CODE1.Width = 97
    '
    'colSIZE1
    '
    Me.colSIZE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colSIZE1.AppearanceHeader.Options.UseFont = True
    Me.colSIZE1.AppearanceHeader.Options.UseTextOptions = True
    Me.colSIZE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colSIZE1.Caption = "Size"
    Me.colSIZE1.FieldName = "SIZE"
    Me.colSIZE1.Name = "colSIZE1"
    Me.colSIZE1.OptionsColumn.AllowEdit = False
    Me.colSIZE1.OptionsColumn.AllowFocus = False
    Me.colSIZE1.Visible = True
    Me.colSIZE1.VisibleIndex = 5
    Me.colSIZE1.Width = 107
    '
    'colQTY
    '
    Me.colQTY.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
    Me.colQTY.AppearanceCell.Options.UseBackColor = True
    Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colQTY.AppearanceHeader.Options.UseFont = True
    Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
    Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colQTY.Caption = "Qty"
    Me.colQTY.FieldName = "QTY"
    Me.colQTY.Name = "colQTY"
    Me.colQTY.Visible = True
    Me.colQTY.VisibleIndex = 6
    Me.colQTY.Width = 44
    '
    'colWT
    '
    Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colWT.AppearanceHeader.Options.UseFont = True
    Me.colWT.AppearanceHeader.Options.UseTextOptions = True
    Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colWT.Caption = "Wt per PC"
    Me.colWT.FieldName = "PC_WT"
    Me.colWT.Name = "colWT"
    Me.colWT.OptionsColumn.AllowEdit = False
    Me.colWT.OptionsColumn.AllowFocus = False
    Me.colWT.Visible = True
    Me.colWT.VisibleIndex = 7
    Me.colWT.Width = 67
    '
    'colWT1
    '
    Me.colWT1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colWT1.AppearanceHeader.Options.UseFont = True
    Me.colWT1.AppearanceHeader.Options.UseTextOptions = True
    Me.colWT1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colWT1.Caption = "Pack Wt"
    Me.colWT1.FieldName = "WT"
    Me.colWT1.Name = "colWT1"
    Me.colWT1.OptionsColumn.AllowEdit = False
    Me.colWT1.OptionsColumn.AllowFocus = False
    Me.colWT1.Visible = True
    Me.colWT1.VisibleIndex = 8
    Me.colWT1.Width = 60
    '
    'colEYE
    '
    Me.colEYE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
    Me.colEYE.AppearanceCell.Options.UseBackColor = True
    Me.colEYE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colEYE.AppearanceHeader.Options.UseFont = True
    Me.colEYE.AppearanceHeader.Options.UseTextOptions = True
    Me.colEYE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colEYE.Caption = "EYE"
    Me.colEYE.ColumnEdit = Me.ResEYE
    Me.colEYE.FieldName = "EYE"
    Me.colEYE.Name = "colEYE"
    Me.colEYE.Visible = True
    Me.colEYE.VisibleIndex = 9
    '
    'ResEYE
    '
    Me.ResEYE.AutoHeight = False
    Me.ResEYE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.ResEYE.Items.AddRange(New Object() {"SKY", "WALL"})
    Me.ResEYE.Name = "ResEYE"
    Me.ResEYE.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    '
    'colDELIVERY_DATE
    '
    Me.colDELIVERY_DATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
    Me.colDELIVERY_DATE.AppearanceCell.Options.UseBackColor = True
    Me.colDELIVERY_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.colDELIVERY_DATE.AppearanceHeader.Options.UseFont = True
    Me.colDELIVERY_DATE.Caption = "Delivery Date"
    Me.colDELIVERY_DATE.ColumnEdit = Me.ResDeliDate
    Me.colDELIVERY_DATE.FieldName = "DELIVERY_DATE"
    Me.colDELIVERY_DATE.Name = "colDELIVERY_DATE"
    Me.colDELIVERY_DATE.Visible = True
    Me.colDELIVERY_DATE.VisibleIndex = 10
    Me.colDELIVERY_DATE.Width = 91
    '
    'ResDeliDate
    '
    Me.ResDeliDate.AutoHeight = False
    Me.ResDeliDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
    Me.ResDeliDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
    Me.ResDeliDate.Mask.ShowPlaceHolders = False
    Me.ResDeliDate.Name = "ResDeliDate"
    '
    'colREMARK
    '
    Me.colREMARK.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
    Me.colREMARK.AppearanceCell.Options.UseBackColor = True
    Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colREMARK.AppearanceHeader.Options.UseFont = True
    Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
    Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colREMARK.Caption = "Remark"
    Me.colREMARK.FieldName = "REMARK"
    Me.colREMARK.Name = "colREMARK"
    Me.colREMARK.Visible = True
    Me.colREMARK.VisibleIndex = 11
    Me.colREMARK.Width = 163
    '
    'colPACK_TYPE
    '
    Me.colPACK_TYPE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colPACK_TYPE.AppearanceHeader.Options.UseFont = True
    Me.colPACK_TYPE.AppearanceHeader.Options.UseTextOptions = True
    Me.colPACK_TYPE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colPACK_TYPE.Caption = "Packing Style"
    Me.colPACK_TYPE.FieldName = "PACK_TYPE"
    Me.colPACK_TYPE.Name = "colPACK_TYPE"
    Me.colPACK_TYPE.OptionsColumn.AllowEdit = False
    Me.colPACK_TYPE.OptionsColumn.AllowFocus = False
    Me.colPACK_TYPE.Visible = True
    Me.colPACK_TYPE.VisibleIndex = 12
    Me.colPACK_TYPE.Width = 118
    '
    'GroupControl1
    '
    Me.GroupControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl1.AppearanceCaption.Options.UseFont = True
    Me.GroupControl1.Controls.Add(Me.BtnUpdateRow)
    Me.GroupControl1.Controls.Add(Me.CboCustPoNo)
    Me.GroupControl1.Controls.Add(Me.LuePartCode)
    Me.GroupControl1.Controls.Add(Me.LblPartCode)
    Me.GroupControl1.Controls.Add(Me.LblCustPoNo)
    Me.GroupControl1.Controls.Add(Me.LuePackStyle)
    Me.GroupControl1.Controls.Add(Me.BtnReset)
    Me.GroupControl1.Controls.Add(Me.BtnSetPack)
    Me.GroupControl1.Controls.Add(Me.SpnKeepPack)
    Me.GroupControl1.Controls.Add(Me.Label25)
    Me.GroupControl1.Controls.Add(Me.LblKeepPack)
    Me.GroupControl1.Controls.Add(Me.SpnPack)
    Me.GroupControl1.Controls.Add(Me.Label13)
    Me.GroupControl1.Controls.Add(Me.GridControl1)
    Me.GroupControl1.Location = New System.Drawing.Point(3, 3)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(990, 167)
    Me.GroupControl1.TabIndex = 0
    Me.GroupControl1.Text = "Cutting Order"
    '
    'BtnUpdateRow
    '
    Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
    Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
    Me.BtnUpdateRow.Image = My.Resources.Resources.button_ok20
    Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.BtnUpdateRow.Location = New System.Drawing.Point(343, 141)
    Me.BtnUpdateRow.Name = "BtnUpdateRow"
    Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 23)
    Me.BtnUpdateRow.TabIndex = 33
    Me.BtnUpdateRow.Text = "Add"
    Me.BtnUpdateRow.Visible = False
    '
    'CboCustPoNo
    '
    Me.CboCustPoNo.EditValue = ""
    Me.CboCustPoNo.EnterMoveNextControl = True
    Me.CboCustPoNo.Location = New System.Drawing.Point(98, 142)
    Me.CboCustPoNo.Name = "CboCustPoNo"
    Me.CboCustPoNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.CboCustPoNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.CboCustPoNo.Size = New System.Drawing.Size(89, 20)
    Me.CboCustPoNo.TabIndex = 31
    '
    'LuePartCode
    '
    Me.LuePartCode.EnterMoveNextControl = True
    Me.LuePartCode.Location = New System.Drawing.Point(233, 142)
    Me.LuePartCode.Name = "LuePartCode"
    Me.LuePartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.LuePartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "ITEM", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LAST_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_NO", "Part No", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL", "Spool", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
    Me.LuePartCode.Properties.DisplayMember = "PART_CODE"
    Me.LuePartCode.Properties.NullText = ""
    Me.LuePartCode.Properties.PopupWidth = 400
    Me.LuePartCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
    Me.LuePartCode.Properties.ValueMember = "PART_CODE"
    Me.LuePartCode.Size = New System.Drawing.Size(105, 20)
    Me.LuePartCode.TabIndex = 32
    '
    'LblPartCode
    '
    Me.LblPartCode.Location = New System.Drawing.Point(193, 146)
    Me.LblPartCode.Name = "LblPartCode"
    Me.LblPartCode.Size = New System.Drawing.Size(34, 17)
    Me.LblPartCode.TabIndex = 29
    Me.LblPartCode.Text = "Item :"
    Me.LblPartCode.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'LblCustPoNo
    '
    Me.LblCustPoNo.Location = New System.Drawing.Point(8, 145)
    Me.LblCustPoNo.Name = "LblCustPoNo"
    Me.LblCustPoNo.Size = New System.Drawing.Size(84, 17)
    Me.LblCustPoNo.TabIndex = 30
    Me.LblCustPoNo.Text = "Cust P/O No. :"
    Me.LblCustPoNo.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'LuePackStyle
    '
    Me.LuePackStyle.EnterMoveNextControl = True
    Me.LuePackStyle.Location = New System.Drawing.Point(722, 141)
    Me.LuePackStyle.Name = "LuePackStyle"
    Me.LuePackStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.LuePackStyle.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PACK_TYPE", "Pack Style", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DETAIL", "Name", 40)})
    Me.LuePackStyle.Properties.DisplayMember = "PACK_TYPE"
    Me.LuePackStyle.Properties.NullText = ""
    Me.LuePackStyle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
    Me.LuePackStyle.Properties.ValueMember = "PACK_TYPE"
    Me.LuePackStyle.Size = New System.Drawing.Size(103, 20)
    Me.LuePackStyle.TabIndex = 2
    '
    'BtnReset
    '
    Me.BtnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnReset.Location = New System.Drawing.Point(900, 140)
    Me.BtnReset.Name = "BtnReset"
    Me.BtnReset.Size = New System.Drawing.Size(85, 22)
    Me.BtnReset.TabIndex = 4
    Me.BtnReset.Text = "Clear Packing"
    '
    'BtnSetPack
    '
    Me.BtnSetPack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.BtnSetPack.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnSetPack.Appearance.Options.UseFont = True
    Me.BtnSetPack.Location = New System.Drawing.Point(831, 140)
    Me.BtnSetPack.Name = "BtnSetPack"
    Me.BtnSetPack.Size = New System.Drawing.Size(63, 22)
    Me.BtnSetPack.TabIndex = 3
    Me.BtnSetPack.Text = "Set Pack"
    '
    'SpnKeepPack
    '
    Me.SpnKeepPack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.SpnKeepPack.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.SpnKeepPack.EnterMoveNextControl = True
    Me.SpnKeepPack.Location = New System.Drawing.Point(473, 141)
    Me.SpnKeepPack.Name = "SpnKeepPack"
    Me.SpnKeepPack.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.SpnKeepPack.Properties.DisplayFormat.FormatString = "d"
    Me.SpnKeepPack.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.SpnKeepPack.Properties.EditFormat.FormatString = "d"
    Me.SpnKeepPack.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.SpnKeepPack.Properties.Mask.EditMask = "d"
    Me.SpnKeepPack.Properties.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
    Me.SpnKeepPack.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.SpnKeepPack.Size = New System.Drawing.Size(42, 20)
    Me.SpnKeepPack.TabIndex = 0
    '
    'Label25
    '
    Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label25.Location = New System.Drawing.Point(636, 144)
    Me.Label25.Name = "Label25"
    Me.Label25.Size = New System.Drawing.Size(85, 16)
    Me.Label25.TabIndex = 20
    Me.Label25.Text = "Packing Style :"
    Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'LblKeepPack
    '
    Me.LblKeepPack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.LblKeepPack.Location = New System.Drawing.Point(395, 145)
    Me.LblKeepPack.Name = "LblKeepPack"
    Me.LblKeepPack.Size = New System.Drawing.Size(77, 16)
    Me.LblKeepPack.TabIndex = 20
    Me.LblKeepPack.Text = "Keep Pack :"
    Me.LblKeepPack.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'SpnPack
    '
    Me.SpnPack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.SpnPack.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.SpnPack.EnterMoveNextControl = True
    Me.SpnPack.Location = New System.Drawing.Point(581, 141)
    Me.SpnPack.Name = "SpnPack"
    Me.SpnPack.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.SpnPack.Properties.DisplayFormat.FormatString = "d"
    Me.SpnPack.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.SpnPack.Properties.EditFormat.FormatString = "d"
    Me.SpnPack.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.SpnPack.Properties.Mask.EditMask = "d"
    Me.SpnPack.Properties.MaxValue = New Decimal(New Integer() {50, 0, 0, 0})
    Me.SpnPack.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.SpnPack.Size = New System.Drawing.Size(44, 20)
    Me.SpnPack.TabIndex = 1
    '
    'Label13
    '
    Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.Label13.Location = New System.Drawing.Point(512, 145)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(68, 16)
    Me.Label13.TabIndex = 20
    Me.Label13.Text = "Split Pack :"
    Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'GridControl1
    '
    Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GridControl1.DataMember = "SLIT_ITEM"
    Me.GridControl1.DataSource = Me.DataSet1
    Me.GridControl1.EmbeddedNavigator.Name = ""
    Me.GridControl1.Location = New System.Drawing.Point(4, 23)
    Me.GridControl1.MainView = Me.GridView1
    Me.GridControl1.Name = "GridControl1"
    Me.GridControl1.Size = New System.Drawing.Size(981, 115)
    Me.GridControl1.TabIndex = 0
    Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'GridView1
    '
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colRESULT_TYPE, Me.colTEMP_MAT_NO, Me.colCUST_PO_NO, Me.colPART_CODE, Me.colSIZE, Me.colCUT_W, Me.colID, Me.colOD, Me.colGAIN_PC, Me.colGAIN_WT, Me.colDELI_PC, Me.colDELI_WT, Me.col_LimitW, Me.col_LimitT, Me.col_CAMBER, Me.colBURR, Me.colCUT_REMARK})
    Me.GridView1.GridControl = Me.GridControl1
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsCustomization.AllowColumnMoving = False
    Me.GridView1.OptionsCustomization.AllowFilter = False
    Me.GridView1.OptionsCustomization.AllowGroup = False
    Me.GridView1.OptionsCustomization.AllowSort = False
    Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
    Me.GridView1.OptionsView.ColumnAutoWidth = False
    Me.GridView1.OptionsView.ShowDetailButtons = False
    Me.GridView1.OptionsView.ShowGroupPanel = False
    Me.GridView1.OptionsView.ShowIndicator = False
    '
    'colITEM
    '
    Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colITEM.AppearanceHeader.Options.UseFont = True
    Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
    Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colITEM.Caption = "Item"
    Me.colITEM.FieldName = "ITEM"
    Me.colITEM.Name = "colITEM"
    Me.colITEM.OptionsColumn.AllowEdit = False
    Me.colITEM.Visible = True
    Me.colITEM.VisibleIndex = 0
    Me.colITEM.Width = 51
    '
    'colRESULT_TYPE
    '
    Me.colRESULT_TYPE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colRESULT_TYPE.AppearanceHeader.Options.UseFont = True
    Me.colRESULT_TYPE.AppearanceHeader.Options.UseTextOptions = True
    Me.colRESULT_TYPE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colRESULT_TYPE.Caption = "Result As"
    Me.colRESULT_TYPE.FieldName = "RESULT_TYPE"
    Me.colRESULT_TYPE.Name = "colRESULT_TYPE"
    Me.colRESULT_TYPE.OptionsColumn.AllowEdit = False
    Me.colRESULT_TYPE.Visible = True
    Me.colRESULT_TYPE.VisibleIndex = 1
    Me.colRESULT_TYPE.Width = 104
    '
    'colTEMP_MAT_NO
    '
    Me.colTEMP_MAT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colTEMP_MAT_NO.AppearanceHeader.Options.UseFont = True
    Me.colTEMP_MAT_NO.AppearanceHeader.Options.UseTextOptions = True
    Me.colTEMP_MAT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colTEMP_MAT_NO.Caption = "Temp Mat No."
    Me.colTEMP_MAT_NO.FieldName = "TEMP_MAT_NO"
    Me.colTEMP_MAT_NO.Name = "colTEMP_MAT_NO"
    Me.colTEMP_MAT_NO.OptionsColumn.AllowEdit = False
    Me.colTEMP_MAT_NO.Visible = True
    Me.colTEMP_MAT_NO.VisibleIndex = 2
    Me.colTEMP_MAT_NO.Width = 90
    '
    'colCUST_PO_NO
    '
    Me.colCUST_PO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colCUST_PO_NO.AppearanceHeader.Options.UseFont = True
    Me.colCUST_PO_NO.AppearanceHeader.Options.UseTextOptions = True
    Me.colCUST_PO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colCUST_PO_NO.Caption = "Cust P/O No."
    Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
    Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
    Me.colCUST_PO_NO.OptionsColumn.AllowEdit = False
    Me.colCUST_PO_NO.Visible = True
    Me.colCUST_PO_NO.VisibleIndex = 3
    Me.colCUST_PO_NO.Width = 81
    '
    'colPART_CODE
    '
    Me.colPART_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colPART_CODE.AppearanceHeader.Options.UseFont = True
    Me.colPART_CODE.AppearanceHeader.Options.UseTextOptions = True
    Me.colPART_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colPART_CODE.Caption = "Part Code"
    Me.colPART_CODE.FieldName = "PART_CODE"
    Me.colPART_CODE.Name = "colPART_CODE"
    Me.colPART_CODE.OptionsColumn.AllowEdit = False
    Me.colPART_CODE.Visible = True
    Me.colPART_CODE.VisibleIndex = 4
    Me.colPART_CODE.Width = 84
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
    Me.colSIZE.Visible = True
    Me.colSIZE.VisibleIndex = 5
    Me.colSIZE.Width = 120
    '
    'colCUT_W
    '
    Me.colCUT_W.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colCUT_W.AppearanceHeader.Options.UseFont = True
    Me.colCUT_W.AppearanceHeader.Options.UseTextOptions = True
    Me.colCUT_W.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colCUT_W.Caption = "Cut W"
    Me.colCUT_W.FieldName = "CUT_W"
    Me.colCUT_W.Name = "colCUT_W"
    Me.colCUT_W.OptionsColumn.AllowEdit = False
    Me.colCUT_W.Visible = True
    Me.colCUT_W.VisibleIndex = 6
    Me.colCUT_W.Width = 47
    '
    'colID
    '
    Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colID.AppearanceHeader.Options.UseFont = True
    Me.colID.AppearanceHeader.Options.UseTextOptions = True
    Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colID.Caption = "ID"
    Me.colID.FieldName = "ID"
    Me.colID.Name = "colID"
    Me.colID.OptionsColumn.AllowEdit = False
    Me.colID.Visible = True
    Me.colID.VisibleIndex = 7
    Me.colID.Width = 47
    '
    'colOD
    '
    Me.colOD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colOD.AppearanceHeader.Options.UseFont = True
    Me.colOD.AppearanceHeader.Options.UseTextOptions = True
    Me.colOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colOD.Caption = "OD"
    Me.colOD.FieldName = "OD"
    Me.colOD.Name = "colOD"
    Me.colOD.OptionsColumn.AllowEdit = False
    Me.colOD.Visible = True
    Me.colOD.VisibleIndex = 8
    Me.colOD.Width = 45
    '
    'colGAIN_PC
    '
    Me.colGAIN_PC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colGAIN_PC.AppearanceHeader.Options.UseFont = True
    Me.colGAIN_PC.AppearanceHeader.Options.UseTextOptions = True
    Me.colGAIN_PC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colGAIN_PC.Caption = "Gain PC"
    Me.colGAIN_PC.FieldName = "GAIN_PC"
    Me.colGAIN_PC.Name = "colGAIN_PC"
    Me.colGAIN_PC.OptionsColumn.AllowEdit = False
    Me.colGAIN_PC.Visible = True
    Me.colGAIN_PC.VisibleIndex = 9
    Me.colGAIN_PC.Width = 61
    '
    'colGAIN_WT
    '
    Me.colGAIN_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colGAIN_WT.AppearanceHeader.Options.UseFont = True
    Me.colGAIN_WT.AppearanceHeader.Options.UseTextOptions = True
    Me.colGAIN_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colGAIN_WT.Caption = "Gain Wt"
    Me.colGAIN_WT.FieldName = "GAIN_WT"
    Me.colGAIN_WT.Name = "colGAIN_WT"
    Me.colGAIN_WT.OptionsColumn.AllowEdit = False
    Me.colGAIN_WT.Visible = True
    Me.colGAIN_WT.VisibleIndex = 10
    Me.colGAIN_WT.Width = 64
    '
    'colDELI_PC
    '
    Me.colDELI_PC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colDELI_PC.AppearanceHeader.Options.UseFont = True
    Me.colDELI_PC.AppearanceHeader.Options.UseTextOptions = True
    Me.colDELI_PC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colDELI_PC.Caption = "Delivery PC"
    Me.colDELI_PC.FieldName = "DELI_PC"
    Me.colDELI_PC.Name = "colDELI_PC"
    Me.colDELI_PC.OptionsColumn.AllowEdit = False
    Me.colDELI_PC.Visible = True
    Me.colDELI_PC.VisibleIndex = 11
    Me.colDELI_PC.Width = 80
    '
    'colDELI_WT
    '
    Me.colDELI_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colDELI_WT.AppearanceHeader.Options.UseFont = True
    Me.colDELI_WT.AppearanceHeader.Options.UseTextOptions = True
    Me.colDELI_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colDELI_WT.Caption = "Delivery Wt"
    Me.colDELI_WT.FieldName = "DELI_WT"
    Me.colDELI_WT.Name = "colDELI_WT"
    Me.colDELI_WT.OptionsColumn.AllowEdit = False
    Me.colDELI_WT.Visible = True
    Me.colDELI_WT.VisibleIndex = 12
    Me.colDELI_WT.Width = 79
    '
    'col_LimitW
    '
    Me.col_LimitW.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.col_LimitW.AppearanceHeader.Options.UseFont = True
    Me.col_LimitW.Caption = "limit W"
    Me.col_LimitW.FieldName = "LIMIT_W"
    Me.col_LimitW.Name = "col_LimitW"
    Me.col_LimitW.Visible = True
    Me.col_LimitW.VisibleIndex = 13
    '
    'col_LimitT
    '
    Me.col_LimitT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.col_LimitT.AppearanceHeader.Options.UseFont = True
    Me.col_LimitT.Caption = "limit T"
    Me.col_LimitT.FieldName = "LIMIT_T"
    Me.col_LimitT.Name = "col_LimitT"
    Me.col_LimitT.Visible = True
    Me.col_LimitT.VisibleIndex = 14
    '
    'col_CAMBER
    '
    Me.col_CAMBER.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.col_CAMBER.AppearanceHeader.Options.UseFont = True
    Me.col_CAMBER.Caption = "Camber"
    Me.col_CAMBER.FieldName = "CAMBER"
    Me.col_CAMBER.Name = "col_CAMBER"
    Me.col_CAMBER.Visible = True
    Me.col_CAMBER.VisibleIndex = 15
    '
    'colBURR
    '
    Me.colBURR.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colBURR.AppearanceHeader.Options.UseFont = True
    Me.colBURR.Caption = "Burr"
    Me.colBURR.FieldName = "BURR"
    Me.colBURR.Name = "colBURR"
    Me.colBURR.Visible = True
    Me.colBURR.VisibleIndex = 16
    Me.colBURR.Width = 52
    '
    'colCUT_REMARK
    '
    Me.colCUT_REMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.colCUT_REMARK.AppearanceHeader.Options.UseFont = True
    Me.colCUT_REMARK.Caption = "Cut Remark"
    Me.colCUT_REMARK.FieldName = "CUT_REMARK"
    Me.colCUT_REMARK.Name = "colCUT_REMARK"
    Me.colCUT_REMARK.Visible = True
    Me.colCUT_REMARK.VisibleIndex = 17
    Me.colCUT_REMARK.Width = 150
    '
    'XtraTabPage2
    '
    Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
    Me.XtraTabPage2.Controls.Add(Me.BtnView)
    Me.XtraTabPage2.Name = "XtraTabPage2"
    Me.XtraTabPage2.PageVisible = False
    Me.XtraTabPage2.Size = New System.Drawing.Size(997, 357)
    Me.XtraTabPage2.Text = "Print Cutting Order"
    '
    'ReportViewerMini1
    '
    Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
    Me.ReportViewerMini1.Name = "ReportViewerMini1"
    Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 357)
    Me.ReportViewerMini1.TabIndex = 0
    '
    'BtnView
    '
    Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnView.Appearance.Options.UseFont = True
    Me.BtnView.Location = New System.Drawing.Point(887, 3)
    Me.BtnView.Name = "BtnView"
    Me.BtnView.Size = New System.Drawing.Size(107, 41)
    Me.BtnView.TabIndex = 6
    Me.BtnView.Text = "VIEW REPORT"
    '
    'XtraTabPage4
    '
    Me.XtraTabPage4.Controls.Add(Me.ReportViewerMini2)
    Me.XtraTabPage4.Controls.Add(Me.BtnView2)
    Me.XtraTabPage4.Name = "XtraTabPage4"
    Me.XtraTabPage4.Size = New System.Drawing.Size(997, 357)
    Me.XtraTabPage4.Text = "Print Cutting Order (New)"
    '
    'ReportViewerMini2
    '
    Me.ReportViewerMini2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ReportViewerMini2.Location = New System.Drawing.Point(1, 0)
    Me.ReportViewerMini2.Name = "ReportViewerMini2"
    Me.ReportViewerMini2.Size = New System.Drawing.Size(882, 357)
    Me.ReportViewerMini2.TabIndex = 7
    '
    'BtnView2
    '
    Me.BtnView2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnView2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnView2.Appearance.Options.UseFont = True
    Me.BtnView2.Location = New System.Drawing.Point(888, 3)
    Me.BtnView2.Name = "BtnView2"
    Me.BtnView2.Size = New System.Drawing.Size(107, 41)
    Me.BtnView2.TabIndex = 8
    Me.BtnView2.Text = "VIEW REPORT"
    '
    'XtraTabPage3
    '
    Me.XtraTabPage3.Controls.Add(Me.BtnPrintCoilLabel2D)
    Me.XtraTabPage3.Controls.Add(Me.BtnPreview1A4)
    Me.XtraTabPage3.Controls.Add(Me.SimpleButton2)
    Me.XtraTabPage3.Controls.Add(Me.SimpleButton1)
    Me.XtraTabPage3.Controls.Add(Me.BtnPreview3)
    Me.XtraTabPage3.Controls.Add(Me.BtnPreview2A4)
    Me.XtraTabPage3.Controls.Add(Me.BtnPreview2)
    Me.XtraTabPage3.Controls.Add(Me.BtnPreview1)
    Me.XtraTabPage3.Name = "XtraTabPage3"
    Me.XtraTabPage3.Size = New System.Drawing.Size(997, 357)
    Me.XtraTabPage3.Text = "Print Label"
    '
    'BtnPrintCoilLabel2D
    '
    Me.BtnPrintCoilLabel2D.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPrintCoilLabel2D.Appearance.Options.UseFont = True
    Me.BtnPrintCoilLabel2D.Location = New System.Drawing.Point(367, 112)
    Me.BtnPrintCoilLabel2D.Name = "BtnPrintCoilLabel2D"
    Me.BtnPrintCoilLabel2D.Size = New System.Drawing.Size(250, 41)
    Me.BtnPrintCoilLabel2D.TabIndex = 8
    Me.BtnPrintCoilLabel2D.Text = "PREVIEW COIL LABEL 2D"
    '
    'BtnPreview1A4
    '
    Me.BtnPreview1A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPreview1A4.Appearance.Options.UseFont = True
    Me.BtnPreview1A4.Location = New System.Drawing.Point(367, 18)
    Me.BtnPreview1A4.Name = "BtnPreview1A4"
    Me.BtnPreview1A4.Size = New System.Drawing.Size(83, 41)
    Me.BtnPreview1A4.TabIndex = 7
    Me.BtnPreview1A4.Text = "A4 SIZE"
    '
    'SimpleButton2
    '
    Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton2.Appearance.Options.UseFont = True
    Me.SimpleButton2.Location = New System.Drawing.Point(111, 206)
    Me.SimpleButton2.Name = "SimpleButton2"
    Me.SimpleButton2.Size = New System.Drawing.Size(250, 41)
    Me.SimpleButton2.TabIndex = 6
    Me.SimpleButton2.Text = "PREVIEW SCRAP RETURN LABEL"
    '
    'SimpleButton1
    '
    Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.SimpleButton1.Appearance.Options.UseFont = True
    Me.SimpleButton1.Location = New System.Drawing.Point(111, 159)
    Me.SimpleButton1.Name = "SimpleButton1"
    Me.SimpleButton1.Size = New System.Drawing.Size(250, 41)
    Me.SimpleButton1.TabIndex = 5
    Me.SimpleButton1.Text = "PREVIEW SCRAP LABEL"
    '
    'BtnPreview3
    '
    Me.BtnPreview3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPreview3.Appearance.Options.UseFont = True
    Me.BtnPreview3.Location = New System.Drawing.Point(111, 112)
    Me.BtnPreview3.Name = "BtnPreview3"
    Me.BtnPreview3.Size = New System.Drawing.Size(250, 41)
    Me.BtnPreview3.TabIndex = 4
    Me.BtnPreview3.Text = "PREVIEW COIL LABEL"
    '
    'BtnPreview2A4
    '
    Me.BtnPreview2A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPreview2A4.Appearance.Options.UseFont = True
    Me.BtnPreview2A4.Location = New System.Drawing.Point(367, 65)
    Me.BtnPreview2A4.Name = "BtnPreview2A4"
    Me.BtnPreview2A4.Size = New System.Drawing.Size(83, 41)
    Me.BtnPreview2A4.TabIndex = 4
    Me.BtnPreview2A4.Text = "A4 SIZE"
    '
    'BtnPreview2
    '
    Me.BtnPreview2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPreview2.Appearance.Options.UseFont = True
    Me.BtnPreview2.Location = New System.Drawing.Point(111, 65)
    Me.BtnPreview2.Name = "BtnPreview2"
    Me.BtnPreview2.Size = New System.Drawing.Size(250, 41)
    Me.BtnPreview2.TabIndex = 4
    Me.BtnPreview2.Text = "PREVIEW TEMP F/G LABEL"
    '
    'BtnPreview1
    '
    Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPreview1.Appearance.Options.UseFont = True
    Me.BtnPreview1.Location = New System.Drawing.Point(111, 18)
    Me.BtnPreview1.Name = "BtnPreview1"
    Me.BtnPreview1.Size = New System.Drawing.Size(250, 41)
    Me.BtnPreview1.TabIndex = 4
    Me.BtnPreview1.Text = "PREVIEW TEMP MATERIAL LABEL"
    '
    'GroupControl4
    '
    Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupControl4.AppearanceCaption.Options.UseFont = True
    Me.GroupControl4.Controls.Add(Me.ChkWholCoil)
    Me.GroupControl4.Controls.Add(Me.Label31)
    Me.GroupControl4.Controls.Add(Me.TbxMatSpec)
    Me.GroupControl4.Controls.Add(Me.Label3)
    Me.GroupControl4.Controls.Add(Me.TbxPalleteNo)
    Me.GroupControl4.Controls.Add(Me.TbxPONo)
    Me.GroupControl4.Controls.Add(Me.Label15)
    Me.GroupControl4.Controls.Add(Me.Label7)
    Me.GroupControl4.Controls.Add(Me.Label8)
    Me.GroupControl4.Controls.Add(Me.Label60)
    Me.GroupControl4.Controls.Add(Me.Label28)
    Me.GroupControl4.Controls.Add(Me.Label45)
    Me.GroupControl4.Controls.Add(Me.Label41)
    Me.GroupControl4.Controls.Add(Me.Label40)
    Me.GroupControl4.Controls.Add(Me.Label42)
    Me.GroupControl4.Controls.Add(Me.Label46)
    Me.GroupControl4.Controls.Add(Me.Label43)
    Me.GroupControl4.Controls.Add(Me.TbxCondition)
    Me.GroupControl4.Controls.Add(Me.TbxMatSize)
    Me.GroupControl4.Controls.Add(Me.TbxUseL)
    Me.GroupControl4.Controls.Add(Me.TbxUseQty)
    Me.GroupControl4.Controls.Add(Me.TbxScrapTo)
    Me.GroupControl4.Controls.Add(Me.TbxUseWt)
    Me.GroupControl4.Controls.Add(Me.TbxMatRemainQty)
    Me.GroupControl4.Controls.Add(Me.TbxCutL)
    Me.GroupControl4.Controls.Add(Me.TbxMatRemainWt)
    Me.GroupControl4.Controls.Add(Me.Label9)
    Me.GroupControl4.Controls.Add(Me.TbxMatID)
    Me.GroupControl4.Controls.Add(Me.TbxMatTemper)
    Me.GroupControl4.Controls.Add(Me.Label59)
    Me.GroupControl4.Controls.Add(Me.TbxMatOD)
    Me.GroupControl4.Controls.Add(Me.Label27)
    Me.GroupControl4.Controls.Add(Me.TbxEYE)
    Me.GroupControl4.Controls.Add(Me.TbxMatAlloy)
    Me.GroupControl4.Controls.Add(Me.Label44)
    Me.GroupControl4.Location = New System.Drawing.Point(13, 224)
    Me.GroupControl4.Name = "GroupControl4"
    Me.GroupControl4.Size = New System.Drawing.Size(991, 101)
    Me.GroupControl4.TabIndex = 2
    Me.GroupControl4.Text = "Use Material"
    '
    'ChkWholCoil
    '
    Me.ChkWholCoil.Location = New System.Drawing.Point(872, 74)
    Me.ChkWholCoil.Name = "ChkWholCoil"
    Me.ChkWholCoil.Properties.Appearance.ForeColor = System.Drawing.Color.MediumSeaGreen
    Me.ChkWholCoil.Properties.Appearance.Options.UseForeColor = True
    Me.ChkWholCoil.Properties.Caption = "Use Whole Coil"
    Me.ChkWholCoil.Size = New System.Drawing.Size(95, 19)
    Me.ChkWholCoil.TabIndex = 28
    '
    'Label31
    '
    Me.Label31.Location = New System.Drawing.Point(718, 77)
    Me.Label31.Name = "Label31"
    Me.Label31.Size = New System.Drawing.Size(63, 16)
    Me.Label31.TabIndex = 26
    Me.Label31.Text = "EYE :"
    Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxMatSpec
    '
    Me.TbxMatSpec.Location = New System.Drawing.Point(608, 22)
    Me.TbxMatSpec.Name = "TbxMatSpec"
    Me.TbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TbxMatSpec.Properties.Appearance.Options.UseBackColor = True
    Me.TbxMatSpec.Properties.ReadOnly = True
    Me.TbxMatSpec.Size = New System.Drawing.Size(103, 20)
    Me.TbxMatSpec.TabIndex = 3
    Me.TbxMatSpec.TabStop = False
    '
    'Label3
    '
    Me.Label3.Location = New System.Drawing.Point(543, 77)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(59, 17)
    Me.Label3.TabIndex = 24
    Me.Label3.Text = "Scrap To :"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxPalleteNo
    '
    Me.TbxPalleteNo.Location = New System.Drawing.Point(107, 23)
    Me.TbxPalleteNo.Name = "TbxPalleteNo"
    Me.TbxPalleteNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TbxPalleteNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TbxPalleteNo.Properties.Appearance.Options.UseBackColor = True
    Me.TbxPalleteNo.Properties.Appearance.Options.UseFont = True
    Me.TbxPalleteNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
    Me.TbxPalleteNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
    Me.TbxPalleteNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
    Me.TbxPalleteNo.Properties.Mask.ShowPlaceHolders = False
    Me.TbxPalleteNo.Properties.ReadOnly = True
    Me.TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
    Me.TbxPalleteNo.TabIndex = 5
    Me.TbxPalleteNo.TabStop = False
    '
    'TbxPONo
    '
    Me.TbxPONo.Location = New System.Drawing.Point(107, 48)
    Me.TbxPONo.Name = "TbxPONo"
    Me.TbxPONo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TbxPONo.Properties.Appearance.Options.UseFont = True
    Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
    Me.TbxPONo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
    Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
    Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
    Me.TbxPONo.Properties.ReadOnly = True
    Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
    Me.TbxPONo.TabIndex = 5
    Me.TbxPONo.TabStop = False
    '
    'Label15
    '
    Me.Label15.Location = New System.Drawing.Point(239, 78)
    Me.Label15.Name = "Label15"
    Me.Label15.Size = New System.Drawing.Size(71, 17)
    Me.Label15.TabIndex = 24
    Me.Label15.Text = "Cut L :"
    Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label7
    '
    Me.Label7.Location = New System.Drawing.Point(397, 77)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(49, 17)
    Me.Label7.TabIndex = 24
    Me.Label7.Text = "Use L :"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label8
    '
    Me.Label8.Location = New System.Drawing.Point(394, 26)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(52, 17)
    Me.Label8.TabIndex = 24
    Me.Label8.Text = "Use Qty :"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label60
    '
    Me.Label60.Location = New System.Drawing.Point(239, 26)
    Me.Label60.Name = "Label60"
    Me.Label60.Size = New System.Drawing.Size(71, 17)
    Me.Label60.TabIndex = 24
    Me.Label60.Text = "Remain Qty :"
    Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label28
    '
    Me.Label28.Location = New System.Drawing.Point(859, 25)
    Me.Label28.Name = "Label28"
    Me.Label28.Size = New System.Drawing.Size(34, 16)
    Me.Label28.TabIndex = 24
    Me.Label28.Text = "ID :"
    Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label45
    '
    Me.Label45.Location = New System.Drawing.Point(715, 26)
    Me.Label45.Name = "Label45"
    Me.Label45.Size = New System.Drawing.Size(66, 16)
    Me.Label45.TabIndex = 24
    Me.Label45.Text = "TEMPER :"
    Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label41
    '
    Me.Label41.Location = New System.Drawing.Point(22, 52)
    Me.Label41.Name = "Label41"
    Me.Label41.Size = New System.Drawing.Size(83, 16)
    Me.Label41.TabIndex = 9
    Me.Label41.Text = "Purchase No. :"
    Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label40
    '
    Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
    Me.Label40.Location = New System.Drawing.Point(32, 27)
    Me.Label40.Name = "Label40"
    Me.Label40.Size = New System.Drawing.Size(69, 16)
    Me.Label40.TabIndex = 7
    Me.Label40.Text = "Pallete No. :"
    Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label42
    '
    Me.Label42.Location = New System.Drawing.Point(559, 26)
    Me.Label42.Name = "Label42"
    Me.Label42.Size = New System.Drawing.Size(43, 16)
    Me.Label42.TabIndex = 21
    Me.Label42.Text = "Spec :"
    Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label46
    '
    Me.Label46.Location = New System.Drawing.Point(38, 78)
    Me.Label46.Name = "Label46"
    Me.Label46.Size = New System.Drawing.Size(63, 16)
    Me.Label46.TabIndex = 22
    Me.Label46.Text = "Condition :"
    Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label43
    '
    Me.Label43.Location = New System.Drawing.Point(559, 52)
    Me.Label43.Name = "Label43"
    Me.Label43.Size = New System.Drawing.Size(43, 16)
    Me.Label43.TabIndex = 22
    Me.Label43.Text = "Size :"
    Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxCondition
    '
    Me.TbxCondition.Location = New System.Drawing.Point(107, 74)
    Me.TbxCondition.Name = "TbxCondition"
    Me.TbxCondition.Properties.ReadOnly = True
    Me.TbxCondition.Size = New System.Drawing.Size(116, 20)
    Me.TbxCondition.TabIndex = 10
    Me.TbxCondition.TabStop = False
    '
    'TbxMatSize
    '
    Me.TbxMatSize.Location = New System.Drawing.Point(608, 48)
    Me.TbxMatSize.Name = "TbxMatSize"
    Me.TbxMatSize.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TbxMatSize.Properties.Appearance.Options.UseBackColor = True
    Me.TbxMatSize.Properties.ReadOnly = True
    Me.TbxMatSize.Size = New System.Drawing.Size(103, 20)
    Me.TbxMatSize.TabIndex = 8
    Me.TbxMatSize.TabStop = False
    '
    'TbxUseL
    '
    Me.TbxUseL.Location = New System.Drawing.Point(452, 73)
    Me.TbxUseL.Name = "TbxUseL"
    Me.TbxUseL.Properties.Mask.EditMask = "f2"
    Me.TbxUseL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
    Me.TbxUseL.Properties.ReadOnly = True
    Me.TbxUseL.Size = New System.Drawing.Size(88, 20)
    Me.TbxUseL.TabIndex = 12
    Me.TbxUseL.TabStop = False
    '
    'TbxUseQty
    '
    Me.TbxUseQty.Location = New System.Drawing.Point(452, 22)
    Me.TbxUseQty.Name = "TbxUseQty"
    Me.TbxUseQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TbxUseQty.Properties.Appearance.Options.UseBackColor = True
    Me.TbxUseQty.Properties.Mask.EditMask = "d"
    Me.TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
    Me.TbxUseQty.Properties.ReadOnly = True
    Me.TbxUseQty.Size = New System.Drawing.Size(88, 20)
    Me.TbxUseQty.TabIndex = 2
    Me.TbxUseQty.TabStop = False
    '
    'TbxScrapTo
    '
    Me.TbxScrapTo.Location = New System.Drawing.Point(608, 73)
    Me.TbxScrapTo.Name = "TbxScrapTo"
    Me.TbxScrapTo.Properties.ReadOnly = True
    Me.TbxScrapTo.Size = New System.Drawing.Size(103, 20)
    Me.TbxScrapTo.TabIndex = 13
    Me.TbxScrapTo.TabStop = False
    '
    'TbxUseWt
    '
    Me.TbxUseWt.Location = New System.Drawing.Point(452, 48)
    Me.TbxUseWt.Name = "TbxUseWt"
    Me.TbxUseWt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TbxUseWt.Properties.Appearance.Options.UseBackColor = True
    Me.TbxUseWt.Properties.ReadOnly = True
    Me.TbxUseWt.Size = New System.Drawing.Size(88, 20)
    Me.TbxUseWt.TabIndex = 7
    Me.TbxUseWt.TabStop = False
    '
    'TbxMatRemainQty
    '
    Me.TbxMatRemainQty.Location = New System.Drawing.Point(316, 22)
    Me.TbxMatRemainQty.Name = "TbxMatRemainQty"
    Me.TbxMatRemainQty.Properties.ReadOnly = True
    Me.TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
    Me.TbxMatRemainQty.TabIndex = 1
    Me.TbxMatRemainQty.TabStop = False
    '
    'TbxCutL
    '
    Me.TbxCutL.Location = New System.Drawing.Point(316, 73)
    Me.TbxCutL.Name = "TbxCutL"
    Me.TbxCutL.Properties.ReadOnly = True
    Me.TbxCutL.Size = New System.Drawing.Size(64, 20)
    Me.TbxCutL.TabIndex = 6
    Me.TbxCutL.TabStop = False
    '
    'TbxMatRemainWt
    '
    Me.TbxMatRemainWt.Location = New System.Drawing.Point(316, 48)
    Me.TbxMatRemainWt.Name = "TbxMatRemainWt"
    Me.TbxMatRemainWt.Properties.ReadOnly = True
    Me.TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
    Me.TbxMatRemainWt.TabIndex = 6
    Me.TbxMatRemainWt.TabStop = False
    '
    'Label9
    '
    Me.Label9.Location = New System.Drawing.Point(394, 52)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(52, 16)
    Me.Label9.TabIndex = 20
    Me.Label9.Text = "Use Wt :"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxMatID
    '
    Me.TbxMatID.Location = New System.Drawing.Point(895, 22)
    Me.TbxMatID.Name = "TbxMatID"
    Me.TbxMatID.Properties.ReadOnly = True
    Me.TbxMatID.Size = New System.Drawing.Size(49, 20)
    Me.TbxMatID.TabIndex = 4
    Me.TbxMatID.TabStop = False
    '
    'TbxMatTemper
    '
    Me.TbxMatTemper.Location = New System.Drawing.Point(787, 22)
    Me.TbxMatTemper.Name = "TbxMatTemper"
    Me.TbxMatTemper.Properties.ReadOnly = True
    Me.TbxMatTemper.Size = New System.Drawing.Size(66, 20)
    Me.TbxMatTemper.TabIndex = 4
    Me.TbxMatTemper.TabStop = False
    '
    'Label59
    '
    Me.Label59.Location = New System.Drawing.Point(244, 52)
    Me.Label59.Name = "Label59"
    Me.Label59.Size = New System.Drawing.Size(66, 16)
    Me.Label59.TabIndex = 20
    Me.Label59.Text = "Remain Wt :"
    Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxMatOD
    '
    Me.TbxMatOD.Location = New System.Drawing.Point(895, 48)
    Me.TbxMatOD.Name = "TbxMatOD"
    Me.TbxMatOD.Properties.ReadOnly = True
    Me.TbxMatOD.Size = New System.Drawing.Size(49, 20)
    Me.TbxMatOD.TabIndex = 9
    Me.TbxMatOD.TabStop = False
    '
    'Label27
    '
    Me.Label27.Location = New System.Drawing.Point(859, 51)
    Me.Label27.Name = "Label27"
    Me.Label27.Size = New System.Drawing.Size(34, 16)
    Me.Label27.TabIndex = 20
    Me.Label27.Text = "OD :"
    Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxEYE
    '
    Me.TbxEYE.Location = New System.Drawing.Point(787, 73)
    Me.TbxEYE.Name = "TbxEYE"
    Me.TbxEYE.Properties.ReadOnly = True
    Me.TbxEYE.Size = New System.Drawing.Size(66, 20)
    Me.TbxEYE.TabIndex = 9
    Me.TbxEYE.TabStop = False
    '
    'TbxMatAlloy
    '
    Me.TbxMatAlloy.Location = New System.Drawing.Point(787, 48)
    Me.TbxMatAlloy.Name = "TbxMatAlloy"
    Me.TbxMatAlloy.Properties.ReadOnly = True
    Me.TbxMatAlloy.Size = New System.Drawing.Size(66, 20)
    Me.TbxMatAlloy.TabIndex = 9
    Me.TbxMatAlloy.TabStop = False
    '
    'Label44
    '
    Me.Label44.Location = New System.Drawing.Point(715, 52)
    Me.Label44.Name = "Label44"
    Me.Label44.Size = New System.Drawing.Size(66, 16)
    Me.Label44.TabIndex = 20
    Me.Label44.Text = "ALLOY :"
    Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'BtnSave
    '
    Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnSave.Appearance.Options.UseFont = True
    Me.BtnSave.Location = New System.Drawing.Point(899, 56)
    Me.BtnSave.Name = "BtnSave"
    Me.BtnSave.Size = New System.Drawing.Size(107, 41)
    Me.BtnSave.TabIndex = 4
    Me.BtnSave.Text = "SAVE"
    '
    'PanelControl2
    '
    Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PanelControl2.Controls.Add(Me.tbxBurr)
    Me.PanelControl2.Controls.Add(Me.Label29)
    Me.PanelControl2.Controls.Add(Me.TbxLimitL)
    Me.PanelControl2.Controls.Add(Me.Label26)
    Me.PanelControl2.Controls.Add(Me.TbxIssueBy)
    Me.PanelControl2.Controls.Add(Me.Label22)
    Me.PanelControl2.Controls.Add(Me.Label21)
    Me.PanelControl2.Controls.Add(Me.TbxRemark)
    Me.PanelControl2.Controls.Add(Me.LueSpool)
    Me.PanelControl2.Controls.Add(Me.CboUncoiler)
    Me.PanelControl2.Controls.Add(Me.TbxOrderRefNo)
    Me.PanelControl2.Controls.Add(Me.Label16)
    Me.PanelControl2.Controls.Add(Me.CboCutMachine)
    Me.PanelControl2.Controls.Add(Me.Label2)
    Me.PanelControl2.Controls.Add(Me.TbxOD)
    Me.PanelControl2.Controls.Add(Me.TbxLimitT)
    Me.PanelControl2.Controls.Add(Me.Label24)
    Me.PanelControl2.Controls.Add(Me.Label20)
    Me.PanelControl2.Controls.Add(Me.Label18)
    Me.PanelControl2.Controls.Add(Me.TbxID)
    Me.PanelControl2.Controls.Add(Me.TbxCamber)
    Me.PanelControl2.Controls.Add(Me.Label19)
    Me.PanelControl2.Controls.Add(Me.TbxLimitW)
    Me.PanelControl2.Controls.Add(Me.Label17)
    Me.PanelControl2.Controls.Add(Me.TbxJobType)
    Me.PanelControl2.Controls.Add(Me.Label6)
    Me.PanelControl2.Controls.Add(Me.TbxDeliveryTo)
    Me.PanelControl2.Controls.Add(Me.Label11)
    Me.PanelControl2.Controls.Add(Me.TbxDeliveryTime)
    Me.PanelControl2.Controls.Add(Me.Label10)
    Me.PanelControl2.Controls.Add(Me.TbxDeliveryDate)
    Me.PanelControl2.Controls.Add(Me.Label12)
    Me.PanelControl2.Controls.Add(Me.TbxCustCode)
    Me.PanelControl2.Controls.Add(Me.TbxCustName)
    Me.PanelControl2.Controls.Add(Me.Label5)
    Me.PanelControl2.Controls.Add(Me.TbxIssuedDate)
    Me.PanelControl2.Controls.Add(Me.Label14)
    Me.PanelControl2.Controls.Add(Me.CboJobNo)
    Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
    Me.PanelControl2.Controls.Add(Me.Label1)
    Me.PanelControl2.Controls.Add(Me.Label23)
    Me.PanelControl2.Controls.Add(Me.Label4)
    Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(879, 166)
    Me.PanelControl2.TabIndex = 1
    Me.PanelControl2.Text = "PanelControl2"
    '
    'tbxBurr
    '
    Me.tbxBurr.EditValue = "5.00"
    Me.tbxBurr.EnterMoveNextControl = True
    Me.tbxBurr.Location = New System.Drawing.Point(248, 135)
    Me.tbxBurr.Name = "tbxBurr"
    Me.tbxBurr.Properties.ReadOnly = True
    Me.tbxBurr.Size = New System.Drawing.Size(85, 20)
    Me.tbxBurr.TabIndex = 44
    '
    'Label29
    '
    Me.Label29.Location = New System.Drawing.Point(196, 139)
    Me.Label29.Name = "Label29"
    Me.Label29.Size = New System.Drawing.Size(46, 18)
    Me.Label29.TabIndex = 45
    Me.Label29.Text = "BURR :"
    Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxLimitL
    '
    Me.TbxLimitL.EnterMoveNextControl = True
    Me.TbxLimitL.Location = New System.Drawing.Point(248, 110)
    Me.TbxLimitL.Name = "TbxLimitL"
    Me.TbxLimitL.Properties.ReadOnly = True
    Me.TbxLimitL.Size = New System.Drawing.Size(85, 20)
    Me.TbxLimitL.TabIndex = 43
    '
    'Label26
    '
    Me.Label26.Location = New System.Drawing.Point(199, 114)
    Me.Label26.Name = "Label26"
    Me.Label26.Size = New System.Drawing.Size(54, 18)
    Me.Label26.TabIndex = 42
    Me.Label26.Text = "Limit L :"
    Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxIssueBy
    '
    Me.TbxIssueBy.Location = New System.Drawing.Point(788, 60)
    Me.TbxIssueBy.Name = "TbxIssueBy"
    Me.TbxIssueBy.Properties.ReadOnly = True
    Me.TbxIssueBy.Size = New System.Drawing.Size(78, 20)
    Me.TbxIssueBy.TabIndex = 40
    Me.TbxIssueBy.TabStop = False
    '
    'Label22
    '
    Me.Label22.Location = New System.Drawing.Point(731, 64)
    Me.Label22.Name = "Label22"
    Me.Label22.Size = New System.Drawing.Size(59, 16)
    Me.Label22.TabIndex = 41
    Me.Label22.Text = "Issue By :"
    Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label21
    '
    Me.Label21.Location = New System.Drawing.Point(543, 93)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(48, 18)
    Me.Label21.TabIndex = 39
    Me.Label21.Text = "Remark"
    Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxRemark
    '
    Me.TbxRemark.Location = New System.Drawing.Point(550, 113)
    Me.TbxRemark.Name = "TbxRemark"
    Me.TbxRemark.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.TbxRemark.Size = New System.Drawing.Size(316, 46)
    Me.TbxRemark.TabIndex = 9
    '
    'LueSpool
    '
    Me.LueSpool.EnterMoveNextControl = True
    Me.LueSpool.Location = New System.Drawing.Point(719, 86)
    Me.LueSpool.Name = "LueSpool"
    Me.LueSpool.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.LueSpool.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL_DESC", "SPOOL_DESC", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
    Me.LueSpool.Properties.DisplayMember = "SPOOL_DESC"
    Me.LueSpool.Properties.NullText = ""
    Me.LueSpool.Properties.PopupSizeable = False
    Me.LueSpool.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
    Me.LueSpool.Properties.ValueMember = "SPOOL_ID"
    Me.LueSpool.Size = New System.Drawing.Size(117, 20)
    Me.LueSpool.TabIndex = 4
    '
    'CboUncoiler
    '
    Me.CboUncoiler.EditValue = "UPPER"
    Me.CboUncoiler.EnterMoveNextControl = True
    Me.CboUncoiler.Location = New System.Drawing.Point(417, 139)
    Me.CboUncoiler.Name = "CboUncoiler"
    Me.CboUncoiler.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.CboUncoiler.Properties.Items.AddRange(New Object() {"LOWER", "UPPER"})
    Me.CboUncoiler.Size = New System.Drawing.Size(116, 20)
    Me.CboUncoiler.TabIndex = 8
    '
    'TbxOrderRefNo
    '
    Me.TbxOrderRefNo.Location = New System.Drawing.Point(590, 7)
    Me.TbxOrderRefNo.Name = "TbxOrderRefNo"
    Me.TbxOrderRefNo.Properties.ReadOnly = True
    Me.TbxOrderRefNo.Size = New System.Drawing.Size(276, 20)
    Me.TbxOrderRefNo.TabIndex = 36
    Me.TbxOrderRefNo.TabStop = False
    '
    'Label16
    '
    Me.Label16.Location = New System.Drawing.Point(502, 11)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(82, 19)
    Me.Label16.TabIndex = 37
    Me.Label16.Text = "Order Ref No. :"
    Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'CboCutMachine
    '
    Me.CboCutMachine.EnterMoveNextControl = True
    Me.CboCutMachine.Location = New System.Drawing.Point(417, 86)
    Me.CboCutMachine.Name = "CboCutMachine"
    Me.CboCutMachine.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
    Me.CboCutMachine.Properties.Appearance.Options.UseBackColor = True
    Me.CboCutMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.CboCutMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.CboCutMachine.Size = New System.Drawing.Size(116, 20)
    Me.CboCutMachine.TabIndex = 3
    '
    'Label2
    '
    Me.Label2.Location = New System.Drawing.Point(319, 90)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(93, 18)
    Me.Label2.TabIndex = 35
    Me.Label2.Text = "Cutting Machine :"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxOD
    '
    Me.TbxOD.EnterMoveNextControl = True
    Me.TbxOD.Location = New System.Drawing.Point(858, 86)
    Me.TbxOD.Name = "TbxOD"
    Me.TbxOD.Properties.Mask.EditMask = "f2"
    Me.TbxOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
    Me.TbxOD.Size = New System.Drawing.Size(10, 20)
    Me.TbxOD.TabIndex = 10
    Me.TbxOD.Visible = False
    '
    'TbxLimitT
    '
    Me.TbxLimitT.EnterMoveNextControl = True
    Me.TbxLimitT.Location = New System.Drawing.Point(108, 138)
    Me.TbxLimitT.Name = "TbxLimitT"
    Me.TbxLimitT.Properties.ReadOnly = True
    Me.TbxLimitT.Size = New System.Drawing.Size(85, 20)
    Me.TbxLimitT.TabIndex = 6
    '
    'Label24
    '
    Me.Label24.Location = New System.Drawing.Point(635, 90)
    Me.Label24.Name = "Label24"
    Me.Label24.Size = New System.Drawing.Size(79, 18)
    Me.Label24.TabIndex = 35
    Me.Label24.Text = "SPOOL :"
    Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label20
    '
    Me.Label20.Location = New System.Drawing.Point(332, 143)
    Me.Label20.Name = "Label20"
    Me.Label20.Size = New System.Drawing.Size(79, 18)
    Me.Label20.TabIndex = 35
    Me.Label20.Text = "UNCOILER :"
    Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label18
    '
    Me.Label18.Location = New System.Drawing.Point(23, 142)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(79, 18)
    Me.Label18.TabIndex = 35
    Me.Label18.Text = "Limit T :"
    Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxID
    '
    Me.TbxID.EnterMoveNextControl = True
    Me.TbxID.Location = New System.Drawing.Point(842, 86)
    Me.TbxID.Name = "TbxID"
    Me.TbxID.Properties.Mask.EditMask = "f2"
    Me.TbxID.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
    Me.TbxID.Size = New System.Drawing.Size(10, 20)
    Me.TbxID.TabIndex = 9
    Me.TbxID.Visible = False
    '
    'TbxCamber
    '
    Me.TbxCamber.EditValue = ""
    Me.TbxCamber.EnterMoveNextControl = True
    Me.TbxCamber.Location = New System.Drawing.Point(417, 113)
    Me.TbxCamber.Name = "TbxCamber"
    Me.TbxCamber.Properties.ReadOnly = True
    Me.TbxCamber.Size = New System.Drawing.Size(116, 20)
    Me.TbxCamber.TabIndex = 7
    '
    'Label19
    '
    Me.Label19.Location = New System.Drawing.Point(332, 117)
    Me.Label19.Name = "Label19"
    Me.Label19.Size = New System.Drawing.Size(79, 18)
    Me.Label19.TabIndex = 35
    Me.Label19.Text = "CAMBER :"
    Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxLimitW
    '
    Me.TbxLimitW.EnterMoveNextControl = True
    Me.TbxLimitW.Location = New System.Drawing.Point(108, 112)
    Me.TbxLimitW.Name = "TbxLimitW"
    Me.TbxLimitW.Properties.ReadOnly = True
    Me.TbxLimitW.Size = New System.Drawing.Size(85, 20)
    Me.TbxLimitW.TabIndex = 5
    '
    'Label17
    '
    Me.Label17.Location = New System.Drawing.Point(23, 116)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(79, 18)
    Me.Label17.TabIndex = 35
    Me.Label17.Text = "Limit W :"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxJobType
    '
    Me.TbxJobType.Location = New System.Drawing.Point(108, 86)
    Me.TbxJobType.Name = "TbxJobType"
    Me.TbxJobType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TbxJobType.Properties.Appearance.Options.UseBackColor = True
    Me.TbxJobType.Properties.ReadOnly = True
    Me.TbxJobType.Size = New System.Drawing.Size(116, 20)
    Me.TbxJobType.TabIndex = 2
    Me.TbxJobType.TabStop = False
    '
    'Label6
    '
    Me.Label6.Location = New System.Drawing.Point(23, 90)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(79, 18)
    Me.Label6.TabIndex = 35
    Me.Label6.Text = "Job Type :"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxDeliveryTo
    '
    Me.TbxDeliveryTo.Location = New System.Drawing.Point(108, 60)
    Me.TbxDeliveryTo.Name = "TbxDeliveryTo"
    Me.TbxDeliveryTo.Properties.ReadOnly = True
    Me.TbxDeliveryTo.Size = New System.Drawing.Size(116, 20)
    Me.TbxDeliveryTo.TabIndex = 27
    Me.TbxDeliveryTo.TabStop = False
    '
    'Label11
    '
    Me.Label11.Location = New System.Drawing.Point(23, 64)
    Me.Label11.Name = "Label11"
    Me.Label11.Size = New System.Drawing.Size(79, 18)
    Me.Label11.TabIndex = 35
    Me.Label11.Text = "Delivery To :"
    Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxDeliveryTime
    '
    Me.TbxDeliveryTime.Location = New System.Drawing.Point(629, 60)
    Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
    Me.TbxDeliveryTime.Properties.ReadOnly = True
    Me.TbxDeliveryTime.Size = New System.Drawing.Size(92, 20)
    Me.TbxDeliveryTime.TabIndex = 28
    Me.TbxDeliveryTime.TabStop = False
    '
    'Label10
    '
    Me.Label10.Location = New System.Drawing.Point(538, 64)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(85, 16)
    Me.Label10.TabIndex = 34
    Me.Label10.Text = "Delivery Time :"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxDeliveryDate
    '
    Me.TbxDeliveryDate.Location = New System.Drawing.Point(417, 60)
    Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
    Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
    Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
    Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
    Me.TbxDeliveryDate.Properties.ReadOnly = True
    Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
    Me.TbxDeliveryDate.TabIndex = 29
    Me.TbxDeliveryDate.TabStop = False
    '
    'Label12
    '
    Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
    Me.Label12.Location = New System.Drawing.Point(329, 64)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(82, 16)
    Me.Label12.TabIndex = 33
    Me.Label12.Text = "Delivery Date :"
    Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxCustCode
    '
    Me.TbxCustCode.Location = New System.Drawing.Point(417, 34)
    Me.TbxCustCode.Name = "TbxCustCode"
    Me.TbxCustCode.Properties.ReadOnly = True
    Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
    Me.TbxCustCode.TabIndex = 6
    Me.TbxCustCode.TabStop = False
    '
    'TbxCustName
    '
    Me.TbxCustName.Location = New System.Drawing.Point(481, 34)
    Me.TbxCustName.Name = "TbxCustName"
    Me.TbxCustName.Properties.ReadOnly = True
    Me.TbxCustName.Size = New System.Drawing.Size(385, 20)
    Me.TbxCustName.TabIndex = 7
    Me.TbxCustName.TabStop = False
    '
    'Label5
    '
    Me.Label5.Location = New System.Drawing.Point(326, 38)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(85, 16)
    Me.Label5.TabIndex = 9
    Me.Label5.Text = "Customer :"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'TbxIssuedDate
    '
    Me.TbxIssuedDate.Location = New System.Drawing.Point(108, 34)
    Me.TbxIssuedDate.Name = "TbxIssuedDate"
    Me.TbxIssuedDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
    Me.TbxIssuedDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
    Me.TbxIssuedDate.Properties.Mask.ShowPlaceHolders = False
    Me.TbxIssuedDate.Properties.ReadOnly = True
    Me.TbxIssuedDate.Size = New System.Drawing.Size(116, 20)
    Me.TbxIssuedDate.TabIndex = 3
    Me.TbxIssuedDate.TabStop = False
    '
    'Label14
    '
    Me.Label14.Location = New System.Drawing.Point(-5, 38)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(107, 16)
    Me.Label14.TabIndex = 6
    Me.Label14.Text = "Issued Date :"
    Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'CboJobNo
    '
    Me.CboJobNo.EnterMoveNextControl = True
    Me.CboJobNo.Location = New System.Drawing.Point(417, 8)
    Me.CboJobNo.Name = "CboJobNo"
    Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
    Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
    Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.CboJobNo.Size = New System.Drawing.Size(58, 20)
    Me.CboJobNo.TabIndex = 1
    '
    'TbxOrderSheetNo
    '
    Me.TbxOrderSheetNo.EnterMoveNextControl = True
    Me.TbxOrderSheetNo.Location = New System.Drawing.Point(108, 8)
    Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
    Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
    Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
    Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
    Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS|ES)\d\d(0?[1-9]|1[012])\d\d\d"
    Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
    Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
    Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
    Me.TbxOrderSheetNo.TabIndex = 0
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(362, 12)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(49, 16)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Job No. :"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label23
    '
    Me.Label23.Location = New System.Drawing.Point(230, 12)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(85, 16)
    Me.Label23.TabIndex = 2
    Me.Label23.Text = "(OSYYMM999)"
    '
    'Label4
    '
    Me.Label4.Location = New System.Drawing.Point(5, 11)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(97, 16)
    Me.Label4.TabIndex = 2
    Me.Label4.Text = "Order Sheet No. :"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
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
    Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
    Me.LabelControl1.TabIndex = 0
    Me.LabelControl1.Text = "(CSCTO)   CUTTING ORDER SHEET"
    '
    'BtnClear
    '
    Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnClear.Appearance.Options.UseFont = True
    Me.BtnClear.Location = New System.Drawing.Point(899, 150)
    Me.BtnClear.Name = "BtnClear"
    Me.BtnClear.Size = New System.Drawing.Size(107, 41)
    Me.BtnClear.TabIndex = 6
    Me.BtnClear.Text = "CLEAR"
    '
    'sqlconn
    '
    Me.sqlconn.FireInfoMessageEventOnUserErrors = False
    '
    'CSCTO
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Silver
    Me.ClientSize = New System.Drawing.Size(1016, 717)
    Me.Controls.Add(Me.BtnCancel)
    Me.Controls.Add(Me.GroupControl4)
    Me.Controls.Add(Me.XtraTabControl1)
    Me.Controls.Add(Me.BtnSave)
    Me.Controls.Add(Me.PanelControl2)
    Me.Controls.Add(Me.PanelControl1)
    Me.Controls.Add(Me.BtnClear)
    Me.Name = "CSCTO"
    Me.Text = "CSCTO"
    CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabControl1.ResumeLayout(False)
    Me.XtraTabPage1.ResumeLayout(False)
    CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl2.ResumeLayout(False)
    CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataTable_SlitItem, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataTable_CutItem, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataTable_RerollItem, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ResEYE, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ResDeliDate, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LuePackStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SpnKeepPack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SpnPack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage2.ResumeLayout(False)
    Me.XtraTabPage4.ResumeLayout(False)
    Me.XtraTabPage3.ResumeLayout(False)
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl4.ResumeLayout(False)
    CType(Me.ChkWholCoil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxUseL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl2.ResumeLayout(False)
    CType(Me.tbxBurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxLimitL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxIssueBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LueSpool.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CboUncoiler.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxOrderRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CboCutMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxLimitT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxCamber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxLimitW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
End Class
