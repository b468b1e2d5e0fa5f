<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP31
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
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxPPONO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxOrderDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ChkCancel As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkResult As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxSupplierName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxCustomerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxCostPerKG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PopupSearch As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopupContainerSearch As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents tbxSearchSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnAddPackSMTL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEW_MAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEW_MAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOST1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lueCustomer As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueSupplier As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LueMatSpec As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents colCHOOSE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepChoose As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepNewMatCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents tbxDueDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkCloseFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ReportViewerMini1 As ReportViewerMini
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents colRCV_FLAG As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents colS_UNDER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepPlatingSpec As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colS_UNDER_MIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_UNDER_MAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_TOP1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_TOP1_MIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_TOP1_MAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_TOP2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_TOP2_MIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_TOP2_MAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_FINISH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colS_SIDE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepFinish As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepSide As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents colCOST_PER_KGS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepoMatSpec As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents tbxDeliveryPlace As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ChkApprove As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CboVat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RepNewMatSpec As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents colNEW_MAT_CODE_SELECT As DevExpress.XtraGrid.Columns.GridColumn
End Class
