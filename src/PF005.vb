' Declares the control, data and connection fields of a designer-generated Windows Forms form,
' whose layout code lives in this partial class. The constructor runs InitializeComponent, and
' these fields hold Nothing until it does. Disposal releases the designer's component container
' first and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PF005
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and configures the controls, so any code that touches the fields
    ''' below must run after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' Managed components are released only on an explicit Dispose call, when disposing is
            ' True. During finalization other managed objects may already be finalized, so they
            ' are left alone. The components field stays Nothing when the designer created no
            ' container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class attach to these controls. Assigning a
    ''' new instance to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TbxOutWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TbxInWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkSplitFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkChangeSpec As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxWhCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxClaimNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewMat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' The connection is a form field, so its lifetime follows the form's. Opening and closing it
    ''' is left to the code that uses it.
    ''' </summary>
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxJobNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TbxOrderSheetNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents DataSet1 As System.Data.DataSet
    ''' <summary>
    ''' Ten DataColumn fields belong with this table, matching by count the ten grid columns
    ''' declared below.
    ''' </summary>
    Friend WithEvents DataTable_CoilDetail As System.Data.DataTable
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
    ''' <summary>
    ''' GridControl1 is the control placed on the form, while GridView1 defines how its rows and
    ''' columns are shown.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_REMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPDATE_TIME As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor that grid columns can share by assignment rather than each
    ''' owning its own. This one opens multi-line text in a drop-down memo.
    ''' </summary>
    Friend WithEvents RepMemo As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents tbxNCPNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents tbxActualOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
End Class
