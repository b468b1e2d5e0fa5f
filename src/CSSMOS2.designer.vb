Partial Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.TbxJobNoRemain = New DevExpress.XtraEditors.TextEdit
        Me.TbxTempMatRemain = New DevExpress.XtraEditors.TextEdit
        Me.LblJobRemain = New System.Windows.Forms.Label
        Me.LblTempRemain = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.TbxCreditExpireDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxCRCreditLine = New DevExpress.XtraEditors.TextEdit
        Me.CboSaleType = New System.Windows.Forms.ComboBox
        Me.LueDeliveryPlace = New DevExpress.XtraEditors.LookUpEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.CboJobType = New System.Windows.Forms.ComboBox
        Me.TbxCRCreditUsed = New DevExpress.XtraEditors.TextEdit
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxORDER_SHEET_NO = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.TbxOrderCustName = New DevExpress.XtraEditors.TextEdit
        Me.CboDeliveryType = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxDeliveryTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxCredit = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxHandTo = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxOrderRefNo = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxDebitTo = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxOrderCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtabSlit = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.Slit_SpnCutL = New DevExpress.XtraEditors.SpinEdit
        Me.Slit_CboEYE = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.Slit_TbxPalleteNoSearch = New FenvoRix.TextBoxSearchMAT_FG
        Me.Slit_TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.Slit_TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Slit_TbxCondition = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxUseL = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxUseQty = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxScrapTo = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxUseWt = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Slit_TbxMatID = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxMatTemper = New DevExpress.XtraEditors.TextEdit
        Me.Label59 = New System.Windows.Forms.Label
        Me.Slit_TbxMatOD = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Slit_TbxMatAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.Label181 = New System.Windows.Forms.Label
        Me.Slit_tbxScrapRatio = New DevExpress.XtraEditors.TextEdit
        Me.Slit_tbxWidthRatio = New DevExpress.XtraEditors.TextEdit
        Me.Label180 = New System.Windows.Forms.Label
        Me.Slit_TbxTotalMatWt = New DevExpress.XtraEditors.TextEdit
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Slit_TbxUseWidth = New DevExpress.XtraEditors.TextEdit
        Me.Label95 = New System.Windows.Forms.Label
        Me.Slit_TbxTotalWidth = New DevExpress.XtraEditors.TextEdit
        Me.Slit_ChkKeepCoilToTM = New DevExpress.XtraEditors.CheckEdit
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.SlitResultItem1 = New FenvoRix.SlitResultItem
        Me.SlitResultItem5 = New FenvoRix.SlitResultItem
        Me.SlitResultItem4 = New FenvoRix.SlitResultItem
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.SlitResultItem3 = New FenvoRix.SlitResultItem
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.SlitResultItem2 = New FenvoRix.SlitResultItem
        Me.Slit_TbxTotalUseL = New DevExpress.XtraEditors.TextEdit
        Me.Label82 = New System.Windows.Forms.Label
        Me.Slit_TbxRemainWidth = New DevExpress.XtraEditors.TextEdit
        Me.Label84 = New System.Windows.Forms.Label
        Me.Slit_TbxTotalGainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.Label149 = New System.Windows.Forms.Label
        Me.Slit_TbxUnitPriceType = New DevExpress.XtraEditors.TextEdit
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Slit_TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Slit_TbxTruck = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl
        Me.Slit_TbxSalePriceWt = New DevExpress.XtraEditors.TextEdit
        Me.Slit_TbxSalePriceQty = New DevExpress.XtraEditors.TextEdit
        Me.Label158 = New System.Windows.Forms.Label
        Me.Slit_TbxSalePriceRawProfit = New DevExpress.XtraEditors.TextEdit
        Me.Label160 = New System.Windows.Forms.Label
        Me.Slit_TbxSalePrice = New DevExpress.XtraEditors.TextEdit
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Slit_TbxSalePriceUnit = New DevExpress.XtraEditors.TextEdit
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.Slit_TbxMatCost = New DevExpress.XtraEditors.TextEdit
        Me.Label56 = New System.Windows.Forms.Label
        Me.Slit_TbxMatCostUseWt = New DevExpress.XtraEditors.TextEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Slit_TbxMatCostUnit = New DevExpress.XtraEditors.TextEdit
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.XtabCut = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.Label34 = New System.Windows.Forms.Label
        Me.Cut_TbxMatID = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxMatOD = New DevExpress.XtraEditors.TextEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Cut_TbxUseL = New DevExpress.XtraEditors.TextEdit
        Me.Cut_CboEye = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Cut_TbxPalleteNo = New FenvoRix.TextBoxSearchMAT_FG
        Me.Cut_TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.Cut_TbxPoNo = New DevExpress.XtraEditors.TextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Cut_TbxCondition = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxUseQty = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxScrapTo = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxUseWt = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label51 = New System.Windows.Forms.Label
        Me.Cut_TbxMatTemper = New DevExpress.XtraEditors.TextEdit
        Me.Label52 = New System.Windows.Forms.Label
        Me.Cut_TbxMatAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label61 = New System.Windows.Forms.Label
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.Cut_SpnCutL = New DevExpress.XtraEditors.SpinEdit
        Me.Cut_LblCutL = New System.Windows.Forms.Label
        Me.Cut_SpnCutW = New DevExpress.XtraEditors.SpinEdit
        Me.Cut_LblCutW = New System.Windows.Forms.Label
        Me.Cut_TbxTotalUseL = New DevExpress.XtraEditors.TextEdit
        Me.Label65 = New System.Windows.Forms.Label
        Me.Cut_TbxTotalGainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label62 = New System.Windows.Forms.Label
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.CutResultItem3 = New FenvoRix.CutResultItem
        Me.CutResultItem2 = New FenvoRix.CutResultItem
        Me.CutResultItem1 = New FenvoRix.CutResultItem
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl
        Me.Cut_TbxSalePriceWt = New DevExpress.XtraEditors.TextEdit
        Me.Cut_TbxSalePriceQty = New DevExpress.XtraEditors.TextEdit
        Me.Label71 = New System.Windows.Forms.Label
        Me.Cut_TbxSalePriceRawProfit = New DevExpress.XtraEditors.TextEdit
        Me.Label72 = New System.Windows.Forms.Label
        Me.Cut_TbxSalePrice = New DevExpress.XtraEditors.TextEdit
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Cut_TbxSalePriceUnit = New DevExpress.XtraEditors.TextEdit
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.Label151 = New System.Windows.Forms.Label
        Me.Cut_TbxUnitPriceType = New DevExpress.XtraEditors.TextEdit
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Cut_TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label66 = New System.Windows.Forms.Label
        Me.Cut_TbxTruckPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label67 = New System.Windows.Forms.Label
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl
        Me.Cut_TbxMatCost = New DevExpress.XtraEditors.TextEdit
        Me.Label163 = New System.Windows.Forms.Label
        Me.Cut_TbxMatCostUseWt = New DevExpress.XtraEditors.TextEdit
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Cut_TbxMatCostUnit = New DevExpress.XtraEditors.TextEdit
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.XtabPackDeli = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl4 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage13 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl
        Me.Pack_ChkKeepStock = New DevExpress.XtraEditors.CheckEdit
        Me.Pack_CboCustPoNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.Pack_TbxItemSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label98 = New System.Windows.Forms.Label
        Me.Pack_TbxItemAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label99 = New System.Windows.Forms.Label
        Me.Pack_TbxItemMaxOD = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxItemSpool = New DevExpress.XtraEditors.TextEdit
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Pack_TbxItemMinID = New DevExpress.XtraEditors.TextEdit
        Me.Label113 = New System.Windows.Forms.Label
        Me.Pack_TbxItemT = New DevExpress.XtraEditors.TextEdit
        Me.Label114 = New System.Windows.Forms.Label
        Me.Pack_TbxItemTemper = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxItemW = New DevExpress.XtraEditors.TextEdit
        Me.Label118 = New System.Windows.Forms.Label
        Me.Pack_TbxItemMinOD = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxItemSize = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxItemMaxID = New DevExpress.XtraEditors.TextEdit
        Me.Label117 = New System.Windows.Forms.Label
        Me.Pack_TbxItemMaxWt = New DevExpress.XtraEditors.TextEdit
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Pack_LuePartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl
        Me.Pack_TbxPalleteNo = New FenvoRix.TextBoxSearchMAT_FG
        Me.Pack_TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxPoNo = New DevExpress.XtraEditors.TextEdit
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Pack_TbxCondition = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxUseQty = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxUseWt = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label108 = New System.Windows.Forms.Label
        Me.Pack_TbxMatTemper = New DevExpress.XtraEditors.TextEdit
        Me.Label109 = New System.Windows.Forms.Label
        Me.Pack_TbxMatAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label110 = New System.Windows.Forms.Label
        Me.XtraTabPage14 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl
        Me.Pack_TbxSalePriceWt = New DevExpress.XtraEditors.TextEdit
        Me.Pack_TbxSalePriceQty = New DevExpress.XtraEditors.TextEdit
        Me.Label169 = New System.Windows.Forms.Label
        Me.Pack_TbxSalePriceRawProfit = New DevExpress.XtraEditors.TextEdit
        Me.Label170 = New System.Windows.Forms.Label
        Me.Pack_TbxSalePrice = New DevExpress.XtraEditors.TextEdit
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Pack_TbxSalePriceUnit = New DevExpress.XtraEditors.TextEdit
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Pack_TbxUnitPrice = New DevExpress.XtraEditors.TextEdit
        Me.Pack_LblUnitPriceType = New System.Windows.Forms.Label
        Me.Pack_TbxTruckPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.Pack_TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label83 = New System.Windows.Forms.Label
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl
        Me.Pack_TbxMatCost = New DevExpress.XtraEditors.TextEdit
        Me.Label88 = New System.Windows.Forms.Label
        Me.Pack_TbxMatCostUseWt = New DevExpress.XtraEditors.TextEdit
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Pack_TbxMatCostUnit = New DevExpress.XtraEditors.TextEdit
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.XtabDeliOnly = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl5 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage15 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl
        Me.DeliOnly_CboPoNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.DeliOnly_TbxPOSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label182 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxPOAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label194 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxPOMaxOD = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_POSpool = New DevExpress.XtraEditors.TextEdit
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxPOMinID = New DevExpress.XtraEditors.TextEdit
        Me.Label199 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxPOT = New DevExpress.XtraEditors.TextEdit
        Me.Label200 = New System.Windows.Forms.Label
        Me.DeliOnly_POTemper = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_TbxPOW = New DevExpress.XtraEditors.TextEdit
        Me.Label201 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxPOMinOD = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_TbxPOSize = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_POMaxID = New DevExpress.XtraEditors.TextEdit
        Me.Label202 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxPOMaxWt = New DevExpress.XtraEditors.TextEdit
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.DeliOnly_LuePartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.GroupControl22 = New DevExpress.XtraEditors.GroupControl
        Me.DeliOnly_TbxSearchMatFG = New FenvoRix.TextBoxSearchMAT_FG
        Me.DeliOnly_TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_TbxPurchaseNo = New DevExpress.XtraEditors.TextEdit
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxCondition = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_TbxRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_TbxRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.DeliOnly_TbxTamper = New DevExpress.XtraEditors.TextEdit
        Me.Label192 = New System.Windows.Forms.Label
        Me.DeliOnly_TbxAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label193 = New System.Windows.Forms.Label
        Me.XtraTabPage16 = New DevExpress.XtraTab.XtraTabPage
        Me.XtabMatPack = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl6 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage17 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage18 = New DevExpress.XtraTab.XtraTabPage
        Me.XtabReroll = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl7 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage19 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl
        Me.RerollResultItem3 = New FenvoRix.RerollResultItem
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.RerollResultItem2 = New FenvoRix.RerollResultItem
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.RerollResultItem1 = New FenvoRix.RerollResultItem
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.Reroll_TbxTotalUseL = New DevExpress.XtraEditors.TextEdit
        Me.Label134 = New System.Windows.Forms.Label
        Me.Reroll_TbxTotalGainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label135 = New System.Windows.Forms.Label
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl
        Me.Label85 = New System.Windows.Forms.Label
        Me.Reroll_TbxMatID = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_TbxMatOD = New DevExpress.XtraEditors.TextEdit
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Reroll_TbxUseL = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_CboEye = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label121 = New System.Windows.Forms.Label
        Me.Reroll_TbxPalleteNo = New FenvoRix.TextBoxSearchMAT_FG
        Me.Reroll_TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label122 = New System.Windows.Forms.Label
        Me.Reroll_TbxPoNo = New DevExpress.XtraEditors.TextEdit
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Reroll_TbxCondition = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_TbxUseQty = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_TbxScrapTo = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_TbxUseWt = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Reroll_TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label131 = New System.Windows.Forms.Label
        Me.Reroll_TbxMatTemper = New DevExpress.XtraEditors.TextEdit
        Me.Label132 = New System.Windows.Forms.Label
        Me.Reroll_TbxMatAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label133 = New System.Windows.Forms.Label
        Me.XtraTabPage20 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl
        Me.Label136 = New System.Windows.Forms.Label
        Me.Reroll_TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label137 = New System.Windows.Forms.Label
        Me.Reroll_TbxTruckPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label138 = New System.Windows.Forms.Label
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl
        Me.Reroll_TbxRawProfit = New DevExpress.XtraEditors.TextEdit
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Reroll_SpnScrapRatio = New DevExpress.XtraEditors.SpinEdit
        Me.Label142 = New System.Windows.Forms.Label
        Me.Reroll_TbxSellPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label143 = New System.Windows.Forms.Label
        Me.Reroll_TbxMatCost = New DevExpress.XtraEditors.TextEdit
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.XtabAnneal = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl8 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage21 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage22 = New DevExpress.XtraTab.XtraTabPage
        Me.XtabSurface = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl9 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage23 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage24 = New DevExpress.XtraTab.XtraTabPage
        Me.XtabDeliDate = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabControl10 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl
        Me.DeliDate_CboCustPoNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.DeliDate_LuePartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.DeliDate_GainQty = New DevExpress.XtraEditors.TextEdit
        Me.DeliDate_JobType = New DevExpress.XtraEditors.TextEdit
        Me.DeliDate_Size = New DevExpress.XtraEditors.TextEdit
        Me.DeliDate_ItemNo = New DevExpress.XtraEditors.TextEdit
        Me.DeliDate_DeliQty = New DevExpress.XtraEditors.TextEdit
        Me.DeliDate_JobNo = New DevExpress.XtraEditors.TextEdit
        Me.DeliDate_DeliDate = New DevExpress.XtraEditors.TextEdit
        Me.Label80 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.TabReport = New DevExpress.XtraTab.XtraTabPage
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable_OrderJob = New System.Data.DataTable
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
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn64 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn77 = New System.Data.DataColumn
        Me.DataColumn107 = New System.Data.DataColumn
        Me.DataTable_CustPoNo = New System.Data.DataTable
        Me.DataColumn65 = New System.Data.DataColumn
        Me.DataColumn66 = New System.Data.DataColumn
        Me.DataColumn67 = New System.Data.DataColumn
        Me.DataColumn68 = New System.Data.DataColumn
        Me.DataColumn69 = New System.Data.DataColumn
        Me.DataTableSlitItem = New System.Data.DataTable
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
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
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn87 = New System.Data.DataColumn
        Me.DataTableCutItem = New System.Data.DataTable
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn58 = New System.Data.DataColumn
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn61 = New System.Data.DataColumn
        Me.DataColumn62 = New System.Data.DataColumn
        Me.DataColumn63 = New System.Data.DataColumn
        Me.DataColumn70 = New System.Data.DataColumn
        Me.DataColumn71 = New System.Data.DataColumn
        Me.DataColumn72 = New System.Data.DataColumn
        Me.DataColumn73 = New System.Data.DataColumn
        Me.DataColumn74 = New System.Data.DataColumn
        Me.DataColumn75 = New System.Data.DataColumn
        Me.DataColumn76 = New System.Data.DataColumn
        Me.DataColumn78 = New System.Data.DataColumn
        Me.DataColumn103 = New System.Data.DataColumn
        Me.DataColumn104 = New System.Data.DataColumn
        Me.DataTableDeliDateItem = New System.Data.DataTable
        Me.DataColumn79 = New System.Data.DataColumn
        Me.DataColumn80 = New System.Data.DataColumn
        Me.DataColumn81 = New System.Data.DataColumn
        Me.DataColumn82 = New System.Data.DataColumn
        Me.DataColumn83 = New System.Data.DataColumn
        Me.DataColumn84 = New System.Data.DataColumn
        Me.DataColumn85 = New System.Data.DataColumn
        Me.DataColumn86 = New System.Data.DataColumn
        Me.DataColumn105 = New System.Data.DataColumn
        Me.DataColumn106 = New System.Data.DataColumn
        Me.DataTableRerollItem = New System.Data.DataTable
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
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_TYPE_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSALE_TYPE_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_TYPE_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSE_PC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSE_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnReverse = New DevExpress.XtraEditors.SimpleButton
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxJobNoRemain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTempMatRemain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCreditExpireDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCRCreditLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCRCreditUsed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxORDER_SHEET_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHandTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDebitTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtabSlit.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.Slit_SpnCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_CboEYE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.Slit_tbxScrapRatio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_tbxWidthRatio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxTotalMatWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxUseWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxTotalWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_ChkKeepCoilToTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.Slit_TbxTotalUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxRemainWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxTotalGainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.Slit_TbxUnitPriceType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.Slit_TbxSalePriceWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxSalePriceQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxSalePriceRawProfit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxSalePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxSalePriceUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.Slit_TbxMatCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatCostUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slit_TbxMatCostUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtabCut.SuspendLayout()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.Cut_TbxMatID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_CboEye.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.Cut_SpnCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_SpnCutW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxTotalUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxTotalGainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage12.SuspendLayout()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.Cut_TbxSalePriceWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxSalePriceQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxSalePriceRawProfit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxSalePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxSalePriceUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.Cut_TbxUnitPriceType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxTruckPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.Cut_TbxMatCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatCostUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cut_TbxMatCostUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtabPackDeli.SuspendLayout()
        CType(Me.XtraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl4.SuspendLayout()
        Me.XtraTabPage13.SuspendLayout()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.Pack_ChkKeepStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.Pack_TbxItemSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemMaxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemSpool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemMinID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemMinOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemMaxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxItemMaxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_LuePartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.Pack_TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage14.SuspendLayout()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.Pack_TbxSalePriceWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxSalePriceQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxSalePriceRawProfit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxSalePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxSalePriceUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.Pack_TbxUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxTruckPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.Pack_TbxMatCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxMatCostUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pack_TbxMatCostUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtabDeliOnly.SuspendLayout()
        CType(Me.XtraTabControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl5.SuspendLayout()
        Me.XtraTabPage15.SuspendLayout()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.DeliOnly_CboPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.DeliOnly_TbxPOSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOMaxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_POSpool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOMinID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_POTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOMinOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_POMaxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPOMaxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_LuePartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl22.SuspendLayout()
        CType(Me.DeliOnly_TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxPurchaseNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxTamper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliOnly_TbxAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtabMatPack.SuspendLayout()
        CType(Me.XtraTabControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl6.SuspendLayout()
        Me.XtabReroll.SuspendLayout()
        CType(Me.XtraTabControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl7.SuspendLayout()
        Me.XtraTabPage19.SuspendLayout()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.Reroll_TbxTotalUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxTotalGainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.Reroll_TbxMatID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_CboEye.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage20.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.Reroll_TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxTruckPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.Reroll_TbxRawProfit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_SpnScrapRatio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxSellPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reroll_TbxMatCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtabAnneal.SuspendLayout()
        CType(Me.XtraTabControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl8.SuspendLayout()
        Me.XtabSurface.SuspendLayout()
        CType(Me.XtraTabControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl9.SuspendLayout()
        Me.XtabDeliDate.SuspendLayout()
        CType(Me.XtraTabControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl10.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.DeliDate_CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliDate_LuePartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
