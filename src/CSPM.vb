' Declares a DevExpress form's text boxes, labels, cutting-machine combo box and two Decimal
' fields. The constructor builds the controls through InitializeComponent, and Dispose releases
' the designer's component container before the base form cleans up.
Imports FenvoRix.CSBL
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.Sql
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSPM
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TbxPF1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TbxPS1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TbxOther As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TbxMaker As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents CboCutMachine As DevExpress.XtraEditors.ComboBoxEdit

    ''' <summary>
    ''' Both Decimal fields start at zero until code assigns them.
    ''' </summary>
    Private wt As Decimal
    Private twt As Decimal

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not during finalization,
        ' and only if a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are freed even without a
        ' container.
        MyBase.Dispose(disposing)
    End Sub

End Class
