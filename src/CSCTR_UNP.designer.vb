Partial Class CSCTR_UNP
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxPalleteNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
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
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxMatID = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatTemper = New DevExpress.XtraEditors.TextEdit
        Me.Label59 = New System.Windows.Forms.Label
        Me.TbxMatOD = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.TbxEYE = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl_FG = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable_RemainMat = New System.Data.DataTable
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataTable_FG = New System.Data.DataTable
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataTable_Defect = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataTable_CustPoNo = New System.Data.DataTable
        Me.DataColumn13 = New System.Data.DataColumn
        Me.GridView_FG = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPACK_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResPartCode_FG = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colSIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResSize_FG = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCUST_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepCustPoNo_FG = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCUST_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOD1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_PC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResSTArea_FG = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colCOIL_DETAIL1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCoilDetail1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.colREMARK1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCustPoNo_FG = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl_MAT = New DevExpress.XtraGrid.GridControl
        Me.GridView_MAT = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResSize_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResID_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResOD_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCustCode_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResQty_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResWt_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResSTArea_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colCOIL_DETAIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Rescoildetail = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResWHCode_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl_DEF = New DevExpress.XtraGrid.GridControl
        Me.GridView_DEF = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCustCode_DEF = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colID2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResID_DEF = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colOD2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResOD_DEF = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colSIZE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResSize_DEF = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colACTUAL_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResQty_DEF = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colACTUAL_WT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResWt_DEF = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colST_AREA2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResSTArea_DEF = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colCOIL_DETAIL2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Rescoildetail2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.colREMARK2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.TbxRemainWt_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseWt_R = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxPalleteNo_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxBeforeWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxPONo_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxBeforeQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemainQty_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseQty_R = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit
        Me.Label37 = New System.Windows.Forms.Label
        Me.TbxScrapReturnWg = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TbxScrapReturnQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxScrapReturnNo = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TbxScrapWg = New DevExpress.XtraEditors.TextEdit
        Me.TbxScrap = New DevExpress.XtraEditors.TextEdit
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.Label38 = New System.Windows.Forms.Label
        Me.TbxActualScrap = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxJobType = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxDeliveryTo = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxDeliveryTime = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxTopEndKG = New DevExpress.XtraEditors.TextEdit
        Me.TbxScrapKGs = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutMachine = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxActualCutDate = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxIssuedDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_RemainMat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_CustPoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPartCode_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSize_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCustPoNo_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSTArea_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCoilDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCustPoNo_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSize_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResID_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResOD_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCustCode_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResQty_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWt_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSTArea_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rescoildetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWHCode_MAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCustCode_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResID_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResOD_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSize_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResQty_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWt_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSTArea_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rescoildetail2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnWg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapReturnNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxActualScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTopEndKG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapKGs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxActualCutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.Label31)
        Me.GroupControl4.Controls.Add(Me.TbxMatSpec)
        Me.GroupControl4.Controls.Add(Me.Label13)
        Me.GroupControl4.Controls.Add(Me.TbxPalleteNo)
        Me.GroupControl4.Controls.Add(Me.TbxPONo)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.Label16)
        Me.GroupControl4.Controls.Add(Me.Label17)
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
        Me.GroupControl4.Controls.Add(Me.Label18)
        Me.GroupControl4.Controls.Add(Me.TbxMatID)
        Me.GroupControl4.Controls.Add(Me.TbxMatTemper)
        Me.GroupControl4.Controls.Add(Me.Label59)
        Me.GroupControl4.Controls.Add(Me.TbxMatOD)
        Me.GroupControl4.Controls.Add(Me.Label27)
        Me.GroupControl4.Controls.Add(Me.TbxEYE)
        Me.GroupControl4.Controls.Add(Me.TbxMatAlloy)
        Me.GroupControl4.Controls.Add(Me.Label44)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 196)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(991, 97)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Use Material"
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
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(543, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Scrap To :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(397, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 17)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Use L :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(394, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 17)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Use Qty :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(394, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Use Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(7, 292)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 424)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabPage1.Text = "Cutting Order Result"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.GridControl_FG)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 166)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(994, 224)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Customer F/G"
        '
        'GridControl_FG
        '
        Me.GridControl_FG.DataMember = "REMAIN_FG"
        Me.GridControl_FG.DataSource = Me.DataSet1
        Me.GridControl_FG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl_FG.EmbeddedNavigator.Name = ""
        Me.GridControl_FG.EmbeddedNavigator.TextStringFormat = ""
        Me.GridControl_FG.Location = New System.Drawing.Point(2, 20)
        Me.GridControl_FG.MainView = Me.GridView_FG
        Me.GridControl_FG.Name = "GridControl_FG"
        Me.GridControl_FG.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResPartCode_FG, Me.ResCustPoNo_FG, Me.ResSTArea_FG, Me.ResSize_FG, Me.ResCoilDetail1, Me.RepCustPoNo_FG})
        Me.GridControl_FG.Size = New System.Drawing.Size(990, 202)
        Me.GridControl_FG.TabIndex = 0
        Me.GridControl_FG.UseEmbeddedNavigator = True
        Me.GridControl_FG.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_FG})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable_RemainMat, Me.DataTable_FG, Me.DataTable_Defect, Me.DataTable_CustPoNo})
        '
        'DataTable_RemainMat
        '
        Me.DataTable_RemainMat.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn15, Me.DataColumn16, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn36, Me.DataColumn37, Me.DataColumn10})
        Me.DataTable_RemainMat.TableName = "REMAIN_MAT"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PALLETE_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.AllowDBNull = False
        Me.DataColumn16.ColumnName = "SIZE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "ID"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "OD"
        '
        'DataColumn22
        '
        Me.DataColumn22.AllowDBNull = False
        Me.DataColumn22.ColumnName = "CUST_CODE"
        '
        'DataColumn23
        '
        Me.DataColumn23.AllowDBNull = False
        Me.DataColumn23.ColumnName = "QTY"
        '
        'DataColumn24
        '
        Me.DataColumn24.AllowDBNull = False
        Me.DataColumn24.ColumnName = "WT"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ST_AREA"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "REMARK"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "COIL_DETAIL"
        '
        'DataTable_FG
        '
        Me.DataTable_FG.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn11})
        Me.DataTable_FG.TableName = "REMAIN_FG"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "PACK_NO"
        '
        'DataColumn39
        '
        Me.DataColumn39.AllowDBNull = False
        Me.DataColumn39.ColumnName = "CUST_CODE"
        '
        'DataColumn40
        '
        Me.DataColumn40.AllowDBNull = False
        Me.DataColumn40.ColumnName = "PART_CODE"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "CUST_PO_NO"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "OD"
        Me.DataColumn42.DataType = GetType(Integer)
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "ID"
        Me.DataColumn43.DataType = GetType(Integer)
        '
        'DataColumn44
        '
        Me.DataColumn44.AllowDBNull = False
        Me.DataColumn44.ColumnName = "SIZE"
        '
        'DataColumn45
        '
        Me.DataColumn45.AllowDBNull = False
        Me.DataColumn45.ColumnName = "ACTUAL_PC"
        Me.DataColumn45.DataType = GetType(Integer)
        '
        'DataColumn46
        '
        Me.DataColumn46.AllowDBNull = False
        Me.DataColumn46.ColumnName = "ACTUAL_WT"
        Me.DataColumn46.DataType = GetType(Decimal)
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "ST_AREA"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "REMARK"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "COIL_DETAIL"
        '
        'DataTable_Defect
        '
        Me.DataTable_Defect.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn12})
        Me.DataTable_Defect.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"PACK_NO"}, True)})
        Me.DataTable_Defect.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.DataTable_Defect.TableName = "DEFECT"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.ColumnName = "PACK_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CUST_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "OD"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ID"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn5
        '
        Me.DataColumn5.AllowDBNull = False
        Me.DataColumn5.ColumnName = "SIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.AllowDBNull = False
        Me.DataColumn6.ColumnName = "ACTUAL_PC"
        Me.DataColumn6.DataType = GetType(Integer)
        '
        'DataColumn7
        '
        Me.DataColumn7.AllowDBNull = False
        Me.DataColumn7.ColumnName = "ACTUAL_WT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "ST_AREA"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMARK"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "COIL_DETAIL"
        '
        'DataTable_CustPoNo
        '
        Me.DataTable_CustPoNo.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn13})
        Me.DataTable_CustPoNo.TableName = "CustPoNo"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CUST_PO_NO"
        '
        'GridView_FG
        '
        Me.GridView_FG.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView_FG.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_FG.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_FG.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView_FG.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO1, Me.colPART_CODE, Me.colSIZE1, Me.colCUST_PO_NO, Me.colCUST_CODE1, Me.colID1, Me.colOD1, Me.colACTUAL_PC, Me.colACTUAL_WT, Me.colST_AREA1, Me.colCOIL_DETAIL1, Me.colREMARK1})
        Me.GridView_FG.GridControl = Me.GridControl_FG
        Me.GridView_FG.Name = "GridView_FG"
        Me.GridView_FG.OptionsCustomization.AllowColumnMoving = False
        Me.GridView_FG.OptionsCustomization.AllowFilter = False
        Me.GridView_FG.OptionsCustomization.AllowGroup = False
        Me.GridView_FG.OptionsCustomization.AllowSort = False
        Me.GridView_FG.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView_FG.OptionsView.ColumnAutoWidth = False
        Me.GridView_FG.OptionsView.ShowDetailButtons = False
        Me.GridView_FG.OptionsView.ShowFooter = True
        Me.GridView_FG.OptionsView.ShowGroupPanel = False
        Me.GridView_FG.OptionsView.ShowIndicator = False
        '
        'colPACK_NO1
        '
        Me.colPACK_NO1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPACK_NO1.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO1.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO1.Caption = "Pallet No."
        Me.colPACK_NO1.FieldName = "PACK_NO"
        Me.colPACK_NO1.Name = "colPACK_NO1"
        Me.colPACK_NO1.OptionsColumn.AllowEdit = False
        Me.colPACK_NO1.OptionsColumn.AllowFocus = False
        Me.colPACK_NO1.Visible = True
        Me.colPACK_NO1.VisibleIndex = 0
        Me.colPACK_NO1.Width = 111
        '
        'colPART_CODE
        '
        Me.colPART_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPART_CODE.AppearanceHeader.Options.UseFont = True
        Me.colPART_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPART_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPART_CODE.Caption = "Part Code"
        Me.colPART_CODE.ColumnEdit = Me.ResPartCode_FG
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 1
        Me.colPART_CODE.Width = 93
        '
        'ResPartCode_FG
        '
        Me.ResPartCode_FG.AutoHeight = False
        Me.ResPartCode_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResPartCode_FG.Name = "ResPartCode_FG"
        '
        'colSIZE1
        '
        Me.colSIZE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE1.AppearanceHeader.Options.UseFont = True
        Me.colSIZE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE1.Caption = "Size"
        Me.colSIZE1.ColumnEdit = Me.ResSize_FG
        Me.colSIZE1.FieldName = "SIZE"
        Me.colSIZE1.Name = "colSIZE1"
        Me.colSIZE1.OptionsColumn.AllowEdit = False
        Me.colSIZE1.OptionsColumn.AllowFocus = False
        Me.colSIZE1.Visible = True
        Me.colSIZE1.VisibleIndex = 2
        Me.colSIZE1.Width = 101
        '
        'ResSize_FG
        '
        Me.ResSize_FG.AutoHeight = False
        Me.ResSize_FG.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.ResSize_FG.Mask.EditMask = "\d+(\.\d{1,3})X\d+(\.\d{1,2})?X((\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?|(COIL))"
        Me.ResSize_FG.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResSize_FG.Mask.ShowPlaceHolders = False
        Me.ResSize_FG.Name = "ResSize_FG"
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_PO_NO.AppearanceHeader.Options.UseFont = True
        Me.colCUST_PO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_PO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_PO_NO.Caption = "Cust P/O No."
        Me.colCUST_PO_NO.ColumnEdit = Me.RepCustPoNo_FG
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 3
        Me.colCUST_PO_NO.Width = 94
        '
        'RepCustPoNo_FG
        '
        Me.RepCustPoNo_FG.AutoHeight = False
        Me.RepCustPoNo_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepCustPoNo_FG.DataSource = Me.DataSet1
        Me.RepCustPoNo_FG.Name = "RepCustPoNo_FG"
        Me.RepCustPoNo_FG.NullText = ""
        Me.RepCustPoNo_FG.View = Me.RepositoryItemGridLookUpEdit1View
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colCUST_CODE1
        '
        Me.colCUST_CODE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_CODE1.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE1.Caption = "Customer"
        Me.colCUST_CODE1.FieldName = "CUST_CODE"
        Me.colCUST_CODE1.Name = "colCUST_CODE1"
        Me.colCUST_CODE1.OptionsColumn.AllowEdit = False
        Me.colCUST_CODE1.OptionsColumn.AllowFocus = False
        Me.colCUST_CODE1.Visible = True
        Me.colCUST_CODE1.VisibleIndex = 4
        Me.colCUST_CODE1.Width = 78
        '
        'colID1
        '
        Me.colID1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colID1.AppearanceHeader.Options.UseFont = True
        Me.colID1.AppearanceHeader.Options.UseTextOptions = True
        Me.colID1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID1.Caption = "ID"
        Me.colID1.FieldName = "ID"
        Me.colID1.Name = "colID1"
        Me.colID1.Visible = True
        Me.colID1.VisibleIndex = 5
        Me.colID1.Width = 42
        '
        'colOD1
        '
        Me.colOD1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colOD1.AppearanceHeader.Options.UseFont = True
        Me.colOD1.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD1.Caption = "OD"
        Me.colOD1.FieldName = "OD"
        Me.colOD1.Name = "colOD1"
        Me.colOD1.Visible = True
        Me.colOD1.VisibleIndex = 6
        Me.colOD1.Width = 38
        '
        'colACTUAL_PC
        '
        Me.colACTUAL_PC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_PC.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_PC.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_PC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_PC.Caption = "Actual PCs"
        Me.colACTUAL_PC.FieldName = "ACTUAL_PC"
        Me.colACTUAL_PC.Name = "colACTUAL_PC"
        Me.colACTUAL_PC.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_PC.Visible = True
        Me.colACTUAL_PC.VisibleIndex = 7
        Me.colACTUAL_PC.Width = 74
        '
        'colACTUAL_WT
        '
        Me.colACTUAL_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_WT.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_WT.Caption = "Actual Wt"
        Me.colACTUAL_WT.FieldName = "ACTUAL_WT"
        Me.colACTUAL_WT.Name = "colACTUAL_WT"
        Me.colACTUAL_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_WT.Visible = True
        Me.colACTUAL_WT.VisibleIndex = 8
        Me.colACTUAL_WT.Width = 70
        '
        'colST_AREA1
        '
        Me.colST_AREA1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA1.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA1.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA1.Caption = "ST Area"
        Me.colST_AREA1.ColumnEdit = Me.ResSTArea_FG
        Me.colST_AREA1.FieldName = "ST_AREA"
        Me.colST_AREA1.Name = "colST_AREA1"
        Me.colST_AREA1.Visible = True
        Me.colST_AREA1.VisibleIndex = 9
        Me.colST_AREA1.Width = 60
        '
        'ResSTArea_FG
        '
        Me.ResSTArea_FG.AutoHeight = False
        Me.ResSTArea_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResSTArea_FG.Name = "ResSTArea_FG"
        '
        'colCOIL_DETAIL1
        '
        Me.colCOIL_DETAIL1.Caption = "COIL DETAIL"
        Me.colCOIL_DETAIL1.ColumnEdit = Me.ResCoilDetail1
        Me.colCOIL_DETAIL1.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL1.Name = "colCOIL_DETAIL1"
        Me.colCOIL_DETAIL1.Visible = True
        Me.colCOIL_DETAIL1.VisibleIndex = 10
        Me.colCOIL_DETAIL1.Width = 83
        '
        'ResCoilDetail1
        '
        Me.ResCoilDetail1.AutoHeight = False
        Me.ResCoilDetail1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCoilDetail1.Name = "ResCoilDetail1"
        Me.ResCoilDetail1.PopupStartSize = New System.Drawing.Size(400, 200)
        '
        'colREMARK1
        '
        Me.colREMARK1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK1.AppearanceHeader.Options.UseFont = True
        Me.colREMARK1.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK1.Caption = "Remark"
        Me.colREMARK1.FieldName = "REMARK"
        Me.colREMARK1.Name = "colREMARK1"
        Me.colREMARK1.Visible = True
        Me.colREMARK1.VisibleIndex = 11
        Me.colREMARK1.Width = 142
        '
        'ResCustPoNo_FG
        '
        Me.ResCustPoNo_FG.AutoHeight = False
        Me.ResCustPoNo_FG.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCustPoNo_FG.Name = "ResCustPoNo_FG"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GridControl_MAT)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(994, 167)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Keep to Stock as F/G"
        '
        'GridControl_MAT
        '
        Me.GridControl_MAT.DataMember = "REMAIN_MAT"
        Me.GridControl_MAT.DataSource = Me.DataSet1
        Me.GridControl_MAT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl_MAT.EmbeddedNavigator.Name = ""
        Me.GridControl_MAT.EmbeddedNavigator.TextStringFormat = ""
        Me.GridControl_MAT.Location = New System.Drawing.Point(2, 20)
        Me.GridControl_MAT.MainView = Me.GridView_MAT
        Me.GridControl_MAT.Name = "GridControl_MAT"
        Me.GridControl_MAT.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResSTArea_MAT, Me.ResCustCode_MAT, Me.ResWHCode_MAT, Me.ResID_MAT, Me.ResOD_MAT, Me.ResQty_MAT, Me.ResWt_MAT, Me.ResSize_MAT, Me.Rescoildetail})
        Me.GridControl_MAT.Size = New System.Drawing.Size(990, 145)
        Me.GridControl_MAT.TabIndex = 0
        Me.GridControl_MAT.UseEmbeddedNavigator = True
        Me.GridControl_MAT.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_MAT})
        '
        'GridView_MAT
        '
        Me.GridView_MAT.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView_MAT.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_MAT.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_MAT.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView_MAT.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPALLETE_NO, Me.colSIZE, Me.colID, Me.colOD, Me.colCUST_CODE, Me.colQTY, Me.colWT, Me.colST_AREA, Me.colCOIL_DETAIL, Me.colREMARK})
        Me.GridView_MAT.GridControl = Me.GridControl_MAT
        Me.GridView_MAT.Name = "GridView_MAT"
        Me.GridView_MAT.OptionsCustomization.AllowColumnMoving = False
        Me.GridView_MAT.OptionsCustomization.AllowFilter = False
        Me.GridView_MAT.OptionsCustomization.AllowGroup = False
        Me.GridView_MAT.OptionsCustomization.AllowSort = False
        Me.GridView_MAT.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView_MAT.OptionsView.ColumnAutoWidth = False
        Me.GridView_MAT.OptionsView.ShowDetailButtons = False
        Me.GridView_MAT.OptionsView.ShowFooter = True
        Me.GridView_MAT.OptionsView.ShowGroupPanel = False
        Me.GridView_MAT.OptionsView.ShowIndicator = False
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPALLETE_NO.AppearanceHeader.Options.UseFont = True
        Me.colPALLETE_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALLETE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALLETE_NO.Caption = "Pallet No."
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.OptionsColumn.AllowEdit = False
        Me.colPALLETE_NO.OptionsColumn.AllowFocus = False
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 0
        Me.colPALLETE_NO.Width = 109
        '
        'colSIZE
        '
        Me.colSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE.AppearanceHeader.Options.UseFont = True
        Me.colSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.ColumnEdit = Me.ResSize_MAT
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 1
        Me.colSIZE.Width = 133
        '
        'ResSize_MAT
        '
        Me.ResSize_MAT.AutoHeight = False
        Me.ResSize_MAT.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.ResSize_MAT.Mask.EditMask = "\d+(\.\d{1,3})X\d+(\.\d{1,2})?X((\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?|(COIL))"
        Me.ResSize_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResSize_MAT.Mask.ShowPlaceHolders = False
        Me.ResSize_MAT.Name = "ResSize_MAT"
        '
        'colID
        '
        Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colID.AppearanceHeader.Options.UseFont = True
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.Caption = "ID"
        Me.colID.ColumnEdit = Me.ResID_MAT
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 2
        Me.colID.Width = 52
        '
        'ResID_MAT
        '
        Me.ResID_MAT.AutoHeight = False
        Me.ResID_MAT.Mask.EditMask = "d"
        Me.ResID_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResID_MAT.Name = "ResID_MAT"
        '
        'colOD
        '
        Me.colOD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colOD.AppearanceHeader.Options.UseFont = True
        Me.colOD.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD.Caption = "OD"
        Me.colOD.ColumnEdit = Me.ResOD_MAT
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.Visible = True
        Me.colOD.VisibleIndex = 3
        Me.colOD.Width = 52
        '
        'ResOD_MAT
        '
        Me.ResOD_MAT.AutoHeight = False
        Me.ResOD_MAT.Mask.EditMask = "d"
        Me.ResOD_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResOD_MAT.Name = "ResOD_MAT"
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_CODE.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE.Caption = "Customer"
        Me.colCUST_CODE.ColumnEdit = Me.ResCustCode_MAT
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 4
        Me.colCUST_CODE.Width = 82
        '
        'ResCustCode_MAT
        '
        Me.ResCustCode_MAT.AutoHeight = False
        Me.ResCustCode_MAT.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCustCode_MAT.Name = "ResCustCode_MAT"
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Actual PCs"
        Me.colQTY.ColumnEdit = Me.ResQty_MAT
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 87
        '
        'ResQty_MAT
        '
        Me.ResQty_MAT.AutoHeight = False
        Me.ResQty_MAT.Mask.EditMask = "d"
        Me.ResQty_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResQty_MAT.Name = "ResQty_MAT"
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Actual Wt"
        Me.colWT.ColumnEdit = Me.ResWt_MAT
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 6
        Me.colWT.Width = 77
        '
        'ResWt_MAT
        '
        Me.ResWt_MAT.AutoHeight = False
        Me.ResWt_MAT.Mask.EditMask = "f3"
        Me.ResWt_MAT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResWt_MAT.Name = "ResWt_MAT"
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.ColumnEdit = Me.ResSTArea_MAT
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 7
        Me.colST_AREA.Width = 91
        '
        'ResSTArea_MAT
        '
        Me.ResSTArea_MAT.AutoHeight = False
        Me.ResSTArea_MAT.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResSTArea_MAT.Name = "ResSTArea_MAT"
        '
        'colCOIL_DETAIL
        '
        Me.colCOIL_DETAIL.Caption = "COIL DETAIL"
        Me.colCOIL_DETAIL.ColumnEdit = Me.Rescoildetail
        Me.colCOIL_DETAIL.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL.Name = "colCOIL_DETAIL"
        Me.colCOIL_DETAIL.Visible = True
        Me.colCOIL_DETAIL.VisibleIndex = 8
        Me.colCOIL_DETAIL.Width = 150
        '
        'Rescoildetail
        '
        Me.Rescoildetail.AutoHeight = False
        Me.Rescoildetail.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rescoildetail.Name = "Rescoildetail"
        Me.Rescoildetail.PopupStartSize = New System.Drawing.Size(400, 200)
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 9
        Me.colREMARK.Width = 153
        '
        'ResWHCode_MAT
        '
        Me.ResWHCode_MAT.AutoHeight = False
        Me.ResWHCode_MAT.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResWHCode_MAT.Name = "ResWHCode_MAT"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridControl_DEF)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabPage3.Text = "Cutting Defect Result"
        '
        'GridControl_DEF
        '
        Me.GridControl_DEF.DataMember = "DEFECT"
        Me.GridControl_DEF.DataSource = Me.DataSet1
        Me.GridControl_DEF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl_DEF.EmbeddedNavigator.Name = ""
        Me.GridControl_DEF.EmbeddedNavigator.TextStringFormat = ""
        Me.GridControl_DEF.Location = New System.Drawing.Point(0, 0)
        Me.GridControl_DEF.MainView = Me.GridView_DEF
        Me.GridControl_DEF.Name = "GridControl_DEF"
        Me.GridControl_DEF.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResID_DEF, Me.ResOD_DEF, Me.ResQty_DEF, Me.ResWt_DEF, Me.ResCustCode_DEF, Me.ResSTArea_DEF, Me.ResSize_DEF, Me.Rescoildetail2})
        Me.GridControl_DEF.Size = New System.Drawing.Size(997, 393)
        Me.GridControl_DEF.TabIndex = 1
        Me.GridControl_DEF.UseEmbeddedNavigator = True
        Me.GridControl_DEF.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_DEF})
        '
        'GridView_DEF
        '
        Me.GridView_DEF.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView_DEF.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView_DEF.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_DEF.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView_DEF.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO, Me.colCUST_CODE2, Me.colID2, Me.colOD2, Me.colSIZE2, Me.colACTUAL_QTY, Me.colACTUAL_WT1, Me.colST_AREA2, Me.colCOIL_DETAIL2, Me.colREMARK2})
        Me.GridView_DEF.GridControl = Me.GridControl_DEF
        Me.GridView_DEF.Name = "GridView_DEF"
        Me.GridView_DEF.OptionsCustomization.AllowColumnMoving = False
        Me.GridView_DEF.OptionsCustomization.AllowFilter = False
        Me.GridView_DEF.OptionsCustomization.AllowGroup = False
        Me.GridView_DEF.OptionsCustomization.AllowSort = False
        Me.GridView_DEF.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView_DEF.OptionsView.ColumnAutoWidth = False
        Me.GridView_DEF.OptionsView.ShowDetailButtons = False
        Me.GridView_DEF.OptionsView.ShowFooter = True
        Me.GridView_DEF.OptionsView.ShowGroupPanel = False
        Me.GridView_DEF.OptionsView.ShowIndicator = False
        '
        'colPACK_NO
        '
        Me.colPACK_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPACK_NO.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO.Caption = "Pallet No."
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 0
        Me.colPACK_NO.Width = 104
        '
        'colCUST_CODE2
        '
        Me.colCUST_CODE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_CODE2.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE2.Caption = "Customer"
        Me.colCUST_CODE2.ColumnEdit = Me.ResCustCode_DEF
        Me.colCUST_CODE2.FieldName = "CUST_CODE"
        Me.colCUST_CODE2.Name = "colCUST_CODE2"
        Me.colCUST_CODE2.Visible = True
        Me.colCUST_CODE2.VisibleIndex = 1
        Me.colCUST_CODE2.Width = 74
        '
        'ResCustCode_DEF
        '
        Me.ResCustCode_DEF.AutoHeight = False
        Me.ResCustCode_DEF.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCustCode_DEF.Name = "ResCustCode_DEF"
        '
        'colID2
        '
        Me.colID2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colID2.AppearanceHeader.Options.UseFont = True
        Me.colID2.AppearanceHeader.Options.UseTextOptions = True
        Me.colID2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID2.Caption = "ID"
        Me.colID2.ColumnEdit = Me.ResID_DEF
        Me.colID2.FieldName = "ID"
        Me.colID2.Name = "colID2"
        Me.colID2.Visible = True
        Me.colID2.VisibleIndex = 2
        Me.colID2.Width = 47
        '
        'ResID_DEF
        '
        Me.ResID_DEF.AutoHeight = False
        Me.ResID_DEF.Mask.EditMask = "d"
        Me.ResID_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResID_DEF.Name = "ResID_DEF"
        '
        'colOD2
        '
        Me.colOD2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colOD2.AppearanceHeader.Options.UseFont = True
        Me.colOD2.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD2.Caption = "OD"
        Me.colOD2.ColumnEdit = Me.ResOD_DEF
        Me.colOD2.FieldName = "OD"
        Me.colOD2.Name = "colOD2"
        Me.colOD2.Visible = True
        Me.colOD2.VisibleIndex = 3
        Me.colOD2.Width = 50
        '
        'ResOD_DEF
        '
        Me.ResOD_DEF.AutoHeight = False
        Me.ResOD_DEF.Mask.EditMask = "d"
        Me.ResOD_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResOD_DEF.Name = "ResOD_DEF"
        '
        'colSIZE2
        '
        Me.colSIZE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE2.AppearanceHeader.Options.UseFont = True
        Me.colSIZE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE2.Caption = "Size"
        Me.colSIZE2.ColumnEdit = Me.ResSize_DEF
        Me.colSIZE2.FieldName = "SIZE"
        Me.colSIZE2.Name = "colSIZE2"
        Me.colSIZE2.Visible = True
        Me.colSIZE2.VisibleIndex = 4
        Me.colSIZE2.Width = 103
        '
        'ResSize_DEF
        '
        Me.ResSize_DEF.AutoHeight = False
        Me.ResSize_DEF.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.ResSize_DEF.Mask.EditMask = "\d+(\.\d{1,3})?X\d+(\.\d{1,2})?X((\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?|(COIL))"
        Me.ResSize_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResSize_DEF.Mask.ShowPlaceHolders = False
        Me.ResSize_DEF.Name = "ResSize_DEF"
        '
        'colACTUAL_QTY
        '
        Me.colACTUAL_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_QTY.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_QTY.Caption = "Actual Pcs"
        Me.colACTUAL_QTY.ColumnEdit = Me.ResQty_DEF
        Me.colACTUAL_QTY.FieldName = "ACTUAL_PC"
        Me.colACTUAL_QTY.Name = "colACTUAL_QTY"
        Me.colACTUAL_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_QTY.Visible = True
        Me.colACTUAL_QTY.VisibleIndex = 5
        Me.colACTUAL_QTY.Width = 91
        '
        'ResQty_DEF
        '
        Me.ResQty_DEF.AutoHeight = False
        Me.ResQty_DEF.Mask.EditMask = "d"
        Me.ResQty_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResQty_DEF.Name = "ResQty_DEF"
        '
        'colACTUAL_WT1
        '
        Me.colACTUAL_WT1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_WT1.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_WT1.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_WT1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_WT1.Caption = "Actual Wt"
        Me.colACTUAL_WT1.ColumnEdit = Me.ResWt_DEF
        Me.colACTUAL_WT1.FieldName = "ACTUAL_WT"
        Me.colACTUAL_WT1.Name = "colACTUAL_WT1"
        Me.colACTUAL_WT1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_WT1.Visible = True
        Me.colACTUAL_WT1.VisibleIndex = 6
        Me.colACTUAL_WT1.Width = 102
        '
        'ResWt_DEF
        '
        Me.ResWt_DEF.AutoHeight = False
        Me.ResWt_DEF.Mask.EditMask = "f3"
        Me.ResWt_DEF.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResWt_DEF.Name = "ResWt_DEF"
        '
        'colST_AREA2
        '
        Me.colST_AREA2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA2.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA2.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA2.Caption = "ST Area"
        Me.colST_AREA2.ColumnEdit = Me.ResSTArea_DEF
        Me.colST_AREA2.FieldName = "ST_AREA"
        Me.colST_AREA2.Name = "colST_AREA2"
        Me.colST_AREA2.Visible = True
        Me.colST_AREA2.VisibleIndex = 7
        Me.colST_AREA2.Width = 83
        '
        'ResSTArea_DEF
        '
        Me.ResSTArea_DEF.AutoHeight = False
        Me.ResSTArea_DEF.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResSTArea_DEF.Name = "ResSTArea_DEF"
        '
        'colCOIL_DETAIL2
        '
        Me.colCOIL_DETAIL2.Caption = "COIL DETAIL"
        Me.colCOIL_DETAIL2.ColumnEdit = Me.Rescoildetail2
        Me.colCOIL_DETAIL2.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL2.Name = "colCOIL_DETAIL2"
        Me.colCOIL_DETAIL2.Visible = True
        Me.colCOIL_DETAIL2.VisibleIndex = 8
        Me.colCOIL_DETAIL2.Width = 134
        '
        'Rescoildetail2
        '
        Me.Rescoildetail2.AutoHeight = False
        Me.Rescoildetail2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rescoildetail2.Name = "Rescoildetail2"
        Me.Rescoildetail2.PopupStartSize = New System.Drawing.Size(400, 200)
        '
        'colREMARK2
        '
        Me.colREMARK2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK2.AppearanceHeader.Options.UseFont = True
        Me.colREMARK2.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK2.Caption = "Remark"
        Me.colREMARK2.FieldName = "REMARK"
        Me.colREMARK2.Name = "colREMARK2"
        Me.colREMARK2.Visible = True
        Me.colREMARK2.VisibleIndex = 9
        Me.colREMARK2.Width = 205
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabPage2.Text = "Print Cutting Order Result"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(2, 3)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 384)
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
        Me.XtraTabPage4.Controls.Add(Me.TbxRemainWt_R)
        Me.XtraTabPage4.Controls.Add(Me.TbxUseWt_R)
        Me.XtraTabPage4.Controls.Add(Me.Label19)
        Me.XtraTabPage4.Controls.Add(Me.Label29)
        Me.XtraTabPage4.Controls.Add(Me.Label20)
        Me.XtraTabPage4.Controls.Add(Me.TbxPalleteNo_R)
        Me.XtraTabPage4.Controls.Add(Me.TbxBeforeWt)
        Me.XtraTabPage4.Controls.Add(Me.TbxPONo_R)
        Me.XtraTabPage4.Controls.Add(Me.TbxBeforeQty)
        Me.XtraTabPage4.Controls.Add(Me.TbxRemainQty_R)
        Me.XtraTabPage4.Controls.Add(Me.TbxUseQty_R)
        Me.XtraTabPage4.Controls.Add(Me.Label26)
        Me.XtraTabPage4.Controls.Add(Me.Label21)
        Me.XtraTabPage4.Controls.Add(Me.Label25)
        Me.XtraTabPage4.Controls.Add(Me.Label22)
        Me.XtraTabPage4.Controls.Add(Me.Label24)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabPage4.Text = "Material Use Result"
        '
        'TbxRemainWt_R
        '
        Me.TbxRemainWt_R.Location = New System.Drawing.Point(716, 41)
        Me.TbxRemainWt_R.Name = "TbxRemainWt_R"
        Me.TbxRemainWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxRemainWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainWt_R.Properties.ReadOnly = True
        Me.TbxRemainWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainWt_R.TabIndex = 7
        Me.TbxRemainWt_R.TabStop = False
        '
        'TbxUseWt_R
        '
        Me.TbxUseWt_R.Location = New System.Drawing.Point(546, 41)
        Me.TbxUseWt_R.Name = "TbxUseWt_R"
        Me.TbxUseWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt_R.Properties.ReadOnly = True
        Me.TbxUseWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseWt_R.TabIndex = 7
        Me.TbxUseWt_R.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(338, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 16)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Before Wt :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(632, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 16)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Remain Wt :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(488, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Use Wt :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPalleteNo_R
        '
        Me.TbxPalleteNo_R.Location = New System.Drawing.Point(201, 16)
        Me.TbxPalleteNo_R.Name = "TbxPalleteNo_R"
        Me.TbxPalleteNo_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPalleteNo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo_R.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo_R.Properties.ReadOnly = True
        Me.TbxPalleteNo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo_R.TabIndex = 5
        Me.TbxPalleteNo_R.TabStop = False
        '
        'TbxBeforeWt
        '
        Me.TbxBeforeWt.Location = New System.Drawing.Point(410, 41)
        Me.TbxBeforeWt.Name = "TbxBeforeWt"
        Me.TbxBeforeWt.Properties.ReadOnly = True
        Me.TbxBeforeWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeWt.TabIndex = 6
        Me.TbxBeforeWt.TabStop = False
        '
        'TbxPONo_R
        '
        Me.TbxPONo_R.Location = New System.Drawing.Point(201, 41)
        Me.TbxPONo_R.Name = "TbxPONo_R"
        Me.TbxPONo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo_R.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo_R.Properties.ReadOnly = True
        Me.TbxPONo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo_R.TabIndex = 5
        Me.TbxPONo_R.TabStop = False
        '
        'TbxBeforeQty
        '
        Me.TbxBeforeQty.Location = New System.Drawing.Point(410, 15)
        Me.TbxBeforeQty.Name = "TbxBeforeQty"
        Me.TbxBeforeQty.Properties.ReadOnly = True
        Me.TbxBeforeQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeQty.TabIndex = 1
        Me.TbxBeforeQty.TabStop = False
        '
        'TbxRemainQty_R
        '
        Me.TbxRemainQty_R.Location = New System.Drawing.Point(716, 15)
        Me.TbxRemainQty_R.Name = "TbxRemainQty_R"
        Me.TbxRemainQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxRemainQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainQty_R.Properties.Mask.EditMask = "d"
        Me.TbxRemainQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRemainQty_R.Properties.ReadOnly = True
        Me.TbxRemainQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainQty_R.TabIndex = 2
        Me.TbxRemainQty_R.TabStop = False
        '
        'TbxUseQty_R
        '
        Me.TbxUseQty_R.Location = New System.Drawing.Point(546, 15)
        Me.TbxUseQty_R.Name = "TbxUseQty_R"
        Me.TbxUseQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty_R.Properties.Mask.EditMask = "d"
        Me.TbxUseQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty_R.Properties.ReadOnly = True
        Me.TbxUseQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseQty_R.TabIndex = 2
        Me.TbxUseQty_R.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(632, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 17)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Remain Qty :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(126, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 16)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Pallete No. :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(488, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 17)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Use Qty :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(116, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Purchase No. :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(333, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 17)
        Me.Label24.TabIndex = 24
        Me.Label24.Text = "Before Qty :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.BtnPreview1)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabPage5.Text = "Print Label"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(109, 27)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(193, 41)
        Me.BtnPreview1.TabIndex = 3
        Me.BtnPreview1.Text = "PREVIEW PACKING LABEL"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage6.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(997, 393)
        Me.XtraTabPage6.Text = "Scrap"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CheckEdit1)
        Me.PanelControl4.Controls.Add(Me.Label37)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnWg)
        Me.PanelControl4.Controls.Add(Me.Label36)
        Me.PanelControl4.Controls.Add(Me.Label34)
        Me.PanelControl4.Controls.Add(Me.Label35)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnQty)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnNo)
        Me.PanelControl4.Location = New System.Drawing.Point(0, 186)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1395, 182)
        Me.PanelControl4.TabIndex = 3
        Me.PanelControl4.Text = "PanelControl4"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(200, 41)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "CheckEdit1"
        Me.CheckEdit1.Size = New System.Drawing.Size(19, 19)
        Me.CheckEdit1.TabIndex = 45
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(531, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(35, 18)
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "Wg"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapReturnWg
        '
        Me.TbxScrapReturnWg.EnterMoveNextControl = True
        Me.TbxScrapReturnWg.Location = New System.Drawing.Point(520, 40)
        Me.TbxScrapReturnWg.Name = "TbxScrapReturnWg"
        Me.TbxScrapReturnWg.Properties.Mask.EditMask = "f2"
        Me.TbxScrapReturnWg.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapReturnWg.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapReturnWg.Size = New System.Drawing.Size(69, 20)
        Me.TbxScrapReturnWg.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label36.Location = New System.Drawing.Point(3, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 18)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Scrap Return"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(427, 19)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 18)
        Me.Label34.TabIndex = 41
        Me.Label34.Text = "Qty"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(269, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(58, 18)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "Scrap No."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapReturnQty
        '
        Me.TbxScrapReturnQty.EnterMoveNextControl = True
        Me.TbxScrapReturnQty.Location = New System.Drawing.Point(412, 40)
        Me.TbxScrapReturnQty.Name = "TbxScrapReturnQty"
        Me.TbxScrapReturnQty.Properties.Mask.EditMask = "d"
        Me.TbxScrapReturnQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapReturnQty.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapReturnQty.Size = New System.Drawing.Size(69, 20)
        Me.TbxScrapReturnQty.TabIndex = 4
        '
        'TbxScrapReturnNo
        '
        Me.TbxScrapReturnNo.Enabled = False
        Me.TbxScrapReturnNo.EnterMoveNextControl = True
        Me.TbxScrapReturnNo.Location = New System.Drawing.Point(225, 40)
        Me.TbxScrapReturnNo.Name = "TbxScrapReturnNo"
        Me.TbxScrapReturnNo.Size = New System.Drawing.Size(153, 20)
        Me.TbxScrapReturnNo.TabIndex = 3
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Label33)
        Me.PanelControl3.Controls.Add(Me.Label32)
        Me.PanelControl3.Controls.Add(Me.TbxScrapWg)
        Me.PanelControl3.Controls.Add(Me.TbxScrap)
        Me.PanelControl3.Location = New System.Drawing.Point(0, -1)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1389, 182)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(126, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 18)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Wg :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(126, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(93, 18)
        Me.Label32.TabIndex = 36
        Me.Label32.Text = "Scrap No. :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapWg
        '
        Me.TbxScrapWg.EnterMoveNextControl = True
        Me.TbxScrapWg.Location = New System.Drawing.Point(225, 43)
        Me.TbxScrapWg.Name = "TbxScrapWg"
        Me.TbxScrapWg.Properties.Mask.EditMask = "f2"
        Me.TbxScrapWg.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapWg.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapWg.Size = New System.Drawing.Size(69, 20)
        Me.TbxScrapWg.TabIndex = 1
        '
        'TbxScrap
        '
        Me.TbxScrap.EnterMoveNextControl = True
        Me.TbxScrap.Location = New System.Drawing.Point(225, 17)
        Me.TbxScrap.Name = "TbxScrap"
        Me.TbxScrap.Size = New System.Drawing.Size(153, 20)
        Me.TbxScrap.TabIndex = 0
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Enabled = False
        Me.BtnCancel.Location = New System.Drawing.Point(896, 101)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 5
        Me.BtnCancel.Text = "CANCEL"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Enabled = False
        Me.BtnSave.Location = New System.Drawing.Point(896, 56)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 4
        Me.BtnSave.Text = "SAVE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.Label38)
        Me.PanelControl2.Controls.Add(Me.TbxActualScrap)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label39)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.TbxJobType)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryTo)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryTime)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.TbxTopEndKG)
        Me.PanelControl2.Controls.Add(Me.TbxScrapKGs)
        Me.PanelControl2.Controls.Add(Me.TbxCutMachine)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxActualCutDate)
        Me.PanelControl2.Controls.Add(Me.Label30)
        Me.PanelControl2.Controls.Add(Me.TbxIssuedDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.CboJobNo)
        Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 139)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(623, 121)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(93, 18)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "Actual Scrap :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualScrap
        '
        Me.TbxActualScrap.EnterMoveNextControl = True
        Me.TbxActualScrap.Location = New System.Drawing.Point(721, 117)
        Me.TbxActualScrap.Name = "TbxActualScrap"
        Me.TbxActualScrap.Properties.Mask.EditMask = "f2"
        Me.TbxActualScrap.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxActualScrap.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualScrap.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualScrap.TabIndex = 40
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(357, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 18)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Top End :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(843, 120)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 16)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "KGs."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(55, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 18)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Scrap :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(318, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Cutting Machine :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxJobType
        '
        Me.TbxJobType.Location = New System.Drawing.Point(107, 91)
        Me.TbxJobType.Name = "TbxJobType"
        Me.TbxJobType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxJobType.Properties.Appearance.Options.UseBackColor = True
        Me.TbxJobType.Properties.ReadOnly = True
        Me.TbxJobType.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobType.TabIndex = 9
        Me.TbxJobType.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(22, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 18)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Job Type :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryTo
        '
        Me.TbxDeliveryTo.Location = New System.Drawing.Point(107, 65)
        Me.TbxDeliveryTo.Name = "TbxDeliveryTo"
        Me.TbxDeliveryTo.Properties.ReadOnly = True
        Me.TbxDeliveryTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTo.TabIndex = 6
        Me.TbxDeliveryTo.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(22, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 18)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Delivery To :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryTime
        '
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(720, 65)
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        Me.TbxDeliveryTime.Properties.ReadOnly = True
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTime.TabIndex = 8
        Me.TbxDeliveryTime.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(629, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Delivery Time :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTopEndKG
        '
        Me.TbxTopEndKG.EnterMoveNextControl = True
        Me.TbxTopEndKG.Location = New System.Drawing.Point(416, 116)
        Me.TbxTopEndKG.Name = "TbxTopEndKG"
        Me.TbxTopEndKG.Properties.Mask.EditMask = "f2"
        Me.TbxTopEndKG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTopEndKG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTopEndKG.Size = New System.Drawing.Size(116, 20)
        Me.TbxTopEndKG.TabIndex = 12
        '
        'TbxScrapKGs
        '
        Me.TbxScrapKGs.EnterMoveNextControl = True
        Me.TbxScrapKGs.Location = New System.Drawing.Point(107, 117)
        Me.TbxScrapKGs.Name = "TbxScrapKGs"
        Me.TbxScrapKGs.Properties.Mask.EditMask = "f2"
        Me.TbxScrapKGs.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapKGs.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapKGs.Size = New System.Drawing.Size(116, 20)
        Me.TbxScrapKGs.TabIndex = 11
        '
        'TbxCutMachine
        '
        Me.TbxCutMachine.Location = New System.Drawing.Point(416, 91)
        Me.TbxCutMachine.Name = "TbxCutMachine"
        Me.TbxCutMachine.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCutMachine.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCutMachine.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCutMachine.Properties.ReadOnly = True
        Me.TbxCutMachine.Size = New System.Drawing.Size(116, 20)
        Me.TbxCutMachine.TabIndex = 10
        Me.TbxCutMachine.TabStop = False
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(416, 65)
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDeliveryDate.Properties.ReadOnly = True
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 7
        Me.TbxDeliveryDate.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(328, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(82, 16)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Delivery Date :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(416, 39)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 4
        Me.TbxCustCode.TabStop = False
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(480, 39)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(355, 20)
        Me.TbxCustName.TabIndex = 5
        Me.TbxCustName.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(325, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Customer :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualCutDate
        '
        Me.TbxActualCutDate.EnterMoveNextControl = True
        Me.TbxActualCutDate.Location = New System.Drawing.Point(720, 14)
        Me.TbxActualCutDate.Name = "TbxActualCutDate"
        Me.TbxActualCutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxActualCutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxActualCutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualCutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualCutDate.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(607, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(107, 16)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Actual Cut Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxIssuedDate
        '
        Me.TbxIssuedDate.Location = New System.Drawing.Point(107, 39)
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
        Me.Label14.Location = New System.Drawing.Point(7, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Issued Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(416, 13)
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
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(107, 13)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(543, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "KGs."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(361, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Job No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(229, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "KGs."
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(229, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "(OSYYMM999)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 16)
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
        Me.LabelControl1.Text = "(CSCTR_UNP)   CUTTING ORDER RESULT AS UNPLANNED"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(896, 145)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSCTR_UNP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSCTR_UNP"
        Me.Text = "CSCTR_UNP"
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_RemainMat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_CustPoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPartCode_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSize_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCustPoNo_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSTArea_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCoilDetail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCustPoNo_FG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSize_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResID_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResOD_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCustCode_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResQty_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWt_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSTArea_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rescoildetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWHCode_MAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCustCode_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResID_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResOD_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSize_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResQty_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWt_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSTArea_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rescoildetail2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnWg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapReturnNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxActualScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTopEndKG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapKGs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualCutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
