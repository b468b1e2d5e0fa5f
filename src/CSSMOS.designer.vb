<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSSMOS
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxCUST_PO_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxDebitTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxHandTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxJobNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxSpool As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMinOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMaxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMaxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxTemper As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMinID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TbxMaxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAlloy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxLotPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TbxSalePrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxScrap As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDeliWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDeliPC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TbxGainWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TbxGainPC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CboEYE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TbxTruck As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TbxPCPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtnUpdateRow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxCutL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TbxUseWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TbxUsePC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TbxCondition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatTemper As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatAlloy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxSellPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TbxMatCost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents SpnScrapRatio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TbxRawProfit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents BtnMoveDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMoveUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxPalleteNoSearch As FenvoRix.TextBoxSearchMAT_FG
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents CboDeliveryType As System.Windows.Forms.ComboBox
    Friend WithEvents CboSaleType As System.Windows.Forms.ComboBox
    Friend WithEvents CboJobType As System.Windows.Forms.ComboBox
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSALE_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGAIN_PC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGAIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELI_PC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELI_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEYE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSALE_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRUCK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALLETE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONDITION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_ALLOY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_TEMPER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSE_PC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSE_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_W As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_L As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_COST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_RATIO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSELL_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRAW_PROFIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents colDELIVERY_TO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TbxMatRemainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatRemainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LuePartCode As DevExpress.XtraEditors.LookUpEdit
End Class
