<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF003
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.TbxTscrapWt = New DevExpress.XtraEditors.TextEdit
        Me.ChkPriorFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkPlanFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label48 = New System.Windows.Forms.Label
        Me.ChkCondition = New DevExpress.XtraEditors.CheckEdit
        Me.TbxActualCDate = New DevExpress.XtraEditors.TextEdit
        Me.Label45 = New System.Windows.Forms.Label
        Me.TbxSremainQty = New DevExpress.XtraEditors.TextEdit
        Me.Label42 = New System.Windows.Forms.Label
        Me.TbxCremainOD = New DevExpress.XtraEditors.TextEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.TbxRustWt = New DevExpress.XtraEditors.TextEdit
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TbxMisscutQty = New DevExpress.XtraEditors.TextEdit
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TbxScrapWt = New DevExpress.XtraEditors.TextEdit
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TbxPackSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxTdefectWt = New DevExpress.XtraEditors.TextEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.TbxActualPDate = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.TbxSremainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxCremainID = New DevExpress.XtraEditors.TextEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxTtopendWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxEtcQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxNextMC = New DevExpress.XtraEditors.TextEdit
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.TbxMisscutWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxCremainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TbxEtcWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxOverCutQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxRustQty = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.TbxOverCutWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxPackQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxSkidSize = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkCutFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkScrapFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxCutDate = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxLimit = New DevExpress.XtraEditors.TextEdit
        Me.TbxNomWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxItem = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxNomSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxID = New DevExpress.XtraEditors.TextEdit
        Me.TbxWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxToMC = New DevExpress.XtraEditors.TextEdit
        Me.TbxNomID = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxOD = New DevExpress.XtraEditors.TextEdit
        Me.TbxQty = New DevExpress.XtraEditors.TextEdit
        Me.Label53 = New System.Windows.Forms.Label
        Me.TbxPartCode = New DevExpress.XtraEditors.TextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.TbxNomQty = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TbxNomOD = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxFromMC = New DevExpress.XtraEditors.TextEdit
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxProcess = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxCUTTING_NO = New FenvoRix.TextBoxSearchPFRF
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxTscrapWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPriorFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPlanFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxActualCDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSremainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCremainOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRustWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMisscutQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTdefectWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxActualPDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSremainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCremainID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTtopendWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEtcQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNextMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMisscutWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCremainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEtcWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOverCutQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRustQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOverCutWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkScrapFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNomWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNomSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNomID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNomQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNomOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFromMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(PF003)   TRANSACTION DATA - CUTTING ORDER"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl5)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(12, 114)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(878, 533)
        Me.XtraScrollableControl1.TabIndex = 2
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TbxTscrapWt)
        Me.PanelControl5.Controls.Add(Me.ChkPriorFlag)
        Me.PanelControl5.Controls.Add(Me.ChkPlanFlag)
        Me.PanelControl5.Controls.Add(Me.Label48)
        Me.PanelControl5.Controls.Add(Me.ChkCondition)
        Me.PanelControl5.Controls.Add(Me.TbxActualCDate)
        Me.PanelControl5.Controls.Add(Me.Label45)
        Me.PanelControl5.Controls.Add(Me.TbxSremainQty)
        Me.PanelControl5.Controls.Add(Me.Label42)
        Me.PanelControl5.Controls.Add(Me.TbxCremainOD)
        Me.PanelControl5.Controls.Add(Me.Label39)
        Me.PanelControl5.Controls.Add(Me.TbxRustWt)
        Me.PanelControl5.Controls.Add(Me.Label47)
        Me.PanelControl5.Controls.Add(Me.Label36)
        Me.PanelControl5.Controls.Add(Me.Label44)
        Me.PanelControl5.Controls.Add(Me.TbxMisscutQty)
        Me.PanelControl5.Controls.Add(Me.Label41)
        Me.PanelControl5.Controls.Add(Me.Label33)
        Me.PanelControl5.Controls.Add(Me.Label38)
        Me.PanelControl5.Controls.Add(Me.TbxScrapWt)
        Me.PanelControl5.Controls.Add(Me.Label51)
        Me.PanelControl5.Controls.Add(Me.Label46)
        Me.PanelControl5.Controls.Add(Me.Label35)
        Me.PanelControl5.Controls.Add(Me.Label43)
        Me.PanelControl5.Controls.Add(Me.Label30)
        Me.PanelControl5.Controls.Add(Me.Label32)
        Me.PanelControl5.Controls.Add(Me.Label37)
        Me.PanelControl5.Controls.Add(Me.TbxPackSize)
        Me.PanelControl5.Controls.Add(Me.TbxTdefectWt)
        Me.PanelControl5.Controls.Add(Me.Label34)
        Me.PanelControl5.Controls.Add(Me.TbxActualPDate)
        Me.PanelControl5.Controls.Add(Me.Label29)
        Me.PanelControl5.Controls.Add(Me.TbxSremainWt)
        Me.PanelControl5.Controls.Add(Me.Label31)
        Me.PanelControl5.Controls.Add(Me.TbxCremainID)
        Me.PanelControl5.Controls.Add(Me.Label25)
        Me.PanelControl5.Controls.Add(Me.TbxJobNo)
        Me.PanelControl5.Controls.Add(Me.TbxTtopendWt)
        Me.PanelControl5.Controls.Add(Me.TbxEtcQty)
        Me.PanelControl5.Controls.Add(Me.TbxNextMC)
        Me.PanelControl5.Controls.Add(Me.Label50)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.Label49)
        Me.PanelControl5.Controls.Add(Me.TbxMisscutWt)
        Me.PanelControl5.Controls.Add(Me.TbxCremainWt)
        Me.PanelControl5.Controls.Add(Me.Label26)
        Me.PanelControl5.Controls.Add(Me.Label40)
        Me.PanelControl5.Controls.Add(Me.TbxEtcWt)
        Me.PanelControl5.Controls.Add(Me.TbxOverCutQty)
        Me.PanelControl5.Controls.Add(Me.TbxRustQty)
        Me.PanelControl5.Controls.Add(Me.Label27)
        Me.PanelControl5.Controls.Add(Me.TbxOverCutWt)
        Me.PanelControl5.Controls.Add(Me.TbxPackQty)
        Me.PanelControl5.Controls.Add(Me.TbxSkidSize)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 261)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(843, 269)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxTscrapWt
        '
        Me.TbxTscrapWt.EnterMoveNextControl = True
        Me.TbxTscrapWt.Location = New System.Drawing.Point(127, 197)
        Me.TbxTscrapWt.Name = "TbxTscrapWt"
        Me.TbxTscrapWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxTscrapWt.TabIndex = 21
        '
        'ChkPriorFlag
        '
        Me.ChkPriorFlag.Location = New System.Drawing.Point(383, 224)
        Me.ChkPriorFlag.Name = "ChkPriorFlag"
        Me.ChkPriorFlag.Properties.Caption = "Yes"
        Me.ChkPriorFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkPriorFlag.TabIndex = 25
        '
        'ChkPlanFlag
        '
        Me.ChkPlanFlag.Location = New System.Drawing.Point(126, 223)
        Me.ChkPlanFlag.Name = "ChkPlanFlag"
        Me.ChkPlanFlag.Properties.Caption = "Yes"
        Me.ChkPlanFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkPlanFlag.TabIndex = 24
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(36, 201)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(85, 16)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Tscrap Wt :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkCondition
        '
        Me.ChkCondition.Location = New System.Drawing.Point(636, 148)
        Me.ChkCondition.Name = "ChkCondition"
        Me.ChkCondition.Properties.Caption = "Yes"
        Me.ChkCondition.Size = New System.Drawing.Size(75, 18)
        Me.ChkCondition.TabIndex = 17
        '
        'TbxActualCDate
        '
        Me.TbxActualCDate.EnterMoveNextControl = True
        Me.TbxActualCDate.Location = New System.Drawing.Point(127, 171)
        Me.TbxActualCDate.Name = "TbxActualCDate"
        Me.TbxActualCDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualCDate.TabIndex = 18
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(21, 175)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 17)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Actual C Date :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSremainQty
        '
        Me.TbxSremainQty.EnterMoveNextControl = True
        Me.TbxSremainQty.Location = New System.Drawing.Point(127, 145)
        Me.TbxSremainQty.Name = "TbxSremainQty"
        Me.TbxSremainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxSremainQty.TabIndex = 15
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(36, 149)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 16)
        Me.Label42.TabIndex = 22
        Me.Label42.Text = "S Remain Qty :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCremainOD
        '
        Me.TbxCremainOD.EnterMoveNextControl = True
        Me.TbxCremainOD.Location = New System.Drawing.Point(127, 119)
        Me.TbxCremainOD.Name = "TbxCremainOD"
        Me.TbxCremainOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxCremainOD.TabIndex = 12
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(36, 123)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 16)
        Me.Label39.TabIndex = 22
        Me.Label39.Text = "C Remain OD :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRustWt
        '
        Me.TbxRustWt.EnterMoveNextControl = True
        Me.TbxRustWt.Location = New System.Drawing.Point(127, 93)
        Me.TbxRustWt.Name = "TbxRustWt"
        Me.TbxRustWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxRustWt.TabIndex = 9
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(293, 202)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(85, 16)
        Me.Label47.TabIndex = 20
        Me.Label47.Text = "Tdefect Wt :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(36, 97)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 16)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "Rust Wt :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(275, 176)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(103, 15)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "Actual P Date :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMisscutQty
        '
        Me.TbxMisscutQty.EnterMoveNextControl = True
        Me.TbxMisscutQty.Location = New System.Drawing.Point(127, 67)
        Me.TbxMisscutQty.Name = "TbxMisscutQty"
        Me.TbxMisscutQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxMisscutQty.TabIndex = 6
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(293, 150)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 16)
        Me.Label41.TabIndex = 20
        Me.Label41.Text = "S Remain Wt :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(36, 71)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 22
        Me.Label33.Text = "Misscut Qty :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(293, 124)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 16)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "C Remain ID :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrapWt
        '
        Me.TbxScrapWt.EnterMoveNextControl = True
        Me.TbxScrapWt.Location = New System.Drawing.Point(127, 41)
        Me.TbxScrapWt.Name = "TbxScrapWt"
        Me.TbxScrapWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxScrapWt.TabIndex = 3
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(547, 228)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(85, 16)
        Me.Label51.TabIndex = 20
        Me.Label51.Text = "Job No. :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(547, 202)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 16)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "Ttopend Wt :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(293, 98)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 16)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "Etc Qty :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(547, 176)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 16)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "Next MC :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(36, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 16)
        Me.Label30.TabIndex = 22
        Me.Label30.Text = "Scrap Wt :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(293, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 16)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "Misscut Wt :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(547, 123)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(85, 16)
        Me.Label37.TabIndex = 20
        Me.Label37.Text = "C Remain Wt :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPackSize
        '
        Me.TbxPackSize.EnterMoveNextControl = True
        Me.TbxPackSize.Location = New System.Drawing.Point(127, 15)
        Me.TbxPackSize.Name = "TbxPackSize"
        Me.TbxPackSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackSize.TabIndex = 0
        '
        'TbxTdefectWt
        '
        Me.TbxTdefectWt.EnterMoveNextControl = True
        Me.TbxTdefectWt.Location = New System.Drawing.Point(384, 198)
        Me.TbxTdefectWt.Name = "TbxTdefectWt"
        Me.TbxTdefectWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxTdefectWt.TabIndex = 22
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(547, 97)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 16)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "Etc Wt :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualPDate
        '
        Me.TbxActualPDate.EnterMoveNextControl = True
        Me.TbxActualPDate.Location = New System.Drawing.Point(384, 172)
        Me.TbxActualPDate.Name = "TbxActualPDate"
        Me.TbxActualPDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualPDate.TabIndex = 19
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(293, 46)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 16)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "Overcut Qty :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSremainWt
        '
        Me.TbxSremainWt.EnterMoveNextControl = True
        Me.TbxSremainWt.Location = New System.Drawing.Point(384, 146)
        Me.TbxSremainWt.Name = "TbxSremainWt"
        Me.TbxSremainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxSremainWt.TabIndex = 16
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(547, 71)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 16)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Rust Qty :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCremainID
        '
        Me.TbxCremainID.EnterMoveNextControl = True
        Me.TbxCremainID.Location = New System.Drawing.Point(384, 120)
        Me.TbxCremainID.Name = "TbxCremainID"
        Me.TbxCremainID.Size = New System.Drawing.Size(116, 20)
        Me.TbxCremainID.TabIndex = 13
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(36, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "Pack Size :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxJobNo
        '
        Me.TbxJobNo.EnterMoveNextControl = True
        Me.TbxJobNo.Location = New System.Drawing.Point(638, 224)
        Me.TbxJobNo.Name = "TbxJobNo"
        Me.TbxJobNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobNo.TabIndex = 26
        '
        'TbxTtopendWt
        '
        Me.TbxTtopendWt.EnterMoveNextControl = True
        Me.TbxTtopendWt.Location = New System.Drawing.Point(638, 198)
        Me.TbxTtopendWt.Name = "TbxTtopendWt"
        Me.TbxTtopendWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxTtopendWt.TabIndex = 23
        '
        'TbxEtcQty
        '
        Me.TbxEtcQty.EnterMoveNextControl = True
        Me.TbxEtcQty.Location = New System.Drawing.Point(384, 94)
        Me.TbxEtcQty.Name = "TbxEtcQty"
        Me.TbxEtcQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxEtcQty.TabIndex = 10
        '
        'TbxNextMC
        '
        Me.TbxNextMC.EnterMoveNextControl = True
        Me.TbxNextMC.Location = New System.Drawing.Point(638, 172)
        Me.TbxNextMC.Name = "TbxNextMC"
        Me.TbxNextMC.Size = New System.Drawing.Size(116, 20)
        Me.TbxNextMC.TabIndex = 20
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(294, 225)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(85, 16)
        Me.Label50.TabIndex = 19
        Me.Label50.Text = "Prior Flag :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(547, 45)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 16)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "Overcut Wt :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(37, 224)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(85, 16)
        Me.Label49.TabIndex = 19
        Me.Label49.Text = "Plan Flag :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMisscutWt
        '
        Me.TbxMisscutWt.EnterMoveNextControl = True
        Me.TbxMisscutWt.Location = New System.Drawing.Point(384, 68)
        Me.TbxMisscutWt.Name = "TbxMisscutWt"
        Me.TbxMisscutWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxMisscutWt.TabIndex = 7
        '
        'TbxCremainWt
        '
        Me.TbxCremainWt.EnterMoveNextControl = True
        Me.TbxCremainWt.Location = New System.Drawing.Point(638, 119)
        Me.TbxCremainWt.Name = "TbxCremainWt"
        Me.TbxCremainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxCremainWt.TabIndex = 14
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(293, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Pack Qty :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(547, 150)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 16)
        Me.Label40.TabIndex = 19
        Me.Label40.Text = "Condition :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxEtcWt
        '
        Me.TbxEtcWt.EnterMoveNextControl = True
        Me.TbxEtcWt.Location = New System.Drawing.Point(638, 93)
        Me.TbxEtcWt.Name = "TbxEtcWt"
        Me.TbxEtcWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxEtcWt.TabIndex = 11
        '
        'TbxOverCutQty
        '
        Me.TbxOverCutQty.EnterMoveNextControl = True
        Me.TbxOverCutQty.Location = New System.Drawing.Point(384, 42)
        Me.TbxOverCutQty.Name = "TbxOverCutQty"
        Me.TbxOverCutQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxOverCutQty.TabIndex = 4
        '
        'TbxRustQty
        '
        Me.TbxRustQty.EnterMoveNextControl = True
        Me.TbxRustQty.Location = New System.Drawing.Point(638, 67)
        Me.TbxRustQty.Name = "TbxRustQty"
        Me.TbxRustQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxRustQty.TabIndex = 8
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(547, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Skid Size :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOverCutWt
        '
        Me.TbxOverCutWt.EnterMoveNextControl = True
        Me.TbxOverCutWt.Location = New System.Drawing.Point(638, 41)
        Me.TbxOverCutWt.Name = "TbxOverCutWt"
        Me.TbxOverCutWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxOverCutWt.TabIndex = 5
        '
        'TbxPackQty
        '
        Me.TbxPackQty.EnterMoveNextControl = True
        Me.TbxPackQty.Location = New System.Drawing.Point(384, 16)
        Me.TbxPackQty.Name = "TbxPackQty"
        Me.TbxPackQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackQty.TabIndex = 1
        '
        'TbxSkidSize
        '
        Me.TbxSkidSize.EnterMoveNextControl = True
        Me.TbxSkidSize.Location = New System.Drawing.Point(638, 15)
        Me.TbxSkidSize.Name = "TbxSkidSize"
        Me.TbxSkidSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSkidSize.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl3.Controls.Add(Me.ChkCutFlag)
        Me.PanelControl3.Controls.Add(Me.ChkScrapFlag)
        Me.PanelControl3.Controls.Add(Me.TbxCutDate)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.TbxLimit)
        Me.PanelControl3.Controls.Add(Me.TbxNomWt)
        Me.PanelControl3.Controls.Add(Me.TbxItem)
        Me.PanelControl3.Controls.Add(Me.TbxMatNo)
        Me.PanelControl3.Controls.Add(Me.TbxNomSize)
        Me.PanelControl3.Controls.Add(Me.TbxID)
        Me.PanelControl3.Controls.Add(Me.TbxWt)
        Me.PanelControl3.Controls.Add(Me.TbxSize)
        Me.PanelControl3.Controls.Add(Me.TbxToMC)
        Me.PanelControl3.Controls.Add(Me.TbxNomID)
        Me.PanelControl3.Controls.Add(Me.Label20)
        Me.PanelControl3.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.TbxOD)
        Me.PanelControl3.Controls.Add(Me.TbxQty)
        Me.PanelControl3.Controls.Add(Me.Label53)
        Me.PanelControl3.Controls.Add(Me.TbxPartCode)
        Me.PanelControl3.Controls.Add(Me.Label24)
        Me.PanelControl3.Controls.Add(Me.TbxNomQty)
        Me.PanelControl3.Controls.Add(Me.Label22)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.Label19)
        Me.PanelControl3.Controls.Add(Me.TbxNomOD)
        Me.PanelControl3.Controls.Add(Me.Label17)
        Me.PanelControl3.Controls.Add(Me.TbxFromMC)
        Me.PanelControl3.Controls.Add(Me.Label52)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label23)
        Me.PanelControl3.Controls.Add(Me.TbxProcess)
        Me.PanelControl3.Controls.Add(Me.Label21)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.Label18)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label16)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 252)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(125, 90)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "Yes"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsignFlag.TabIndex = 9
        '
        'ChkCutFlag
        '
        Me.ChkCutFlag.Location = New System.Drawing.Point(125, 11)
        Me.ChkCutFlag.Name = "ChkCutFlag"
        Me.ChkCutFlag.Properties.Caption = "Yes"
        Me.ChkCutFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkCutFlag.TabIndex = 0
        '
        'ChkScrapFlag
        '
        Me.ChkScrapFlag.Location = New System.Drawing.Point(636, 13)
        Me.ChkScrapFlag.Name = "ChkScrapFlag"
        Me.ChkScrapFlag.Properties.Caption = "Yes"
        Me.ChkScrapFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkScrapFlag.TabIndex = 2
        '
        'TbxCutDate
        '
        Me.TbxCutDate.EnterMoveNextControl = True
        Me.TbxCutDate.Location = New System.Drawing.Point(384, 10)
        Me.TbxCutDate.Name = "TbxCutDate"
        Me.TbxCutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxCutDate.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(272, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Cut Date :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLimit
        '
        Me.TbxLimit.EnterMoveNextControl = True
        Me.TbxLimit.Location = New System.Drawing.Point(638, 166)
        Me.TbxLimit.Name = "TbxLimit"
        Me.TbxLimit.Size = New System.Drawing.Size(116, 20)
        Me.TbxLimit.TabIndex = 18
        '
        'TbxNomWt
        '
        Me.TbxNomWt.EnterMoveNextControl = True
        Me.TbxNomWt.Location = New System.Drawing.Point(638, 88)
        Me.TbxNomWt.Name = "TbxNomWt"
        Me.TbxNomWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxNomWt.TabIndex = 11
        '
        'TbxItem
        '
        Me.TbxItem.EnterMoveNextControl = True
        Me.TbxItem.Location = New System.Drawing.Point(638, 62)
        Me.TbxItem.Name = "TbxItem"
        Me.TbxItem.Size = New System.Drawing.Size(116, 20)
        Me.TbxItem.TabIndex = 8
        '
        'TbxMatNo
        '
        Me.TbxMatNo.EnterMoveNextControl = True
        Me.TbxMatNo.Location = New System.Drawing.Point(638, 36)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 5
        '
        'TbxNomSize
        '
        Me.TbxNomSize.EnterMoveNextControl = True
        Me.TbxNomSize.Location = New System.Drawing.Point(384, 88)
        Me.TbxNomSize.Name = "TbxNomSize"
        Me.TbxNomSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxNomSize.TabIndex = 10
        '
        'TbxID
        '
        Me.TbxID.EnterMoveNextControl = True
        Me.TbxID.Location = New System.Drawing.Point(384, 218)
        Me.TbxID.Name = "TbxID"
        Me.TbxID.Size = New System.Drawing.Size(116, 20)
        Me.TbxID.TabIndex = 22
        '
        'TbxWt
        '
        Me.TbxWt.EnterMoveNextControl = True
        Me.TbxWt.Location = New System.Drawing.Point(384, 192)
        Me.TbxWt.Name = "TbxWt"
        Me.TbxWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt.TabIndex = 20
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(384, 166)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 17
        '
        'TbxToMC
        '
        Me.TbxToMC.EnterMoveNextControl = True
        Me.TbxToMC.Location = New System.Drawing.Point(384, 140)
        Me.TbxToMC.Name = "TbxToMC"
        Me.TbxToMC.Size = New System.Drawing.Size(116, 20)
        Me.TbxToMC.TabIndex = 15
        '
        'TbxNomID
        '
        Me.TbxNomID.EnterMoveNextControl = True
        Me.TbxNomID.Location = New System.Drawing.Point(384, 114)
        Me.TbxNomID.Name = "TbxNomID"
        Me.TbxNomID.Size = New System.Drawing.Size(116, 20)
        Me.TbxNomID.TabIndex = 13
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(547, 170)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Limit :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.EnterMoveNextControl = True
        Me.TbxMatSpec.Location = New System.Drawing.Point(384, 62)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 7
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(547, 92)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Nominal Wt :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(384, 36)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(547, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Item :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(547, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Mat No. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOD
        '
        Me.TbxOD.EnterMoveNextControl = True
        Me.TbxOD.Location = New System.Drawing.Point(127, 217)
        Me.TbxOD.Name = "TbxOD"
        Me.TbxOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxOD.TabIndex = 21
        '
        'TbxQty
        '
        Me.TbxQty.EnterMoveNextControl = True
        Me.TbxQty.Location = New System.Drawing.Point(127, 191)
        Me.TbxQty.Name = "TbxQty"
        Me.TbxQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty.TabIndex = 19
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(293, 222)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 16)
        Me.Label53.TabIndex = 20
        Me.Label53.Text = "ID :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPartCode
        '
        Me.TbxPartCode.EnterMoveNextControl = True
        Me.TbxPartCode.Location = New System.Drawing.Point(127, 165)
        Me.TbxPartCode.Name = "TbxPartCode"
        Me.TbxPartCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxPartCode.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(293, 196)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 16)
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Wt :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNomQty
        '
        Me.TbxNomQty.EnterMoveNextControl = True
        Me.TbxNomQty.Location = New System.Drawing.Point(127, 139)
        Me.TbxNomQty.Name = "TbxNomQty"
        Me.TbxNomQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxNomQty.TabIndex = 14
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(293, 170)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 20
        Me.Label22.Text = "Size :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(293, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Nominal Size :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(293, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "TO MC :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNomOD
        '
        Me.TbxNomOD.EnterMoveNextControl = True
        Me.TbxNomOD.Location = New System.Drawing.Point(127, 113)
        Me.TbxNomOD.Name = "TbxNomOD"
        Me.TbxNomOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxNomOD.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(293, 118)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Nominal ID :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxFromMC
        '
        Me.TbxFromMC.EnterMoveNextControl = True
        Me.TbxFromMC.Location = New System.Drawing.Point(127, 61)
        Me.TbxFromMC.Name = "TbxFromMC"
        Me.TbxFromMC.Size = New System.Drawing.Size(116, 20)
        Me.TbxFromMC.TabIndex = 6
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(36, 221)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 16)
        Me.Label52.TabIndex = 22
        Me.Label52.Text = "OD :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(293, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Mat Spec :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(36, 195)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Qty :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxProcess
        '
        Me.TbxProcess.EnterMoveNextControl = True
        Me.TbxProcess.Location = New System.Drawing.Point(127, 35)
        Me.TbxProcess.Name = "TbxProcess"
        Me.TbxProcess.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcess.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(36, 169)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Part Code :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(36, 91)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Consign Flag :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(36, 143)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Nominal Qty :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(293, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Cust Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(36, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Nominal OD :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(36, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Cut Flag :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(36, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "From MC :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(547, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Scrap Flag :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(36, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Process :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 653)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl4.TabIndex = 3
        Me.PanelControl4.Text = "PanelControl4"
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Enabled = False
        Me.TbxUpdateTime.EnterMoveNextControl = True
        Me.TbxUpdateTime.Location = New System.Drawing.Point(393, 14)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Size = New System.Drawing.Size(204, 20)
        Me.TbxUpdateTime.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(279, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 16)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Update DateTime :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUserID
        '
        Me.TbxUserID.Enabled = False
        Me.TbxUserID.EnterMoveNextControl = True
        Me.TbxUserID.Location = New System.Drawing.Point(136, 14)
        Me.TbxUserID.Name = "TbxUserID"
        Me.TbxUserID.Size = New System.Drawing.Size(116, 20)
        Me.TbxUserID.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(27, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Last Updated User :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 606)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxCUTTING_NO)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'ChkCancelled
        '
        Me.ChkCancelled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCancelled.Enabled = False
        Me.ChkCancelled.Location = New System.Drawing.Point(788, 15)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "Cancelled"
        Me.ChkCancelled.Size = New System.Drawing.Size(75, 21)
        Me.ChkCancelled.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cutting No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCUTTING_NO
        '
        Me.TbxCUTTING_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxCUTTING_NO.Name = "TbxCUTTING_NO"
        Me.TbxCUTTING_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxCUTTING_NO.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PF003
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "PF003"
        Me.Text = "PF003"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxTscrapWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPriorFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPlanFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualCDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSremainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCremainOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRustWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMisscutQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTdefectWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualPDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSremainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCremainID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTtopendWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEtcQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNextMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMisscutWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCremainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEtcWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOverCutQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRustQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOverCutWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkScrapFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNomWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNomSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNomID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNomQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNomOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFromMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxCUTTING_NO As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents ChkCutFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkScrapFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxCutDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcess As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxTscrapWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkPriorFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkPlanFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents ChkCondition As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxActualCDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TbxSremainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TbxCremainOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TbxRustWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TbxMisscutQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TbxScrapWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TbxPackSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTdefectWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TbxActualPDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TbxSremainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TbxCremainID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TbxJobNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTtopendWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEtcQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNextMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TbxMisscutWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCremainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TbxEtcWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOverCutQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRustQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TbxOverCutWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPackQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSkidSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkConsignFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxLimit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNomWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNomSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxToMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNomID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPartCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TbxNomQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TbxNomOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TbxFromMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
