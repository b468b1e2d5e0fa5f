' Declares the CSPO form's designer-managed controls as WithEvents fields, builds them in the
' constructor through InitializeComponent, and releases the component container when the form is
' disposed.
Imports System
Imports DevExpress.XtraReports.UI

Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Menu

Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraExport
Imports DevExpress.Export

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSPO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because every control field below stays Nothing until it
    ''' is assigned there.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing check limits cleanup to an explicit Dispose call, and the Nothing
            ' check covers forms with no components in the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base disposal still releases the window handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' As WithEvents fields, assigning a new control to one of these moves any Handles-bound
    ''' handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents BtnViewBookReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini2 As FenvoRix.ReportViewerMini
    Friend WithEvents RdoDomestic As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CbbDeliveryPlace As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents tbxHV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueID As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents tbxTMinus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxTPlus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents tbxRM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents tbxEXRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueOrigin As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tbxLME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label

#Region "Deklarasi "
    ''' <summary>
    ''' Being a Const, the value 20 is fixed when the code is compiled.
    ''' </summary>
    Const MAXITEM As Integer = 20 'setting jumlah item
#End Region

End Class
