Partial Class TALTAFEN08
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.BtnUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.ChkSplitFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkChangeSpec = New DevExpress.XtraEditors.CheckEdit
        Me.TbxWhCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxClaimNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxNewMat = New DevExpress.XtraEditors.TextEdit
        Me.TbxNewSpec = New DevExpress.XtraEditors.TextEdit
        Me.TbxNewSize = New DevExpress.XtraEditors.TextEdit
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkOutFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.TbxOutType = New DevExpress.XtraEditors.TextEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.TbxOutNo = New DevExpress.XtraEditors.TextEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.TbxRamainQty = New DevExpress.XtraEditors.TextEdit
        Me.Label32 = New System.Windows.Forms.Label
        Me.TbxOutQty = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.TbxInQty = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxOD = New DevExpress.XtraEditors.TextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxOutMC = New DevExpress.XtraEditors.TextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.TbxOutDate = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxStArea = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.TbxOutWt = New DevExpress.XtraEditors.TextEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.TbxInWt = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxID = New DevExpress.XtraEditors.TextEdit
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.ChkInFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxGrade = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxInType = New DevExpress.XtraEditors.TextEdit
        Me.TbxSkidSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxInMC = New DevExpress.XtraEditors.TextEdit
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxInDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxPartCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxDueDate = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxInNo = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxRootMatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCANCEL = New DevExpress.XtraEditors.SimpleButton
        Me.txtsql = New DevExpress.XtraEditors.TextEdit
        Me.TbxPACK_NO = New FenvoRix.TextBoxSearchPFRF
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.ChkSplitFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkChangeSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWhCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxClaimNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewMat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkOutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRamainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxStArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ChkInFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRootMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtsql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.TabIndex = 7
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
        Me.LabelControl1.Text = "(TALTAFEN08)  ADJUST FINISH GOODS"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BtnUpdate
        '
        Me.BtnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdate.Appearance.Options.UseFont = True
        Me.BtnUpdate.Location = New System.Drawing.Point(897, 517)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(107, 41)
        Me.BtnUpdate.TabIndex = 16
        Me.BtnUpdate.Text = "UPDATE"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 658)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl4.TabIndex = 15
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
        Me.BtnClear.Location = New System.Drawing.Point(897, 611)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 17
        Me.BtnClear.Text = "CLEAR"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl6)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl5)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(12, 119)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(878, 533)
        Me.XtraScrollableControl1.TabIndex = 14
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.ChkSplitFlag)
        Me.PanelControl6.Controls.Add(Me.ChkChangeSpec)
        Me.PanelControl6.Controls.Add(Me.TbxWhCode)
        Me.PanelControl6.Controls.Add(Me.TbxClaimNo)
        Me.PanelControl6.Controls.Add(Me.TbxNewMat)
        Me.PanelControl6.Controls.Add(Me.TbxNewSpec)
        Me.PanelControl6.Controls.Add(Me.TbxNewSize)
        Me.PanelControl6.Controls.Add(Me.Label41)
        Me.PanelControl6.Controls.Add(Me.Label37)
        Me.PanelControl6.Controls.Add(Me.Label40)
        Me.PanelControl6.Controls.Add(Me.Label38)
        Me.PanelControl6.Controls.Add(Me.Label43)
        Me.PanelControl6.Controls.Add(Me.Label39)
        Me.PanelControl6.Controls.Add(Me.Label42)
        Me.PanelControl6.Location = New System.Drawing.Point(9, 400)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(843, 130)
        Me.PanelControl6.TabIndex = 2
        Me.PanelControl6.Text = "PanelControl6"
        '
        'ChkSplitFlag
        '
        Me.ChkSplitFlag.Location = New System.Drawing.Point(382, 13)
        Me.ChkSplitFlag.Name = "ChkSplitFlag"
        Me.ChkSplitFlag.Properties.Caption = "Yes"
        Me.ChkSplitFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkSplitFlag.TabIndex = 1
        '
        'ChkChangeSpec
        '
        Me.ChkChangeSpec.Location = New System.Drawing.Point(125, 14)
        Me.ChkChangeSpec.Name = "ChkChangeSpec"
        Me.ChkChangeSpec.Properties.Caption = "Yes"
        Me.ChkChangeSpec.Size = New System.Drawing.Size(75, 19)
        Me.ChkChangeSpec.TabIndex = 0
        '
        'TbxWhCode
        '
        Me.TbxWhCode.EnterMoveNextControl = True
        Me.TbxWhCode.Location = New System.Drawing.Point(127, 64)
        Me.TbxWhCode.Name = "TbxWhCode"
        Me.TbxWhCode.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxWhCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxWhCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxWhCode.TabIndex = 5
        '
        'TbxClaimNo
        '
        Me.TbxClaimNo.EnterMoveNextControl = True
        Me.TbxClaimNo.Location = New System.Drawing.Point(384, 64)
        Me.TbxClaimNo.Name = "TbxClaimNo"
        Me.TbxClaimNo.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxClaimNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxClaimNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxClaimNo.TabIndex = 6
        '
        'TbxNewMat
        '
        Me.TbxNewMat.EnterMoveNextControl = True
        Me.TbxNewMat.Location = New System.Drawing.Point(127, 38)
        Me.TbxNewMat.Name = "TbxNewMat"
        Me.TbxNewMat.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxNewMat.Properties.Appearance.Options.UseBackColor = True
        Me.TbxNewMat.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewMat.TabIndex = 2
        '
        'TbxNewSpec
        '
        Me.TbxNewSpec.EnterMoveNextControl = True
        Me.TbxNewSpec.Location = New System.Drawing.Point(384, 38)
        Me.TbxNewSpec.Name = "TbxNewSpec"
        Me.TbxNewSpec.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxNewSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxNewSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewSpec.TabIndex = 3
        '
        'TbxNewSize
        '
        Me.TbxNewSize.EnterMoveNextControl = True
        Me.TbxNewSize.Location = New System.Drawing.Point(638, 38)
        Me.TbxNewSize.Name = "TbxNewSize"
        Me.TbxNewSize.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxNewSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxNewSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewSize.TabIndex = 4
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(293, 68)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 16)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Claim No. :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(547, 42)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(85, 16)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "New Size :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(36, 68)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 16)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "WH Code :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(293, 42)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 16)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "New Spec :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(293, 14)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 16)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "Split Flag :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(36, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 16)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "New Mat :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(18, 15)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(103, 15)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Change Spec Flag :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl5.Controls.Add(Me.ChkOutFlag)
        Me.PanelControl5.Controls.Add(Me.TbxRemark)
        Me.PanelControl5.Controls.Add(Me.Label36)
        Me.PanelControl5.Controls.Add(Me.TbxOutType)
        Me.PanelControl5.Controls.Add(Me.Label35)
        Me.PanelControl5.Controls.Add(Me.TbxOutNo)
        Me.PanelControl5.Controls.Add(Me.Label33)
        Me.PanelControl5.Controls.Add(Me.TbxRamainQty)
        Me.PanelControl5.Controls.Add(Me.Label32)
        Me.PanelControl5.Controls.Add(Me.TbxOutQty)
        Me.PanelControl5.Controls.Add(Me.Label29)
        Me.PanelControl5.Controls.Add(Me.TbxInQty)
        Me.PanelControl5.Controls.Add(Me.Label26)
        Me.PanelControl5.Controls.Add(Me.Label31)
        Me.PanelControl5.Controls.Add(Me.TbxOD)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.Label23)
        Me.PanelControl5.Controls.Add(Me.Label21)
        Me.PanelControl5.Controls.Add(Me.Label25)
        Me.PanelControl5.Controls.Add(Me.Label30)
        Me.PanelControl5.Controls.Add(Me.TbxMatCode)
        Me.PanelControl5.Controls.Add(Me.Label22)
        Me.PanelControl5.Controls.Add(Me.TbxOutMC)
        Me.PanelControl5.Controls.Add(Me.Label24)
        Me.PanelControl5.Controls.Add(Me.TbxOutDate)
        Me.PanelControl5.Controls.Add(Me.Label18)
        Me.PanelControl5.Controls.Add(Me.TbxStArea)
        Me.PanelControl5.Controls.Add(Me.TbxRemainWt)
        Me.PanelControl5.Controls.Add(Me.Label19)
        Me.PanelControl5.Controls.Add(Me.TbxOutWt)
        Me.PanelControl5.Controls.Add(Me.Label34)
        Me.PanelControl5.Controls.Add(Me.TbxInWt)
        Me.PanelControl5.Controls.Add(Me.Label27)
        Me.PanelControl5.Controls.Add(Me.Label20)
        Me.PanelControl5.Controls.Add(Me.TbxID)
        Me.PanelControl5.Controls.Add(Me.TbxSize)
        Me.PanelControl5.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 165)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(843, 229)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(382, 170)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "Yes"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkConsignFlag.TabIndex = 17
        '
        'ChkOutFlag
        '
        Me.ChkOutFlag.Location = New System.Drawing.Point(382, 144)
        Me.ChkOutFlag.Name = "ChkOutFlag"
        Me.ChkOutFlag.Properties.Caption = "Yes"
        Me.ChkOutFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkOutFlag.TabIndex = 14
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(127, 194)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxRemark.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemark.Size = New System.Drawing.Size(627, 20)
        Me.TbxRemark.TabIndex = 18
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(36, 198)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 16)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Remark :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutType
        '
        Me.TbxOutType.EnterMoveNextControl = True
        Me.TbxOutType.Location = New System.Drawing.Point(127, 168)
        Me.TbxOutType.Name = "TbxOutType"
        Me.TbxOutType.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxOutType.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOutType.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutType.TabIndex = 16
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(36, 172)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 16)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "OUT Type :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutNo
        '
        Me.TbxOutNo.EnterMoveNextControl = True
        Me.TbxOutNo.Location = New System.Drawing.Point(127, 142)
        Me.TbxOutNo.Name = "TbxOutNo"
        Me.TbxOutNo.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxOutNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOutNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutNo.TabIndex = 13
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(36, 146)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "OUT No. :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRamainQty
        '
        Me.TbxRamainQty.EnterMoveNextControl = True
        Me.TbxRamainQty.Location = New System.Drawing.Point(127, 116)
        Me.TbxRamainQty.Name = "TbxRamainQty"
        Me.TbxRamainQty.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxRamainQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRamainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxRamainQty.TabIndex = 10
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(36, 120)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 16)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Remain Qty :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutQty
        '
        Me.TbxOutQty.EnterMoveNextControl = True
        Me.TbxOutQty.Location = New System.Drawing.Point(127, 90)
        Me.TbxOutQty.Name = "TbxOutQty"
        Me.TbxOutQty.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxOutQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOutQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutQty.TabIndex = 8
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(36, 94)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 16)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "OUT Qty :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInQty
        '
        Me.TbxInQty.EnterMoveNextControl = True
        Me.TbxInQty.Location = New System.Drawing.Point(127, 64)
        Me.TbxInQty.Name = "TbxInQty"
        Me.TbxInQty.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxInQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxInQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxInQty.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(36, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "IN Qty :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(293, 120)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 16)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Remain Wt :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOD
        '
        Me.TbxOD.EnterMoveNextControl = True
        Me.TbxOD.Location = New System.Drawing.Point(127, 38)
        Me.TbxOD.Name = "TbxOD"
        Me.TbxOD.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxOD.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxOD.TabIndex = 3
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(293, 94)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 16)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "OUT Wt :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(36, 42)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "OD :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(547, 146)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "OUT MC :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(293, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "IN Wt :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(547, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 16)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "OUT Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(127, 12)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxMatCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(293, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "ID :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutMC
        '
        Me.TbxOutMC.EnterMoveNextControl = True
        Me.TbxOutMC.Location = New System.Drawing.Point(638, 142)
        Me.TbxOutMC.Name = "TbxOutMC"
        Me.TbxOutMC.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxOutMC.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOutMC.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutMC.TabIndex = 15
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(547, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "ST Area :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutDate
        '
        Me.TbxOutDate.EnterMoveNextControl = True
        Me.TbxOutDate.Location = New System.Drawing.Point(638, 116)
        Me.TbxOutDate.Name = "TbxOutDate"
        Me.TbxOutDate.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxOutDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutDate.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(36, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Mat Code :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxStArea
        '
        Me.TbxStArea.EnterMoveNextControl = True
        Me.TbxStArea.Location = New System.Drawing.Point(638, 64)
        Me.TbxStArea.Name = "TbxStArea"
        Me.TbxStArea.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxStArea.Properties.Appearance.Options.UseBackColor = True
        Me.TbxStArea.Size = New System.Drawing.Size(116, 20)
        Me.TbxStArea.TabIndex = 7
        '
        'TbxRemainWt
        '
        Me.TbxRemainWt.EnterMoveNextControl = True
        Me.TbxRemainWt.Location = New System.Drawing.Point(384, 116)
        Me.TbxRemainWt.Name = "TbxRemainWt"
        Me.TbxRemainWt.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxRemainWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainWt.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(293, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Mat Spec :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutWt
        '
        Me.TbxOutWt.EnterMoveNextControl = True
        Me.TbxOutWt.Location = New System.Drawing.Point(384, 90)
        Me.TbxOutWt.Name = "TbxOutWt"
        Me.TbxOutWt.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxOutWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOutWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutWt.TabIndex = 9
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(293, 171)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "Consign Flag :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInWt
        '
        Me.TbxInWt.EnterMoveNextControl = True
        Me.TbxInWt.Location = New System.Drawing.Point(384, 64)
        Me.TbxInWt.Name = "TbxInWt"
        Me.TbxInWt.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxInWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxInWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxInWt.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(293, 145)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "OUT Flag :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(547, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Size :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxID
        '
        Me.TbxID.EnterMoveNextControl = True
        Me.TbxID.Location = New System.Drawing.Point(384, 38)
        Me.TbxID.Name = "TbxID"
        Me.TbxID.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxID.Properties.Appearance.Options.UseBackColor = True
        Me.TbxID.Size = New System.Drawing.Size(116, 20)
        Me.TbxID.TabIndex = 4
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(638, 12)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 2
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.EnterMoveNextControl = True
        Me.TbxMatSpec.Location = New System.Drawing.Point(384, 12)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.OldLace
        Me.TbxMatSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ChkInFlag)
        Me.PanelControl3.Controls.Add(Me.TbxGrade)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.TbxInType)
        Me.PanelControl3.Controls.Add(Me.TbxSkidSize)
        Me.PanelControl3.Controls.Add(Me.TbxInMC)
        Me.PanelControl3.Controls.Add(Me.TbxContractNo)
        Me.PanelControl3.Controls.Add(Me.TbxInDate)
        Me.PanelControl3.Controls.Add(Me.TbxPartCode)
        Me.PanelControl3.Controls.Add(Me.TbxDueDate)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label17)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.TbxInNo)
        Me.PanelControl3.Controls.Add(Me.Label16)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxCoilNo)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.TbxRootMatNo)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 156)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'ChkInFlag
        '
        Me.ChkInFlag.Location = New System.Drawing.Point(636, 120)
        Me.ChkInFlag.Name = "ChkInFlag"
        Me.ChkInFlag.Properties.Caption = "Yes"
        Me.ChkInFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkInFlag.TabIndex = 13
        '
        'TbxGrade
        '
        Me.TbxGrade.EnterMoveNextControl = True
        Me.TbxGrade.Location = New System.Drawing.Point(127, 14)
        Me.TbxGrade.Name = "TbxGrade"
        Me.TbxGrade.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxGrade.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.TbxGrade.Properties.Mask.ShowPlaceHolders = False
        Me.TbxGrade.Size = New System.Drawing.Size(116, 20)
        Me.TbxGrade.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Grade :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInType
        '
        Me.TbxInType.EnterMoveNextControl = True
        Me.TbxInType.Location = New System.Drawing.Point(384, 118)
        Me.TbxInType.Name = "TbxInType"
        Me.TbxInType.Size = New System.Drawing.Size(116, 20)
        Me.TbxInType.TabIndex = 12
        '
        'TbxSkidSize
        '
        Me.TbxSkidSize.EnterMoveNextControl = True
        Me.TbxSkidSize.Location = New System.Drawing.Point(384, 92)
        Me.TbxSkidSize.Name = "TbxSkidSize"
        Me.TbxSkidSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSkidSize.TabIndex = 9
        '
        'TbxInMC
        '
        Me.TbxInMC.EnterMoveNextControl = True
        Me.TbxInMC.Location = New System.Drawing.Point(384, 66)
        Me.TbxInMC.Name = "TbxInMC"
        Me.TbxInMC.Size = New System.Drawing.Size(116, 20)
        Me.TbxInMC.TabIndex = 6
        '
        'TbxContractNo
        '
        Me.TbxContractNo.EnterMoveNextControl = True
        Me.TbxContractNo.Location = New System.Drawing.Point(384, 40)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxContractNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 3
        '
        'TbxInDate
        '
        Me.TbxInDate.EnterMoveNextControl = True
        Me.TbxInDate.Location = New System.Drawing.Point(638, 92)
        Me.TbxInDate.Name = "TbxInDate"
        Me.TbxInDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInDate.TabIndex = 10
        '
        'TbxPartCode
        '
        Me.TbxPartCode.EnterMoveNextControl = True
        Me.TbxPartCode.Location = New System.Drawing.Point(638, 66)
        Me.TbxPartCode.Name = "TbxPartCode"
        Me.TbxPartCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxPartCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPartCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxPartCode.TabIndex = 7
        '
        'TbxDueDate
        '
        Me.TbxDueDate.EnterMoveNextControl = True
        Me.TbxDueDate.Location = New System.Drawing.Point(638, 40)
        Me.TbxDueDate.Name = "TbxDueDate"
        Me.TbxDueDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDueDate.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(547, 96)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "IN Date :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(547, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Part Code :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(547, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Due Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(293, 122)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "IN Type :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(293, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Skid Size :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(293, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "IN MC :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(293, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Contract No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInNo
        '
        Me.TbxInNo.EnterMoveNextControl = True
        Me.TbxInNo.Location = New System.Drawing.Point(127, 118)
        Me.TbxInNo.Name = "TbxInNo"
        Me.TbxInNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo.TabIndex = 11
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(36, 122)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "IN No. :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(127, 92)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxCustCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(36, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Cust Code :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCoilNo
        '
        Me.TbxCoilNo.EnterMoveNextControl = True
        Me.TbxCoilNo.Location = New System.Drawing.Point(127, 66)
        Me.TbxCoilNo.Name = "TbxCoilNo"
        Me.TbxCoilNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCoilNo.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(36, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Coil No. :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.EnterMoveNextControl = True
        Me.TbxOrderNo.Location = New System.Drawing.Point(127, 40)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxOrderNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(36, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Order No. :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRootMatNo
        '
        Me.TbxRootMatNo.EnterMoveNextControl = True
        Me.TbxRootMatNo.Location = New System.Drawing.Point(384, 14)
        Me.TbxRootMatNo.Name = "TbxRootMatNo"
        Me.TbxRootMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxRootMatNo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(293, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Root Mat No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(547, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "IN Flag :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxPACK_NO)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl2.TabIndex = 13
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
        Me.Label1.Text = "Pack No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCANCEL
        '
        Me.btnCANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCANCEL.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCANCEL.Appearance.Options.UseFont = True
        Me.btnCANCEL.Location = New System.Drawing.Point(896, 564)
        Me.btnCANCEL.Name = "btnCANCEL"
        Me.btnCANCEL.Size = New System.Drawing.Size(107, 41)
        Me.btnCANCEL.TabIndex = 18
        Me.btnCANCEL.Text = "CANCEL"
        '
        'txtsql
        '
        Me.txtsql.Location = New System.Drawing.Point(1005, 706)
        Me.txtsql.Name = "txtsql"
        Me.txtsql.Size = New System.Drawing.Size(100, 20)
        Me.txtsql.TabIndex = 19
        '
        'TbxPACK_NO
        '
        Me.TbxPACK_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxPACK_NO.Name = "TbxPACK_NO"
        Me.TbxPACK_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxPACK_NO.TabIndex = 0
        '
        'TALTAFEN08
        '
        Me.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.txtsql)
        Me.Controls.Add(Me.btnCANCEL)
        Me.Controls.Add(Me.BtnUpdate)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "TALTAFEN08"
        Me.Text = "TALTAFEN08"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.ChkSplitFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkChangeSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWhCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxClaimNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewMat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkOutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRamainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxStArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ChkInFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSkidSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRootMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtsql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
