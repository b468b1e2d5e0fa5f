' Declares the designer-managed half of a Windows Forms window: its controls as WithEvents fields,
' the cleanup of its component container, and its constructor. The fields include DevExpress text,
' memo, lookup, combo and check editors, grid and data columns, three tab pages, and two report
' viewers each paired with a view button. Every field stays Nothing until the constructor's
' InitializeComponent call has run, so code that uses the controls must run after it.
Imports System.Data.SqlClient
Imports System.Data
Imports DevExpress.XtraGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSSMTM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even when disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, and managed components are
            ' left alone. The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Releases the form's own resources, which the base class handles whatever happened
            ' above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields, and assigning a new object to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents colIN_MC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GTbxInMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDueDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini1 As FenvoRix.ReportViewerMini
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents colCUST_DATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GTbxCustData As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxScrapWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LueDeliveryPlace As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CboDelivery As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ChkScrap As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GtbxWHCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents colWH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxCRCreditLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCRCreditUsed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditExpireDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TbxToDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxFromDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnView2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini2 As FenvoRix.ReportViewerMini

    ''' <summary>
    ''' A compile-time constant that is the same for every instance and cannot change at run time.
    ''' </summary>
    Const MAX_ITEM As Integer = 300

    ''' <summary>
    ''' InitializeComponent must stay the first call, because any setup added below it depends on
    ''' the controls already existing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
