<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP01_SUBCON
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
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GChkConsignment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnUpdateRow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colitem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHEAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHRB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONSIGN_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResConsignCheck As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colGRADE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GTbxGrade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxNetWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxSheet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxHRB As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxCoilNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxMillNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CboImportType As System.Windows.Forms.ComboBox
    Friend WithEvents TbxCustCode As TextBoxWithSearch
    Friend WithEvents TbxJISNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPriceUSD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPriceBath As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCerti As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxLCNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxCertiDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVSSL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxContractNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWLDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxInNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxInputDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CboSize As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CboLotNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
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
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents BtnNewLot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini1 As ReportViewerMini
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CboMatCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxMatSpec As FenvoRix.TextBoxWithSearch
End Class
