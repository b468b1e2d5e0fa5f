' Designer-generated half of a Windows Forms window. It declares the form's grid columns, editors,
' data columns and SQL connection as fields, builds them through InitializeComponent in the
' constructor, and releases the component container when the form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSCPO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the controls held in the fields below, so code that uses those
    ''' fields must run after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base form's cleanup even if disposing the container throws.
        Try
            ' The container is released only on an explicit dispose, and only if it was ever
            ' created.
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
    ''' Declaring these fields WithEvents lets handlers attach to the controls through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GTbxThick As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GCboUnitPrice As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents colDeliveryDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkClose As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GTbxPartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GTbxPartNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents colPART_NO As DevExpress.XtraGrid.Columns.GridColumn
End Class
