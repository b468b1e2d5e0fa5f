<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RF006
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkQ1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxLastProcess As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxInnerRad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxPartName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxLimitCross As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLimitWidth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TbxLimitLength As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxLimitThick As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxPartNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxPackType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxSkidSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TbxOuterRad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxWeightPerUnit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxLastSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ChkQ2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CboCharSym10 As System.Windows.Forms.ComboBox
    Friend WithEvents CboCharSym9 As System.Windows.Forms.ComboBox
    Friend WithEvents CboCharSym7 As System.Windows.Forms.ComboBox
    Friend WithEvents CboCharSym8 As System.Windows.Forms.ComboBox
    Friend WithEvents CboCharSym6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CboCharSym5 As System.Windows.Forms.ComboBox
    Friend WithEvents CboCharSym4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CboCharSym2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CboCharSym3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CboCharSym1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxDimention1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWeight1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcess1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDimention5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeIn5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDimention4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeIn4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDimention3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeIn3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeOut5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDimention2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeOut4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeIn2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeOut3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLeadTime5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLeadTime4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeOut2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLeadTime3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutCount5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeIn1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutCount4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLeadTime2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutCount3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWeight5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToeOut1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWeight4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutCount2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWeight3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcess5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxLeadTime1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcess4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWeight2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcess3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutCount1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcess2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CboSpool As System.Windows.Forms.ComboBox
    Friend WithEvents TbxMaxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMaxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TbxMinID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TbxMinOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TbxSample As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TbxMaxWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TbxSlitted As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMaxNumPerPallete As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMinWT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxPART_CODE As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents CboMatCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents CboUpperLower As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxCustCode_Find As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents BtnFindLastPartCode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxPartCode_Find As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TbxVALDERIA_MAT_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TbxVALDERIA_SPEC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TbxCamber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents tbxBurr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents tbxFlatness As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents tbxWave As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents tbxCrossMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxCrossMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents tbxLengthMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxLengthMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents tbxWidthMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxWidthMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents tbxThickMax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxThickMin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents tbxCrossMinus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents tbxCrossPlus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents tbxLengthMinus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents tbxLengthPlus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents tbxWidthMinus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents tbxWidthPlus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents tbxThickMinus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents tbxThickPlus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxMaxCamber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents tbxMaxBurr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents tbxSDCustomer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkSDCustomer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCSN As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkLORROZA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tbxRegisteredTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents tbxRegisteredBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TbxCommodityCode As FenvoRix.TextBoxWithSearch
End Class
