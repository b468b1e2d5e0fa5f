Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSPO_CLOSE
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


    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TbxCheckBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxApprovedBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPurchasingBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxTotalAmount2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVATpercent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVAT2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSELLER_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTOCK_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMPORT_DUTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUSTOM_CLEARANCE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_PURCHASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResDeliveryDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents colCURRENCY_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResCurrencyType As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents colBOOK_AMT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini1 As FenvoRix.ReportViewerMini
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxRptSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TbxRptMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TbxRptInvoiceNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxInvoiceNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxPONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TbxSupplierPO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxPayment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryPlace As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TbxLaminate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSupplierName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxPORefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSupplierCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxOrderDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RdoUnitPrice As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxInvoiceDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents BtnCalAvg As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxCalCustomClearance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCalImprtDuty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TbxCalBookAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents colDUMPING As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxPaymentDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents colPO_NO1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEM1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMILL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_AMT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMT_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkClose As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnViewPOClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClearClosePO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents colCLOSE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepCheckClose As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents colPO_ITEM As DevExpress.XtraGrid.Columns.GridColumn
End Class
