<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSPAR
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
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxIssuedDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEYE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents colACTUAL_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colST_AREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResST_AREA As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ResWH_CODE As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents colREMARK_FG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CboJobNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxOrderSheetNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnPreview1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxActualPackDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TbxRemainWt_R As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUseWt_R As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxPalleteNo_R As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBeforeWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPONo_R As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBeforeQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRemainQty_R As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUseQty_R As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxPalleteNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TbxCondition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUseL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUseQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxScrapTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUseWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatRemainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatRemainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxMatID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatTemper As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TbxMatOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TbxEYE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatAlloy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxDeliveryTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents colCOIL_DETAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResCoilDetail As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents BtnPreview1A4 As DevExpress.XtraEditors.SimpleButton
End Class
