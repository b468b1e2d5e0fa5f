<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF004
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxCompleteDate = New DevExpress.XtraEditors.TextEdit()
        Me.ChkClosFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TbxLastProcess = New DevExpress.XtraEditors.TextEdit()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TbxItem = New DevExpress.XtraEditors.TextEdit()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TbxBeginDate = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TbxRemainQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxEndDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TbxAdjustWt = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCutQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxRemainWt = New DevExpress.XtraEditors.TextEdit()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TbxCutWt = New DevExpress.XtraEditors.TextEdit()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TbxBFQty = New DevExpress.XtraEditors.TextEdit()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TbxBFWt = New DevExpress.XtraEditors.TextEdit()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxWt5 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxWt4 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxWt3 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxWt2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxWt1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TbxQty5 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxQty4 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxQty3 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxQty2 = New DevExpress.XtraEditors.TextEdit()
        Me.TbxQty1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TbxPack5 = New DevExpress.XtraEditors.TextEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TbxPack4 = New DevExpress.XtraEditors.TextEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TbxPack3 = New DevExpress.XtraEditors.TextEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TbxPack2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TbxPack1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.ChkScrapFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkPlanFlag = New DevExpress.XtraEditors.CheckEdit()
        Me.TbxPlanDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TbxCustABV = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TbxOD = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TbxPackType = New DevExpress.XtraEditors.TextEdit()
        Me.TbxWt = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPartCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TbxID = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSaleman = New DevExpress.XtraEditors.TextEdit()
        Me.TbxQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxPackQty = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TbxSkidSize = New DevExpress.XtraEditors.TextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TbxPackSize = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TbxFactor = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TbxOrderDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxPLANNING_NO = New FenvoRix.TextBoxSearchPFRF()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.TbxCompleteDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkClosFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastProcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeginDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAdjustWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBFQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBFWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxWt5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPack5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPack4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPack3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPack2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPack1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ChkScrapFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPlanFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPlanDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSaleman.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFactor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(PF004)   TRANSACTION DATA - PLANNING"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl6)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl5)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(12, 114)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(878, 533)
        Me.XtraScrollableControl1.TabIndex = 2
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.TbxCompleteDate)
        Me.PanelControl6.Controls.Add(Me.ChkClosFlag)
        Me.PanelControl6.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl6.Controls.Add(Me.Label56)
        Me.PanelControl6.Controls.Add(Me.TbxLastProcess)
        Me.PanelControl6.Controls.Add(Me.Label53)
        Me.PanelControl6.Controls.Add(Me.Label55)
        Me.PanelControl6.Controls.Add(Me.TbxItem)
        Me.PanelControl6.Controls.Add(Me.Label47)
        Me.PanelControl6.Controls.Add(Me.Label49)
        Me.PanelControl6.Controls.Add(Me.TbxBeginDate)
        Me.PanelControl6.Controls.Add(Me.TbxMatNo)
        Me.PanelControl6.Controls.Add(Me.Label46)
        Me.PanelControl6.Controls.Add(Me.TbxRemainQty)
        Me.PanelControl6.Controls.Add(Me.TbxEndDate)
        Me.PanelControl6.Controls.Add(Me.Label42)
        Me.PanelControl6.Controls.Add(Me.TbxAdjustWt)
        Me.PanelControl6.Controls.Add(Me.TbxCutQty)
        Me.PanelControl6.Controls.Add(Me.TbxRemainWt)
        Me.PanelControl6.Controls.Add(Me.Label54)
        Me.PanelControl6.Controls.Add(Me.Label43)
        Me.PanelControl6.Controls.Add(Me.Label51)
        Me.PanelControl6.Controls.Add(Me.TbxCutWt)
        Me.PanelControl6.Controls.Add(Me.Label48)
        Me.PanelControl6.Controls.Add(Me.TbxBFQty)
        Me.PanelControl6.Controls.Add(Me.Label45)
        Me.PanelControl6.Controls.Add(Me.TbxBFWt)
        Me.PanelControl6.Controls.Add(Me.Label52)
        Me.PanelControl6.Controls.Add(Me.Label44)
        Me.PanelControl6.Controls.Add(Me.Label50)
        Me.PanelControl6.Location = New System.Drawing.Point(9, 385)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(843, 145)
        Me.PanelControl6.TabIndex = 2
        Me.PanelControl6.Text = "PanelControl6"
        '
        'TbxCompleteDate
        '
        Me.TbxCompleteDate.EnterMoveNextControl = True
        Me.TbxCompleteDate.Location = New System.Drawing.Point(127, 112)
        Me.TbxCompleteDate.Name = "TbxCompleteDate"
        Me.TbxCompleteDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxCompleteDate.TabIndex = 12
        '
        'ChkClosFlag
        '
        Me.ChkClosFlag.Location = New System.Drawing.Point(382, 89)
        Me.ChkClosFlag.Name = "ChkClosFlag"
        Me.ChkClosFlag.Properties.Caption = "Yes"
        Me.ChkClosFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkClosFlag.TabIndex = 10
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(125, 63)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "Yes"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsignFlag.TabIndex = 6
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(36, 116)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(85, 16)
        Me.Label56.TabIndex = 9
        Me.Label56.Text = "Complete Date :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLastProcess
        '
        Me.TbxLastProcess.EnterMoveNextControl = True
        Me.TbxLastProcess.Location = New System.Drawing.Point(127, 86)
        Me.TbxLastProcess.Name = "TbxLastProcess"
        Me.TbxLastProcess.Size = New System.Drawing.Size(116, 20)
        Me.TbxLastProcess.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(36, 90)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 16)
        Me.Label53.TabIndex = 9
        Me.Label53.Text = "Last Process :"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(293, 117)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(85, 16)
        Me.Label55.TabIndex = 9
        Me.Label55.Text = "Begin Date :"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxItem
        '
        Me.TbxItem.EnterMoveNextControl = True
        Me.TbxItem.Location = New System.Drawing.Point(127, 34)
        Me.TbxItem.Name = "TbxItem"
        Me.TbxItem.Size = New System.Drawing.Size(116, 20)
        Me.TbxItem.TabIndex = 3
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(36, 38)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(85, 16)
        Me.Label47.TabIndex = 9
        Me.Label47.Text = "Item :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(293, 65)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(85, 16)
        Me.Label49.TabIndex = 9
        Me.Label49.Text = "Remain Qty :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBeginDate
        '
        Me.TbxBeginDate.EnterMoveNextControl = True
        Me.TbxBeginDate.Location = New System.Drawing.Point(384, 113)
        Me.TbxBeginDate.Name = "TbxBeginDate"
        Me.TbxBeginDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxBeginDate.TabIndex = 13
        '
        'TbxMatNo
        '
        Me.TbxMatNo.EnterMoveNextControl = True
        Me.TbxMatNo.Location = New System.Drawing.Point(127, 8)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(293, 39)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 16)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "Cut Qty :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainQty
        '
        Me.TbxRemainQty.EnterMoveNextControl = True
        Me.TbxRemainQty.Location = New System.Drawing.Point(384, 61)
        Me.TbxRemainQty.Name = "TbxRemainQty"
        Me.TbxRemainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainQty.TabIndex = 7
        '
        'TbxEndDate
        '
        Me.TbxEndDate.EnterMoveNextControl = True
        Me.TbxEndDate.Location = New System.Drawing.Point(638, 113)
        Me.TbxEndDate.Name = "TbxEndDate"
        Me.TbxEndDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxEndDate.TabIndex = 14
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(36, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 16)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Mat No. :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAdjustWt
        '
        Me.TbxAdjustWt.EnterMoveNextControl = True
        Me.TbxAdjustWt.Location = New System.Drawing.Point(638, 87)
        Me.TbxAdjustWt.Name = "TbxAdjustWt"
        Me.TbxAdjustWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxAdjustWt.TabIndex = 11
        '
        'TbxCutQty
        '
        Me.TbxCutQty.EnterMoveNextControl = True
        Me.TbxCutQty.Location = New System.Drawing.Point(384, 35)
        Me.TbxCutQty.Name = "TbxCutQty"
        Me.TbxCutQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxCutQty.TabIndex = 4
        '
        'TbxRemainWt
        '
        Me.TbxRemainWt.EnterMoveNextControl = True
        Me.TbxRemainWt.Location = New System.Drawing.Point(638, 61)
        Me.TbxRemainWt.Name = "TbxRemainWt"
        Me.TbxRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainWt.TabIndex = 8
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(547, 117)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(85, 16)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "End Date :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(293, 13)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 16)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "BF Qty :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(547, 91)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(85, 16)
        Me.Label51.TabIndex = 9
        Me.Label51.Text = "Adjust Wt :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCutWt
        '
        Me.TbxCutWt.EnterMoveNextControl = True
        Me.TbxCutWt.Location = New System.Drawing.Point(638, 35)
        Me.TbxCutWt.Name = "TbxCutWt"
        Me.TbxCutWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxCutWt.TabIndex = 5
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(547, 65)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(85, 16)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "Remain Wt :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBFQty
        '
        Me.TbxBFQty.EnterMoveNextControl = True
        Me.TbxBFQty.Location = New System.Drawing.Point(384, 9)
        Me.TbxBFQty.Name = "TbxBFQty"
        Me.TbxBFQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxBFQty.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(547, 39)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(85, 16)
        Me.Label45.TabIndex = 9
        Me.Label45.Text = "Cut Wt :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBFWt
        '
        Me.TbxBFWt.EnterMoveNextControl = True
        Me.TbxBFWt.Location = New System.Drawing.Point(638, 9)
        Me.TbxBFWt.Name = "TbxBFWt"
        Me.TbxBFWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxBFWt.TabIndex = 2
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(293, 90)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 16)
        Me.Label52.TabIndex = 9
        Me.Label52.Text = "Close Flag :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(547, 13)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(85, 16)
        Me.Label44.TabIndex = 9
        Me.Label44.Text = "BF Wt :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(36, 64)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(85, 16)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "Consign Flag :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TbxWt5)
        Me.PanelControl5.Controls.Add(Me.TbxWt4)
        Me.PanelControl5.Controls.Add(Me.TbxWt3)
        Me.PanelControl5.Controls.Add(Me.TbxWt2)
        Me.PanelControl5.Controls.Add(Me.TbxWt1)
        Me.PanelControl5.Controls.Add(Me.Label41)
        Me.PanelControl5.Controls.Add(Me.Label38)
        Me.PanelControl5.Controls.Add(Me.Label35)
        Me.PanelControl5.Controls.Add(Me.Label32)
        Me.PanelControl5.Controls.Add(Me.Label29)
        Me.PanelControl5.Controls.Add(Me.TbxQty5)
        Me.PanelControl5.Controls.Add(Me.TbxQty4)
        Me.PanelControl5.Controls.Add(Me.TbxQty3)
        Me.PanelControl5.Controls.Add(Me.TbxQty2)
        Me.PanelControl5.Controls.Add(Me.TbxQty1)
        Me.PanelControl5.Controls.Add(Me.Label40)
        Me.PanelControl5.Controls.Add(Me.Label37)
        Me.PanelControl5.Controls.Add(Me.Label34)
        Me.PanelControl5.Controls.Add(Me.Label31)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.TbxPack5)
        Me.PanelControl5.Controls.Add(Me.Label39)
        Me.PanelControl5.Controls.Add(Me.TbxPack4)
        Me.PanelControl5.Controls.Add(Me.Label36)
        Me.PanelControl5.Controls.Add(Me.TbxPack3)
        Me.PanelControl5.Controls.Add(Me.Label33)
        Me.PanelControl5.Controls.Add(Me.TbxPack2)
        Me.PanelControl5.Controls.Add(Me.Label30)
        Me.PanelControl5.Controls.Add(Me.TbxPack1)
        Me.PanelControl5.Controls.Add(Me.Label27)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 254)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(843, 125)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxWt5
        '
        Me.TbxWt5.EnterMoveNextControl = True
        Me.TbxWt5.Location = New System.Drawing.Point(638, 98)
        Me.TbxWt5.Name = "TbxWt5"
        Me.TbxWt5.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt5.TabIndex = 14
        '
        'TbxWt4
        '
        Me.TbxWt4.EnterMoveNextControl = True
        Me.TbxWt4.Location = New System.Drawing.Point(638, 75)
        Me.TbxWt4.Name = "TbxWt4"
        Me.TbxWt4.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt4.TabIndex = 11
        '
        'TbxWt3
        '
        Me.TbxWt3.EnterMoveNextControl = True
        Me.TbxWt3.Location = New System.Drawing.Point(638, 52)
        Me.TbxWt3.Name = "TbxWt3"
        Me.TbxWt3.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt3.TabIndex = 8
        '
        'TbxWt2
        '
        Me.TbxWt2.EnterMoveNextControl = True
        Me.TbxWt2.Location = New System.Drawing.Point(638, 29)
        Me.TbxWt2.Name = "TbxWt2"
        Me.TbxWt2.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt2.TabIndex = 5
        '
        'TbxWt1
        '
        Me.TbxWt1.EnterMoveNextControl = True
        Me.TbxWt1.Location = New System.Drawing.Point(638, 6)
        Me.TbxWt1.Name = "TbxWt1"
        Me.TbxWt1.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt1.TabIndex = 2
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(547, 102)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 16)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Wt 5 :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(547, 79)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 16)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "Wt 4 :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(547, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 16)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Wt 3 :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(547, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 16)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Wt 2 :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(547, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 16)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Wt 1 :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxQty5
        '
        Me.TbxQty5.EnterMoveNextControl = True
        Me.TbxQty5.Location = New System.Drawing.Point(384, 98)
        Me.TbxQty5.Name = "TbxQty5"
        Me.TbxQty5.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty5.TabIndex = 13
        '
        'TbxQty4
        '
        Me.TbxQty4.EnterMoveNextControl = True
        Me.TbxQty4.Location = New System.Drawing.Point(384, 75)
        Me.TbxQty4.Name = "TbxQty4"
        Me.TbxQty4.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty4.TabIndex = 10
        '
        'TbxQty3
        '
        Me.TbxQty3.EnterMoveNextControl = True
        Me.TbxQty3.Location = New System.Drawing.Point(384, 52)
        Me.TbxQty3.Name = "TbxQty3"
        Me.TbxQty3.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty3.TabIndex = 7
        '
        'TbxQty2
        '
        Me.TbxQty2.EnterMoveNextControl = True
        Me.TbxQty2.Location = New System.Drawing.Point(384, 29)
        Me.TbxQty2.Name = "TbxQty2"
        Me.TbxQty2.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty2.TabIndex = 4
        '
        'TbxQty1
        '
        Me.TbxQty1.EnterMoveNextControl = True
        Me.TbxQty1.Location = New System.Drawing.Point(384, 6)
        Me.TbxQty1.Name = "TbxQty1"
        Me.TbxQty1.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty1.TabIndex = 1
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(293, 102)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 16)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Qty 5 :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(293, 79)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(85, 16)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "Qty 4 :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(293, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "Qty 3 :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(293, 33)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 16)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Qty 2 :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(293, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 16)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Qty 1 :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPack5
        '
        Me.TbxPack5.EnterMoveNextControl = True
        Me.TbxPack5.Location = New System.Drawing.Point(127, 97)
        Me.TbxPack5.Name = "TbxPack5"
        Me.TbxPack5.Size = New System.Drawing.Size(116, 20)
        Me.TbxPack5.TabIndex = 12
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(36, 101)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 16)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Pack 5 :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPack4
        '
        Me.TbxPack4.EnterMoveNextControl = True
        Me.TbxPack4.Location = New System.Drawing.Point(127, 74)
        Me.TbxPack4.Name = "TbxPack4"
        Me.TbxPack4.Size = New System.Drawing.Size(116, 20)
        Me.TbxPack4.TabIndex = 9
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(36, 78)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 16)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Pack 4 :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPack3
        '
        Me.TbxPack3.EnterMoveNextControl = True
        Me.TbxPack3.Location = New System.Drawing.Point(127, 51)
        Me.TbxPack3.Name = "TbxPack3"
        Me.TbxPack3.Size = New System.Drawing.Size(116, 20)
        Me.TbxPack3.TabIndex = 6
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(36, 55)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "Pack 3 :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPack2
        '
        Me.TbxPack2.EnterMoveNextControl = True
        Me.TbxPack2.Location = New System.Drawing.Point(127, 28)
        Me.TbxPack2.Name = "TbxPack2"
        Me.TbxPack2.Size = New System.Drawing.Size(116, 20)
        Me.TbxPack2.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(36, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 16)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Pack 2 :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPack1
        '
        Me.TbxPack1.EnterMoveNextControl = True
        Me.TbxPack1.Location = New System.Drawing.Point(127, 5)
        Me.TbxPack1.Name = "TbxPack1"
        Me.TbxPack1.Size = New System.Drawing.Size(116, 20)
        Me.TbxPack1.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(36, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Pack 1 :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ChkScrapFlag)
        Me.PanelControl3.Controls.Add(Me.ChkPlanFlag)
        Me.PanelControl3.Controls.Add(Me.TbxPlanDate)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.TbxCustABV)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.TbxDODate)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.TbxOD)
        Me.PanelControl3.Controls.Add(Me.TbxSize)
        Me.PanelControl3.Controls.Add(Me.Label20)
        Me.PanelControl3.Controls.Add(Me.TbxPackType)
        Me.PanelControl3.Controls.Add(Me.TbxWt)
        Me.PanelControl3.Controls.Add(Me.TbxPartCode)
        Me.PanelControl3.Controls.Add(Me.Label26)
        Me.PanelControl3.Controls.Add(Me.Label18)
        Me.PanelControl3.Controls.Add(Me.Label23)
        Me.PanelControl3.Controls.Add(Me.TbxContractNo)
        Me.PanelControl3.Controls.Add(Me.Label16)
        Me.PanelControl3.Controls.Add(Me.TbxID)
        Me.PanelControl3.Controls.Add(Me.TbxSaleman)
        Me.PanelControl3.Controls.Add(Me.TbxQty)
        Me.PanelControl3.Controls.Add(Me.TbxPackQty)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxSkidSize)
        Me.PanelControl3.Controls.Add(Me.Label19)
        Me.PanelControl3.Controls.Add(Me.TbxMatCode)
        Me.PanelControl3.Controls.Add(Me.Label25)
        Me.PanelControl3.Controls.Add(Me.Label17)
        Me.PanelControl3.Controls.Add(Me.Label22)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.TbxPackSize)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.TbxFactor)
        Me.PanelControl3.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl3.Controls.Add(Me.Label24)
        Me.PanelControl3.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl3.Controls.Add(Me.Label21)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.TbxOrderDate)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 245)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'ChkScrapFlag
        '
        Me.ChkScrapFlag.Location = New System.Drawing.Point(636, 88)
        Me.ChkScrapFlag.Name = "ChkScrapFlag"
        Me.ChkScrapFlag.Properties.Caption = "Yes"
        Me.ChkScrapFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkScrapFlag.TabIndex = 9
        '
        'ChkPlanFlag
        '
        Me.ChkPlanFlag.Location = New System.Drawing.Point(125, 35)
        Me.ChkPlanFlag.Name = "ChkPlanFlag"
        Me.ChkPlanFlag.Properties.Caption = "Yes"
        Me.ChkPlanFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkPlanFlag.TabIndex = 1
        '
        'TbxPlanDate
        '
        Me.TbxPlanDate.EnterMoveNextControl = True
        Me.TbxPlanDate.Location = New System.Drawing.Point(127, 5)
        Me.TbxPlanDate.Name = "TbxPlanDate"
        Me.TbxPlanDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPlanDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPlanDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPlanDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxPlanDate.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Plan Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustABV
        '
        Me.TbxCustABV.EnterMoveNextControl = True
        Me.TbxCustABV.Location = New System.Drawing.Point(638, 34)
        Me.TbxCustABV.Name = "TbxCustABV"
        Me.TbxCustABV.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustABV.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(547, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Cust ABV :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDODate
        '
        Me.TbxDODate.EnterMoveNextControl = True
        Me.TbxDODate.Location = New System.Drawing.Point(127, 86)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(36, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "DO Date :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOD
        '
        Me.TbxOD.EnterMoveNextControl = True
        Me.TbxOD.Location = New System.Drawing.Point(127, 164)
        Me.TbxOD.Name = "TbxOD"
        Me.TbxOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxOD.TabIndex = 15
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(127, 138)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 13
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(36, 168)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "OD :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPackType
        '
        Me.TbxPackType.EnterMoveNextControl = True
        Me.TbxPackType.Location = New System.Drawing.Point(127, 216)
        Me.TbxPackType.Name = "TbxPackType"
        Me.TbxPackType.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackType.TabIndex = 20
        '
        'TbxWt
        '
        Me.TbxWt.EnterMoveNextControl = True
        Me.TbxWt.Location = New System.Drawing.Point(127, 190)
        Me.TbxWt.Name = "TbxWt"
        Me.TbxWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt.TabIndex = 17
        '
        'TbxPartCode
        '
        Me.TbxPartCode.EnterMoveNextControl = True
        Me.TbxPartCode.Location = New System.Drawing.Point(127, 112)
        Me.TbxPartCode.Name = "TbxPartCode"
        Me.TbxPartCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxPartCode.TabIndex = 10
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(36, 220)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Pack Type :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(36, 142)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Size :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(36, 194)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Wt :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxContractNo
        '
        Me.TbxContractNo.EnterMoveNextControl = True
        Me.TbxContractNo.Location = New System.Drawing.Point(127, 60)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(36, 116)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Part Code :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxID
        '
        Me.TbxID.EnterMoveNextControl = True
        Me.TbxID.Location = New System.Drawing.Point(384, 164)
        Me.TbxID.Name = "TbxID"
        Me.TbxID.Size = New System.Drawing.Size(116, 20)
        Me.TbxID.TabIndex = 16
        '
        'TbxSaleman
        '
        Me.TbxSaleman.EnterMoveNextControl = True
        Me.TbxSaleman.Location = New System.Drawing.Point(384, 86)
        Me.TbxSaleman.Name = "TbxSaleman"
        Me.TbxSaleman.Size = New System.Drawing.Size(116, 20)
        Me.TbxSaleman.TabIndex = 8
        '
        'TbxQty
        '
        Me.TbxQty.EnterMoveNextControl = True
        Me.TbxQty.Location = New System.Drawing.Point(384, 138)
        Me.TbxQty.Name = "TbxQty"
        Me.TbxQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty.TabIndex = 14
        '
        'TbxPackQty
        '
        Me.TbxPackQty.EnterMoveNextControl = True
        Me.TbxPackQty.Location = New System.Drawing.Point(384, 216)
        Me.TbxPackQty.Name = "TbxPackQty"
        Me.TbxPackQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackQty.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(36, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Contract No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSkidSize
        '
        Me.TbxSkidSize.EnterMoveNextControl = True
        Me.TbxSkidSize.Location = New System.Drawing.Point(384, 190)
        Me.TbxSkidSize.Name = "TbxSkidSize"
        Me.TbxSkidSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSkidSize.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(293, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "ID :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(384, 112)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 11
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(293, 220)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Pack Qty :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(293, 142)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Qty :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(293, 194)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Skid size :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(293, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Saleman :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPackSize
        '
        Me.TbxPackSize.EnterMoveNextControl = True
        Me.TbxPackSize.Location = New System.Drawing.Point(638, 216)
        Me.TbxPackSize.Name = "TbxPackSize"
        Me.TbxPackSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackSize.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(293, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Mat Code :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxFactor
        '
        Me.TbxFactor.EnterMoveNextControl = True
        Me.TbxFactor.Location = New System.Drawing.Point(638, 190)
        Me.TbxFactor.Name = "TbxFactor"
        Me.TbxFactor.Size = New System.Drawing.Size(116, 20)
        Me.TbxFactor.TabIndex = 19
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.EnterMoveNextControl = True
        Me.TbxOrderNo.Location = New System.Drawing.Point(384, 60)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(547, 220)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Pack Size :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.EnterMoveNextControl = True
        Me.TbxMatSpec.Location = New System.Drawing.Point(638, 112)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(547, 194)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Factor :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(293, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Order No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(547, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Mat Spec :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOrderDate
        '
        Me.TbxOrderDate.EnterMoveNextControl = True
        Me.TbxOrderDate.Location = New System.Drawing.Point(638, 60)
        Me.TbxOrderDate.Name = "TbxOrderDate"
        Me.TbxOrderDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderDate.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(547, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Order Date :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(384, 35)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(547, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Scrap Flag :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(293, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Cust Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(36, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Plan Flag :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.PanelControl2.Controls.Add(Me.TbxPLANNING_NO)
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
        Me.Label1.Text = "Planning No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPLANNING_NO
        '
        Me.TbxPLANNING_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxPLANNING_NO.Name = "TbxPLANNING_NO"
        Me.TbxPLANNING_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxPLANNING_NO.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PF004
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
        Me.Name = "PF004"
        Me.Text = "PF004"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.TbxCompleteDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkClosFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastProcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeginDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAdjustWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBFQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBFWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxWt5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPack5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPack4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPack3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPack2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPack1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ChkScrapFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPlanFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPlanDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSaleman.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFactor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ChkScrapFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkPlanFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxPlanDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxCustABV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TbxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxPackType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPartCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TbxContractNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSaleman As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPackQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxSkidSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxPackSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxFactor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxOrderDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxPLANNING_NO As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxCompleteDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TbxLastProcess As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TbxItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TbxBeginDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TbxRemainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEndDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TbxAdjustWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCutQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRemainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TbxCutWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TbxBFQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TbxBFWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxWt5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWt4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWt3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWt2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWt1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TbxQty5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQty4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQty3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQty2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQty1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TbxPack5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TbxPack4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TbxPack3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TbxPack2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TbxPack1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ChkClosFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkConsignFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
