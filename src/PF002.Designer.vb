<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF002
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
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label41 = New System.Windows.Forms.Label
        Me.ChkOutFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkInFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxOutDate = New DevExpress.XtraEditors.TextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.TbxInDate = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxMakerCode = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxInNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxScrap = New DevExpress.XtraEditors.TextEdit
        Me.TbxOutMC = New DevExpress.XtraEditors.TextEdit
        Me.TbxWHCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxAdjustWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxOutType = New DevExpress.XtraEditors.TextEdit
        Me.TbxOutNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxOutWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxBFWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxInWt = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.TbxInType = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxOutQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxBFQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxInQty = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxInMC = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxGrade = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.CboItemNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.Label32 = New System.Windows.Forms.Label
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxMAT_NO = New FenvoRix.TextBoxSearchPFRF
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkOutFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkInFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWHCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAdjustWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBFWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBFQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CboItemNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(PF002)   TRANSACTION DATA - MASTER COIL USAGE"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl3)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(12, 114)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(878, 533)
        Me.XtraScrollableControl1.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl3.Controls.Add(Me.Label41)
        Me.PanelControl3.Controls.Add(Me.ChkOutFlag)
        Me.PanelControl3.Controls.Add(Me.ChkInFlag)
        Me.PanelControl3.Controls.Add(Me.TbxDODate)
        Me.PanelControl3.Controls.Add(Me.Label30)
        Me.PanelControl3.Controls.Add(Me.TbxOutDate)
        Me.PanelControl3.Controls.Add(Me.Label28)
        Me.PanelControl3.Controls.Add(Me.TbxInDate)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.TbxMakerCode)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.TbxInNo)
        Me.PanelControl3.Controls.Add(Me.TbxScrap)
        Me.PanelControl3.Controls.Add(Me.TbxOutMC)
        Me.PanelControl3.Controls.Add(Me.TbxWHCode)
        Me.PanelControl3.Controls.Add(Me.TbxAdjustWt)
        Me.PanelControl3.Controls.Add(Me.TbxOutType)
        Me.PanelControl3.Controls.Add(Me.TbxJobNo)
        Me.PanelControl3.Controls.Add(Me.TbxOutNo)
        Me.PanelControl3.Controls.Add(Me.TbxRemainWt)
        Me.PanelControl3.Controls.Add(Me.TbxOutWt)
        Me.PanelControl3.Controls.Add(Me.TbxBFWt)
        Me.PanelControl3.Controls.Add(Me.TbxInWt)
        Me.PanelControl3.Controls.Add(Me.Label27)
        Me.PanelControl3.Controls.Add(Me.Label31)
        Me.PanelControl3.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl3.Controls.Add(Me.Label29)
        Me.PanelControl3.Controls.Add(Me.Label25)
        Me.PanelControl3.Controls.Add(Me.Label26)
        Me.PanelControl3.Controls.Add(Me.Label32)
        Me.PanelControl3.Controls.Add(Me.TbxSize)
        Me.PanelControl3.Controls.Add(Me.Label24)
        Me.PanelControl3.Controls.Add(Me.TbxInType)
        Me.PanelControl3.Controls.Add(Me.Label22)
        Me.PanelControl3.Controls.Add(Me.Label20)
        Me.PanelControl3.Controls.Add(Me.Label18)
        Me.PanelControl3.Controls.Add(Me.Label16)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.TbxRemainQty)
        Me.PanelControl3.Controls.Add(Me.TbxOutQty)
        Me.PanelControl3.Controls.Add(Me.TbxBFQty)
        Me.PanelControl3.Controls.Add(Me.TbxInQty)
        Me.PanelControl3.Controls.Add(Me.Label21)
        Me.PanelControl3.Controls.Add(Me.TbxMatCode)
        Me.PanelControl3.Controls.Add(Me.Label19)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.Label17)
        Me.PanelControl3.Controls.Add(Me.TbxInMC)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.TbxGrade)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label23)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 338)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(384, 272)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "Yes"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkConsignFlag.TabIndex = 25
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(293, 274)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(85, 16)
        Me.Label41.TabIndex = 13
        Me.Label41.Text = "Consign Flag :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkOutFlag
        '
        Me.ChkOutFlag.Location = New System.Drawing.Point(125, 220)
        Me.ChkOutFlag.Name = "ChkOutFlag"
        Me.ChkOutFlag.Properties.Caption = "Yes"
        Me.ChkOutFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkOutFlag.TabIndex = 18
        '
        'ChkInFlag
        '
        Me.ChkInFlag.Location = New System.Drawing.Point(382, 36)
        Me.ChkInFlag.Name = "ChkInFlag"
        Me.ChkInFlag.Properties.Caption = "Yes"
        Me.ChkInFlag.Size = New System.Drawing.Size(75, 19)
        Me.ChkInFlag.TabIndex = 2
        '
        'TbxDODate
        '
        Me.TbxDODate.EnterMoveNextControl = True
        Me.TbxDODate.Location = New System.Drawing.Point(638, 270)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDODate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDODate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 26
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(526, 274)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(106, 16)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "DO Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutDate
        '
        Me.TbxOutDate.EnterMoveNextControl = True
        Me.TbxOutDate.Location = New System.Drawing.Point(127, 244)
        Me.TbxOutDate.Name = "TbxOutDate"
        Me.TbxOutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutDate.TabIndex = 21
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.Location = New System.Drawing.Point(15, 248)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 16)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "OUT Date :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInDate
        '
        Me.TbxInDate.EnterMoveNextControl = True
        Me.TbxInDate.Location = New System.Drawing.Point(384, 60)
        Me.TbxInDate.Name = "TbxInDate"
        Me.TbxInDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInDate.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(272, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "IN Date :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMakerCode
        '
        Me.TbxMakerCode.EnterMoveNextControl = True
        Me.TbxMakerCode.Location = New System.Drawing.Point(127, 10)
        Me.TbxMakerCode.Name = "TbxMakerCode"
        Me.TbxMakerCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMakerCode.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(36, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Maker Code :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInNo
        '
        Me.TbxInNo.EnterMoveNextControl = True
        Me.TbxInNo.Location = New System.Drawing.Point(638, 37)
        Me.TbxInNo.Name = "TbxInNo"
        Me.TbxInNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo.TabIndex = 3
        '
        'TbxScrap
        '
        Me.TbxScrap.EnterMoveNextControl = True
        Me.TbxScrap.Location = New System.Drawing.Point(638, 244)
        Me.TbxScrap.Name = "TbxScrap"
        Me.TbxScrap.Size = New System.Drawing.Size(116, 20)
        Me.TbxScrap.TabIndex = 23
        '
        'TbxOutMC
        '
        Me.TbxOutMC.EnterMoveNextControl = True
        Me.TbxOutMC.Location = New System.Drawing.Point(638, 218)
        Me.TbxOutMC.Name = "TbxOutMC"
        Me.TbxOutMC.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutMC.TabIndex = 20
        '
        'TbxWHCode
        '
        Me.TbxWHCode.EnterMoveNextControl = True
        Me.TbxWHCode.Location = New System.Drawing.Point(127, 296)
        Me.TbxWHCode.Name = "TbxWHCode"
        Me.TbxWHCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxWHCode.TabIndex = 27
        '
        'TbxAdjustWt
        '
        Me.TbxAdjustWt.EnterMoveNextControl = True
        Me.TbxAdjustWt.Location = New System.Drawing.Point(127, 270)
        Me.TbxAdjustWt.Name = "TbxAdjustWt"
        Me.TbxAdjustWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxAdjustWt.TabIndex = 24
        '
        'TbxOutType
        '
        Me.TbxOutType.EnterMoveNextControl = True
        Me.TbxOutType.Location = New System.Drawing.Point(384, 244)
        Me.TbxOutType.Name = "TbxOutType"
        Me.TbxOutType.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutType.TabIndex = 22
        '
        'TbxOutNo
        '
        Me.TbxOutNo.EnterMoveNextControl = True
        Me.TbxOutNo.Location = New System.Drawing.Point(384, 218)
        Me.TbxOutNo.Name = "TbxOutNo"
        Me.TbxOutNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutNo.TabIndex = 19
        '
        'TbxRemainWt
        '
        Me.TbxRemainWt.EnterMoveNextControl = True
        Me.TbxRemainWt.Location = New System.Drawing.Point(384, 192)
        Me.TbxRemainWt.Name = "TbxRemainWt"
        Me.TbxRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainWt.TabIndex = 17
        '
        'TbxOutWt
        '
        Me.TbxOutWt.EnterMoveNextControl = True
        Me.TbxOutWt.Location = New System.Drawing.Point(384, 166)
        Me.TbxOutWt.Name = "TbxOutWt"
        Me.TbxOutWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutWt.TabIndex = 15
        '
        'TbxBFWt
        '
        Me.TbxBFWt.EnterMoveNextControl = True
        Me.TbxBFWt.Location = New System.Drawing.Point(384, 140)
        Me.TbxBFWt.Name = "TbxBFWt"
        Me.TbxBFWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxBFWt.TabIndex = 13
        '
        'TbxInWt
        '
        Me.TbxInWt.EnterMoveNextControl = True
        Me.TbxInWt.Location = New System.Drawing.Point(384, 114)
        Me.TbxInWt.Name = "TbxInWt"
        Me.TbxInWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxInWt.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(547, 248)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "Scrap :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(36, 300)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 16)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "WH Code :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.EnterMoveNextControl = True
        Me.TbxMatSpec.Location = New System.Drawing.Point(384, 88)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 8
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(36, 274)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 16)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Adjust Wt :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(547, 222)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "OUT MC :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(293, 248)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "OUT Type :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(638, 88)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 9
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(293, 222)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "OUT No. :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInType
        '
        Me.TbxInType.EnterMoveNextControl = True
        Me.TbxInType.Location = New System.Drawing.Point(638, 63)
        Me.TbxInType.Name = "TbxInType"
        Me.TbxInType.Size = New System.Drawing.Size(116, 20)
        Me.TbxInType.TabIndex = 6
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(293, 196)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Remain Wt :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(293, 170)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Out Wt :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(293, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "BF Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(293, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "IN Wt :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(293, 92)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Mat Spec :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainQty
        '
        Me.TbxRemainQty.EnterMoveNextControl = True
        Me.TbxRemainQty.Location = New System.Drawing.Point(127, 192)
        Me.TbxRemainQty.Name = "TbxRemainQty"
        Me.TbxRemainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainQty.TabIndex = 16
        '
        'TbxOutQty
        '
        Me.TbxOutQty.EnterMoveNextControl = True
        Me.TbxOutQty.Location = New System.Drawing.Point(127, 166)
        Me.TbxOutQty.Name = "TbxOutQty"
        Me.TbxOutQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutQty.TabIndex = 14
        '
        'TbxBFQty
        '
        Me.TbxBFQty.EnterMoveNextControl = True
        Me.TbxBFQty.Location = New System.Drawing.Point(127, 140)
        Me.TbxBFQty.Name = "TbxBFQty"
        Me.TbxBFQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxBFQty.TabIndex = 12
        '
        'TbxInQty
        '
        Me.TbxInQty.EnterMoveNextControl = True
        Me.TbxInQty.Location = New System.Drawing.Point(127, 114)
        Me.TbxInQty.Name = "TbxInQty"
        Me.TbxInQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxInQty.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(36, 196)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Remain Qty :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(127, 88)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 7
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(36, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Out Qty :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(547, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Size :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(36, 144)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "BF Qty :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInMC
        '
        Me.TbxInMC.EnterMoveNextControl = True
        Me.TbxInMC.Location = New System.Drawing.Point(127, 62)
        Me.TbxInMC.Name = "TbxInMC"
        Me.TbxInMC.Size = New System.Drawing.Size(116, 20)
        Me.TbxInMC.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(36, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "IN Qty :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(547, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "IN Type :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(36, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Mat Code :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGrade
        '
        Me.TbxGrade.EnterMoveNextControl = True
        Me.TbxGrade.Location = New System.Drawing.Point(127, 36)
        Me.TbxGrade.Name = "TbxGrade"
        Me.TbxGrade.Size = New System.Drawing.Size(116, 20)
        Me.TbxGrade.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(36, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "IN MC :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(547, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "IN No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(36, 221)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "OUT Flag :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(36, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Grade :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(293, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "IN Flag :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.PanelControl2.Controls.Add(Me.CboItemNo)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxMAT_NO)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'CboItemNo
        '
        Me.CboItemNo.Location = New System.Drawing.Point(393, 14)
        Me.CboItemNo.Name = "CboItemNo"
        Me.CboItemNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboItemNo.Properties.Appearance.Options.UseFont = True
        Me.CboItemNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboItemNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboItemNo.Size = New System.Drawing.Size(58, 22)
        Me.CboItemNo.TabIndex = 1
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
        Me.ChkCancelled.Size = New System.Drawing.Size(84, 21)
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
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(302, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Item No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(293, 300)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(85, 16)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Job No. :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxJobNo
        '
        Me.TbxJobNo.EnterMoveNextControl = True
        Me.TbxJobNo.Location = New System.Drawing.Point(384, 296)
        Me.TbxJobNo.Name = "TbxJobNo"
        Me.TbxJobNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobNo.TabIndex = 28
        '
        'TbxMAT_NO
        '
        Me.TbxMAT_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxMAT_NO.Name = "TbxMAT_NO"
        Me.TbxMAT_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxMAT_NO.TabIndex = 0
        '
        'PF002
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
        Me.Name = "PF002"
        Me.Text = "PF002"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkOutFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkInFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWHCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAdjustWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBFWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBFQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CboItemNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TbxMAT_NO As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents ChkInFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxInDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxMakerCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxInNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxInType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxInMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TbxGrade As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CboItemNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkOutFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TbxOutDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TbxScrap As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOutMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAdjustWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOutType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOutNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRemainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOutWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBFWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxInWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxRemainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOutQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBFQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxInQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ChkConsignFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TbxWHCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxJobNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label32 As System.Windows.Forms.Label
End Class
