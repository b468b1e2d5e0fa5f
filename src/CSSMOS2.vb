Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code anywhere in the same assembly reach this TextEdit, and lets any
    ''' Handles clause in this class's partial files bind to its events; assigning a new instance to
    ''' the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Slit_tbxWidthRatio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like Slit_tbxWidthRatio, this TextEdit holds text, so any code that does arithmetic with its
    ''' contents must parse it first and decide what an empty or non-numeric entry means.
    ''' </summary>
    Friend WithEvents Slit_tbxScrapRatio As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' GroupControl23 and GroupControl22 are DevExpress captioned containers; controls placed
    ''' inside one are hidden or disabled along with it.
    ''' </summary>
    Friend WithEvents GroupControl23 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' A ComboBoxEdit keeps its choices in Properties.Items; unless its TextEditStyle disables the
    ''' text editor, the user can also type a value that is not in that list.
    ''' </summary>
    Friend WithEvents DeliOnly_CboPoNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The DeliOnly_Tbx and DeliOnly_PO TextEdits are declared the same way; a Handles clause or
    ''' code reference must match the exact field name, so renaming one means renaming every use in
    ''' the partial class.
    ''' </summary>
    Friend WithEvents DeliOnly_TbxPOSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxPOAlloy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxPOMaxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_POSpool As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxPOMinID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxPOT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_POTemper As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_TbxPOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxPOMinOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_TbxPOSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_POMaxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxPOMaxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    ''' <summary>
    ''' A LookUpEdit's EditValue is the ValueMember of the chosen row from its DataSource, which can
    ''' differ from the text it displays, so reading Text gives the display value, not the key.
    ''' </summary>
    Friend WithEvents DeliOnly_LuePartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents GroupControl22 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' This field's type comes from the FenvoRix namespace rather than DevExpress or WinForms, so
    ''' its members and events are defined there.
    ''' </summary>
    Friend WithEvents DeliOnly_TbxSearchMatFG As FenvoRix.TextBoxSearchMAT_FG
    Friend WithEvents DeliOnly_TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_TbxPurchaseNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxCondition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_TbxRemainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_TbxRemainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DeliOnly_TbxTamper As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents DeliOnly_TbxAlloy As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Label193 is a plain WinForms Label; its WithEvents declaration only matters if some Handles
    ''' clause names it.
    ''' </summary>
    Friend WithEvents Label193 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes MatDensity Private, so only code in this class's own partial files
    ''' can read or set it. Unlike the controls above it is not WithEvents and not Friend. It holds
    ''' 0 until some code assigns it.
    ''' </summary>
    Dim MatDensity As Decimal

End Class
