Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSPO2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Columns of a DevExpress grid, declared WithEvents so handlers can attach to them with
    ''' Handles clauses. Friend access lets other code in the same assembly reach them directly.
    ''' </summary>
    Friend WithEvents colSPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxTotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVATpercent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' These two are plain WinForms combo boxes, unlike the DevExpress editors around them, so code
    ''' reads them through Text or SelectedValue rather than EditValue.
    ''' </summary>
    Friend WithEvents CboApproveBy As System.Windows.Forms.ComboBox
    Friend WithEvents CboCheckBy As System.Windows.Forms.ComboBox
    Friend WithEvents TbxPurchasingBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini1 As FenvoRix.ReportViewerMini
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnViewBookReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini2 As FenvoRix.ReportViewerMini
    ''' <summary>
    ''' DataColumn fields give code direct references to table columns. The numbering skips, and
    ''' DataColumn15 and DataColumn22 are declared further down, so the numbers do not follow
    ''' declaration order.
    ''' </summary>
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents colAMOUNT_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUP_PO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOMMODITY_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colT_TOLERANCE_PLUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colT_TOLERANCE_MINUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEX_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Repository items are in-place editors that grid columns share. One lookup item can serve
    ''' several columns, and its ValueMember and DisplayMember decide what a cell stores versus what
    ''' it shows.
    ''' </summary>
    Friend WithEvents RepMill As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepMatSpec As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents RepMatCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepMatSize As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents colMAT_CODE_SELECT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE_SELECT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepCommodityName As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepPOID As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepCustCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    ''' <summary>
    ''' A repository combo box offers a fixed list of strings instead of a bound lookup, so the cell
    ''' keeps the chosen text itself.
    ''' </summary>
    Friend WithEvents RepAmountType As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepN3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    ''' <summary>
    ''' A fixed limit of twenty, held as a compile-time constant so it cannot change at run time. It
    ''' is Private, so only this class can use it.
    ''' </summary>
    Private Const MAXITEM As Integer = 20

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' InitializeComponent must run first: every WithEvents field above stays Nothing until it
    ''' does, so nothing may touch the controls before this call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form dispose run even when disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose, where disposing is True, and
            ' not from finalization. The Nothing check guards a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form call releases the window handle and the form's child controls. It must
            ' always run, or those resources would stay held.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
