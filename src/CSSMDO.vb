' Declares the fields behind a Windows Forms form: DevExpress editors, labels, grid columns, data
' columns, a tab control with two pages and a report viewer. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container before handing off to
' the base form's cleanup.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSSMDO
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses subscribe to these controls' events, and
    ''' assigning a new object to a field moves those subscriptions to it.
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
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxTempDoNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn11 As System.Data.DataColumn

    Private Const MAX_ITEM As Integer = 300

    ''' <summary>
    ''' The control fields above have no initializers, so they stay Nothing until
    ''' InitializeComponent runs; any code added to this constructor that touches a control must
    ''' come after that call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base Form cleanup runs even if disposing the container
        ' throws.
        Try
            ' Managed objects are released only on an explicit Dispose (disposing True), not from
            ' the finalizer path; the Nothing check skips the call when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call frees the form's own resources, such as its window handle, and must
            ' run last.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
