Partial Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPACK_NO3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_QTY1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Repn = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCOIL_WT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Repn3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCOIL_REMARK1 = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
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
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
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
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataTable4 = New System.Data.DataTable
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn58 = New System.Data.DataColumn
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn61 = New System.Data.DataColumn
        Me.DataColumn62 = New System.Data.DataColumn
        Me.DataColumn63 = New System.Data.DataColumn
        Me.DataColumn64 = New System.Data.DataColumn
        Me.DataColumn65 = New System.Data.DataColumn
        Me.DataColumn66 = New System.Data.DataColumn
        Me.DataColumn67 = New System.Data.DataColumn
        Me.DataColumn68 = New System.Data.DataColumn
        Me.DataColumn69 = New System.Data.DataColumn
        Me.DataColumn70 = New System.Data.DataColumn
        Me.DataColumn71 = New System.Data.DataColumn
        Me.DataColumn72 = New System.Data.DataColumn
        Me.DataColumn73 = New System.Data.DataColumn
        Me.DataColumn74 = New System.Data.DataColumn
        Me.DataColumn75 = New System.Data.DataColumn
        Me.DataColumn76 = New System.Data.DataColumn
        Me.DataColumn77 = New System.Data.DataColumn
        Me.DataColumn78 = New System.Data.DataColumn
        Me.DataColumn79 = New System.Data.DataColumn
        Me.DataColumn80 = New System.Data.DataColumn
        Me.DataColumn81 = New System.Data.DataColumn
        Me.DataColumn82 = New System.Data.DataColumn
        Me.DataColumn83 = New System.Data.DataColumn
        Me.DataColumn84 = New System.Data.DataColumn
        Me.DataColumn85 = New System.Data.DataColumn
        Me.DataColumn86 = New System.Data.DataColumn
        Me.DataColumn87 = New System.Data.DataColumn
        Me.DataColumn88 = New System.Data.DataColumn
        Me.DataColumn89 = New System.Data.DataColumn
        Me.DataColumn90 = New System.Data.DataColumn
        Me.DataColumn91 = New System.Data.DataColumn
        Me.DataColumn92 = New System.Data.DataColumn
        Me.DataColumn93 = New System.Data.DataColumn
        Me.DataColumn94 = New System.Data.DataColumn
        Me.DataColumn95 = New System.Data.DataColumn
        Me.DataColumn96 = New System.Data.DataColumn
        Me.DataColumn97 = New System.Data.DataColumn
        Me.DataColumn98 = New System.Data.DataColumn
        Me.DataColumn99 = New System.Data.DataColumn
        Me.DataColumn100 = New System.Data.DataColumn
        Me.DataColumn101 = New System.Data.DataColumn
        Me.DataColumn102 = New System.Data.DataColumn
        Me.DataColumn103 = New System.Data.DataColumn
        Me.DataColumn104 = New System.Data.DataColumn
        Me.DataColumn105 = New System.Data.DataColumn
        Me.DataColumn106 = New System.Data.DataColumn
        Me.DataColumn107 = New System.Data.DataColumn
        Me.DataColumn108 = New System.Data.DataColumn
        Me.DataColumn109 = New System.Data.DataColumn
        Me.DataColumn110 = New System.Data.DataColumn
        Me.DataColumn111 = New System.Data.DataColumn
        Me.DataColumn112 = New System.Data.DataColumn
        Me.DataColumn113 = New System.Data.DataColumn
        Me.DataColumn114 = New System.Data.DataColumn
        Me.DataColumn115 = New System.Data.DataColumn
        Me.DataColumn116 = New System.Data.DataColumn
        Me.DataColumn117 = New System.Data.DataColumn
        Me.DataColumn118 = New System.Data.DataColumn
        Me.DataColumn119 = New System.Data.DataColumn
        Me.DataColumn120 = New System.Data.DataColumn
        Me.DataColumn121 = New System.Data.DataColumn
        Me.DataColumn122 = New System.Data.DataColumn
        Me.DataColumn123 = New System.Data.DataColumn
        Me.DataColumn124 = New System.Data.DataColumn
        Me.DataColumn125 = New System.Data.DataColumn
        Me.DataColumn126 = New System.Data.DataColumn
        Me.DataColumn127 = New System.Data.DataColumn
        Me.DataColumn128 = New System.Data.DataColumn
        Me.DataColumn129 = New System.Data.DataColumn
        Me.DataColumn130 = New System.Data.DataColumn
        Me.DataColumn131 = New System.Data.DataColumn
        Me.DataColumn132 = New System.Data.DataColumn
        Me.DataColumn133 = New System.Data.DataColumn
        Me.DataColumn237 = New System.Data.DataColumn
        Me.DataColumn239 = New System.Data.DataColumn
        Me.DataTable5 = New System.Data.DataTable
        Me.DataColumn134 = New System.Data.DataColumn
        Me.DataColumn135 = New System.Data.DataColumn
        Me.DataColumn136 = New System.Data.DataColumn
        Me.DataColumn137 = New System.Data.DataColumn
        Me.DataColumn138 = New System.Data.DataColumn
        Me.DataColumn139 = New System.Data.DataColumn
        Me.DataColumn140 = New System.Data.DataColumn
        Me.DataColumn141 = New System.Data.DataColumn
        Me.DataColumn142 = New System.Data.DataColumn
        Me.DataColumn143 = New System.Data.DataColumn
        Me.DataColumn144 = New System.Data.DataColumn
        Me.DataColumn145 = New System.Data.DataColumn
        Me.DataColumn146 = New System.Data.DataColumn
        Me.DataColumn147 = New System.Data.DataColumn
        Me.DataColumn148 = New System.Data.DataColumn
        Me.DataColumn149 = New System.Data.DataColumn
        Me.DataColumn150 = New System.Data.DataColumn
        Me.DataColumn151 = New System.Data.DataColumn
        Me.DataColumn152 = New System.Data.DataColumn
        Me.DataColumn153 = New System.Data.DataColumn
        Me.DataColumn154 = New System.Data.DataColumn
        Me.DataColumn155 = New System.Data.DataColumn
        Me.DataColumn156 = New System.Data.DataColumn
        Me.DataColumn157 = New System.Data.DataColumn
        Me.DataColumn158 = New System.Data.DataColumn
        Me.DataColumn159 = New System.Data.DataColumn
        Me.DataColumn160 = New System.Data.DataColumn
        Me.DataColumn161 = New System.Data.DataColumn
        Me.DataColumn162 = New System.Data.DataColumn
        Me.DataColumn163 = New System.Data.DataColumn
        Me.DataColumn164 = New System.Data.DataColumn
        Me.DataColumn165 = New System.Data.DataColumn
        Me.DataColumn166 = New System.Data.DataColumn
        Me.DataColumn167 = New System.Data.DataColumn
        Me.DataColumn168 = New System.Data.DataColumn
        Me.DataColumn169 = New System.Data.DataColumn
        Me.DataColumn170 = New System.Data.DataColumn
        Me.DataColumn171 = New System.Data.DataColumn
        Me.DataColumn172 = New System.Data.DataColumn
        Me.DataColumn173 = New System.Data.DataColumn
        Me.DataColumn174 = New System.Data.DataColumn
        Me.DataColumn175 = New System.Data.DataColumn
        Me.DataColumn176 = New System.Data.DataColumn
        Me.DataColumn177 = New System.Data.DataColumn
        Me.DataColumn178 = New System.Data.DataColumn
        Me.DataColumn179 = New System.Data.DataColumn
        Me.DataColumn180 = New System.Data.DataColumn
        Me.DataColumn181 = New System.Data.DataColumn
        Me.DataColumn182 = New System.Data.DataColumn
        Me.DataColumn183 = New System.Data.DataColumn
        Me.DataColumn184 = New System.Data.DataColumn
        Me.DataColumn185 = New System.Data.DataColumn
        Me.DataColumn186 = New System.Data.DataColumn
        Me.DataColumn187 = New System.Data.DataColumn
        Me.DataColumn188 = New System.Data.DataColumn
        Me.DataColumn189 = New System.Data.DataColumn
        Me.DataColumn190 = New System.Data.DataColumn
        Me.DataColumn191 = New System.Data.DataColumn
        Me.DataColumn192 = New System.Data.DataColumn
        Me.DataColumn193 = New System.Data.DataColumn
        Me.DataColumn194 = New System.Data.DataColumn
        Me.DataColumn195 = New System.Data.DataColumn
        Me.DataColumn196 = New System.Data.DataColumn
        Me.DataColumn197 = New System.Data.DataColumn
        Me.DataColumn198 = New System.Data.DataColumn
        Me.DataColumn199 = New System.Data.DataColumn
        Me.DataColumn200 = New System.Data.DataColumn
        Me.DataColumn201 = New System.Data.DataColumn
        Me.DataColumn202 = New System.Data.DataColumn
        Me.DataColumn203 = New System.Data.DataColumn
        Me.DataColumn204 = New System.Data.DataColumn
        Me.DataColumn205 = New System.Data.DataColumn
        Me.DataColumn206 = New System.Data.DataColumn
        Me.DataColumn207 = New System.Data.DataColumn
        Me.DataColumn208 = New System.Data.DataColumn
        Me.DataColumn209 = New System.Data.DataColumn
        Me.DataColumn210 = New System.Data.DataColumn
        Me.DataColumn211 = New System.Data.DataColumn
        Me.DataColumn212 = New System.Data.DataColumn
        Me.DataColumn213 = New System.Data.DataColumn
        Me.DataColumn214 = New System.Data.DataColumn
        Me.DataColumn215 = New System.Data.DataColumn
        Me.DataColumn216 = New System.Data.DataColumn
        Me.DataColumn217 = New System.Data.DataColumn
        Me.DataColumn218 = New System.Data.DataColumn
        Me.DataColumn219 = New System.Data.DataColumn
        Me.DataColumn220 = New System.Data.DataColumn
        Me.DataColumn221 = New System.Data.DataColumn
        Me.DataColumn222 = New System.Data.DataColumn
        Me.DataColumn223 = New System.Data.DataColumn
        Me.DataColumn224 = New System.Data.DataColumn
        Me.DataColumn225 = New System.Data.DataColumn
        Me.DataColumn226 = New System.Data.DataColumn
        Me.DataColumn227 = New System.Data.DataColumn
        Me.DataColumn228 = New System.Data.DataColumn
        Me.DataColumn229 = New System.Data.DataColumn
        Me.DataColumn230 = New System.Data.DataColumn
        Me.DataColumn231 = New System.Data.DataColumn
        Me.DataColumn232 = New System.Data.DataColumn
        Me.DataColumn233 = New System.Data.DataColumn
        Me.DataColumn234 = New System.Data.DataColumn
        Me.DataColumn235 = New System.Data.DataColumn
        Me.DataColumn236 = New System.Data.DataColumn
        Me.DataColumn238 = New System.Data.DataColumn
        Me.DataColumn240 = New System.Data.DataColumn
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
        Me.colTOTAL_QTY1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_WT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCustPoNo_FG = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPACK_NO2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCOIL_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCOIL_REMARK = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.colTOTAL_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResWHCode_MAT = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colNG_SLIT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepCheckNG = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colSP_SLIT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepCheckSP = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colW1_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colW2_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colT1_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colT2_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB1_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB2_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC1_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC2_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colNG_COIL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepNG = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.CboCutL = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CboCutLSheet = New DevExpress.XtraEditors.ComboBoxEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxMatNoCheck = New DevExpress.XtraEditors.TextEdit
        Me.BtnSubmit = New DevExpress.XtraEditors.SimpleButton
        Me.Label48 = New System.Windows.Forms.Label
        Me.lblCuttingMatCheckResult = New System.Windows.Forms.Label
        Me.TbxJobType = New DevExpress.XtraEditors.TextEdit
        Me.TbxBarcode = New DevExpress.XtraEditors.TextEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TbxActualScrap = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.XtraTabInspection = New DevExpress.XtraTab.XtraTabPage
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.cboSlitCable = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboSlitSample = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label98 = New System.Windows.Forms.Label
        Me.cboSlitSpacer = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboSlitPacking = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label94 = New System.Windows.Forms.Label
        Me.cboSlitUnderPallet = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboSlitEye = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label92 = New System.Windows.Forms.Label
        Me.cboSlitPackType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboSlitPalletType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label91 = New System.Windows.Forms.Label
        Me.cboSlitSpool = New DevExpress.XtraEditors.ComboBoxEdit
        Me.cboSlitBurr = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
        Me.GridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colITEM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSUB_COIL_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colLIMIT_WIDTH_MIN = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WIDTH_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colW1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colT1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colW2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colT2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colF = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colOK = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepCheckOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colNG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colOK_SLIT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colINSPECTION_REMARK = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand21 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colBK = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colTL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_MIN = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_BURR_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CAMBER_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colORDER_SHEET_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colJOB_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUST_PO_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUST_REF_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colEYE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRESULT_TYPE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_L = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_W = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colWIDTH = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDELIVERY_TO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colI_DELIVERY_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCONSIGNEE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSUP_NAME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSUBCON_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRUN_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPART_CODE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colACTUAL_COIL_WT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRUN_ORDER = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_ORDER = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_PLUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_MINUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WIDTH_PLUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WIDTH_MINUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_PLUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_MINUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_MIN = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_PLUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_MINUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_MIN = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WAVE_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_FLATNESS_MAX = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colMC_SIZE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_MACHINE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colACTUAL_CUT_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colHEAT_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.ResF2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResF3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl
        Me.TbxInspectionUserID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.BtnSaveInspection = New DevExpress.XtraEditors.SimpleButton
        Me.TbxOther = New DevExpress.XtraEditors.TextEdit
        Me.Label76 = New System.Windows.Forms.Label
        Me.TbxDialGuage = New DevExpress.XtraEditors.TextEdit
        Me.Label75 = New System.Windows.Forms.Label
        Me.TbxVernier = New DevExpress.XtraEditors.TextEdit
        Me.Label74 = New System.Windows.Forms.Label
        Me.TbxMicrometer = New DevExpress.XtraEditors.TextEdit
        Me.Label80 = New System.Windows.Forms.Label
        Me.XtraTabSheetInspection = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl
        Me.BandedGridView2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
        Me.GridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colITEM1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSUB_COIL_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colTIMES = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colORDER_SHEET_NO2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colJOB_NO2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUST_PO_NO2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUST_REF_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colWT1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colEYE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRESULT_TYPE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colMAT_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_L1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_W1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colWIDTH1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCOIL_WT2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDELIVERY_TO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colI_DELIVERY_DATE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCONSIGNEE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSUP_NAME1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSUBCON_FLAG1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRUN_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colPART_CODE2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colACTUAL_COIL_WT1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRUN_ORDER1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_ORDER1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_PLUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_MINUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_MIN1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_THICK_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WIDTH_PLUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WIDTH_MINUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WIDTH_MIN1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WIDTH_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_PLUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_MINUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_MIN1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_LENGTH_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_PLUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_MINUS1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_MIN1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CROSS_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_BURR_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_CAMBER_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_WAVE_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colLIMIT_FLATNESS_MAX1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colT21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSP1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colT2_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB2_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC1_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colC2_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colBURR_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colMC_SIZE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colCUT_MACHINE2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colACTUAL_CUST_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colMAT_SPEC1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colHEAT_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colColumn92 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colT11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colW11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colW21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colL1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colL2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colP1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colP2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colBURR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colWAVE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colFLATNESS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand17 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand18 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colPROBLEM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colRANK = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colQTY1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colOK_COIL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepOK = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colINSPECTION_REMARK1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colT1_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colW1_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colW2_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colL1_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colL2_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colP1_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colP2_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colB1_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colWAVE_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colFLATNESS_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.GridBand20 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colSP_COIL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colACTUAL_CUT_DATE1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colF1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.RepF2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.RepF3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl
        Me.BtnSaveInspectionSheet = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.tbxLengthMc = New DevExpress.XtraEditors.TextEdit
        Me.ChkTopMelt = New DevExpress.XtraEditors.CheckEdit
        Me.ChkBottomMelt = New DevExpress.XtraEditors.CheckEdit
        Me.ChkExOnFire = New DevExpress.XtraEditors.CheckEdit
        Me.ChkExBeside = New DevExpress.XtraEditors.CheckEdit
        Me.ChkNoFilm = New DevExpress.XtraEditors.CheckEdit
        Me.TbxFilmColor = New DevExpress.XtraEditors.TextEdit
        Me.ChkFilmColor = New DevExpress.XtraEditors.CheckEdit
        Me.TbxInspectionSheetUserID = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxOtherSheet = New DevExpress.XtraEditors.TextEdit
        Me.Label81 = New System.Windows.Forms.Label
        Me.TbxDialGuageSheet = New DevExpress.XtraEditors.TextEdit
        Me.Label82 = New System.Windows.Forms.Label
        Me.TbxVernierSheet = New DevExpress.XtraEditors.TextEdit
        Me.Label83 = New System.Windows.Forms.Label
        Me.TbxMicrometerSheet = New DevExpress.XtraEditors.TextEdit
        Me.Label84 = New System.Windows.Forms.Label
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
        Me.ReportViewerMini1 = New ReportViewerMini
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
        Me.BtnPreview5MC = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview4MC = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPrintCoilLabel2D = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview3MC = New DevExpress.XtraEditors.SimpleButton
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
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TbxTop = New DevExpress.XtraEditors.TextEdit
        Me.TbxTopWt = New DevExpress.XtraEditors.TextEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TbxScrapWg = New DevExpress.XtraEditors.TextEdit
        Me.TbxScrap = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnViewInspectionSheet = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini2 = New ReportViewerMini
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.colF_C = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colF_C1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Repn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Repn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_RemainMat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_CustPoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPartCode_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSize_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCustPoNo_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSTArea_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCoilDetail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCustPoNo_FG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.RepCheckNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCheckSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CboCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCutLSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxMatNoCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxActualScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
