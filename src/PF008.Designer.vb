<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF008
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
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCutStockFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.TbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxMCCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.TbxOldGrade = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxOldWt = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxOldQty = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxOldPack = New DevExpress.XtraEditors.TextEdit
        Me.TbxNewGrade = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxNewWt = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxNewQty = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxNewPack = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit
        Me.TbxHeatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxDONo = New DevExpress.XtraEditors.TextEdit
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxInvNo = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxProcessDate = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.RdoProcessType = New DevExpress.XtraEditors.RadioGroup
        Me.Label32 = New System.Windows.Forms.Label
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxPROCESS_NO = New FenvoRix.TextBoxSearchPFRF
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.ChkCutStockFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxOldGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldPack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewPack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.RdoProcessType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(PF008)   TRANSACTION DATA - SPLIT PACK / CLAIM / RECUT"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl6)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl5)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(12, 144)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(878, 503)
        Me.XtraScrollableControl1.TabIndex = 2
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.ChkCutStockFlag)
        Me.PanelControl6.Controls.Add(Me.Label27)
        Me.PanelControl6.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl6.Controls.Add(Me.Label26)
        Me.PanelControl6.Controls.Add(Me.TbxRemark)
        Me.PanelControl6.Controls.Add(Me.TbxCoilNo)
        Me.PanelControl6.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl6.Controls.Add(Me.Label19)
        Me.PanelControl6.Controls.Add(Me.Label24)
        Me.PanelControl6.Controls.Add(Me.Label25)
        Me.PanelControl6.Controls.Add(Me.Label20)
        Me.PanelControl6.Controls.Add(Me.Label23)
        Me.PanelControl6.Controls.Add(Me.TbxMCCode)
        Me.PanelControl6.Controls.Add(Me.TbxSize)
        Me.PanelControl6.Controls.Add(Me.TbxCustCode)
        Me.PanelControl6.Controls.Add(Me.Label21)
        Me.PanelControl6.Controls.Add(Me.TbxMatCode)
        Me.PanelControl6.Controls.Add(Me.Label22)
        Me.PanelControl6.Location = New System.Drawing.Point(9, 223)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(843, 105)
        Me.PanelControl6.TabIndex = 2
        Me.PanelControl6.Text = "PanelControl6"
        '
        'ChkCutStockFlag
        '
        Me.ChkCutStockFlag.Location = New System.Drawing.Point(636, 68)
        Me.ChkCutStockFlag.Name = "ChkCutStockFlag"
        Me.ChkCutStockFlag.Properties.Caption = "Yes"
        Me.ChkCutStockFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkCutStockFlag.TabIndex = 8
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(547, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "Cut Stock Flag :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(382, 68)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "Yes"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsignFlag.TabIndex = 7
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(293, 69)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "Consign Flag :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(638, 40)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemark.TabIndex = 5
        '
        'TbxCoilNo
        '
        Me.TbxCoilNo.EnterMoveNextControl = True
        Me.TbxCoilNo.Location = New System.Drawing.Point(127, 14)
        Me.TbxCoilNo.Name = "TbxCoilNo"
        Me.TbxCoilNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCoilNo.TabIndex = 0
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.EnterMoveNextControl = True
        Me.TbxMatSpec.Location = New System.Drawing.Point(638, 14)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(36, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Coil No. :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(547, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Remark :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(36, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "MC Code :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(36, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Size :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(547, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Mat Spec :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMCCode
        '
        Me.TbxMCCode.EnterMoveNextControl = True
        Me.TbxMCCode.Location = New System.Drawing.Point(127, 66)
        Me.TbxMCCode.Name = "TbxMCCode"
        Me.TbxMCCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMCCode.TabIndex = 6
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(127, 40)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 3
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(384, 40)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(293, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Mat Code :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(384, 14)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(293, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Cust Code :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TbxOldGrade)
        Me.PanelControl5.Controls.Add(Me.Label18)
        Me.PanelControl5.Controls.Add(Me.TbxOldWt)
        Me.PanelControl5.Controls.Add(Me.Label16)
        Me.PanelControl5.Controls.Add(Me.TbxOldQty)
        Me.PanelControl5.Controls.Add(Me.Label17)
        Me.PanelControl5.Controls.Add(Me.Label14)
        Me.PanelControl5.Controls.Add(Me.Label15)
        Me.PanelControl5.Controls.Add(Me.TbxOldPack)
        Me.PanelControl5.Controls.Add(Me.TbxNewGrade)
        Me.PanelControl5.Controls.Add(Me.Label11)
        Me.PanelControl5.Controls.Add(Me.TbxNewWt)
        Me.PanelControl5.Controls.Add(Me.Label9)
        Me.PanelControl5.Controls.Add(Me.TbxNewQty)
        Me.PanelControl5.Controls.Add(Me.Label10)
        Me.PanelControl5.Controls.Add(Me.TbxNewPack)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 88)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(843, 129)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxOldGrade
        '
        Me.TbxOldGrade.EnterMoveNextControl = True
        Me.TbxOldGrade.Location = New System.Drawing.Point(127, 92)
        Me.TbxOldGrade.Name = "TbxOldGrade"
        Me.TbxOldGrade.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldGrade.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(36, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Old Grade :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOldWt
        '
        Me.TbxOldWt.EnterMoveNextControl = True
        Me.TbxOldWt.Location = New System.Drawing.Point(127, 66)
        Me.TbxOldWt.Name = "TbxOldWt"
        Me.TbxOldWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldWt.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(36, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Old Wt :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOldQty
        '
        Me.TbxOldQty.EnterMoveNextControl = True
        Me.TbxOldQty.Location = New System.Drawing.Point(127, 40)
        Me.TbxOldQty.Name = "TbxOldQty"
        Me.TbxOldQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldQty.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(293, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "New Grade :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(36, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Old Qty :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(293, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "New Wt :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOldPack
        '
        Me.TbxOldPack.EnterMoveNextControl = True
        Me.TbxOldPack.Location = New System.Drawing.Point(127, 14)
        Me.TbxOldPack.Name = "TbxOldPack"
        Me.TbxOldPack.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldPack.TabIndex = 0
        '
        'TbxNewGrade
        '
        Me.TbxNewGrade.EnterMoveNextControl = True
        Me.TbxNewGrade.Location = New System.Drawing.Point(384, 92)
        Me.TbxNewGrade.Name = "TbxNewGrade"
        Me.TbxNewGrade.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewGrade.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(293, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "New Qty :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNewWt
        '
        Me.TbxNewWt.EnterMoveNextControl = True
        Me.TbxNewWt.Location = New System.Drawing.Point(384, 66)
        Me.TbxNewWt.Name = "TbxNewWt"
        Me.TbxNewWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewWt.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(36, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Old Pack :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNewQty
        '
        Me.TbxNewQty.EnterMoveNextControl = True
        Me.TbxNewQty.Location = New System.Drawing.Point(384, 40)
        Me.TbxNewQty.Name = "TbxNewQty"
        Me.TbxNewQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewQty.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(293, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "New Pack :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNewPack
        '
        Me.TbxNewPack.EnterMoveNextControl = True
        Me.TbxNewPack.Location = New System.Drawing.Point(384, 14)
        Me.TbxNewPack.Name = "TbxNewPack"
        Me.TbxNewPack.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewPack.TabIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxDODate)
        Me.PanelControl3.Controls.Add(Me.TbxHeatNo)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.TbxDONo)
        Me.PanelControl3.Controls.Add(Me.TbxRefNo)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.TbxInvNo)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.TbxProcessDate)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 79)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'TbxDODate
        '
        Me.TbxDODate.EnterMoveNextControl = True
        Me.TbxDODate.Location = New System.Drawing.Point(638, 41)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 5
        '
        'TbxHeatNo
        '
        Me.TbxHeatNo.EnterMoveNextControl = True
        Me.TbxHeatNo.Location = New System.Drawing.Point(638, 15)
        Me.TbxHeatNo.Name = "TbxHeatNo"
        Me.TbxHeatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxHeatNo.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(547, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "D/O Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(547, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Heat No. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDONo
        '
        Me.TbxDONo.EnterMoveNextControl = True
        Me.TbxDONo.Location = New System.Drawing.Point(384, 41)
        Me.TbxDONo.Name = "TbxDONo"
        Me.TbxDONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDONo.TabIndex = 4
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(384, 15)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxRefNo.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(293, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "D/O No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(293, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Ref No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInvNo
        '
        Me.TbxInvNo.EnterMoveNextControl = True
        Me.TbxInvNo.Location = New System.Drawing.Point(127, 41)
        Me.TbxInvNo.Name = "TbxInvNo"
        Me.TbxInvNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInvNo.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(36, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "INV No. :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxProcessDate
        '
        Me.TbxProcessDate.EnterMoveNextControl = True
        Me.TbxProcessDate.Location = New System.Drawing.Point(127, 15)
        Me.TbxProcessDate.Name = "TbxProcessDate"
        Me.TbxProcessDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcessDate.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(36, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Process Date :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.PanelControl2.Controls.Add(Me.RdoProcessType)
        Me.PanelControl2.Controls.Add(Me.Label32)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxPROCESS_NO)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 82)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'RdoProcessType
        '
        Me.RdoProcessType.Location = New System.Drawing.Point(136, 42)
        Me.RdoProcessType.Name = "RdoProcessType"
        Me.RdoProcessType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoProcessType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoProcessType.Properties.Appearance.Options.UseBackColor = True
        Me.RdoProcessType.Properties.Appearance.Options.UseFont = True
        Me.RdoProcessType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoProcessType.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RdoProcessType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Split Pack"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Claim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Transfer"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Scrap"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "External Cut"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Recut")})
        Me.RdoProcessType.Size = New System.Drawing.Size(627, 31)
        Me.RdoProcessType.TabIndex = 1
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label32.Location = New System.Drawing.Point(9, 49)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(121, 24)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Process Type :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.ChkCancelled.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Process No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPROCESS_NO
        '
        Me.TbxPROCESS_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxPROCESS_NO.Name = "TbxPROCESS_NO"
        Me.TbxPROCESS_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxPROCESS_NO.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PF008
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
        Me.Name = "PF008"
        Me.Text = "PF008"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.ChkCutStockFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxOldGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldPack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewPack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.RdoProcessType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxProcessDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RdoProcessType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxPROCESS_NO As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCoilNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TbxMCCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TbxOldGrade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxOldWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxOldQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxOldPack As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewGrade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxNewWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxNewQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TbxNewPack As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxHeatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxDONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxInvNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ChkCutStockFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ChkConsignFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
