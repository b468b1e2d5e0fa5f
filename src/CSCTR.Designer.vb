Partial Class CSCTR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxResultBy = New DevExpress.XtraEditors.TextEdit()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TbxActualScrap = New DevExpress.XtraEditors.TextEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbxJobType = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TbxDeliveryTo = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TbxDeliveryTime = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TbxTopEndKG = New DevExpress.XtraEditors.TextEdit()
        Me.TbxScrapKGs = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCutMachine = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TbxActualCutDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TbxIssuedDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TbxAdjQty = New DevExpress.XtraEditors.TextEdit()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TbxRemainWt_R = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUseWt_R = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TbxPalleteNo_R = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBeforeWt = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPONo_R = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBeforeQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxRemainQty_R = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUseQty_R = New DevExpress.XtraEditors.TextEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable_Packing = New System.Data.DataTable()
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
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataTable_Defect = New System.Data.DataTable()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colITEM1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRESULT_TYPE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUST_PO_NO1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPART_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSIZE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colACTUAL_PC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colACTUAL_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResST_AREA = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colWH_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResWH_CODE = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colEYE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResEYE = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCOIL_DETAIL = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResCoilDetail = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxScrapNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.BtnSaveDefectWT = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxtmpScrapWT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxTotalScrapWT = New DevExpress.XtraEditors.TextEdit()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TbxScrapWT = New DevExpress.XtraEditors.TextEdit()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TbxDefectWT = New DevExpress.XtraEditors.TextEdit()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEFECT_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResST_AREA2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResWH_CODE2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResEYE2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ReportViewerMini1 = New ReportViewerMini()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnPreviewLabelA4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TbxScrapReturnWg = New DevExpress.XtraEditors.TextEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TbxScrapReturnQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxScrapReturnNo = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.ChkScarpOutFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TbxScrapWg = New DevExpress.XtraEditors.TextEdit()
        Me.TbxScrap = New DevExpress.XtraEditors.TextEdit()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TbxPalleteNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TbxCondition = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatSize = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUseL = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUseQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxScrapTo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxUseWt = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCutL = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TbxMatID = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatTemper = New DevExpress.XtraEditors.TextEdit()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TbxMatOD = New DevExpress.XtraEditors.TextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TbxEYE = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatAlloy = New DevExpress.XtraEditors.TextEdit()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.BtnMakeDefect = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClearDefect = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMergePack = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxResultBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAdjQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResST_AREA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWH_CODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResEYE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCoilDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxScrapNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxtmpScrapWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalScrapWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDefectWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResST_AREA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWH_CODE2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResEYE2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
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
        CType(Me.ChkScarpOutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(894, 112)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 6
        Me.BtnCancel.Text = "CANCEL"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(894, 65)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 5
        Me.BtnSave.Text = "SAVE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxResultBy)
        Me.PanelControl2.Controls.Add(Me.Label55)
        Me.PanelControl2.Controls.Add(Me.Label38)
        Me.PanelControl2.Controls.Add(Me.TbxActualScrap)
        Me.PanelControl2.Controls.Add(Me.Label39)
        Me.PanelControl2.Controls.Add(Me.Label9)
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
        Me.PanelControl2.Size = New System.Drawing.Size(876, 144)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxResultBy
        '
        Me.TbxResultBy.Location = New System.Drawing.Point(721, 86)
        Me.TbxResultBy.Name = "TbxResultBy"
        Me.TbxResultBy.Properties.ReadOnly = True
        Me.TbxResultBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxResultBy.TabIndex = 39
        Me.TbxResultBy.TabStop = False
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(630, 90)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(85, 16)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "Result By :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(580, 116)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(93, 18)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "Actual Scrap :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualScrap
        '
        Me.TbxActualScrap.Enabled = False
        Me.TbxActualScrap.EnterMoveNextControl = True
        Me.TbxActualScrap.Location = New System.Drawing.Point(678, 112)
        Me.TbxActualScrap.Name = "TbxActualScrap"
        Me.TbxActualScrap.Properties.Mask.EditMask = "f2"
        Me.TbxActualScrap.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxActualScrap.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualScrap.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualScrap.TabIndex = 37
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(800, 115)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 16)
        Me.Label39.TabIndex = 36
        Me.Label39.Text = "KGs."
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(319, 116)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 18)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Top End :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 18)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Scrap :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'TbxJobType
        '
        Me.TbxJobType.Location = New System.Drawing.Point(108, 86)
        Me.TbxJobType.Name = "TbxJobType"
        Me.TbxJobType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxJobType.Properties.Appearance.Options.UseBackColor = True
        Me.TbxJobType.Properties.ReadOnly = True
        Me.TbxJobType.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobType.TabIndex = 27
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
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(721, 60)
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        Me.TbxDeliveryTime.Properties.ReadOnly = True
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTime.TabIndex = 28
        Me.TbxDeliveryTime.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(630, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Delivery Time :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTopEndKG
        '
        Me.TbxTopEndKG.Enabled = False
        Me.TbxTopEndKG.EnterMoveNextControl = True
        Me.TbxTopEndKG.Location = New System.Drawing.Point(417, 112)
        Me.TbxTopEndKG.Name = "TbxTopEndKG"
        Me.TbxTopEndKG.Properties.Mask.EditMask = "f2"
        Me.TbxTopEndKG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTopEndKG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTopEndKG.Size = New System.Drawing.Size(116, 20)
        Me.TbxTopEndKG.TabIndex = 4
        '
        'TbxScrapKGs
        '
        Me.TbxScrapKGs.Enabled = False
        Me.TbxScrapKGs.EnterMoveNextControl = True
        Me.TbxScrapKGs.Location = New System.Drawing.Point(108, 112)
        Me.TbxScrapKGs.Name = "TbxScrapKGs"
        Me.TbxScrapKGs.Properties.Mask.EditMask = "f2"
        Me.TbxScrapKGs.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapKGs.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapKGs.Size = New System.Drawing.Size(116, 20)
        Me.TbxScrapKGs.TabIndex = 3
        '
        'TbxCutMachine
        '
        Me.TbxCutMachine.Location = New System.Drawing.Point(417, 86)
        Me.TbxCutMachine.Name = "TbxCutMachine"
        Me.TbxCutMachine.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCutMachine.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCutMachine.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCutMachine.Properties.ReadOnly = True
        Me.TbxCutMachine.Size = New System.Drawing.Size(116, 20)
        Me.TbxCutMachine.TabIndex = 29
        Me.TbxCutMachine.TabStop = False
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
        Me.TbxCustName.Size = New System.Drawing.Size(355, 20)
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
        'TbxActualCutDate
        '
        Me.TbxActualCutDate.EnterMoveNextControl = True
        Me.TbxActualCutDate.Location = New System.Drawing.Point(721, 9)
        Me.TbxActualCutDate.Name = "TbxActualCutDate"
        Me.TbxActualCutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxActualCutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxActualCutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualCutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualCutDate.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(608, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(107, 16)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Actual Cut Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(539, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "KGs."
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
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(230, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "KGs."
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
        Me.PanelControl1.Size = New System.Drawing.Size(1013, 50)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSCTR)   CUTTING ORDER RESULT"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(894, 159)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 7
        Me.BtnClear.Text = "CLEAR"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(7, 313)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1003, 399)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage2, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.TextEdit1)
        Me.XtraTabPage1.Controls.Add(Me.Label47)
        Me.XtraTabPage1.Controls.Add(Me.TbxAdjQty)
        Me.XtraTabPage1.Controls.Add(Me.Label48)
        Me.XtraTabPage1.Controls.Add(Me.TbxRemainWt_R)
        Me.XtraTabPage1.Controls.Add(Me.TbxUseWt_R)
        Me.XtraTabPage1.Controls.Add(Me.Label19)
        Me.XtraTabPage1.Controls.Add(Me.Label29)
        Me.XtraTabPage1.Controls.Add(Me.Label20)
        Me.XtraTabPage1.Controls.Add(Me.TbxPalleteNo_R)
        Me.XtraTabPage1.Controls.Add(Me.TbxBeforeWt)
        Me.XtraTabPage1.Controls.Add(Me.TbxPONo_R)
        Me.XtraTabPage1.Controls.Add(Me.TbxBeforeQty)
        Me.XtraTabPage1.Controls.Add(Me.TbxRemainQty_R)
        Me.XtraTabPage1.Controls.Add(Me.TbxUseQty_R)
        Me.XtraTabPage1.Controls.Add(Me.Label26)
        Me.XtraTabPage1.Controls.Add(Me.Label21)
        Me.XtraTabPage1.Controls.Add(Me.Label25)
        Me.XtraTabPage1.Controls.Add(Me.Label22)
        Me.XtraTabPage1.Controls.Add(Me.Label24)
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(994, 368)
        Me.XtraTabPage1.Text = "Cutting Order Result"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(843, 340)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(64, 20)
        Me.TextEdit1.TabIndex = 42
        Me.TextEdit1.TabStop = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(759, 344)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(78, 16)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "Adjust Wt :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAdjQty
        '
        Me.TbxAdjQty.Location = New System.Drawing.Point(843, 314)
        Me.TbxAdjQty.Name = "TbxAdjQty"
        Me.TbxAdjQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxAdjQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxAdjQty.Properties.Mask.EditMask = "d"
        Me.TbxAdjQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAdjQty.Properties.ReadOnly = True
        Me.TbxAdjQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxAdjQty.TabIndex = 41
        Me.TbxAdjQty.TabStop = False
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(759, 318)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(78, 17)
        Me.Label48.TabIndex = 44
        Me.Label48.Text = "Adjust Qty :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainWt_R
        '
        Me.TbxRemainWt_R.Location = New System.Drawing.Point(679, 341)
        Me.TbxRemainWt_R.Name = "TbxRemainWt_R"
        Me.TbxRemainWt_R.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxRemainWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainWt_R.TabIndex = 32
        '
        'TbxUseWt_R
        '
        Me.TbxUseWt_R.Location = New System.Drawing.Point(509, 341)
        Me.TbxUseWt_R.Name = "TbxUseWt_R"
        Me.TbxUseWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt_R.Properties.ReadOnly = True
        Me.TbxUseWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseWt_R.TabIndex = 33
        Me.TbxUseWt_R.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(301, 345)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 16)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Before Wt :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(595, 345)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 16)
        Me.Label29.TabIndex = 36
        Me.Label29.Text = "Remain Wt :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(451, 345)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.Label20.TabIndex = 35
        Me.Label20.Text = "Use Wt :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPalleteNo_R
        '
        Me.TbxPalleteNo_R.Location = New System.Drawing.Point(164, 316)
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
        Me.TbxPalleteNo_R.TabIndex = 28
        Me.TbxPalleteNo_R.TabStop = False
        '
        'TbxBeforeWt
        '
        Me.TbxBeforeWt.Location = New System.Drawing.Point(373, 341)
        Me.TbxBeforeWt.Name = "TbxBeforeWt"
        Me.TbxBeforeWt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxBeforeWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxBeforeWt.Properties.ReadOnly = True
        Me.TbxBeforeWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeWt.TabIndex = 30
        Me.TbxBeforeWt.TabStop = False
        '
        'TbxPONo_R
        '
        Me.TbxPONo_R.Location = New System.Drawing.Point(164, 341)
        Me.TbxPONo_R.Name = "TbxPONo_R"
        Me.TbxPONo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo_R.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo_R.Properties.ReadOnly = True
        Me.TbxPONo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo_R.TabIndex = 29
        Me.TbxPONo_R.TabStop = False
        '
        'TbxBeforeQty
        '
        Me.TbxBeforeQty.Location = New System.Drawing.Point(373, 315)
        Me.TbxBeforeQty.Name = "TbxBeforeQty"
        Me.TbxBeforeQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TbxBeforeQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxBeforeQty.Properties.ReadOnly = True
        Me.TbxBeforeQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeQty.TabIndex = 25
        Me.TbxBeforeQty.TabStop = False
        '
        'TbxRemainQty_R
        '
        Me.TbxRemainQty_R.Location = New System.Drawing.Point(679, 315)
        Me.TbxRemainQty_R.Name = "TbxRemainQty_R"
        Me.TbxRemainQty_R.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxRemainQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainQty_R.Properties.Mask.EditMask = "d"
        Me.TbxRemainQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRemainQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainQty_R.TabIndex = 27
        '
        'TbxUseQty_R
        '
        Me.TbxUseQty_R.Location = New System.Drawing.Point(509, 315)
        Me.TbxUseQty_R.Name = "TbxUseQty_R"
        Me.TbxUseQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty_R.Properties.Mask.EditMask = "d"
        Me.TbxUseQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty_R.Properties.ReadOnly = True
        Me.TbxUseQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseQty_R.TabIndex = 26
        Me.TbxUseQty_R.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(595, 319)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 17)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Remain Qty :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(89, 320)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 16)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Pallete No. :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(451, 319)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 17)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Use Qty :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(79, 345)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 16)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Purchase No. :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(296, 319)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 17)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Before Qty :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "PACKING"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        'GridControl2.EmbeddedNavigator
        '
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(3, 3)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResEYE, Me.ResST_AREA, Me.ResWH_CODE, Me.ResCoilDetail})
        Me.GridControl2.Size = New System.Drawing.Size(991, 303)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable_Packing, Me.DataTable_Defect})
        '
        'DataTable_Packing
        '
        Me.DataTable_Packing.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn10})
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
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ACTUAL_PC"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ACTUAL_WT"
        Me.DataColumn2.DataType = GetType(Decimal)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ST_AREA"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "WH_CODE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "COIL_DETAIL"
        '
        'DataTable_Defect
        '
        Me.DataTable_Defect.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19})
        Me.DataTable_Defect.TableName = "DEFECT"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ITEM"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PACK_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "CUST_PO_NO"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "QTY"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "REMARK"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "WT"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PART_CODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "EYE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ST_AREA"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "WH_CODE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "DEFECT_NO"
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM1, Me.colPALLETE_NO, Me.colRESULT_TYPE1, Me.colCUST_PO_NO1, Me.colPART_CODE1, Me.colSIZE1, Me.colQTY, Me.colWT, Me.colWT1, Me.colACTUAL_PC, Me.colACTUAL_WT, Me.colST_AREA, Me.colWH_CODE, Me.colEYE, Me.colREMARK, Me.colCOIL_DETAIL})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowColumnMoving = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowDetailButtons = False
        Me.GridView2.OptionsView.ShowFooter = True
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
        Me.colITEM1.Width = 44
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
        Me.colRESULT_TYPE1.Width = 114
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
        Me.colCUST_PO_NO1.Width = 100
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
        Me.colPART_CODE1.Width = 98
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
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.OptionsColumn.AllowFocus = False
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 6
        Me.colQTY.Width = 58
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt per PC"
        Me.colWT.DisplayFormat.FormatString = "n3"
        Me.colWT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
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
        Me.colWT1.DisplayFormat.FormatString = "n3"
        Me.colWT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWT1.FieldName = "WT"
        Me.colWT1.Name = "colWT1"
        Me.colWT1.OptionsColumn.AllowEdit = False
        Me.colWT1.OptionsColumn.AllowFocus = False
        Me.colWT1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT1.Visible = True
        Me.colWT1.VisibleIndex = 8
        Me.colWT1.Width = 60
        '
        'colACTUAL_PC
        '
        Me.colACTUAL_PC.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colACTUAL_PC.AppearanceCell.Options.UseBackColor = True
        Me.colACTUAL_PC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_PC.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_PC.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_PC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_PC.Caption = "Actual PC"
        Me.colACTUAL_PC.FieldName = "ACTUAL_PC"
        Me.colACTUAL_PC.Name = "colACTUAL_PC"
        Me.colACTUAL_PC.Visible = True
        Me.colACTUAL_PC.VisibleIndex = 9
        Me.colACTUAL_PC.Width = 82
        '
        'colACTUAL_WT
        '
        Me.colACTUAL_WT.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colACTUAL_WT.AppearanceCell.Options.UseBackColor = True
        Me.colACTUAL_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_WT.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_WT.Caption = "Actual Wt"
        Me.colACTUAL_WT.DisplayFormat.FormatString = "n3"
        Me.colACTUAL_WT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colACTUAL_WT.FieldName = "ACTUAL_WT"
        Me.colACTUAL_WT.Name = "colACTUAL_WT"
        Me.colACTUAL_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colACTUAL_WT.Visible = True
        Me.colACTUAL_WT.VisibleIndex = 10
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colST_AREA.AppearanceCell.Options.UseBackColor = True
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.ColumnEdit = Me.ResST_AREA
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 11
        '
        'ResST_AREA
        '
        Me.ResST_AREA.AutoHeight = False
        Me.ResST_AREA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResST_AREA.Name = "ResST_AREA"
        '
        'colWH_CODE
        '
        Me.colWH_CODE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colWH_CODE.AppearanceCell.Options.UseBackColor = True
        Me.colWH_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWH_CODE.AppearanceHeader.Options.UseFont = True
        Me.colWH_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colWH_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWH_CODE.Caption = "WH Code"
        Me.colWH_CODE.ColumnEdit = Me.ResWH_CODE
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 12
        '
        'ResWH_CODE
        '
        Me.ResWH_CODE.AutoHeight = False
        Me.ResWH_CODE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResWH_CODE.Name = "ResWH_CODE"
        '
        'colEYE
        '
        Me.colEYE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colEYE.AppearanceHeader.Options.UseFont = True
        Me.colEYE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEYE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEYE.Caption = "EYE"
        Me.colEYE.ColumnEdit = Me.ResEYE
        Me.colEYE.FieldName = "EYE"
        Me.colEYE.Name = "colEYE"
        Me.colEYE.OptionsColumn.AllowEdit = False
        Me.colEYE.OptionsColumn.AllowFocus = False
        Me.colEYE.Visible = True
        Me.colEYE.VisibleIndex = 13
        Me.colEYE.Width = 69
        '
        'ResEYE
        '
        Me.ResEYE.AutoHeight = False
        Me.ResEYE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResEYE.Items.AddRange(New Object() {"SKY", "WALL"})
        Me.ResEYE.Name = "ResEYE"
        Me.ResEYE.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.colREMARK.OptionsColumn.AllowEdit = False
        Me.colREMARK.OptionsColumn.AllowFocus = False
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 14
        Me.colREMARK.Width = 163
        '
        'colCOIL_DETAIL
        '
        Me.colCOIL_DETAIL.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCOIL_DETAIL.AppearanceHeader.Options.UseFont = True
        Me.colCOIL_DETAIL.AppearanceHeader.Options.UseTextOptions = True
        Me.colCOIL_DETAIL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCOIL_DETAIL.Caption = "Coil Detail"
        Me.colCOIL_DETAIL.ColumnEdit = Me.ResCoilDetail
        Me.colCOIL_DETAIL.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL.Name = "colCOIL_DETAIL"
        Me.colCOIL_DETAIL.Visible = True
        Me.colCOIL_DETAIL.VisibleIndex = 15
        '
        'ResCoilDetail
        '
        Me.ResCoilDetail.AutoHeight = False
        Me.ResCoilDetail.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCoilDetail.Name = "ResCoilDetail"
        Me.ResCoilDetail.PopupStartSize = New System.Drawing.Size(400, 200)
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage3.Controls.Add(Me.GridControl1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(994, 368)
        Me.XtraTabPage3.Text = "Cutting Defect Result"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.TbxScrapNo)
        Me.PanelControl5.Controls.Add(Me.Label54)
        Me.PanelControl5.Controls.Add(Me.BtnSaveDefectWT)
        Me.PanelControl5.Controls.Add(Me.TbxtmpScrapWT)
        Me.PanelControl5.Controls.Add(Me.TbxTotalScrapWT)
        Me.PanelControl5.Controls.Add(Me.Label53)
        Me.PanelControl5.Controls.Add(Me.TbxScrapWT)
        Me.PanelControl5.Controls.Add(Me.Label49)
        Me.PanelControl5.Controls.Add(Me.Label52)
        Me.PanelControl5.Controls.Add(Me.TbxDefectWT)
        Me.PanelControl5.Controls.Add(Me.Label51)
        Me.PanelControl5.Controls.Add(Me.Label50)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 315)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(989, 50)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxScrapNo
        '
        Me.TbxScrapNo.Location = New System.Drawing.Point(12, 14)
        Me.TbxScrapNo.Name = "TbxScrapNo"
        Me.TbxScrapNo.Properties.ReadOnly = True
        Me.TbxScrapNo.Size = New System.Drawing.Size(197, 20)
        Me.TbxScrapNo.TabIndex = 11
        Me.TbxScrapNo.TabStop = False
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(796, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 17)
        Me.Label54.TabIndex = 8
        Me.Label54.Text = "="
        '
        'BtnSaveDefectWT
        '
        Me.BtnSaveDefectWT.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveDefectWT.Appearance.Options.UseFont = True
        Me.BtnSaveDefectWT.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnSaveDefectWT.Location = New System.Drawing.Point(908, 7)
        Me.BtnSaveDefectWT.Name = "BtnSaveDefectWT"
        Me.BtnSaveDefectWT.Size = New System.Drawing.Size(74, 30)
        Me.BtnSaveDefectWT.TabIndex = 10
        Me.BtnSaveDefectWT.Text = "SAVE"
        '
        'TbxtmpScrapWT
        '
        Me.TbxtmpScrapWT.Enabled = False
        Me.TbxtmpScrapWT.EnterMoveNextControl = True
        Me.TbxtmpScrapWT.Location = New System.Drawing.Point(704, 14)
        Me.TbxtmpScrapWT.Name = "TbxtmpScrapWT"
        Me.TbxtmpScrapWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxtmpScrapWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxtmpScrapWT.Properties.Mask.EditMask = "n3"
        Me.TbxtmpScrapWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxtmpScrapWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxtmpScrapWT.Properties.ReadOnly = True
        Me.TbxtmpScrapWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxtmpScrapWT.TabIndex = 7
        '
        'TbxTotalScrapWT
        '
        Me.TbxTotalScrapWT.Enabled = False
        Me.TbxTotalScrapWT.EnterMoveNextControl = True
        Me.TbxTotalScrapWT.Location = New System.Drawing.Point(811, 14)
        Me.TbxTotalScrapWT.Name = "TbxTotalScrapWT"
        Me.TbxTotalScrapWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalScrapWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalScrapWT.Properties.Mask.EditMask = "n3"
        Me.TbxTotalScrapWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTotalScrapWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTotalScrapWT.Properties.ReadOnly = True
        Me.TbxTotalScrapWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxTotalScrapWT.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(606, 18)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(93, 18)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Total Scrap WT :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapWT
        '
        Me.TbxScrapWT.EnterMoveNextControl = True
        Me.TbxScrapWT.Location = New System.Drawing.Point(484, 14)
        Me.TbxScrapWT.Name = "TbxScrapWT"
        Me.TbxScrapWT.Properties.Appearance.BackColor = System.Drawing.Color.MistyRose
        Me.TbxScrapWT.Properties.Appearance.Options.UseBackColor = True
        Me.TbxScrapWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxScrapWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxScrapWT.Properties.Mask.EditMask = "n3"
        Me.TbxScrapWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxScrapWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrapWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxScrapWT.TabIndex = 4
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(576, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 16)
        Me.Label49.TabIndex = 5
        Me.Label49.Text = "KGs."
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(413, 17)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 18)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Scrap WT :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDefectWT
        '
        Me.TbxDefectWT.EnterMoveNextControl = True
        Me.TbxDefectWT.Location = New System.Drawing.Point(288, 13)
        Me.TbxDefectWT.Name = "TbxDefectWT"
        Me.TbxDefectWT.Properties.Appearance.BackColor = System.Drawing.Color.MistyRose
        Me.TbxDefectWT.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDefectWT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDefectWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDefectWT.Properties.Mask.EditMask = "n3"
        Me.TbxDefectWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDefectWT.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDefectWT.Size = New System.Drawing.Size(91, 20)
        Me.TbxDefectWT.TabIndex = 1
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(382, 17)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 16)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "KGs."
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(215, 16)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(70, 18)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Defect WT :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "DEFECT"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 3)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResEYE2, Me.ResST_AREA2, Me.ResWH_CODE2})
        Me.GridControl1.Size = New System.Drawing.Size(991, 306)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colDEFECT_NO, Me.colPACK_NO, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn12, Me.GridColumn13, Me.GridColumn15})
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
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "Item"
        Me.GridColumn1.FieldName = "ITEM"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 44
        '
        'colDEFECT_NO
        '
        Me.colDEFECT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDEFECT_NO.AppearanceHeader.Options.UseFont = True
        Me.colDEFECT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colDEFECT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDEFECT_NO.Caption = "Defect No."
        Me.colDEFECT_NO.FieldName = "DEFECT_NO"
        Me.colDEFECT_NO.Name = "colDEFECT_NO"
        Me.colDEFECT_NO.Visible = True
        Me.colDEFECT_NO.VisibleIndex = 1
        Me.colDEFECT_NO.Width = 137
        '
        'colPACK_NO
        '
        Me.colPACK_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPACK_NO.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO.Caption = "Pallete No."
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 2
        Me.colPACK_NO.Width = 108
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "Part Code"
        Me.GridColumn5.FieldName = "PART_CODE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowFocus = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 98
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn6.AppearanceHeader.Options.UseFont = True
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Size"
        Me.GridColumn6.FieldName = "SIZE"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowFocus = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 107
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn7.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn7.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn7.AppearanceHeader.Options.UseFont = True
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Qty"
        Me.GridColumn7.FieldName = "QTY"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 58
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn9.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn9.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn9.AppearanceHeader.Options.UseFont = True
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Actual Wt"
        Me.GridColumn9.DisplayFormat.FormatString = "n3"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "WT"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        Me.GridColumn9.Width = 78
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn12.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn12.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn12.AppearanceHeader.Options.UseFont = True
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "ST Area"
        Me.GridColumn12.ColumnEdit = Me.ResST_AREA2
        Me.GridColumn12.FieldName = "ST_AREA"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 7
        '
        'ResST_AREA2
        '
        Me.ResST_AREA2.AutoHeight = False
        Me.ResST_AREA2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResST_AREA2.Name = "ResST_AREA2"
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn13.AppearanceHeader.Options.UseFont = True
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "WH Code"
        Me.GridColumn13.ColumnEdit = Me.ResWH_CODE2
        Me.GridColumn13.FieldName = "WH_CODE"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowFocus = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 8
        '
        'ResWH_CODE2
        '
        Me.ResWH_CODE2.AutoHeight = False
        Me.ResWH_CODE2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResWH_CODE2.Name = "ResWH_CODE2"
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn15.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn15.AppearanceHeader.Options.UseFont = True
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "Remark"
        Me.GridColumn15.FieldName = "REMARK"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 9
        Me.GridColumn15.Width = 163
        '
        'ResEYE2
        '
        Me.ResEYE2.AutoHeight = False
        Me.ResEYE2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResEYE2.Items.AddRange(New Object() {"SKY", "WALL"})
        Me.ResEYE2.Name = "ResEYE2"
        Me.ResEYE2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(994, 368)
        Me.XtraTabPage2.Text = "Print Cutting Order Result"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(2, 3)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(837, 362)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(864, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 6
        Me.BtnView.Text = "VIEW REPORT"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(994, 368)
        Me.XtraTabPage4.Text = "Material Use Result"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.BtnPreviewLabelA4)
        Me.XtraTabPage5.Controls.Add(Me.BtnPreview1)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(994, 368)
        Me.XtraTabPage5.Text = "Print Label"
        '
        'BtnPreviewLabelA4
        '
        Me.BtnPreviewLabelA4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreviewLabelA4.Appearance.Options.UseFont = True
        Me.BtnPreviewLabelA4.Location = New System.Drawing.Point(308, 27)
        Me.BtnPreviewLabelA4.Name = "BtnPreviewLabelA4"
        Me.BtnPreviewLabelA4.Size = New System.Drawing.Size(74, 41)
        Me.BtnPreviewLabelA4.TabIndex = 3
        Me.BtnPreviewLabelA4.Text = "A4 SIZE"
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
        Me.XtraTabPage6.Size = New System.Drawing.Size(994, 368)
        Me.XtraTabPage6.Text = "SCRAP"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.CheckEdit1)
        Me.PanelControl4.Controls.Add(Me.Label37)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnWg)
        Me.PanelControl4.Controls.Add(Me.Label36)
        Me.PanelControl4.Controls.Add(Me.Label34)
        Me.PanelControl4.Controls.Add(Me.Label35)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnQty)
        Me.PanelControl4.Controls.Add(Me.TbxScrapReturnNo)
        Me.PanelControl4.Location = New System.Drawing.Point(2, 187)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(989, 178)
        Me.PanelControl4.TabIndex = 1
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
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.ChkScarpOutFlag)
        Me.PanelControl3.Controls.Add(Me.Label33)
        Me.PanelControl3.Controls.Add(Me.Label32)
        Me.PanelControl3.Controls.Add(Me.TbxScrapWg)
        Me.PanelControl3.Controls.Add(Me.TbxScrap)
        Me.PanelControl3.Location = New System.Drawing.Point(2, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(989, 182)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'ChkScarpOutFlag
        '
        Me.ChkScarpOutFlag.Location = New System.Drawing.Point(223, 69)
        Me.ChkScarpOutFlag.Name = "ChkScarpOutFlag"
        Me.ChkScarpOutFlag.Properties.Caption = "Out Flag"
        Me.ChkScarpOutFlag.Properties.ReadOnly = True
        Me.ChkScarpOutFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkScarpOutFlag.TabIndex = 38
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
        Me.TbxScrap.Properties.Mask.IgnoreMaskBlank = False
        Me.TbxScrap.Properties.Mask.ShowPlaceHolders = False
        Me.TbxScrap.Size = New System.Drawing.Size(153, 20)
        Me.TbxScrap.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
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
        Me.GroupControl4.Location = New System.Drawing.Point(12, 206)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(991, 101)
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
        'BtnMakeDefect
        '
        Me.BtnMakeDefect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMakeDefect.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMakeDefect.Appearance.Options.UseFont = True
        Me.BtnMakeDefect.Location = New System.Drawing.Point(894, 310)
        Me.BtnMakeDefect.Name = "BtnMakeDefect"
        Me.BtnMakeDefect.Size = New System.Drawing.Size(107, 23)
        Me.BtnMakeDefect.TabIndex = 3
        Me.BtnMakeDefect.Text = "Make Defect List"
        '
        'BtnClearDefect
        '
        Me.BtnClearDefect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClearDefect.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearDefect.Appearance.Options.UseFont = True
        Me.BtnClearDefect.Location = New System.Drawing.Point(783, 310)
        Me.BtnClearDefect.Name = "BtnClearDefect"
        Me.BtnClearDefect.Size = New System.Drawing.Size(107, 23)
        Me.BtnClearDefect.TabIndex = 9
        Me.BtnClearDefect.Text = "Clear Defect List"
        '
        'BtnMergePack
        '
        Me.BtnMergePack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMergePack.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMergePack.Appearance.Options.UseFont = True
        Me.BtnMergePack.Location = New System.Drawing.Point(654, 310)
        Me.BtnMergePack.Name = "BtnMergePack"
        Me.BtnMergePack.Size = New System.Drawing.Size(125, 23)
        Me.BtnMergePack.TabIndex = 8
        Me.BtnMergePack.Text = "Merge Defect Pack"
        Me.BtnMergePack.Visible = False
        '
        'GridControl3
        '
        '
        'GridControl3.EmbeddedNavigator
        '
        Me.GridControl3.EmbeddedNavigator.Name = ""
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(400, 200)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        '
        'CSCTR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1013, 717)
        Me.Controls.Add(Me.BtnMergePack)
        Me.Controls.Add(Me.BtnClearDefect)
        Me.Controls.Add(Me.BtnMakeDefect)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSCTR"
        Me.Text = "CSCTR"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxResultBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAdjQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResST_AREA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWH_CODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResEYE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCoilDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxScrapNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxtmpScrapWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalScrapWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDefectWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResST_AREA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWH_CODE2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResEYE2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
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
        CType(Me.ChkScarpOutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapWg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
