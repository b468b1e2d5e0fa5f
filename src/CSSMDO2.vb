' Defines a Windows Forms window whose fields hold DevExpress text, memo, look-up and combo
' editors, standard labels, data columns and a grid column; the constructor runs
' InitializeComponent, and Dispose releases the components container before letting the base form
' finish cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSSMDO2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent is the only construction step, so code added after it can use whatever
    ''' that call sets up.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' A false disposing flag means the call came from finalization, so the container is
            ' left alone then; the Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base cleanup still runs even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to these controls' events through Handles
    ''' clauses, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryPlace As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxCustPoRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxPaymentTerm As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxQuotationNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxOrderDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxDONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxCustPoNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents LueDeliveryPlace As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CboDelivery As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GtbxWHCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn10 As DataColumn
    Friend WithEvents colWH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxCRCreditLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCRCreditUsed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label32 As Label
    Friend WithEvents TbxCreditExpireDate As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Being Private, this limit of 6 is visible across every partial file of CSSMDO2 but nowhere
    ''' outside it.
    ''' </summary>
    Private Const MAX_ITEM As Integer = 6
End Class
