' Designer-generated half of a Windows form that keeps references to data-table columns, grid
' columns, a label and combo-box editors, and releases its component container when the form is
' disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSP34
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first, so the controls exist before any later constructor code can
    ''' use them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is released only on an explicit Dispose (disposing is True) and only
            ' if it was created; a finalizer call leaves managed objects alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form still releases its own resources even if disposing
            ' the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets methods marked with Handles receive their events;
    ''' assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents colSPOOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_BURR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_CAMBER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_FLATNESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOTHER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    ''' <summary>
    ''' A repository item is an editor definition that grid columns can share as their in-cell
    ''' editor.
    ''' </summary>
    Friend WithEvents RepSpool As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOOL1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CboVat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents colJOB_ITEM_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_ITEM_NO1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMC_WT1 As DevExpress.XtraGrid.Columns.GridColumn
End Class
