<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSINB
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportViewerMini1 As FenvoRix.ReportViewerMini
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxRptInvoiceNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TbxRptSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TbxRptMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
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
    Friend WithEvents DataColumn24 As System.Data.DataColumn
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
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResDeliveryDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCURRENCY_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResCurrencyType As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colSELLER_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTOCK_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_AMT As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents colIMPORT_DUTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUSTOM_CLEARANCE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_PURCHASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxTotalAmount2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVATpercent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVAT2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TbxCheckBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxApprovedBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPurchasingBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxBDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxEDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkJAN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFEB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMAR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDEC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAPR As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNOV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMAY As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOCT As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkJUN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSEP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkJUL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAUG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxUpdateUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblUpdateTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblUpdateUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CbxYEAR As DevExpress.XtraEditors.ComboBoxEdit
End Class
