Partial Class TALTAFEN07
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.ChkInFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxCertiDate = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxWLDate = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxInDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxGrade = New DevExpress.XtraEditors.TextEdit
        Me.TbxHeatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxInType = New DevExpress.XtraEditors.TextEdit
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxUnitPriceJPY = New DevExpress.XtraEditors.TextEdit
        Me.TbxUnitPriceUSD = New DevExpress.XtraEditors.TextEdit
        Me.TbxUnitPriceTHB = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxImportType = New DevExpress.XtraEditors.TextEdit
        Me.TbxJISNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxCertiNo = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxVesselName = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxMakerCode = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxLCNo = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxInNo = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label41 = New System.Windows.Forms.Label
        Me.ChkRewindFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label40 = New System.Windows.Forms.Label
        Me.ChkOutFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.TbxMatDate = New DevExpress.XtraEditors.TextEdit
        Me.Label46 = New System.Windows.Forms.Label
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.TbxOutDate = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.TbxPRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxID = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxOrderWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.TbxPRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.TbxOD = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.TbxInQty = New DevExpress.XtraEditors.TextEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.TbxInNo2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxWHCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxDONo = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TbxStArea = New DevExpress.XtraEditors.TextEdit
        Me.TbxHRB = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxLastItem = New DevExpress.XtraEditors.TextEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnUpDate = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.txtsql = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAT_NO = New FenvoRix.TextBoxSearchPFRF
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ChkInFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCertiDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUnitPriceJPY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUnitPriceUSD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUnitPriceTHB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxImportType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJISNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCertiNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVesselName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkRewindFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkOutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWHCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxStArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHRB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLastItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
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
        Me.LabelControl1.Text = "(TALTAFEN07)   ADJUST MAT-NO"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Location = New System.Drawing.Point(13, 659)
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
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl3)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl5)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(13, 120)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(878, 533)
        Me.XtraScrollableControl1.TabIndex = 14
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ChkInFlag)
        Me.PanelControl3.Controls.Add(Me.TbxCertiDate)
        Me.PanelControl3.Controls.Add(Me.Label18)
        Me.PanelControl3.Controls.Add(Me.TbxWLDate)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.TbxInDate)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.TbxGrade)
        Me.PanelControl3.Controls.Add(Me.TbxHeatNo)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxContractNo)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.TbxCoilNo)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxInType)
        Me.PanelControl3.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl3.Controls.Add(Me.TbxUnitPriceJPY)
        Me.PanelControl3.Controls.Add(Me.TbxUnitPriceUSD)
        Me.PanelControl3.Controls.Add(Me.TbxUnitPriceTHB)
        Me.PanelControl3.Controls.Add(Me.Label22)
        Me.PanelControl3.Controls.Add(Me.TbxImportType)
        Me.PanelControl3.Controls.Add(Me.TbxJISNo)
        Me.PanelControl3.Controls.Add(Me.TbxCertiNo)
        Me.PanelControl3.Controls.Add(Me.Label21)
        Me.PanelControl3.Controls.Add(Me.TbxVesselName)
        Me.PanelControl3.Controls.Add(Me.Label20)
        Me.PanelControl3.Controls.Add(Me.Label24)
        Me.PanelControl3.Controls.Add(Me.Label19)
        Me.PanelControl3.Controls.Add(Me.Label23)
        Me.PanelControl3.Controls.Add(Me.TbxMakerCode)
        Me.PanelControl3.Controls.Add(Me.Label17)
        Me.PanelControl3.Controls.Add(Me.TbxLCNo)
        Me.PanelControl3.Controls.Add(Me.Label16)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.TbxInNo)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 245)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'ChkInFlag
        '
        Me.ChkInFlag.Location = New System.Drawing.Point(125, 19)
        Me.ChkInFlag.Name = "ChkInFlag"
        Me.ChkInFlag.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ChkInFlag.Properties.Appearance.Options.UseBackColor = True
        Me.ChkInFlag.Properties.Caption = "Yes"
        Me.ChkInFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkInFlag.TabIndex = 0
        '
        'TbxCertiDate
        '
        Me.TbxCertiDate.EnterMoveNextControl = True
        Me.TbxCertiDate.Location = New System.Drawing.Point(384, 159)
        Me.TbxCertiDate.Name = "TbxCertiDate"
        Me.TbxCertiDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCertiDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCertiDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCertiDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxCertiDate.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(272, 163)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 16)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Certificate Date :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxWLDate
        '
        Me.TbxWLDate.EnterMoveNextControl = True
        Me.TbxWLDate.Location = New System.Drawing.Point(384, 95)
        Me.TbxWLDate.Name = "TbxWLDate"
        Me.TbxWLDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWLDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWLDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWLDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxWLDate.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(272, 99)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 16)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "WL Date :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInDate
        '
        Me.TbxInDate.EnterMoveNextControl = True
        Me.TbxInDate.Location = New System.Drawing.Point(638, 16)
        Me.TbxInDate.Name = "TbxInDate"
        Me.TbxInDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInDate.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(526, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 16)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "IN Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGrade
        '
        Me.TbxGrade.EnterMoveNextControl = True
        Me.TbxGrade.Location = New System.Drawing.Point(638, 94)
        Me.TbxGrade.Name = "TbxGrade"
        Me.TbxGrade.Size = New System.Drawing.Size(116, 20)
        Me.TbxGrade.TabIndex = 11
        '
        'TbxHeatNo
        '
        Me.TbxHeatNo.EnterMoveNextControl = True
        Me.TbxHeatNo.Location = New System.Drawing.Point(638, 69)
        Me.TbxHeatNo.Name = "TbxHeatNo"
        Me.TbxHeatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxHeatNo.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(547, 98)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Grade :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxContractNo
        '
        Me.TbxContractNo.EnterMoveNextControl = True
        Me.TbxContractNo.Location = New System.Drawing.Point(638, 43)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(547, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Heat No. :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(547, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Contract No. :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCoilNo
        '
        Me.TbxCoilNo.EnterMoveNextControl = True
        Me.TbxCoilNo.Location = New System.Drawing.Point(384, 69)
        Me.TbxCoilNo.Name = "TbxCoilNo"
        Me.TbxCoilNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCoilNo.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(293, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Coil No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInType
        '
        Me.TbxInType.EnterMoveNextControl = True
        Me.TbxInType.Location = New System.Drawing.Point(384, 17)
        Me.TbxInType.Name = "TbxInType"
        Me.TbxInType.Size = New System.Drawing.Size(116, 20)
        Me.TbxInType.TabIndex = 1
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.EnterMoveNextControl = True
        Me.TbxOrderNo.Location = New System.Drawing.Point(384, 43)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 4
        '
        'TbxUnitPriceJPY
        '
        Me.TbxUnitPriceJPY.EnterMoveNextControl = True
        Me.TbxUnitPriceJPY.Location = New System.Drawing.Point(384, 185)
        Me.TbxUnitPriceJPY.Name = "TbxUnitPriceJPY"
        Me.TbxUnitPriceJPY.Size = New System.Drawing.Size(75, 20)
        Me.TbxUnitPriceJPY.TabIndex = 17
        '
        'TbxUnitPriceUSD
        '
        Me.TbxUnitPriceUSD.EnterMoveNextControl = True
        Me.TbxUnitPriceUSD.Location = New System.Drawing.Point(259, 185)
        Me.TbxUnitPriceUSD.Name = "TbxUnitPriceUSD"
        Me.TbxUnitPriceUSD.Size = New System.Drawing.Size(75, 20)
        Me.TbxUnitPriceUSD.TabIndex = 16
        '
        'TbxUnitPriceTHB
        '
        Me.TbxUnitPriceTHB.EnterMoveNextControl = True
        Me.TbxUnitPriceTHB.Location = New System.Drawing.Point(127, 185)
        Me.TbxUnitPriceTHB.Name = "TbxUnitPriceTHB"
        Me.TbxUnitPriceTHB.Size = New System.Drawing.Size(75, 20)
        Me.TbxUnitPriceTHB.TabIndex = 15
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(465, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "JPY"
        '
        'TbxImportType
        '
        Me.TbxImportType.EnterMoveNextControl = True
        Me.TbxImportType.Location = New System.Drawing.Point(384, 211)
        Me.TbxImportType.Name = "TbxImportType"
        Me.TbxImportType.Size = New System.Drawing.Size(116, 20)
        Me.TbxImportType.TabIndex = 19
        '
        'TbxJISNo
        '
        Me.TbxJISNo.EnterMoveNextControl = True
        Me.TbxJISNo.Location = New System.Drawing.Point(127, 211)
        Me.TbxJISNo.Name = "TbxJISNo"
        Me.TbxJISNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJISNo.TabIndex = 18
        '
        'TbxCertiNo
        '
        Me.TbxCertiNo.EnterMoveNextControl = True
        Me.TbxCertiNo.Location = New System.Drawing.Point(127, 159)
        Me.TbxCertiNo.Name = "TbxCertiNo"
        Me.TbxCertiNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCertiNo.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(340, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 16)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "USD"
        '
        'TbxVesselName
        '
        Me.TbxVesselName.EnterMoveNextControl = True
        Me.TbxVesselName.Location = New System.Drawing.Point(127, 133)
        Me.TbxVesselName.Name = "TbxVesselName"
        Me.TbxVesselName.Size = New System.Drawing.Size(373, 20)
        Me.TbxVesselName.TabIndex = 12
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(208, 189)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "THB"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(293, 215)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Import Type :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(36, 189)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Unit Price :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(36, 215)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "JIS No. :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMakerCode
        '
        Me.TbxMakerCode.EnterMoveNextControl = True
        Me.TbxMakerCode.Location = New System.Drawing.Point(127, 94)
        Me.TbxMakerCode.Name = "TbxMakerCode"
        Me.TbxMakerCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMakerCode.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(36, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Certificate No. :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLCNo
        '
        Me.TbxLCNo.EnterMoveNextControl = True
        Me.TbxLCNo.Location = New System.Drawing.Point(127, 68)
        Me.TbxLCNo.Name = "TbxLCNo"
        Me.TbxLCNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxLCNo.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(36, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Vessel Name :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(293, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "IN Type :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(36, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Maker Code :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(293, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Order No. :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(36, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "LC No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInNo
        '
        Me.TbxInNo.EnterMoveNextControl = True
        Me.TbxInNo.Location = New System.Drawing.Point(127, 42)
        Me.TbxInNo.Name = "TbxInNo"
        Me.TbxInNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(36, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "IN No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(36, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "IN Flag :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl5.Controls.Add(Me.Label41)
        Me.PanelControl5.Controls.Add(Me.ChkRewindFlag)
        Me.PanelControl5.Controls.Add(Me.Label40)
        Me.PanelControl5.Controls.Add(Me.ChkOutFlag)
        Me.PanelControl5.Controls.Add(Me.Label25)
        Me.PanelControl5.Controls.Add(Me.TbxMatDate)
        Me.PanelControl5.Controls.Add(Me.Label46)
        Me.PanelControl5.Controls.Add(Me.TbxDODate)
        Me.PanelControl5.Controls.Add(Me.Label44)
        Me.PanelControl5.Controls.Add(Me.TbxOutDate)
        Me.PanelControl5.Controls.Add(Me.Label26)
        Me.PanelControl5.Controls.Add(Me.TbxRemark)
        Me.PanelControl5.Controls.Add(Me.TbxPRemainWt)
        Me.PanelControl5.Controls.Add(Me.TbxID)
        Me.PanelControl5.Controls.Add(Me.TbxRemainWt)
        Me.PanelControl5.Controls.Add(Me.TbxOrderWt)
        Me.PanelControl5.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl5.Controls.Add(Me.Label39)
        Me.PanelControl5.Controls.Add(Me.Label31)
        Me.PanelControl5.Controls.Add(Me.Label37)
        Me.PanelControl5.Controls.Add(Me.Label48)
        Me.PanelControl5.Controls.Add(Me.Label47)
        Me.PanelControl5.Controls.Add(Me.Label45)
        Me.PanelControl5.Controls.Add(Me.Label34)
        Me.PanelControl5.Controls.Add(Me.Label27)
        Me.PanelControl5.Controls.Add(Me.Label42)
        Me.PanelControl5.Controls.Add(Me.TbxPRemainQty)
        Me.PanelControl5.Controls.Add(Me.Label38)
        Me.PanelControl5.Controls.Add(Me.TbxOD)
        Me.PanelControl5.Controls.Add(Me.Label30)
        Me.PanelControl5.Controls.Add(Me.TbxRemainQty)
        Me.PanelControl5.Controls.Add(Me.Label36)
        Me.PanelControl5.Controls.Add(Me.TbxInQty)
        Me.PanelControl5.Controls.Add(Me.Label33)
        Me.PanelControl5.Controls.Add(Me.TbxInNo2)
        Me.PanelControl5.Controls.Add(Me.TbxWHCode)
        Me.PanelControl5.Controls.Add(Me.TbxDONo)
        Me.PanelControl5.Controls.Add(Me.TbxMatCode)
        Me.PanelControl5.Controls.Add(Me.Label32)
        Me.PanelControl5.Controls.Add(Me.Label28)
        Me.PanelControl5.Controls.Add(Me.Label43)
        Me.PanelControl5.Controls.Add(Me.TbxStArea)
        Me.PanelControl5.Controls.Add(Me.TbxHRB)
        Me.PanelControl5.Controls.Add(Me.Label29)
        Me.PanelControl5.Controls.Add(Me.TbxSize)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 254)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(843, 257)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(127, 171)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "Yes"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkConsignFlag.TabIndex = 15
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(36, 173)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 16)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Consign Flag :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkRewindFlag
        '
        Me.ChkRewindFlag.Location = New System.Drawing.Point(636, 145)
        Me.ChkRewindFlag.Name = "ChkRewindFlag"
        Me.ChkRewindFlag.Properties.Caption = "Yes"
        Me.ChkRewindFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkRewindFlag.TabIndex = 14
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(545, 147)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 16)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Rewind Flag :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkOutFlag
        '
        Me.ChkOutFlag.Location = New System.Drawing.Point(127, 15)
        Me.ChkOutFlag.Name = "ChkOutFlag"
        Me.ChkOutFlag.Properties.Caption = "Yes"
        Me.ChkOutFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkOutFlag.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(36, 17)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "OUT Flag :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatDate
        '
        Me.TbxMatDate.EnterMoveNextControl = True
        Me.TbxMatDate.Location = New System.Drawing.Point(638, 221)
        Me.TbxMatDate.Name = "TbxMatDate"
        Me.TbxMatDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxMatDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMatDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMatDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatDate.TabIndex = 22
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label46.Location = New System.Drawing.Point(526, 225)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(106, 16)
        Me.Label46.TabIndex = 11
        Me.Label46.Text = "Mat Date :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDODate
        '
        Me.TbxDODate.EnterMoveNextControl = True
        Me.TbxDODate.Location = New System.Drawing.Point(384, 195)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDODate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDODate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 18
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label44.Location = New System.Drawing.Point(272, 199)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(106, 16)
        Me.Label44.TabIndex = 11
        Me.Label44.Text = "DO Date :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutDate
        '
        Me.TbxOutDate.EnterMoveNextControl = True
        Me.TbxOutDate.Location = New System.Drawing.Point(384, 13)
        Me.TbxOutDate.Name = "TbxOutDate"
        Me.TbxOutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutDate.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.Location = New System.Drawing.Point(272, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 16)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "OUT Date :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(384, 169)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(370, 20)
        Me.TbxRemark.TabIndex = 16
        '
        'TbxPRemainWt
        '
        Me.TbxPRemainWt.EnterMoveNextControl = True
        Me.TbxPRemainWt.Location = New System.Drawing.Point(384, 143)
        Me.TbxPRemainWt.Name = "TbxPRemainWt"
        Me.TbxPRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxPRemainWt.TabIndex = 13
        '
        'TbxID
        '
        Me.TbxID.EnterMoveNextControl = True
        Me.TbxID.Location = New System.Drawing.Point(384, 65)
        Me.TbxID.Name = "TbxID"
        Me.TbxID.Size = New System.Drawing.Size(116, 20)
        Me.TbxID.TabIndex = 6
        '
        'TbxRemainWt
        '
        Me.TbxRemainWt.EnterMoveNextControl = True
        Me.TbxRemainWt.Location = New System.Drawing.Point(384, 117)
        Me.TbxRemainWt.Name = "TbxRemainWt"
        Me.TbxRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainWt.TabIndex = 11
        '
        'TbxOrderWt
        '
        Me.TbxOrderWt.EnterMoveNextControl = True
        Me.TbxOrderWt.Location = New System.Drawing.Point(384, 91)
        Me.TbxOrderWt.Name = "TbxOrderWt"
        Me.TbxOrderWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderWt.TabIndex = 8
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.EnterMoveNextControl = True
        Me.TbxMatSpec.Location = New System.Drawing.Point(384, 39)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 3
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(36, 147)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 16)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "P Remain Qty :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(36, 69)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 16)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "OD :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(36, 121)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(85, 16)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "Remain Qty :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(293, 225)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(85, 16)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "IN No.2 :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(36, 225)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(85, 16)
        Me.Label47.TabIndex = 9
        Me.Label47.Text = "WH Code :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(36, 199)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(85, 16)
        Me.Label45.TabIndex = 9
        Me.Label45.Text = "DO No. :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(36, 95)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 16)
        Me.Label34.TabIndex = 9
        Me.Label34.Text = "IN Qty :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(36, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Mat Code :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(293, 173)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 16)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Remark :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPRemainQty
        '
        Me.TbxPRemainQty.EnterMoveNextControl = True
        Me.TbxPRemainQty.Location = New System.Drawing.Point(127, 143)
        Me.TbxPRemainQty.Name = "TbxPRemainQty"
        Me.TbxPRemainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxPRemainQty.TabIndex = 12
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(293, 147)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 16)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "P Remain Wt :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOD
        '
        Me.TbxOD.EnterMoveNextControl = True
        Me.TbxOD.Location = New System.Drawing.Point(127, 65)
        Me.TbxOD.Name = "TbxOD"
        Me.TbxOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxOD.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(293, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 16)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "ID :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainQty
        '
        Me.TbxRemainQty.EnterMoveNextControl = True
        Me.TbxRemainQty.Location = New System.Drawing.Point(127, 117)
        Me.TbxRemainQty.Name = "TbxRemainQty"
        Me.TbxRemainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainQty.TabIndex = 10
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(293, 121)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 16)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Remain Wt :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInQty
        '
        Me.TbxInQty.EnterMoveNextControl = True
        Me.TbxInQty.Location = New System.Drawing.Point(127, 91)
        Me.TbxInQty.Name = "TbxInQty"
        Me.TbxInQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxInQty.TabIndex = 7
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(293, 95)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 9
        Me.Label33.Text = "Order Wt :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInNo2
        '
        Me.TbxInNo2.EnterMoveNextControl = True
        Me.TbxInNo2.Location = New System.Drawing.Point(384, 221)
        Me.TbxInNo2.Name = "TbxInNo2"
        Me.TbxInNo2.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo2.TabIndex = 21
        '
        'TbxWHCode
        '
        Me.TbxWHCode.EnterMoveNextControl = True
        Me.TbxWHCode.Location = New System.Drawing.Point(127, 221)
        Me.TbxWHCode.Name = "TbxWHCode"
        Me.TbxWHCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxWHCode.TabIndex = 20
        '
        'TbxDONo
        '
        Me.TbxDONo.EnterMoveNextControl = True
        Me.TbxDONo.Location = New System.Drawing.Point(127, 195)
        Me.TbxDONo.Name = "TbxDONo"
        Me.TbxDONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDONo.TabIndex = 17
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(127, 39)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(547, 95)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 16)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "ST Area :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(293, 43)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 16)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Mat Spec :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(547, 199)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(85, 16)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "MCP No. :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxStArea
        '
        Me.TbxStArea.EnterMoveNextControl = True
        Me.TbxStArea.Location = New System.Drawing.Point(638, 91)
        Me.TbxStArea.Name = "TbxStArea"
        Me.TbxStArea.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxStArea.Properties.Appearance.Options.UseBackColor = True
        Me.TbxStArea.Size = New System.Drawing.Size(116, 20)
        Me.TbxStArea.TabIndex = 9
        '
        'TbxHRB
        '
        Me.TbxHRB.EnterMoveNextControl = True
        Me.TbxHRB.Location = New System.Drawing.Point(638, 195)
        Me.TbxHRB.Name = "TbxHRB"
        Me.TbxHRB.Size = New System.Drawing.Size(116, 20)
        Me.TbxHRB.TabIndex = 19
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(547, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 16)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Size :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(638, 39)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 4
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxMAT_NO)
        Me.PanelControl2.Controls.Add(Me.TbxLastItem)
        Me.PanelControl2.Controls.Add(Me.Label35)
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
        Me.ChkCancelled.Location = New System.Drawing.Point(777, 15)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseBackColor = True
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "Cancelled"
        Me.ChkCancelled.Size = New System.Drawing.Size(80, 19)
        Me.ChkCancelled.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mat No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLastItem
        '
        Me.TbxLastItem.EnterMoveNextControl = True
        Me.TbxLastItem.Location = New System.Drawing.Point(647, 15)
        Me.TbxLastItem.Name = "TbxLastItem"
        Me.TbxLastItem.Size = New System.Drawing.Size(116, 20)
        Me.TbxLastItem.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(556, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 16)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Last Item :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnUpDate
        '
        Me.btnUpDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpDate.Appearance.Options.UseFont = True
        Me.btnUpDate.Location = New System.Drawing.Point(897, 518)
        Me.btnUpDate.Name = "btnUpDate"
        Me.btnUpDate.Size = New System.Drawing.Size(107, 41)
        Me.btnUpDate.TabIndex = 16
        Me.btnUpDate.Text = "UPDATE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 612)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 17
        Me.BtnClear.Text = "CLEAR"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(897, 565)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(107, 41)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "CANCEL"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'txtsql
        '
        Me.txtsql.Location = New System.Drawing.Point(1005, 706)
        Me.txtsql.Name = "txtsql"
        Me.txtsql.Size = New System.Drawing.Size(95, 20)
        Me.txtsql.TabIndex = 2
        Me.txtsql.Visible = False
        '
        'TbxMAT_NO
        '
        Me.TbxMAT_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxMAT_NO.Name = "TbxMAT_NO"
        Me.TbxMAT_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxMAT_NO.TabIndex = 0
        '
        'TALTAFEN07
        '
        Me.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.txtsql)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.btnUpDate)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "TALTAFEN07"
        Me.Text = "TALTAFEN07"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ChkInFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCertiDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUnitPriceJPY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUnitPriceUSD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUnitPriceTHB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxImportType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJISNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCertiNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVesselName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkRewindFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkOutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWHCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxStArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHRB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLastItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtsql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
