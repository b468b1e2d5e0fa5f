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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.DeliDate_GainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliDate_JobType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliDate_Size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliDate_ItemNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliDate_DeliQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliDate_JobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliDate_DeliDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_OrderJob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_CustPoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableSlitItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableCutItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableDeliDateItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableRerollItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabReport.SuspendLayout()
        Me.PanelControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage9
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage9, Me.XtraTabPage10})
        Me.XtraTabControl2.Name = "XtraTabControl2"
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage9.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage9.Text = "Material Detail"
        Me.XtraTabPage9.Size = New System.Drawing.Size(952, 315)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(377, 26)
        Me.Label15.Size = New System.Drawing.Size(52, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Use Qty :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(222, 26)
        Me.Label14.Size = New System.Drawing.Size(71, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Remain Qty :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label14.Name = "Label14"
        '
        'Slit_TbxUseQty
        '
        Me.Slit_TbxUseQty.Location = New System.Drawing.Point(435, 22)
        Me.Slit_TbxUseQty.Size = New System.Drawing.Size(88, 20)
        Me.Slit_TbxUseQty.TabIndex = 11
        Me.Slit_TbxUseQty.EnterMoveNextControl = True
        Me.Slit_TbxUseQty.Properties.Mask.EditMask = "d"
        Me.Slit_TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxUseQty.Name = "Slit_TbxUseQty"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(526, 77)
        Me.Label17.Size = New System.Drawing.Size(59, 16)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Scrap To :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label17.Name = "Label17"
        '
        'Slit_TbxScrapTo
        '
        Me.Slit_TbxScrapTo.Location = New System.Drawing.Point(591, 73)
        Me.Slit_TbxScrapTo.EnterMoveNextControl = True
        '
        'Slit_CboEYE
        '
        Me.Slit_CboEYE.Location = New System.Drawing.Point(770, 73)
        Me.Slit_CboEYE.Size = New System.Drawing.Size(66, 20)
        Me.Slit_CboEYE.TabIndex = 28
        Me.Slit_CboEYE.EditValue = "SKY"
        Me.Slit_CboEYE.EnterMoveNextControl = True
        Me.Slit_CboEYE.Properties.Items.AddRange(New Object() {"SKY", "WALL"})
        Me.Slit_CboEYE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Slit_CboEYE.Name = "Slit_CboEYE"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(701, 77)
        Me.Label31.Size = New System.Drawing.Size(63, 16)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "EYE :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label31.Name = "Label31"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(836, 77)
        Me.Label19.Size = New System.Drawing.Size(40, 16)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "Cut L :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label19.Name = "Label19"
        '
        'Slit_SpnCutL
        '
        Me.Slit_SpnCutL.Location = New System.Drawing.Point(878, 73)
        Me.Slit_SpnCutL.Size = New System.Drawing.Size(49, 20)
        Me.Slit_SpnCutL.TabIndex = 34
        Me.Slit_SpnCutL.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Slit_SpnCutL.EnterMoveNextControl = True
        Me.Slit_SpnCutL.Name = "Slit_SpnCutL"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(380, 77)
        Me.Label16.Size = New System.Drawing.Size(49, 16)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Total L :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label16.Name = "Label16"
        '
        'Slit_TbxUseL
        '
        Me.Slit_TbxUseL.Location = New System.Drawing.Point(435, 73)
        Me.Slit_TbxUseL.Size = New System.Drawing.Size(88, 20)
        Me.Slit_TbxUseL.TabIndex = 16
        Me.Slit_TbxUseL.Properties.Mask.EditMask = "f2"
        Me.Slit_TbxUseL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.Slit_TbxUseL.Properties.ReadOnly = True
        Me.Slit_TbxUseL.TabStop = False
        Me.Slit_TbxUseL.Name = "Slit_TbxUseL"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(842, 25)
        Me.Label28.Size = New System.Drawing.Size(34, 16)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "ID :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label28.Name = "Label28"
        '
        'TbxOrderRefNo
        '
        Me.TbxOrderRefNo.Location = New System.Drawing.Point(348, 24)
        Me.TbxOrderRefNo.Size = New System.Drawing.Size(120, 20)
        Me.TbxOrderRefNo.TabIndex = 3
        Me.TbxOrderRefNo.EnterMoveNextControl = True
        Me.TbxOrderRefNo.Name = "TbxOrderRefNo"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(244, 28)
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Order Ref No. :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label23.Name = "Label23"
        '
        'LueDeliveryPlace
        '
        Me.LueDeliveryPlace.Location = New System.Drawing.Point(586, 99)
        Me.LueDeliveryPlace.Size = New System.Drawing.Size(120, 20)
        Me.LueDeliveryPlace.TabIndex = 28
        Me.LueDeliveryPlace.Properties.NullText = ""
        Me.LueDeliveryPlace.Name = "LueDeliveryPlace"
        '
        'GroupControl14
        '
        Me.GroupControl14.Controls.Add(Me.TextEdit4)
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(620, 51)
        Me.TextEdit4.Size = New System.Drawing.Size(100, 20)
        Me.TextEdit4.TabIndex = 0
        Me.TextEdit4.Visible = False
        Me.TextEdit4.Name = "TextEdit4"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(837, 97)
        Me.CheckEdit1.Size = New System.Drawing.Size(100, 20)
        Me.CheckEdit1.TabIndex = 0
        Me.CheckEdit1.Properties.Caption = "CheckEdit1"
        Me.CheckEdit1.Visible = False
        Me.CheckEdit1.Name = "CheckEdit1"
        '
        'TbxCRCreditUsed
        '
        Me.TbxCRCreditUsed.Location = New System.Drawing.Point(820, 124)
        Me.TbxCRCreditUsed.Size = New System.Drawing.Size(120, 20)
        Me.TbxCRCreditUsed.TabIndex = 36
        Me.TbxCRCreditUsed.Properties.ReadOnly = True
        Me.TbxCRCreditUsed.Name = "TbxCRCreditUsed"
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(720, 103)
        Me.Label156.Size = New System.Drawing.Size(100, 16)
        Me.Label156.TabIndex = 29
        Me.Label156.Text = "Credit Line :"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label156.Name = "Label156"
        '
        'TbxCRCreditLine
        '
        Me.TbxCRCreditLine.Location = New System.Drawing.Point(824, 99)
        Me.TbxCRCreditLine.Size = New System.Drawing.Size(120, 20)
        Me.TbxCRCreditLine.TabIndex = 30
        Me.TbxCRCreditLine.Properties.ReadOnly = True
        Me.TbxCRCreditLine.Name = "TbxCRCreditLine"
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(716, 128)
        Me.Label157.Size = New System.Drawing.Size(100, 16)
        Me.Label157.TabIndex = 35
        Me.Label157.Text = "Credit Used :"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label157.Name = "Label157"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(720, 78)
        Me.Label94.Size = New System.Drawing.Size(100, 16)
        Me.Label94.TabIndex = 21
        Me.Label94.Text = "Credit Expire :"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label94.Name = "Label94"
        '
        'TbxCreditExpireDate
        '
        Me.TbxCreditExpireDate.Location = New System.Drawing.Point(824, 74)
        Me.TbxCreditExpireDate.Size = New System.Drawing.Size(120, 20)
        Me.TbxCreditExpireDate.TabIndex = 22
        Me.TbxCreditExpireDate.Properties.ReadOnly = True
        Me.TbxCreditExpireDate.Name = "TbxCreditExpireDate"
        '
        'TbxJobNoRemain
        '
        Me.TbxJobNoRemain.Location = New System.Drawing.Point(824, 24)
        Me.TbxJobNoRemain.Size = New System.Drawing.Size(120, 20)
        Me.TbxJobNoRemain.TabIndex = 7
        Me.TbxJobNoRemain.Properties.ReadOnly = True
        Me.TbxJobNoRemain.Visible = False
        Me.TbxJobNoRemain.Name = "TbxJobNoRemain"
        '
        'TbxTempMatRemain
        '
        Me.TbxTempMatRemain.Location = New System.Drawing.Point(810, 49)
        Me.TbxTempMatRemain.Size = New System.Drawing.Size(120, 20)
        Me.TbxTempMatRemain.TabIndex = 14
        Me.TbxTempMatRemain.Properties.ReadOnly = True
        Me.TbxTempMatRemain.Visible = False
        Me.TbxTempMatRemain.Name = "TbxTempMatRemain"
        '
        'LblJobRemain
        '
        Me.LblJobRemain.Location = New System.Drawing.Point(720, 28)
        Me.LblJobRemain.Size = New System.Drawing.Size(100, 16)
        Me.LblJobRemain.TabIndex = 6
        Me.LblJobRemain.Text = "Job No. Remain :"
        Me.LblJobRemain.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LblJobRemain.Visible = False
        Me.LblJobRemain.Name = "LblJobRemain"
        '
        'LblTempRemain
        '
        Me.LblTempRemain.Location = New System.Drawing.Point(706, 53)
        Me.LblTempRemain.Size = New System.Drawing.Size(100, 16)
        Me.LblTempRemain.TabIndex = 13
        Me.LblTempRemain.Text = "Temp Mat Remain :"
        Me.LblTempRemain.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LblTempRemain.Visible = False
        Me.LblTempRemain.Name = "LblTempRemain"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Size = New System.Drawing.Size(300, 50)
        Me.PanelControl1.Name = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 5)
        Me.LabelControl1.Size = New System.Drawing.Size(992, 40)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSSMOS2)   MAKE ORDER SHEET"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.TbxORDER_SHEET_NO)
        Me.GroupControl1.Controls.Add(Me.Label23)
        Me.GroupControl1.Controls.Add(Me.TbxOrderRefNo)
        Me.GroupControl1.Controls.Add(Me.Label12)
        Me.GroupControl1.Controls.Add(Me.TbxJobNo)
        Me.GroupControl1.Controls.Add(Me.LblJobRemain)
        Me.GroupControl1.Controls.Add(Me.TbxJobNoRemain)
        Me.GroupControl1.Controls.Add(Me.Label13)
        Me.GroupControl1.Controls.Add(Me.TbxOrderCustCode)
        Me.GroupControl1.Controls.Add(Me.TbxOrderCustName)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.TbxCredit)
        Me.GroupControl1.Controls.Add(Me.LblTempRemain)
        Me.GroupControl1.Controls.Add(Me.TbxTempMatRemain)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.CboJobType)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.CboSaleType)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.CboDeliveryType)
        Me.GroupControl1.Controls.Add(Me.Label94)
        Me.GroupControl1.Controls.Add(Me.TbxCreditExpireDate)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.TbxDeliveryDate)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.TbxDeliveryTime)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.LueDeliveryPlace)
        Me.GroupControl1.Controls.Add(Me.Label156)
        Me.GroupControl1.Controls.Add(Me.TbxCRCreditLine)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.TbxDebitTo)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.TbxHandTo)
        Me.GroupControl1.Controls.Add(Me.Label157)
        Me.GroupControl1.Controls.Add(Me.TbxCRCreditUsed)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 54)
        Me.GroupControl1.Size = New System.Drawing.Size(992, 154)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Order Sheet"
        Me.GroupControl1.Name = "GroupControl1"
        '
        'CboDeliveryType
        '
        Me.CboDeliveryType.Location = New System.Drawing.Point(586, 74)
        Me.CboDeliveryType.Size = New System.Drawing.Size(120, 20)
        Me.CboDeliveryType.TabIndex = 20
        Me.CboDeliveryType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDeliveryType.Name = "CboDeliveryType"
        '
        'CboSaleType
        '
        Me.CboSaleType.Location = New System.Drawing.Point(348, 74)
        Me.CboSaleType.Size = New System.Drawing.Size(120, 20)
        Me.CboSaleType.TabIndex = 18
        Me.CboSaleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSaleType.Name = "CboSaleType"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(482, 78)
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Delivery Type :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label11.Name = "Label11"
        '
        'TbxDeliveryTime
        '
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(348, 99)
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(120, 20)
        Me.TbxDeliveryTime.TabIndex = 26
        Me.TbxDeliveryTime.EnterMoveNextControl = True
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(244, 103)
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Delivery Time :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label4.Name = "Label4"
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(110, 99)
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(120, 20)
        Me.TbxDeliveryDate.TabIndex = 24
        Me.TbxDeliveryDate.EnterMoveNextControl = True
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(482, 103)
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Delivery To :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label10.Name = "Label10"
        '
        'TbxCredit
        '
        Me.TbxCredit.Location = New System.Drawing.Point(572, 49)
        Me.TbxCredit.Size = New System.Drawing.Size(120, 20)
        Me.TbxCredit.TabIndex = 12
        Me.TbxCredit.Properties.ReadOnly = True
        Me.TbxCredit.Name = "TbxCredit"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(468, 53)
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Credit :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Name = "Label2"
        '
        'TbxHandTo
        '
        Me.TbxHandTo.Location = New System.Drawing.Point(348, 124)
        Me.TbxHandTo.Size = New System.Drawing.Size(120, 20)
        Me.TbxHandTo.TabIndex = 34
        Me.TbxHandTo.EnterMoveNextControl = True
        Me.TbxHandTo.Name = "TbxHandTo"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(244, 128)
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Hand To :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Name = "Label6"
        '
        'TbxDebitTo
        '
        Me.TbxDebitTo.Location = New System.Drawing.Point(110, 124)
        Me.TbxDebitTo.Size = New System.Drawing.Size(120, 20)
        Me.TbxDebitTo.TabIndex = 32
        Me.TbxDebitTo.EnterMoveNextControl = True
        Me.TbxDebitTo.Name = "TbxDebitTo"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 128)
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Debit To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Name = "Label5"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 103)
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Delivery Date :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Name = "Label3"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(244, 78)
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Sale Type :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label9.Name = "Label9"
        '
        'TbxJobNo
        '
        Me.TbxJobNo.Location = New System.Drawing.Point(586, 24)
        Me.TbxJobNo.Size = New System.Drawing.Size(120, 20)
        Me.TbxJobNo.TabIndex = 5
        Me.TbxJobNo.Properties.ReadOnly = True
        Me.TbxJobNo.Name = "TbxJobNo"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(482, 28)
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Job No. :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label12.Name = "Label12"
        '
        'TbxORDER_SHEET_NO
        '
        Me.TbxORDER_SHEET_NO.Location = New System.Drawing.Point(110, 24)
        Me.TbxORDER_SHEET_NO.Size = New System.Drawing.Size(120, 20)
        Me.TbxORDER_SHEET_NO.TabIndex = 1
        Me.TbxORDER_SHEET_NO.Properties.ReadOnly = True
        Me.TbxORDER_SHEET_NO.Name = "TbxORDER_SHEET_NO"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Order Sheet No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Name = "Label1"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 212)
        Me.XtraTabControl1.Size = New System.Drawing.Size(992, 330)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.SelectedTabPage = Me.XtabSlit
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtabSlit, Me.XtabCut, Me.XtabPackDeli, Me.XtabDeliOnly, Me.XtabMatPack, Me.XtabReroll, Me.XtabAnneal, Me.XtabSurface, Me.XtabDeliDate, Me.TabReport})
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtabSlit
        '
        Me.XtabSlit.Controls.Add(Me.XtraTabControl2)
        Me.XtabSlit.Text = "Slit"
        Me.XtabSlit.Size = New System.Drawing.Size(983, 324)
        Me.XtabSlit.Name = "XtabSlit"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CheckEdit1)
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Label40)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxPalleteNoSearch)
        Me.GroupControl4.Controls.Add(Me.Label41)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxPONo)
        Me.GroupControl4.Controls.Add(Me.Label42)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxCondition)
        Me.GroupControl4.Controls.Add(Me.Label14)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatRemainQty)
        Me.GroupControl4.Controls.Add(Me.Label59)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatRemainWt)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxUseQty)
        Me.GroupControl4.Controls.Add(Me.Label7)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxUseWt)
        Me.GroupControl4.Controls.Add(Me.Label43)
        Me.GroupControl4.Controls.Add(Me.Label16)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxUseL)
        Me.GroupControl4.Controls.Add(Me.Label60)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatSpec)
        Me.GroupControl4.Controls.Add(Me.Label46)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatSize)
        Me.GroupControl4.Controls.Add(Me.Label17)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxScrapTo)
        Me.GroupControl4.Controls.Add(Me.Label45)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatTemper)
        Me.GroupControl4.Controls.Add(Me.Label44)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatAlloy)
        Me.GroupControl4.Controls.Add(Me.Label31)
        Me.GroupControl4.Controls.Add(Me.Slit_CboEYE)
        Me.GroupControl4.Controls.Add(Me.Label28)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatID)
        Me.GroupControl4.Controls.Add(Me.Label27)
        Me.GroupControl4.Controls.Add(Me.Slit_TbxMatOD)
        Me.GroupControl4.Controls.Add(Me.Label19)
        Me.GroupControl4.Controls.Add(Me.Slit_SpnCutL)
        Me.GroupControl4.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl4.Size = New System.Drawing.Size(949, 101)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Material to Use"
        Me.GroupControl4.Name = "GroupControl4"
        '
        'Slit_TbxPalleteNoSearch
        '
        Me.Slit_TbxPalleteNoSearch.Location = New System.Drawing.Point(90, 23)
        Me.Slit_TbxPalleteNoSearch.Size = New System.Drawing.Size(116, 20)
        Me.Slit_TbxPalleteNoSearch.TabIndex = 1
        Me.Slit_TbxPalleteNoSearch.Name = "Slit_TbxPalleteNoSearch"
        '
        'Slit_TbxMatSpec
        '
        Me.Slit_TbxMatSpec.Location = New System.Drawing.Point(591, 22)
        Me.Slit_TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        Me.Slit_TbxMatSpec.TabIndex = 18
        Me.Slit_TbxMatSpec.Properties.ReadOnly = True
        Me.Slit_TbxMatSpec.TabStop = False
        Me.Slit_TbxMatSpec.Name = "Slit_TbxMatSpec"
        '
        'Slit_TbxPONo
        '
        Me.Slit_TbxPONo.Location = New System.Drawing.Point(90, 48)
        Me.Slit_TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.Slit_TbxPONo.TabIndex = 3
        Me.Slit_TbxPONo.Properties.ReadOnly = True
        Me.Slit_TbxPONo.TabStop = False
        Me.Slit_TbxPONo.Name = "Slit_TbxPONo"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(542, 26)
        Me.Label60.Size = New System.Drawing.Size(43, 16)
        Me.Label60.TabIndex = 17
        Me.Label60.Text = "Spec :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label60.Name = "Label60"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(698, 26)
        Me.Label45.Size = New System.Drawing.Size(66, 16)
        Me.Label45.TabIndex = 23
        Me.Label45.Text = "TEMPER :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label45.Name = "Label45"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(5, 52)
        Me.Label41.Size = New System.Drawing.Size(83, 16)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Purchase No. :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label41.Name = "Label41"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(15, 27)
        Me.Label40.Size = New System.Drawing.Size(69, 16)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Pallete No. :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label40.Name = "Label40"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(21, 78)
        Me.Label42.Size = New System.Drawing.Size(63, 16)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "Condition :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label42.Name = "Label42"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(542, 52)
        Me.Label46.Size = New System.Drawing.Size(43, 16)
        Me.Label46.TabIndex = 19
        Me.Label46.Text = "Size :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label46.Name = "Label46"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(525, 52)
        Me.Label43.Size = New System.Drawing.Size(30, 16)
        Me.Label43.TabIndex = 14
        Me.Label43.Text = "Kgs."
        Me.Label43.Name = "Label43"
        '
        'Slit_TbxCondition
        '
        Me.Slit_TbxCondition.Location = New System.Drawing.Point(90, 74)
        Me.Slit_TbxCondition.Size = New System.Drawing.Size(116, 20)
        Me.Slit_TbxCondition.TabIndex = 5
        Me.Slit_TbxCondition.Properties.ReadOnly = True
        Me.Slit_TbxCondition.TabStop = False
        Me.Slit_TbxCondition.Name = "Slit_TbxCondition"
        '
        'Slit_TbxMatSize
        '
        Me.Slit_TbxMatSize.Location = New System.Drawing.Point(591, 48)
        Me.Slit_TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.Slit_TbxMatSize.TabIndex = 20
        Me.Slit_TbxMatSize.Properties.ReadOnly = True
        Me.Slit_TbxMatSize.TabStop = False
        Me.Slit_TbxMatSize.Name = "Slit_TbxMatSize"
        '
        'TbxOrderCustCode
        '
        Me.TbxOrderCustCode.Location = New System.Drawing.Point(110, 49)
        Me.TbxOrderCustCode.Size = New System.Drawing.Size(70, 20)
        Me.TbxOrderCustCode.TabIndex = 9
        Me.TbxOrderCustCode.EnterMoveNextControl = True
        Me.TbxOrderCustCode.Name = "TbxOrderCustCode"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 53)
        Me.Label13.Size = New System.Drawing.Size(100, 16)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Customer :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label13.Name = "Label13"
        '
        'TbxOrderCustName
        '
        Me.TbxOrderCustName.Location = New System.Drawing.Point(184, 49)
        Me.TbxOrderCustName.Size = New System.Drawing.Size(270, 20)
        Me.TbxOrderCustName.TabIndex = 10
        Me.TbxOrderCustName.Properties.ReadOnly = True
        Me.TbxOrderCustName.Name = "TbxOrderCustName"
        '
        'CboJobType
        '
        Me.CboJobType.Location = New System.Drawing.Point(110, 74)
        Me.CboJobType.Size = New System.Drawing.Size(120, 20)
        Me.CboJobType.TabIndex = 16
        Me.CboJobType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboJobType.Name = "CboJobType"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 78)
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Job Type :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label8.Name = "Label8"
        '
        'CSSMOS2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 720)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Name = "CSSMOS2"
        Me.Text = "[CSSMOS2] MAKE ORDER SHEET"
    End Sub
End Class
