' Declares the designer-managed half of a Windows Forms user control: the DevExpress text, spin
' and lookup editors and the labels it shows, the private state its logic keeps between calls, and
' two public events. The constructor calls InitializeComponent, which builds these controls.
' Dispose releases the designer's component container, then hands off to the base control.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SlitResultItem
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose (disposing True), not
            ' from a finalizer, and a Nothing container is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets this class bind methods to these controls' events with Handles clauses.
    ''' </summary>
    Friend WithEvents LblPriceType As System.Windows.Forms.Label
    Friend WithEvents TbxUseLTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TbxUseLCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TbxUseLNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TbxPcWtTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TbxIDTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TbxIDCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TbxIDNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents SpnCutWKFG As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents tbxSizeKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUseLKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDeliPcKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDeliWtKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxIDKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxODKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGainPCKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TbxGainWtKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents luePartCodeKFG As DevExpress.XtraEditors.LookUpEdit

    ''' <summary>
    ''' State shared by the control's methods: UCCutL starts at 1, UCWTperCoil at 0 and Loading at
    ''' False, and fields without initializers start at Nothing or 0.
    ''' </summary>
    Private UCSqlconn As SqlConnection
    Private UCCustCode As String = ""
    Private UCSpec As String = ""
    Private UCMaterialSize As String
    Private UCMaterialWidth As Decimal
    Private UCMatUsePC As Integer
    Private UCCutL As Integer = 1
    Private UCWTperCoil As Decimal = 0
    Private UCTotalL As Decimal
    Private UCMatTotalL As Decimal
    Private Loading As Boolean = False

    ''' <summary>
    ''' Subscribers are notified only when code in this class raises these events with RaiseEvent.
    ''' </summary>
    Public Event GainWtChanged As GainWtChangedEventHandler
    Public Event RemainWidthChanged As RemainWidthChangedEventHandler
End Class
