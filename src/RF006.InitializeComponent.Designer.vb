Partial Class RF006
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxCommodityCode = New TextBoxWithSearch
        Me.tbxSDCustomer = New DevExpress.XtraEditors.TextEdit
        Me.ChkSDCustomer = New DevExpress.XtraEditors.CheckEdit
        Me.ChkCSN = New DevExpress.XtraEditors.CheckEdit
        Me.ChkLORROZA = Me.ChkCSN
        Me.Label68 = New System.Windows.Forms.Label
        Me.CboMatCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ChkQ2 = New DevExpress.XtraEditors.CheckEdit
        Me.ChkQ1 = New DevExpress.XtraEditors.CheckEdit
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.TbxMaxWT = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.CboSpool = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TbxVALDERIA_MAT_NAME = New DevExpress.XtraEditors.TextEdit
        Me.TbxLastProcess = New DevExpress.XtraEditors.TextEdit
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxInnerRad = New DevExpress.XtraEditors.TextEdit
        Me.TbxMaxNumPerPallete = New DevExpress.XtraEditors.TextEdit
        Me.TbxSample = New DevExpress.XtraEditors.TextEdit
        Me.TbxMinWT = New DevExpress.XtraEditors.TextEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TbxPartName = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TbxPartNo = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TbxPackType = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxSkidSize = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxOuterRad = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxWeightPerUnit = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxVALDERIA_SPEC = New DevExpress.XtraEditors.TextEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.TbxLastSize = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxLimitCross = New DevExpress.XtraEditors.TextEdit
        Me.TbxLimitWidth = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxLimitLength = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxLimitThick = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.CboCharSym10 = New System.Windows.Forms.ComboBox
        Me.CboCharSym9 = New System.Windows.Forms.ComboBox
        Me.CboCharSym7 = New System.Windows.Forms.ComboBox
        Me.CboCharSym8 = New System.Windows.Forms.ComboBox
        Me.CboCharSym6 = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.CboCharSym5 = New System.Windows.Forms.ComboBox
        Me.CboCharSym4 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.CboCharSym2 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.CboCharSym3 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.CboCharSym1 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.TbxDimention5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeIn5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDimention4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeIn4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDimention3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeIn3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeOut5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDimention2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeOut4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeIn2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeOut3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLeadTime5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDimention1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLeadTime4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeOut2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLeadTime3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutCount5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeIn1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutCount4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLeadTime2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutCount3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWeight5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxToeOut1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWeight4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutCount2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWeight3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxProcess5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLeadTime1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxProcess4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWeight2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxProcess3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutCount1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxProcess2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWeight1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxProcess1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.tbxMaxCamber = New DevExpress.XtraEditors.TextEdit
        Me.Label67 = New System.Windows.Forms.Label
        Me.tbxMaxBurr = New DevExpress.XtraEditors.TextEdit
        Me.Label66 = New System.Windows.Forms.Label
        Me.tbxCrossMinus = New DevExpress.XtraEditors.TextEdit
        Me.Label64 = New System.Windows.Forms.Label
        Me.tbxCrossPlus = New DevExpress.XtraEditors.TextEdit
        Me.Label65 = New System.Windows.Forms.Label
        Me.tbxLengthMinus = New DevExpress.XtraEditors.TextEdit
        Me.Label62 = New System.Windows.Forms.Label
        Me.tbxLengthPlus = New DevExpress.XtraEditors.TextEdit
        Me.Label63 = New System.Windows.Forms.Label
        Me.tbxWidthMinus = New DevExpress.XtraEditors.TextEdit
        Me.Label60 = New System.Windows.Forms.Label
        Me.tbxWidthPlus = New DevExpress.XtraEditors.TextEdit
        Me.Label61 = New System.Windows.Forms.Label
        Me.tbxThickMinus = New DevExpress.XtraEditors.TextEdit
        Me.Label59 = New System.Windows.Forms.Label
        Me.tbxThickPlus = New DevExpress.XtraEditors.TextEdit
        Me.Label58 = New System.Windows.Forms.Label
        Me.tbxFlatness = New DevExpress.XtraEditors.TextEdit
        Me.Label57 = New System.Windows.Forms.Label
        Me.tbxWave = New DevExpress.XtraEditors.TextEdit
        Me.Label56 = New System.Windows.Forms.Label
        Me.tbxCrossMax = New DevExpress.XtraEditors.TextEdit
        Me.tbxCrossMin = New DevExpress.XtraEditors.TextEdit
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.tbxLengthMax = New DevExpress.XtraEditors.TextEdit
        Me.tbxLengthMin = New DevExpress.XtraEditors.TextEdit
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.tbxWidthMax = New DevExpress.XtraEditors.TextEdit
        Me.tbxWidthMin = New DevExpress.XtraEditors.TextEdit
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.tbxThickMax = New DevExpress.XtraEditors.TextEdit
        Me.tbxThickMin = New DevExpress.XtraEditors.TextEdit
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.tbxBurr = New DevExpress.XtraEditors.TextEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.TbxCamber = New DevExpress.XtraEditors.TextEdit
        Me.Label46 = New System.Windows.Forms.Label
        Me.CboUpperLower = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxMaxID = New DevExpress.XtraEditors.TextEdit
        Me.TbxMaxOD = New DevExpress.XtraEditors.TextEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TbxSlitted = New DevExpress.XtraEditors.TextEdit
        Me.Label37 = New System.Windows.Forms.Label
        Me.TbxMinID = New DevExpress.XtraEditors.TextEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.TbxMinOD = New DevExpress.XtraEditors.TextEdit
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.tbxRegisteredTime = New DevExpress.XtraEditors.TextEdit
        Me.Label69 = New System.Windows.Forms.Label
        Me.tbxRegisteredBy = New DevExpress.XtraEditors.TextEdit
        Me.Label70 = New System.Windows.Forms.Label
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnFindLastPartCode = New DevExpress.XtraEditors.SimpleButton
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxPART_CODE = New TextBoxSearchPFRF
        Me.TbxPartCode_Find = New DevExpress.XtraEditors.TextEdit
        Me.Label43 = New System.Windows.Forms.Label
        Me.TbxCustCode_Find = New DevExpress.XtraEditors.TextEdit
        Me.Label42 = New System.Windows.Forms.Label
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.tbxSDCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSDCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCSN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkQ2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkQ1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVALDERIA_MAT_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastProcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInnerRad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxNumPerPallete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSample.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMinWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOuterRad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeightPerUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVALDERIA_SPEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLimitCross.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLimitWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLimitLength.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLimitThick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.TbxDimention5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeIn5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDimention4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeIn4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDimention3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeIn3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeOut5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDimention2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeOut4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeIn2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeOut3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLeadTime5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDimention1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLeadTime4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeOut2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLeadTime3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutCount5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeIn1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutCount4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLeadTime2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutCount3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeight5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToeOut1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeight4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutCount2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeight3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcess5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLeadTime1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcess4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeight2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcess3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutCount1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcess2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeight1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcess1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.tbxMaxCamber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxMaxBurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCrossMinus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCrossPlus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLengthMinus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLengthPlus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxWidthMinus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxWidthPlus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxThickMinus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxThickPlus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxFlatness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxWave.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCrossMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxCrossMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLengthMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLengthMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxWidthMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxWidthMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxThickMax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxThickMin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxBurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCamber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboUpperLower.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSlitted.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMinID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMinOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.tbxRegisteredTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxRegisteredBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartCode_Find.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode_Find.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Gray
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 50)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(RF006)   MASTER DATA - PART CODE"
        '
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Location = New System.Drawing.Point(688, 170)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(107, 25)
        Me.BtnDelete.TabIndex = 5
        Me.BtnDelete.Text = "DELETE"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(688, 135)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 29)
        Me.BtnSave.TabIndex = 4
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(688, 200)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 31)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.TbxCommodityCode)
        Me.PanelControl3.Controls.Add(Me.tbxSDCustomer)
        Me.PanelControl3.Controls.Add(Me.ChkSDCustomer)
        Me.PanelControl3.Controls.Add(Me.ChkCSN)
        Me.PanelControl3.Controls.Add(Me.Label68)
        Me.PanelControl3.Controls.Add(Me.CboMatCode)
        Me.PanelControl3.Controls.Add(Me.ChkQ2)
        Me.PanelControl3.Controls.Add(Me.ChkQ1)
        Me.PanelControl3.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl3.Controls.Add(Me.TbxMaxWT)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.CboSpool)
        Me.PanelControl3.Controls.Add(Me.Label39)
        Me.PanelControl3.Controls.Add(Me.TbxVALDERIA_MAT_NAME)
        Me.PanelControl3.Controls.Add(Me.TbxLastProcess)
        Me.PanelControl3.Controls.Add(Me.Label45)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.TbxInnerRad)
        Me.PanelControl3.Controls.Add(Me.TbxMaxNumPerPallete)
        Me.PanelControl3.Controls.Add(Me.TbxSample)
        Me.PanelControl3.Controls.Add(Me.TbxMinWT)
        Me.PanelControl3.Controls.Add(Me.Label31)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.Label40)
        Me.PanelControl3.Controls.Add(Me.TbxPartName)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.Label38)
        Me.PanelControl3.Controls.Add(Me.TbxPartNo)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.Label41)
        Me.PanelControl3.Controls.Add(Me.TbxPackType)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxSkidSize)
        Me.PanelControl3.Controls.Add(Me.Label30)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.TbxOuterRad)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxWeightPerUnit)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.TbxVALDERIA_SPEC)
        Me.PanelControl3.Controls.Add(Me.Label44)
        Me.PanelControl3.Controls.Add(Me.TbxLastSize)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(864, 246)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'TbxCommodityCode
        '
        Me.TbxCommodityCode.Location = New System.Drawing.Point(394, 188)
        Me.TbxCommodityCode.Margin = New System.Windows.Forms.Padding(4)
        Me.TbxCommodityCode.Name = "TbxCommodityCode"
        Me.TbxCommodityCode.Size = New System.Drawing.Size(401, 20)
        Me.TbxCommodityCode.TabIndex = 29
        '
        'tbxSDCustomer
        '
        Me.tbxSDCustomer.EnterMoveNextControl = True
        Me.tbxSDCustomer.Location = New System.Drawing.Point(679, 109)
        Me.tbxSDCustomer.Name = "tbxSDCustomer"
        Me.tbxSDCustomer.Size = New System.Drawing.Size(116, 20)
        Me.tbxSDCustomer.TabIndex = 28
        '
        'ChkSDCustomer
        '
        Me.ChkSDCustomer.Location = New System.Drawing.Point(726, 86)
        Me.ChkSDCustomer.Name = "ChkSDCustomer"
        Me.ChkSDCustomer.Properties.Caption = "SD CUSTOMER"
        Me.ChkSDCustomer.Size = New System.Drawing.Size(96, 19)
        Me.ChkSDCustomer.TabIndex = 27
        '
        'ChkCSN
        '
        Me.ChkCSN.Location = New System.Drawing.Point(679, 86)
        Me.ChkCSN.Name = "ChkCSN"
        Me.ChkCSN.Properties.Caption = "CSN"
        Me.ChkCSN.Size = New System.Drawing.Size(48, 19)
        Me.ChkCSN.TabIndex = 26
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(559, 88)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(114, 16)
        Me.Label68.TabIndex = 25
        Me.Label68.Text = "Specification by:"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboMatCode
        '
        Me.CboMatCode.EnterMoveNextControl = True
        Me.CboMatCode.Location = New System.Drawing.Point(136, 31)
        Me.CboMatCode.Name = "CboMatCode"
        Me.CboMatCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboMatCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboMatCode.Size = New System.Drawing.Size(116, 20)
        Me.CboMatCode.TabIndex = 1
        '
        'ChkQ2
        '
        Me.ChkQ2.Location = New System.Drawing.Point(628, 137)
        Me.ChkQ2.Name = "ChkQ2"
        Me.ChkQ2.Properties.Caption = "Q-2"
        Me.ChkQ2.Size = New System.Drawing.Size(48, 19)
        Me.ChkQ2.TabIndex = 11
        '
        'ChkQ1
        '
        Me.ChkQ1.Location = New System.Drawing.Point(574, 137)
        Me.ChkQ1.Name = "ChkQ1"
        Me.ChkQ1.Properties.Caption = "Q-1"
        Me.ChkQ1.Size = New System.Drawing.Size(48, 19)
        Me.ChkQ1.TabIndex = 10
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(393, 32)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 2
        Me.TbxMatSpec.TabStop = False
        '
        'TbxMaxWT
        '
        Me.TbxMaxWT.EnterMoveNextControl = True
        Me.TbxMaxWT.Location = New System.Drawing.Point(393, 216)
        Me.TbxMaxWT.Name = "TbxMaxWT"
        Me.TbxMaxWT.Properties.Mask.EditMask = "n3"
        Me.TbxMaxWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMaxWT.Size = New System.Drawing.Size(116, 20)
        Me.TbxMaxWT.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(302, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Mat Spec :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboSpool
        '
        Me.CboSpool.FormattingEnabled = True
        Me.CboSpool.Location = New System.Drawing.Point(136, 189)
        Me.CboSpool.Name = "CboSpool"
        Me.CboSpool.Size = New System.Drawing.Size(116, 21)
        Me.CboSpool.TabIndex = 14
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(286, 220)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(101, 16)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "Maximum Weight :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxVALDERIA_MAT_NAME
        '
        Me.TbxVALDERIA_MAT_NAME.EnterMoveNextControl = True
        Me.TbxVALDERIA_MAT_NAME.Location = New System.Drawing.Point(679, 58)
        Me.TbxVALDERIA_MAT_NAME.Name = "TbxVALDERIA_MAT_NAME"
        Me.TbxVALDERIA_MAT_NAME.Size = New System.Drawing.Size(116, 20)
        Me.TbxVALDERIA_MAT_NAME.TabIndex = 5
        '
        'TbxLastProcess
        '
        Me.TbxLastProcess.EnterMoveNextControl = True
        Me.TbxLastProcess.Location = New System.Drawing.Point(393, 58)
        Me.TbxLastProcess.Name = "TbxLastProcess"
        Me.TbxLastProcess.Size = New System.Drawing.Size(116, 20)
        Me.TbxLastProcess.TabIndex = 4
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(547, 62)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(126, 16)
        Me.Label45.TabIndex = 13
        Me.Label45.Text = "Material Name VALDERIA :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(302, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Last Process :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInnerRad
        '
        Me.TbxInnerRad.EnterMoveNextControl = True
        Me.TbxInnerRad.Location = New System.Drawing.Point(393, 109)
        Me.TbxInnerRad.Name = "TbxInnerRad"
        Me.TbxInnerRad.Properties.Mask.EditMask = "d"
        Me.TbxInnerRad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxInnerRad.Size = New System.Drawing.Size(116, 20)
        Me.TbxInnerRad.TabIndex = 9
        '
        'TbxMaxNumPerPallete
        '
        Me.TbxMaxNumPerPallete.EnterMoveNextControl = True
        Me.TbxMaxNumPerPallete.Location = New System.Drawing.Point(679, 216)
        Me.TbxMaxNumPerPallete.Name = "TbxMaxNumPerPallete"
        Me.TbxMaxNumPerPallete.Properties.Mask.EditMask = "d"
        Me.TbxMaxNumPerPallete.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMaxNumPerPallete.Size = New System.Drawing.Size(116, 20)
        Me.TbxMaxNumPerPallete.TabIndex = 18
        '
        'TbxSample
        '
        Me.TbxSample.EnterMoveNextControl = True
        Me.TbxSample.Location = New System.Drawing.Point(393, 84)
        Me.TbxSample.Name = "TbxSample"
        Me.TbxSample.Size = New System.Drawing.Size(116, 20)
        Me.TbxSample.TabIndex = 7
        '
        'TbxMinWT
        '
        Me.TbxMinWT.EnterMoveNextControl = True
        Me.TbxMinWT.Location = New System.Drawing.Point(136, 216)
        Me.TbxMinWT.Name = "TbxMinWT"
        Me.TbxMinWT.Properties.Mask.EditMask = "n3"
        Me.TbxMinWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMinWT.Size = New System.Drawing.Size(116, 20)
        Me.TbxMinWT.TabIndex = 16
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(302, 88)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 16)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Sample :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(302, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Inner Radius :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(507, 220)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(166, 16)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "Maximum Number Per Pallete :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPartName
        '
        Me.TbxPartName.EnterMoveNextControl = True
        Me.TbxPartName.Location = New System.Drawing.Point(393, 162)
        Me.TbxPartName.Name = "TbxPartName"
        Me.TbxPartName.Size = New System.Drawing.Size(402, 20)
        Me.TbxPartName.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(302, 166)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Part Name :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(45, 220)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 16)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "Minimum Weight :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPartNo
        '
        Me.TbxPartNo.EnterMoveNextControl = True
        Me.TbxPartNo.Location = New System.Drawing.Point(136, 163)
        Me.TbxPartNo.Name = "TbxPartNo"
        Me.TbxPartNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPartNo.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(45, 167)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Part No :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(302, 194)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 16)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Commodity :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPackType
        '
        Me.TbxPackType.EnterMoveNextControl = True
        Me.TbxPackType.Location = New System.Drawing.Point(393, 136)
        Me.TbxPackType.Name = "TbxPackType"
        Me.TbxPackType.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackType.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(302, 140)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Packing Type :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSkidSize
        '
        Me.TbxSkidSize.EnterMoveNextControl = True
        Me.TbxSkidSize.Location = New System.Drawing.Point(136, 135)
        Me.TbxSkidSize.Name = "TbxSkidSize"
        Me.TbxSkidSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSkidSize.TabIndex = 10
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(45, 192)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Spool :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(45, 139)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Skid Size WxH :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOuterRad
        '
        Me.TbxOuterRad.EnterMoveNextControl = True
        Me.TbxOuterRad.Location = New System.Drawing.Point(136, 109)
        Me.TbxOuterRad.Name = "TbxOuterRad"
        Me.TbxOuterRad.Properties.Mask.EditMask = "d"
        Me.TbxOuterRad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOuterRad.Size = New System.Drawing.Size(116, 20)
        Me.TbxOuterRad.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(45, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Outer Radius :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxWeightPerUnit
        '
        Me.TbxWeightPerUnit.EnterMoveNextControl = True
        Me.TbxWeightPerUnit.Location = New System.Drawing.Point(136, 83)
        Me.TbxWeightPerUnit.Name = "TbxWeightPerUnit"
        Me.TbxWeightPerUnit.Size = New System.Drawing.Size(116, 20)
        Me.TbxWeightPerUnit.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(45, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Weight / Unit :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxVALDERIA_SPEC
        '
        Me.TbxVALDERIA_SPEC.EnterMoveNextControl = True
        Me.TbxVALDERIA_SPEC.Location = New System.Drawing.Point(679, 31)
        Me.TbxVALDERIA_SPEC.Name = "TbxVALDERIA_SPEC"
        Me.TbxVALDERIA_SPEC.Size = New System.Drawing.Size(116, 20)
        Me.TbxVALDERIA_SPEC.TabIndex = 2
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(559, 35)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(114, 16)
        Me.Label44.TabIndex = 13
        Me.Label44.Text = "Mat Spec VALDERIA :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLastSize
        '
        Me.TbxLastSize.EnterMoveNextControl = True
        Me.TbxLastSize.Location = New System.Drawing.Point(136, 57)
        Me.TbxLastSize.Name = "TbxLastSize"
        Me.TbxLastSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxLastSize.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(45, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Last Size :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(45, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Mat Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(136, 5)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(45, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Cust Code :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLimitCross
        '
        Me.TbxLimitCross.EnterMoveNextControl = True
        Me.TbxLimitCross.Location = New System.Drawing.Point(136, 92)
        Me.TbxLimitCross.Name = "TbxLimitCross"
        Me.TbxLimitCross.Size = New System.Drawing.Size(83, 20)
        Me.TbxLimitCross.TabIndex = 15
        '
        'TbxLimitWidth
        '
        Me.TbxLimitWidth.EnterMoveNextControl = True
        Me.TbxLimitWidth.Location = New System.Drawing.Point(136, 40)
        Me.TbxLimitWidth.Name = "TbxLimitWidth"
        Me.TbxLimitWidth.Size = New System.Drawing.Size(83, 20)
        Me.TbxLimitWidth.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(45, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Limit Cross :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(45, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Limit Width :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLimitLength
        '
        Me.TbxLimitLength.EnterMoveNextControl = True
        Me.TbxLimitLength.Location = New System.Drawing.Point(136, 67)
        Me.TbxLimitLength.Name = "TbxLimitLength"
        Me.TbxLimitLength.Size = New System.Drawing.Size(83, 20)
        Me.TbxLimitLength.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(45, 71)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Limit Length :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLimitThick
        '
        Me.TbxLimitThick.EnterMoveNextControl = True
        Me.TbxLimitThick.Location = New System.Drawing.Point(136, 14)
        Me.TbxLimitThick.Name = "TbxLimitThick"
        Me.TbxLimitThick.Size = New System.Drawing.Size(83, 20)
        Me.TbxLimitThick.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(45, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Limit Thick :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.CboCharSym10)
        Me.PanelControl5.Controls.Add(Me.CboCharSym9)
        Me.PanelControl5.Controls.Add(Me.CboCharSym7)
        Me.PanelControl5.Controls.Add(Me.CboCharSym8)
        Me.PanelControl5.Controls.Add(Me.CboCharSym6)
        Me.PanelControl5.Controls.Add(Me.Label29)
        Me.PanelControl5.Controls.Add(Me.Label27)
        Me.PanelControl5.Controls.Add(Me.Label23)
        Me.PanelControl5.Controls.Add(Me.Label26)
        Me.PanelControl5.Controls.Add(Me.Label21)
        Me.PanelControl5.Controls.Add(Me.CboCharSym5)
        Me.PanelControl5.Controls.Add(Me.CboCharSym4)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.CboCharSym2)
        Me.PanelControl5.Controls.Add(Me.Label25)
        Me.PanelControl5.Controls.Add(Me.Label22)
        Me.PanelControl5.Controls.Add(Me.CboCharSym3)
        Me.PanelControl5.Controls.Add(Me.Label24)
        Me.PanelControl5.Controls.Add(Me.CboCharSym1)
        Me.PanelControl5.Controls.Add(Me.Label20)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(864, 131)
        Me.PanelControl5.TabIndex = 0
        Me.PanelControl5.Text = "PanelControl5"
        '
        'CboCharSym10
        '
        Me.CboCharSym10.FormattingEnabled = True
        Me.CboCharSym10.Location = New System.Drawing.Point(613, 98)
        Me.CboCharSym10.Name = "CboCharSym10"
        Me.CboCharSym10.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym10.TabIndex = 10
        '
        'CboCharSym9
        '
        Me.CboCharSym9.FormattingEnabled = True
        Me.CboCharSym9.Location = New System.Drawing.Point(613, 76)
        Me.CboCharSym9.Name = "CboCharSym9"
        Me.CboCharSym9.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym9.TabIndex = 8
        '
        'CboCharSym7
        '
        Me.CboCharSym7.FormattingEnabled = True
        Me.CboCharSym7.Location = New System.Drawing.Point(613, 32)
        Me.CboCharSym7.Name = "CboCharSym7"
        Me.CboCharSym7.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym7.TabIndex = 4
        '
        'CboCharSym8
        '
        Me.CboCharSym8.FormattingEnabled = True
        Me.CboCharSym8.Location = New System.Drawing.Point(613, 54)
        Me.CboCharSym8.Name = "CboCharSym8"
        Me.CboCharSym8.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym8.TabIndex = 6
        '
        'CboCharSym6
        '
        Me.CboCharSym6.FormattingEnabled = True
        Me.CboCharSym6.Location = New System.Drawing.Point(613, 10)
        Me.CboCharSym6.Name = "CboCharSym6"
        Me.CboCharSym6.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym6.TabIndex = 2
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(439, 101)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(168, 18)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "Special Characteristic Symbol 10 :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(439, 79)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(168, 18)
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Special Characteristic Symbol 9 :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(439, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 18)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Special Characteristic Symbol 7 :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(439, 57)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(168, 18)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Special Characteristic Symbol 8 :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(439, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(168, 18)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Special Characteristic Symbol 6 :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCharSym5
        '
        Me.CboCharSym5.FormattingEnabled = True
        Me.CboCharSym5.Location = New System.Drawing.Point(184, 98)
        Me.CboCharSym5.Name = "CboCharSym5"
        Me.CboCharSym5.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym5.TabIndex = 9
        '
        'CboCharSym4
        '
        Me.CboCharSym4.FormattingEnabled = True
        Me.CboCharSym4.Location = New System.Drawing.Point(184, 76)
        Me.CboCharSym4.Name = "CboCharSym4"
        Me.CboCharSym4.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym4.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 101)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(168, 18)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Special Characteristic Symbol 5 :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCharSym2
        '
        Me.CboCharSym2.FormattingEnabled = True
        Me.CboCharSym2.Location = New System.Drawing.Point(184, 32)
        Me.CboCharSym2.Name = "CboCharSym2"
        Me.CboCharSym2.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym2.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 79)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(168, 18)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "Special Characteristic Symbol 4 :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 18)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Special Characteristic Symbol 2 :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCharSym3
        '
        Me.CboCharSym3.FormattingEnabled = True
        Me.CboCharSym3.Location = New System.Drawing.Point(184, 54)
        Me.CboCharSym3.Name = "CboCharSym3"
        Me.CboCharSym3.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym3.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 57)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(168, 18)
        Me.Label24.TabIndex = 13
        Me.Label24.Text = "Special Characteristic Symbol 3 :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCharSym1
        '
        Me.CboCharSym1.FormattingEnabled = True
        Me.CboCharSym1.Location = New System.Drawing.Point(184, 10)
        Me.CboCharSym1.Name = "CboCharSym1"
        Me.CboCharSym1.Size = New System.Drawing.Size(241, 21)
        Me.CboCharSym1.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 18)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Special Characteristic Symbol 1 :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.TbxDimention5)
        Me.PanelControl6.Controls.Add(Me.TbxToeIn5)
        Me.PanelControl6.Controls.Add(Me.TbxDimention4)
        Me.PanelControl6.Controls.Add(Me.TbxToeIn4)
        Me.PanelControl6.Controls.Add(Me.TbxDimention3)
        Me.PanelControl6.Controls.Add(Me.TbxToeIn3)
        Me.PanelControl6.Controls.Add(Me.TbxToeOut5)
        Me.PanelControl6.Controls.Add(Me.TbxDimention2)
        Me.PanelControl6.Controls.Add(Me.TbxToeOut4)
        Me.PanelControl6.Controls.Add(Me.TbxToeIn2)
        Me.PanelControl6.Controls.Add(Me.TbxToeOut3)
        Me.PanelControl6.Controls.Add(Me.TbxLeadTime5)
        Me.PanelControl6.Controls.Add(Me.TbxDimention1)
        Me.PanelControl6.Controls.Add(Me.TbxLeadTime4)
        Me.PanelControl6.Controls.Add(Me.TbxToeOut2)
        Me.PanelControl6.Controls.Add(Me.TbxLeadTime3)
        Me.PanelControl6.Controls.Add(Me.TbxCutCount5)
        Me.PanelControl6.Controls.Add(Me.TbxToeIn1)
        Me.PanelControl6.Controls.Add(Me.TbxCutCount4)
        Me.PanelControl6.Controls.Add(Me.TbxLeadTime2)
        Me.PanelControl6.Controls.Add(Me.TbxCutCount3)
        Me.PanelControl6.Controls.Add(Me.TbxWeight5)
        Me.PanelControl6.Controls.Add(Me.TbxToeOut1)
        Me.PanelControl6.Controls.Add(Me.TbxWeight4)
        Me.PanelControl6.Controls.Add(Me.TbxCutCount2)
        Me.PanelControl6.Controls.Add(Me.TbxWeight3)
        Me.PanelControl6.Controls.Add(Me.TbxProcess5)
        Me.PanelControl6.Controls.Add(Me.TbxLeadTime1)
        Me.PanelControl6.Controls.Add(Me.TbxProcess4)
        Me.PanelControl6.Controls.Add(Me.TbxWeight2)
        Me.PanelControl6.Controls.Add(Me.TbxProcess3)
        Me.PanelControl6.Controls.Add(Me.TbxCutCount1)
        Me.PanelControl6.Controls.Add(Me.TbxProcess2)
        Me.PanelControl6.Controls.Add(Me.TbxWeight1)
        Me.PanelControl6.Controls.Add(Me.TbxProcess1)
        Me.PanelControl6.Controls.Add(Me.LabelControl4)
        Me.PanelControl6.Controls.Add(Me.LabelControl3)
        Me.PanelControl6.Controls.Add(Me.LabelControl9)
        Me.PanelControl6.Controls.Add(Me.LabelControl8)
        Me.PanelControl6.Controls.Add(Me.LabelControl7)
        Me.PanelControl6.Controls.Add(Me.LabelControl6)
        Me.PanelControl6.Controls.Add(Me.LabelControl5)
        Me.PanelControl6.Controls.Add(Me.LabelControl2)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 140)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(864, 159)
        Me.PanelControl6.TabIndex = 1
        Me.PanelControl6.Text = "PanelControl6"
        '
        'TbxDimention5
        '
        Me.TbxDimention5.EnterMoveNextControl = True
        Me.TbxDimention5.Location = New System.Drawing.Point(132, 124)
        Me.TbxDimention5.Name = "TbxDimention5"
        Me.TbxDimention5.Size = New System.Drawing.Size(193, 20)
        Me.TbxDimention5.TabIndex = 29
        '
        'TbxToeIn5
        '
        Me.TbxToeIn5.EnterMoveNextControl = True
        Me.TbxToeIn5.Location = New System.Drawing.Point(752, 124)
        Me.TbxToeIn5.Name = "TbxToeIn5"
        Me.TbxToeIn5.Properties.Mask.EditMask = "f3"
        Me.TbxToeIn5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeIn5.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeIn5.TabIndex = 34
        '
        'TbxDimention4
        '
        Me.TbxDimention4.EnterMoveNextControl = True
        Me.TbxDimention4.Location = New System.Drawing.Point(132, 105)
        Me.TbxDimention4.Name = "TbxDimention4"
        Me.TbxDimention4.Size = New System.Drawing.Size(193, 20)
        Me.TbxDimention4.TabIndex = 22
        '
        'TbxToeIn4
        '
        Me.TbxToeIn4.EnterMoveNextControl = True
        Me.TbxToeIn4.Location = New System.Drawing.Point(752, 105)
        Me.TbxToeIn4.Name = "TbxToeIn4"
        Me.TbxToeIn4.Properties.Mask.EditMask = "f3"
        Me.TbxToeIn4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeIn4.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeIn4.TabIndex = 27
        '
        'TbxDimention3
        '
        Me.TbxDimention3.EnterMoveNextControl = True
        Me.TbxDimention3.Location = New System.Drawing.Point(132, 86)
        Me.TbxDimention3.Name = "TbxDimention3"
        Me.TbxDimention3.Size = New System.Drawing.Size(193, 20)
        Me.TbxDimention3.TabIndex = 15
        '
        'TbxToeIn3
        '
        Me.TbxToeIn3.EnterMoveNextControl = True
        Me.TbxToeIn3.Location = New System.Drawing.Point(752, 86)
        Me.TbxToeIn3.Name = "TbxToeIn3"
        Me.TbxToeIn3.Properties.Mask.EditMask = "f3"
        Me.TbxToeIn3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeIn3.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeIn3.TabIndex = 20
        '
        'TbxToeOut5
        '
        Me.TbxToeOut5.EnterMoveNextControl = True
        Me.TbxToeOut5.Location = New System.Drawing.Point(652, 124)
        Me.TbxToeOut5.Name = "TbxToeOut5"
        Me.TbxToeOut5.Properties.Mask.EditMask = "f3"
        Me.TbxToeOut5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeOut5.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeOut5.TabIndex = 33
        '
        'TbxDimention2
        '
        Me.TbxDimention2.EnterMoveNextControl = True
        Me.TbxDimention2.Location = New System.Drawing.Point(132, 67)
        Me.TbxDimention2.Name = "TbxDimention2"
        Me.TbxDimention2.Size = New System.Drawing.Size(193, 20)
        Me.TbxDimention2.TabIndex = 8
        '
        'TbxToeOut4
        '
        Me.TbxToeOut4.EnterMoveNextControl = True
        Me.TbxToeOut4.Location = New System.Drawing.Point(652, 105)
        Me.TbxToeOut4.Name = "TbxToeOut4"
        Me.TbxToeOut4.Properties.Mask.EditMask = "f3"
        Me.TbxToeOut4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeOut4.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeOut4.TabIndex = 26
        '
        'TbxToeIn2
        '
        Me.TbxToeIn2.EnterMoveNextControl = True
        Me.TbxToeIn2.Location = New System.Drawing.Point(752, 67)
        Me.TbxToeIn2.Name = "TbxToeIn2"
        Me.TbxToeIn2.Properties.Mask.EditMask = "f3"
        Me.TbxToeIn2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeIn2.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeIn2.TabIndex = 13
        '
        'TbxToeOut3
        '
        Me.TbxToeOut3.EnterMoveNextControl = True
        Me.TbxToeOut3.Location = New System.Drawing.Point(652, 86)
        Me.TbxToeOut3.Name = "TbxToeOut3"
        Me.TbxToeOut3.Properties.Mask.EditMask = "f3"
        Me.TbxToeOut3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeOut3.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeOut3.TabIndex = 19
        '
        'TbxLeadTime5
        '
        Me.TbxLeadTime5.EnterMoveNextControl = True
        Me.TbxLeadTime5.Location = New System.Drawing.Point(540, 124)
        Me.TbxLeadTime5.Name = "TbxLeadTime5"
        Me.TbxLeadTime5.Properties.Mask.EditMask = "f3"
        Me.TbxLeadTime5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLeadTime5.Size = New System.Drawing.Size(113, 20)
        Me.TbxLeadTime5.TabIndex = 32
        '
        'TbxDimention1
        '
        Me.TbxDimention1.EnterMoveNextControl = True
        Me.TbxDimention1.Location = New System.Drawing.Point(132, 48)
        Me.TbxDimention1.Name = "TbxDimention1"
        Me.TbxDimention1.Size = New System.Drawing.Size(193, 20)
        Me.TbxDimention1.TabIndex = 1
        '
        'TbxLeadTime4
        '
        Me.TbxLeadTime4.EnterMoveNextControl = True
        Me.TbxLeadTime4.Location = New System.Drawing.Point(540, 105)
        Me.TbxLeadTime4.Name = "TbxLeadTime4"
        Me.TbxLeadTime4.Properties.Mask.EditMask = "f3"
        Me.TbxLeadTime4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLeadTime4.Size = New System.Drawing.Size(113, 20)
        Me.TbxLeadTime4.TabIndex = 25
        '
        'TbxToeOut2
        '
        Me.TbxToeOut2.EnterMoveNextControl = True
        Me.TbxToeOut2.Location = New System.Drawing.Point(652, 67)
        Me.TbxToeOut2.Name = "TbxToeOut2"
        Me.TbxToeOut2.Properties.Mask.EditMask = "f3"
        Me.TbxToeOut2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeOut2.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeOut2.TabIndex = 12
        '
        'TbxLeadTime3
        '
        Me.TbxLeadTime3.EnterMoveNextControl = True
        Me.TbxLeadTime3.Location = New System.Drawing.Point(540, 86)
        Me.TbxLeadTime3.Name = "TbxLeadTime3"
        Me.TbxLeadTime3.Properties.Mask.EditMask = "f3"
        Me.TbxLeadTime3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLeadTime3.Size = New System.Drawing.Size(113, 20)
        Me.TbxLeadTime3.TabIndex = 18
        '
        'TbxCutCount5
        '
        Me.TbxCutCount5.EnterMoveNextControl = True
        Me.TbxCutCount5.Location = New System.Drawing.Point(428, 124)
        Me.TbxCutCount5.Name = "TbxCutCount5"
        Me.TbxCutCount5.Properties.Mask.EditMask = "f3"
        Me.TbxCutCount5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCutCount5.Size = New System.Drawing.Size(113, 20)
        Me.TbxCutCount5.TabIndex = 31
        '
        'TbxToeIn1
        '
        Me.TbxToeIn1.EnterMoveNextControl = True
        Me.TbxToeIn1.Location = New System.Drawing.Point(752, 48)
        Me.TbxToeIn1.Name = "TbxToeIn1"
        Me.TbxToeIn1.Properties.Mask.EditMask = "f3"
        Me.TbxToeIn1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeIn1.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeIn1.TabIndex = 6
        '
        'TbxCutCount4
        '
        Me.TbxCutCount4.EnterMoveNextControl = True
        Me.TbxCutCount4.Location = New System.Drawing.Point(428, 105)
        Me.TbxCutCount4.Name = "TbxCutCount4"
        Me.TbxCutCount4.Properties.Mask.EditMask = "f3"
        Me.TbxCutCount4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCutCount4.Size = New System.Drawing.Size(113, 20)
        Me.TbxCutCount4.TabIndex = 24
        '
        'TbxLeadTime2
        '
        Me.TbxLeadTime2.EnterMoveNextControl = True
        Me.TbxLeadTime2.Location = New System.Drawing.Point(540, 67)
        Me.TbxLeadTime2.Name = "TbxLeadTime2"
        Me.TbxLeadTime2.Properties.Mask.EditMask = "f3"
        Me.TbxLeadTime2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLeadTime2.Size = New System.Drawing.Size(113, 20)
        Me.TbxLeadTime2.TabIndex = 11
        '
        'TbxCutCount3
        '
        Me.TbxCutCount3.EnterMoveNextControl = True
        Me.TbxCutCount3.Location = New System.Drawing.Point(428, 86)
        Me.TbxCutCount3.Name = "TbxCutCount3"
        Me.TbxCutCount3.Properties.Mask.EditMask = "f3"
        Me.TbxCutCount3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCutCount3.Size = New System.Drawing.Size(113, 20)
        Me.TbxCutCount3.TabIndex = 17
        '
        'TbxWeight5
        '
        Me.TbxWeight5.EnterMoveNextControl = True
        Me.TbxWeight5.Location = New System.Drawing.Point(324, 124)
        Me.TbxWeight5.Name = "TbxWeight5"
        Me.TbxWeight5.Properties.Mask.EditMask = "f3"
        Me.TbxWeight5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWeight5.Size = New System.Drawing.Size(105, 20)
        Me.TbxWeight5.TabIndex = 30
        '
        'TbxToeOut1
        '
        Me.TbxToeOut1.EnterMoveNextControl = True
        Me.TbxToeOut1.Location = New System.Drawing.Point(652, 48)
        Me.TbxToeOut1.Name = "TbxToeOut1"
        Me.TbxToeOut1.Properties.Mask.EditMask = "f3"
        Me.TbxToeOut1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxToeOut1.Size = New System.Drawing.Size(101, 20)
        Me.TbxToeOut1.TabIndex = 5
        '
        'TbxWeight4
        '
        Me.TbxWeight4.EnterMoveNextControl = True
        Me.TbxWeight4.Location = New System.Drawing.Point(324, 105)
        Me.TbxWeight4.Name = "TbxWeight4"
        Me.TbxWeight4.Properties.Mask.EditMask = "f3"
        Me.TbxWeight4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWeight4.Size = New System.Drawing.Size(105, 20)
        Me.TbxWeight4.TabIndex = 23
        '
        'TbxCutCount2
        '
        Me.TbxCutCount2.EnterMoveNextControl = True
        Me.TbxCutCount2.Location = New System.Drawing.Point(428, 67)
        Me.TbxCutCount2.Name = "TbxCutCount2"
        Me.TbxCutCount2.Properties.Mask.EditMask = "f3"
        Me.TbxCutCount2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCutCount2.Size = New System.Drawing.Size(113, 20)
        Me.TbxCutCount2.TabIndex = 10
        '
        'TbxWeight3
        '
        Me.TbxWeight3.EnterMoveNextControl = True
        Me.TbxWeight3.Location = New System.Drawing.Point(324, 86)
        Me.TbxWeight3.Name = "TbxWeight3"
        Me.TbxWeight3.Properties.Mask.EditMask = "f3"
        Me.TbxWeight3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWeight3.Size = New System.Drawing.Size(105, 20)
        Me.TbxWeight3.TabIndex = 16
        '
        'TbxProcess5
        '
        Me.TbxProcess5.EnterMoveNextControl = True
        Me.TbxProcess5.Location = New System.Drawing.Point(13, 124)
        Me.TbxProcess5.Name = "TbxProcess5"
        Me.TbxProcess5.Size = New System.Drawing.Size(120, 20)
        Me.TbxProcess5.TabIndex = 28
        '
        'TbxLeadTime1
        '
        Me.TbxLeadTime1.EnterMoveNextControl = True
        Me.TbxLeadTime1.Location = New System.Drawing.Point(540, 48)
        Me.TbxLeadTime1.Name = "TbxLeadTime1"
        Me.TbxLeadTime1.Properties.Mask.EditMask = "f3"
        Me.TbxLeadTime1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLeadTime1.Size = New System.Drawing.Size(113, 20)
        Me.TbxLeadTime1.TabIndex = 4
        '
        'TbxProcess4
        '
        Me.TbxProcess4.EnterMoveNextControl = True
        Me.TbxProcess4.Location = New System.Drawing.Point(13, 105)
        Me.TbxProcess4.Name = "TbxProcess4"
        Me.TbxProcess4.Size = New System.Drawing.Size(120, 20)
        Me.TbxProcess4.TabIndex = 21
        '
        'TbxWeight2
        '
        Me.TbxWeight2.EnterMoveNextControl = True
        Me.TbxWeight2.Location = New System.Drawing.Point(324, 67)
        Me.TbxWeight2.Name = "TbxWeight2"
        Me.TbxWeight2.Properties.Mask.EditMask = "f3"
        Me.TbxWeight2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWeight2.Size = New System.Drawing.Size(105, 20)
        Me.TbxWeight2.TabIndex = 9
        '
        'TbxProcess3
        '
        Me.TbxProcess3.EnterMoveNextControl = True
        Me.TbxProcess3.Location = New System.Drawing.Point(13, 86)
        Me.TbxProcess3.Name = "TbxProcess3"
        Me.TbxProcess3.Size = New System.Drawing.Size(120, 20)
        Me.TbxProcess3.TabIndex = 14
        '
        'TbxCutCount1
        '
        Me.TbxCutCount1.EnterMoveNextControl = True
        Me.TbxCutCount1.Location = New System.Drawing.Point(428, 48)
        Me.TbxCutCount1.Name = "TbxCutCount1"
        Me.TbxCutCount1.Properties.Mask.EditMask = "f3"
        Me.TbxCutCount1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCutCount1.Size = New System.Drawing.Size(113, 20)
        Me.TbxCutCount1.TabIndex = 3
        '
        'TbxProcess2
        '
        Me.TbxProcess2.EnterMoveNextControl = True
        Me.TbxProcess2.Location = New System.Drawing.Point(13, 67)
        Me.TbxProcess2.Name = "TbxProcess2"
        Me.TbxProcess2.Size = New System.Drawing.Size(120, 20)
        Me.TbxProcess2.TabIndex = 7
        '
        'TbxWeight1
        '
        Me.TbxWeight1.EnterMoveNextControl = True
        Me.TbxWeight1.Location = New System.Drawing.Point(324, 48)
        Me.TbxWeight1.Name = "TbxWeight1"
        Me.TbxWeight1.Properties.Mask.EditMask = "f3"
        Me.TbxWeight1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWeight1.Size = New System.Drawing.Size(105, 20)
        Me.TbxWeight1.TabIndex = 2
        '
        'TbxProcess1
        '
        Me.TbxProcess1.EnterMoveNextControl = True
        Me.TbxProcess1.Location = New System.Drawing.Point(13, 48)
        Me.TbxProcess1.Name = "TbxProcess1"
        Me.TbxProcess1.Size = New System.Drawing.Size(120, 20)
        Me.TbxProcess1.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(132, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(193, 20)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Thickness x Width x Length"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(132, 10)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(193, 20)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "SIZE"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl9.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl9.Location = New System.Drawing.Point(752, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(101, 38)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "Inner Radius"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl8.Location = New System.Drawing.Point(652, 10)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(101, 38)
        Me.LabelControl8.TabIndex = 5
        Me.LabelControl8.Text = "Outer Radius"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl7.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(540, 10)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(113, 38)
        Me.LabelControl7.TabIndex = 5
        Me.LabelControl7.Text = "Lead Time"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(428, 10)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(113, 38)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Divid"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(324, 10)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(105, 38)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "Weight / Unit"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(13, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(120, 38)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Process"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 115)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(879, 536)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl7)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(870, 505)
        Me.XtraTabPage1.Text = "Data Part 1"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.tbxMaxCamber)
        Me.PanelControl7.Controls.Add(Me.Label67)
        Me.PanelControl7.Controls.Add(Me.tbxMaxBurr)
        Me.PanelControl7.Controls.Add(Me.BtnDelete)
        Me.PanelControl7.Controls.Add(Me.Label66)
        Me.PanelControl7.Controls.Add(Me.BtnSave)
        Me.PanelControl7.Controls.Add(Me.BtnClear)
        Me.PanelControl7.Controls.Add(Me.tbxCrossMinus)
        Me.PanelControl7.Controls.Add(Me.Label64)
        Me.PanelControl7.Controls.Add(Me.tbxCrossPlus)
        Me.PanelControl7.Controls.Add(Me.Label65)
        Me.PanelControl7.Controls.Add(Me.tbxLengthMinus)
        Me.PanelControl7.Controls.Add(Me.Label62)
        Me.PanelControl7.Controls.Add(Me.tbxLengthPlus)
        Me.PanelControl7.Controls.Add(Me.Label63)
        Me.PanelControl7.Controls.Add(Me.tbxWidthMinus)
        Me.PanelControl7.Controls.Add(Me.Label60)
        Me.PanelControl7.Controls.Add(Me.tbxWidthPlus)
        Me.PanelControl7.Controls.Add(Me.Label61)
        Me.PanelControl7.Controls.Add(Me.tbxThickMinus)
        Me.PanelControl7.Controls.Add(Me.Label59)
        Me.PanelControl7.Controls.Add(Me.tbxThickPlus)
        Me.PanelControl7.Controls.Add(Me.Label58)
        Me.PanelControl7.Controls.Add(Me.tbxFlatness)
        Me.PanelControl7.Controls.Add(Me.Label57)
        Me.PanelControl7.Controls.Add(Me.tbxWave)
        Me.PanelControl7.Controls.Add(Me.Label56)
        Me.PanelControl7.Controls.Add(Me.tbxCrossMax)
        Me.PanelControl7.Controls.Add(Me.tbxCrossMin)
        Me.PanelControl7.Controls.Add(Me.Label52)
        Me.PanelControl7.Controls.Add(Me.Label53)
        Me.PanelControl7.Controls.Add(Me.tbxLengthMax)
        Me.PanelControl7.Controls.Add(Me.tbxLengthMin)
        Me.PanelControl7.Controls.Add(Me.Label54)
        Me.PanelControl7.Controls.Add(Me.Label55)
        Me.PanelControl7.Controls.Add(Me.tbxWidthMax)
        Me.PanelControl7.Controls.Add(Me.tbxWidthMin)
        Me.PanelControl7.Controls.Add(Me.Label50)
        Me.PanelControl7.Controls.Add(Me.Label51)
        Me.PanelControl7.Controls.Add(Me.tbxThickMax)
        Me.PanelControl7.Controls.Add(Me.tbxThickMin)
        Me.PanelControl7.Controls.Add(Me.Label49)
        Me.PanelControl7.Controls.Add(Me.Label48)
        Me.PanelControl7.Controls.Add(Me.tbxBurr)
        Me.PanelControl7.Controls.Add(Me.Label47)
        Me.PanelControl7.Controls.Add(Me.TbxCamber)
        Me.PanelControl7.Controls.Add(Me.Label46)
        Me.PanelControl7.Controls.Add(Me.CboUpperLower)
        Me.PanelControl7.Controls.Add(Me.TbxMaxID)
        Me.PanelControl7.Controls.Add(Me.TbxMaxOD)
        Me.PanelControl7.Controls.Add(Me.Label35)
        Me.PanelControl7.Controls.Add(Me.Label33)
        Me.PanelControl7.Controls.Add(Me.TbxSlitted)
        Me.PanelControl7.Controls.Add(Me.Label37)
        Me.PanelControl7.Controls.Add(Me.TbxMinID)
        Me.PanelControl7.Controls.Add(Me.Label34)
        Me.PanelControl7.Controls.Add(Me.TbxMinOD)
        Me.PanelControl7.Controls.Add(Me.Label32)
        Me.PanelControl7.Controls.Add(Me.Label36)
        Me.PanelControl7.Controls.Add(Me.TbxLimitWidth)
        Me.PanelControl7.Controls.Add(Me.Label16)
        Me.PanelControl7.Controls.Add(Me.TbxLimitThick)
        Me.PanelControl7.Controls.Add(Me.TbxLimitCross)
        Me.PanelControl7.Controls.Add(Me.Label18)
        Me.PanelControl7.Controls.Add(Me.TbxLimitLength)
        Me.PanelControl7.Controls.Add(Me.Label19)
        Me.PanelControl7.Controls.Add(Me.Label17)
        Me.PanelControl7.Location = New System.Drawing.Point(3, 255)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(864, 248)
        Me.PanelControl7.TabIndex = 1
        Me.PanelControl7.Text = "PanelControl7"
        '
        'tbxMaxCamber
        '
        Me.tbxMaxCamber.EditValue = ""
        Me.tbxMaxCamber.EnterMoveNextControl = True
        Me.tbxMaxCamber.Location = New System.Drawing.Point(325, 195)
        Me.tbxMaxCamber.Name = "tbxMaxCamber"
        Me.tbxMaxCamber.Size = New System.Drawing.Size(116, 20)
        Me.tbxMaxCamber.TabIndex = 28
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(238, 199)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(82, 18)
        Me.Label67.TabIndex = 66
        Me.Label67.Text = "Max CAMBER :"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxMaxBurr
        '
        Me.tbxMaxBurr.EditValue = ""
        Me.tbxMaxBurr.EnterMoveNextControl = True
        Me.tbxMaxBurr.Location = New System.Drawing.Point(325, 169)
        Me.tbxMaxBurr.Name = "tbxMaxBurr"
        Me.tbxMaxBurr.Size = New System.Drawing.Size(116, 20)
        Me.tbxMaxBurr.TabIndex = 25
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(240, 173)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(79, 18)
        Me.Label66.TabIndex = 64
        Me.Label66.Text = "Max BURR :"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxCrossMinus
        '
        Me.tbxCrossMinus.EnterMoveNextControl = True
        Me.tbxCrossMinus.Location = New System.Drawing.Point(393, 92)
        Me.tbxCrossMinus.Name = "tbxCrossMinus"
        Me.tbxCrossMinus.Size = New System.Drawing.Size(44, 20)
        Me.tbxCrossMinus.TabIndex = 17
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(374, 96)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(13, 18)
        Me.Label64.TabIndex = 62
        Me.Label64.Text = "/"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxCrossPlus
        '
        Me.tbxCrossPlus.EnterMoveNextControl = True
        Me.tbxCrossPlus.Location = New System.Drawing.Point(326, 92)
        Me.tbxCrossPlus.Name = "tbxCrossPlus"
        Me.tbxCrossPlus.Size = New System.Drawing.Size(44, 20)
        Me.tbxCrossPlus.TabIndex = 16
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(237, 95)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(85, 16)
        Me.Label65.TabIndex = 60
        Me.Label65.Text = "Cross +/- :"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxLengthMinus
        '
        Me.tbxLengthMinus.EnterMoveNextControl = True
        Me.tbxLengthMinus.Location = New System.Drawing.Point(393, 66)
        Me.tbxLengthMinus.Name = "tbxLengthMinus"
        Me.tbxLengthMinus.Size = New System.Drawing.Size(44, 20)
        Me.tbxLengthMinus.TabIndex = 12
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(374, 70)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(13, 18)
        Me.Label62.TabIndex = 58
        Me.Label62.Text = "/"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxLengthPlus
        '
        Me.tbxLengthPlus.EnterMoveNextControl = True
        Me.tbxLengthPlus.Location = New System.Drawing.Point(326, 66)
        Me.tbxLengthPlus.Name = "tbxLengthPlus"
        Me.tbxLengthPlus.Size = New System.Drawing.Size(44, 20)
        Me.tbxLengthPlus.TabIndex = 11
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(237, 69)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(85, 16)
        Me.Label63.TabIndex = 56
        Me.Label63.Text = "Length +/- :"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxWidthMinus
        '
        Me.tbxWidthMinus.EnterMoveNextControl = True
        Me.tbxWidthMinus.Location = New System.Drawing.Point(393, 40)
        Me.tbxWidthMinus.Name = "tbxWidthMinus"
        Me.tbxWidthMinus.Size = New System.Drawing.Size(44, 20)
        Me.tbxWidthMinus.TabIndex = 7
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(374, 44)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 18)
        Me.Label60.TabIndex = 54
        Me.Label60.Text = "/"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxWidthPlus
        '
        Me.tbxWidthPlus.EnterMoveNextControl = True
        Me.tbxWidthPlus.Location = New System.Drawing.Point(326, 40)
        Me.tbxWidthPlus.Name = "tbxWidthPlus"
        Me.tbxWidthPlus.Size = New System.Drawing.Size(44, 20)
        Me.tbxWidthPlus.TabIndex = 6
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(237, 43)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(85, 16)
        Me.Label61.TabIndex = 52
        Me.Label61.Text = "Width +/- :"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxThickMinus
        '
        Me.tbxThickMinus.EnterMoveNextControl = True
        Me.tbxThickMinus.Location = New System.Drawing.Point(393, 14)
        Me.tbxThickMinus.Name = "tbxThickMinus"
        Me.tbxThickMinus.Size = New System.Drawing.Size(44, 20)
        Me.tbxThickMinus.TabIndex = 2
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(374, 18)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(13, 18)
        Me.Label59.TabIndex = 50
        Me.Label59.Text = "/"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxThickPlus
        '
        Me.tbxThickPlus.EnterMoveNextControl = True
        Me.tbxThickPlus.Location = New System.Drawing.Point(326, 14)
        Me.tbxThickPlus.Name = "tbxThickPlus"
        Me.tbxThickPlus.Size = New System.Drawing.Size(44, 20)
        Me.tbxThickPlus.TabIndex = 1
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(237, 17)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(85, 16)
        Me.Label58.TabIndex = 48
        Me.Label58.Text = "Thick +/- :"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxFlatness
        '
        Me.tbxFlatness.EditValue = ""
        Me.tbxFlatness.EnterMoveNextControl = True
        Me.tbxFlatness.Location = New System.Drawing.Point(548, 191)
        Me.tbxFlatness.Name = "tbxFlatness"
        Me.tbxFlatness.Size = New System.Drawing.Size(68, 20)
        Me.tbxFlatness.TabIndex = 29
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(463, 195)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(79, 18)
        Me.Label57.TabIndex = 46
        Me.Label57.Text = "FLATNESS :"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxWave
        '
        Me.tbxWave.EditValue = ""
        Me.tbxWave.EnterMoveNextControl = True
        Me.tbxWave.Location = New System.Drawing.Point(548, 165)
        Me.tbxWave.Name = "tbxWave"
        Me.tbxWave.Size = New System.Drawing.Size(68, 20)
        Me.tbxWave.TabIndex = 26
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(463, 169)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 18)
        Me.Label56.TabIndex = 44
        Me.Label56.Text = "WAVE :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxCrossMax
        '
        Me.tbxCrossMax.Enabled = False
        Me.tbxCrossMax.EnterMoveNextControl = True
        Me.tbxCrossMax.Location = New System.Drawing.Point(728, 94)
        Me.tbxCrossMax.Name = "tbxCrossMax"
        Me.tbxCrossMax.Size = New System.Drawing.Size(67, 20)
        Me.tbxCrossMax.TabIndex = 19
        '
        'tbxCrossMin
        '
        Me.tbxCrossMin.Enabled = False
        Me.tbxCrossMin.EnterMoveNextControl = True
        Me.tbxCrossMin.Location = New System.Drawing.Point(548, 94)
        Me.tbxCrossMin.Name = "tbxCrossMin"
        Me.tbxCrossMin.Size = New System.Drawing.Size(68, 20)
        Me.tbxCrossMin.TabIndex = 18
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(623, 99)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(99, 16)
        Me.Label52.TabIndex = 41
        Me.Label52.Text = "Limit Cross Max :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(457, 99)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 16)
        Me.Label53.TabIndex = 40
        Me.Label53.Text = "Limit Cross Min :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxLengthMax
        '
        Me.tbxLengthMax.Enabled = False
        Me.tbxLengthMax.EnterMoveNextControl = True
        Me.tbxLengthMax.Location = New System.Drawing.Point(728, 67)
        Me.tbxLengthMax.Name = "tbxLengthMax"
        Me.tbxLengthMax.Size = New System.Drawing.Size(67, 20)
        Me.tbxLengthMax.TabIndex = 14
        '
        'tbxLengthMin
        '
        Me.tbxLengthMin.Enabled = False
        Me.tbxLengthMin.EnterMoveNextControl = True
        Me.tbxLengthMin.Location = New System.Drawing.Point(548, 67)
        Me.tbxLengthMin.Name = "tbxLengthMin"
        Me.tbxLengthMin.Size = New System.Drawing.Size(68, 20)
        Me.tbxLengthMin.TabIndex = 13
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(623, 72)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(99, 16)
        Me.Label54.TabIndex = 37
        Me.Label54.Text = "Limit Length Max :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(457, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(85, 16)
        Me.Label55.TabIndex = 36
        Me.Label55.Text = "Limit Length Min :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxWidthMax
        '
        Me.tbxWidthMax.Enabled = False
        Me.tbxWidthMax.EnterMoveNextControl = True
        Me.tbxWidthMax.Location = New System.Drawing.Point(728, 40)
        Me.tbxWidthMax.Name = "tbxWidthMax"
        Me.tbxWidthMax.Size = New System.Drawing.Size(67, 20)
        Me.tbxWidthMax.TabIndex = 9
        '
        'tbxWidthMin
        '
        Me.tbxWidthMin.Enabled = False
        Me.tbxWidthMin.EnterMoveNextControl = True
        Me.tbxWidthMin.Location = New System.Drawing.Point(548, 40)
        Me.tbxWidthMin.Name = "tbxWidthMin"
        Me.tbxWidthMin.Size = New System.Drawing.Size(68, 20)
        Me.tbxWidthMin.TabIndex = 8
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(623, 45)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(99, 16)
        Me.Label50.TabIndex = 33
        Me.Label50.Text = "Limit Width Max :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(457, 45)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(85, 16)
        Me.Label51.TabIndex = 32
        Me.Label51.Text = "Limit Width Min :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxThickMax
        '
        Me.tbxThickMax.Enabled = False
        Me.tbxThickMax.EnterMoveNextControl = True
        Me.tbxThickMax.Location = New System.Drawing.Point(728, 13)
        Me.tbxThickMax.Name = "tbxThickMax"
        Me.tbxThickMax.Size = New System.Drawing.Size(67, 20)
        Me.tbxThickMax.TabIndex = 4
        '
        'tbxThickMin
        '
        Me.tbxThickMin.Enabled = False
        Me.tbxThickMin.EnterMoveNextControl = True
        Me.tbxThickMin.Location = New System.Drawing.Point(548, 13)
        Me.tbxThickMin.Name = "tbxThickMin"
        Me.tbxThickMin.Size = New System.Drawing.Size(68, 20)
        Me.tbxThickMin.TabIndex = 3
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(623, 18)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(99, 16)
        Me.Label49.TabIndex = 29
        Me.Label49.Text = "Limit Thick Max :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(457, 18)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(85, 16)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "Limit Thick Min :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxBurr
        '
        Me.tbxBurr.EditValue = ""
        Me.tbxBurr.EnterMoveNextControl = True
        Me.tbxBurr.Location = New System.Drawing.Point(136, 169)
        Me.tbxBurr.Name = "tbxBurr"
        Me.tbxBurr.Size = New System.Drawing.Size(83, 20)
        Me.tbxBurr.TabIndex = 24
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(51, 173)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(79, 18)
        Me.Label47.TabIndex = 26
        Me.Label47.Text = "BURR :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCamber
        '
        Me.TbxCamber.EditValue = ""
        Me.TbxCamber.EnterMoveNextControl = True
        Me.TbxCamber.Location = New System.Drawing.Point(136, 195)
        Me.TbxCamber.Name = "TbxCamber"
        Me.TbxCamber.Size = New System.Drawing.Size(83, 20)
        Me.TbxCamber.TabIndex = 27
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(51, 199)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(79, 18)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "CAMBER :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboUpperLower
        '
        Me.CboUpperLower.EnterMoveNextControl = True
        Me.CboUpperLower.Location = New System.Drawing.Point(136, 221)
        Me.CboUpperLower.Name = "CboUpperLower"
        Me.CboUpperLower.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboUpperLower.Properties.Items.AddRange(New Object() {"UPPER", "LOWER"})
        Me.CboUpperLower.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboUpperLower.Size = New System.Drawing.Size(83, 20)
        Me.CboUpperLower.TabIndex = 30
        '
        'TbxMaxID
        '
        Me.TbxMaxID.EnterMoveNextControl = True
        Me.TbxMaxID.Location = New System.Drawing.Point(325, 145)
        Me.TbxMaxID.Name = "TbxMaxID"
        Me.TbxMaxID.Properties.Mask.EditMask = "d"
        Me.TbxMaxID.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMaxID.Size = New System.Drawing.Size(116, 20)
        Me.TbxMaxID.TabIndex = 23
        '
        'TbxMaxOD
        '
        Me.TbxMaxOD.EnterMoveNextControl = True
        Me.TbxMaxOD.Location = New System.Drawing.Point(325, 119)
        Me.TbxMaxOD.Name = "TbxMaxOD"
        Me.TbxMaxOD.Properties.Mask.EditMask = "d"
        Me.TbxMaxOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMaxOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxMaxOD.TabIndex = 21
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(234, 149)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 16)
        Me.Label35.TabIndex = 12
        Me.Label35.Text = "Max ID :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(234, 123)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "Max OD :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSlitted
        '
        Me.TbxSlitted.EnterMoveNextControl = True
        Me.TbxSlitted.Location = New System.Drawing.Point(393, 221)
        Me.TbxSlitted.Name = "TbxSlitted"
        Me.TbxSlitted.Size = New System.Drawing.Size(116, 20)
        Me.TbxSlitted.TabIndex = 31
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(262, 225)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(125, 16)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Slitted Upper / Lower :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMinID
        '
        Me.TbxMinID.EnterMoveNextControl = True
        Me.TbxMinID.Location = New System.Drawing.Point(136, 144)
        Me.TbxMinID.Name = "TbxMinID"
        Me.TbxMinID.Properties.Mask.EditMask = "d"
        Me.TbxMinID.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMinID.Size = New System.Drawing.Size(83, 20)
        Me.TbxMinID.TabIndex = 22
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(45, 148)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 16)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Min ID :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMinOD
        '
        Me.TbxMinOD.EnterMoveNextControl = True
        Me.TbxMinOD.Location = New System.Drawing.Point(136, 118)
        Me.TbxMinOD.Name = "TbxMinOD"
        Me.TbxMinOD.Properties.Mask.EditMask = "d"
        Me.TbxMinOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMinOD.Size = New System.Drawing.Size(83, 20)
        Me.TbxMinOD.TabIndex = 20
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(45, 122)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 16)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Min OD :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(45, 225)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 16)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "Upper / Lower :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageEnabled = False
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(870, 505)
        Me.XtraTabPage2.Text = "Data Part 2"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.tbxRegisteredTime)
        Me.PanelControl4.Controls.Add(Me.Label69)
        Me.PanelControl4.Controls.Add(Me.tbxRegisteredBy)
        Me.PanelControl4.Controls.Add(Me.Label70)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 657)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl4.TabIndex = 3
        Me.PanelControl4.Text = "PanelControl4"
        '
        'tbxRegisteredTime
        '
        Me.tbxRegisteredTime.Enabled = False
        Me.tbxRegisteredTime.EnterMoveNextControl = True
        Me.tbxRegisteredTime.Location = New System.Drawing.Point(768, 14)
        Me.tbxRegisteredTime.Name = "tbxRegisteredTime"
        Me.tbxRegisteredTime.Size = New System.Drawing.Size(105, 20)
        Me.tbxRegisteredTime.TabIndex = 11
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(654, 18)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(116, 16)
        Me.Label69.TabIndex = 13
        Me.Label69.Text = "Registered DateTime :"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxRegisteredBy
        '
        Me.tbxRegisteredBy.Enabled = False
        Me.tbxRegisteredBy.EnterMoveNextControl = True
        Me.tbxRegisteredBy.Location = New System.Drawing.Point(568, 14)
        Me.tbxRegisteredBy.Name = "tbxRegisteredBy"
        Me.tbxRegisteredBy.Size = New System.Drawing.Size(72, 20)
        Me.tbxRegisteredBy.TabIndex = 10
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(476, 18)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(86, 16)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "Registered By :"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Enabled = False
        Me.TbxUpdateTime.EnterMoveNextControl = True
        Me.TbxUpdateTime.Location = New System.Drawing.Point(313, 14)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Size = New System.Drawing.Size(155, 20)
        Me.TbxUpdateTime.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(211, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(101, 16)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Update DateTime :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUserID
        '
        Me.TbxUserID.Enabled = False
        Me.TbxUserID.EnterMoveNextControl = True
        Me.TbxUserID.Location = New System.Drawing.Point(117, 14)
        Me.TbxUserID.Name = "TbxUserID"
        Me.TbxUserID.Size = New System.Drawing.Size(89, 20)
        Me.TbxUserID.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Last Updated User :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.BtnFindLastPartCode)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxPART_CODE)
        Me.PanelControl2.Controls.Add(Me.TbxPartCode_Find)
        Me.PanelControl2.Controls.Add(Me.Label43)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode_Find)
        Me.PanelControl2.Controls.Add(Me.Label42)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnFindLastPartCode
        '
        Me.BtnFindLastPartCode.Location = New System.Drawing.Point(524, 5)
        Me.BtnFindLastPartCode.Name = "BtnFindLastPartCode"
        Me.BtnFindLastPartCode.Size = New System.Drawing.Size(116, 20)
        Me.BtnFindLastPartCode.TabIndex = 2
        Me.BtnFindLastPartCode.Text = "Find Last Part Code"
        '
        'ChkCancelled
        '
        Me.ChkCancelled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCancelled.Enabled = False
        Me.ChkCancelled.Location = New System.Drawing.Point(779, 15)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "Cancelled"
        Me.ChkCancelled.Size = New System.Drawing.Size(95, 21)
        Me.ChkCancelled.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Part Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPART_CODE
        '
        Me.TbxPART_CODE.Location = New System.Drawing.Point(136, 14)
        Me.TbxPART_CODE.Margin = New System.Windows.Forms.Padding(4)
        Me.TbxPART_CODE.Name = "TbxPART_CODE"
        Me.TbxPART_CODE.Size = New System.Drawing.Size(176, 22)
        Me.TbxPART_CODE.TabIndex = 0
        '
        'TbxPartCode_Find
        '
        Me.TbxPartCode_Find.EnterMoveNextControl = True
        Me.TbxPartCode_Find.Location = New System.Drawing.Point(453, 27)
        Me.TbxPartCode_Find.Name = "TbxPartCode_Find"
        Me.TbxPartCode_Find.Size = New System.Drawing.Size(187, 20)
        Me.TbxPartCode_Find.TabIndex = 3
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(362, 31)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 16)
        Me.Label43.TabIndex = 13
        Me.Label43.Text = "Last Part Code :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode_Find
        '
        Me.TbxCustCode_Find.EnterMoveNextControl = True
        Me.TbxCustCode_Find.Location = New System.Drawing.Point(453, 5)
        Me.TbxCustCode_Find.Name = "TbxCustCode_Find"
        Me.TbxCustCode_Find.Properties.Mask.EditMask = ".{3}"
        Me.TbxCustCode_Find.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCustCode_Find.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCustCode_Find.Size = New System.Drawing.Size(62, 20)
        Me.TbxCustCode_Find.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(362, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 16)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Cust Code :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RF006
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "RF006"
        Me.Text = "RF006"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.tbxSDCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSDCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCSN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkQ2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkQ1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVALDERIA_MAT_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastProcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInnerRad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxNumPerPallete.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSample.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMinWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOuterRad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeightPerUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVALDERIA_SPEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLimitCross.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLimitWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLimitLength.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLimitThick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.TbxDimention5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeIn5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDimention4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeIn4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDimention3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeIn3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeOut5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDimention2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeOut4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeIn2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeOut3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLeadTime5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDimention1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLeadTime4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeOut2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLeadTime3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutCount5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeIn1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutCount4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLeadTime2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutCount3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeight5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToeOut1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeight4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutCount2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeight3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcess5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLeadTime1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcess4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeight2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcess3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutCount1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcess2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeight1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcess1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.tbxMaxCamber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxMaxBurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCrossMinus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCrossPlus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLengthMinus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLengthPlus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxWidthMinus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxWidthPlus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxThickMinus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxThickPlus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxFlatness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxWave.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCrossMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxCrossMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLengthMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLengthMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxWidthMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxWidthMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxThickMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxThickMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxBurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCamber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboUpperLower.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSlitted.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMinID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMinOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.tbxRegisteredTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxRegisteredBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartCode_Find.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode_Find.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
