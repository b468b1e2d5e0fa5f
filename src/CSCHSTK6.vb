' Designer-managed side of an XtraForm: the constructor builds the controls through
' InitializeComponent, and Dispose frees the components container before the base form.
Imports System

Imports System.IO.File

Imports System.Convert
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSCHSTK6
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped when called from finalization (disposing False) or when no components container
        ' was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these buttons' events.
    ''' </summary>
    Friend WithEvents BtnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
End Class
