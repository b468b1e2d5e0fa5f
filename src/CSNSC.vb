' Declares the designer half of a Windows Forms form whose DevExpress editors, labels, combo boxes
' and check boxes cover claim amounts, cost parts, a final decision and cancellation, plus a grid
' column and two data columns. Construction builds the controls, and disposal releases the
' component container before the base form cleans up. A SqlConnection field is created with each
' instance.
Imports System.Data.SqlClient
Imports System.Resources
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSNSC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields are not assigned where they are declared, so any setup code that uses
    ''' them must come after the InitializeComponent call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure MyBase.Dispose still runs if disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose, where disposing is
            ' True. The Nothing check covers a container that was never assigned.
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
    ''' WithEvents lets methods attach to these objects' events through Handles clauses. Assigning a
    ''' new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents tbxClaimAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents tbxEClaim As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents tbxDScrap As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents tbxCOther As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tbxBImportDuty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tbxAUnitPrice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents tbxFinalClaimAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tbxFinalClaimWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents tbxAnalysisCorrective As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CboDecision As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkFollowUp As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tbxFinalClaimDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RepCboProblem As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CboCurrencyType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbxCancelReason As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCancel As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents colCLAIM_FLAG As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' The connection is created when the instance's fields are set up, before the constructor body
    ''' runs, and this line gives it no connection string.
    ''' </summary>
    Dim sqlconn As New SqlConnection

End Class
