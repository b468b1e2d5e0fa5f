' Partial Windows Forms class that holds the designer-managed side of the CSNCP1 form: the Dispose
' override, the control and data-column fields, a SQL Server connection field and the constructor.
' Construction first initializes the sqlconn field, then runs InitializeComponent. Dispose
' releases the components container before handing off to the base Form. The fields are shared
' with the rest of the partial class, which reaches them by name.
#Region "Namespace"
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports FenvoRix.Constant
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSNCP1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form's Dispose run even when releasing the components
        ' container throws.
        Try
            ' Managed components are released only when disposing is True, meaning an explicit
            ' Dispose call. The Nothing check covers a form whose container was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same flag on lets the base Form apply the same explicit-or-finalizer
            ' distinction.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend exposes these controls to the whole assembly. WithEvents lets methods attach to their
    ''' events with Handles clauses. Each field stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextEdit18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit32 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxDetail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit30 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colDETAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpdateRow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GtbxOSNO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxITEM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit19 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GtbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GCboPalletNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GTbxMatNO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit21 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' DataColumn fields belong to a System.Data table, separately from the GridColumn fields that
    ''' display grid data.
    ''' </summary>
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkCLOSE As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cboProblem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit33 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents colPROBLEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TextEdit23 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents colCAUSED_BY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tbxCloseDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents colCLOSE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TextEdit25 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDetailCloseDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkDetailCloseFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn

    ''' <summary>
    ''' A field initializer, so this runs on each new instance before the constructor body. The
    ''' connection starts unopened with no connection string, so one must be set before Open.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    ''' <summary>
    ''' InitializeComponent must finish before any code that uses the control fields runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
