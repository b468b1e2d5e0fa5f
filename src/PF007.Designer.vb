<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF007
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
        Me.TbxMCLine = New DevExpress.XtraEditors.TextEdit
        Me.TbxPackNo = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxDOWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxMCCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatABV = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxDOQty = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.ChkChangeSpecFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkInvFlag = New DevExpress.XtraEditors.CheckEdit
        Me.ChkDOFlag = New DevExpress.XtraEditors.CheckEdit
        Me.TbxOutDate = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxDOType = New DevExpress.XtraEditors.TextEdit
        Me.TbxPartCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.RdoDOType = New DevExpress.XtraEditors.RadioGroup
        Me.Label32 = New System.Windows.Forms.Label
        Me.CboItemNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxDO_NO = New FenvoRix.TextBoxSearchPFRF
        Me.Label4 = New System.Windows.Forms.Label
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxMCLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDOWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatABV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDOQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ChkChangeSpecFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkInvFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDOFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDOType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.RdoDOType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboItemNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(PF007)   TRANSACTION DATA - DETAIL D/O"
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
        Me.PanelControl5.Controls.Add(Me.TbxMCLine)
        Me.PanelControl5.Controls.Add(Me.TbxPackNo)
        Me.PanelControl5.Controls.Add(Me.Label20)
        Me.PanelControl5.Controls.Add(Me.Label17)
        Me.PanelControl5.Controls.Add(Me.TbxDOWt)
        Me.PanelControl5.Controls.Add(Me.TbxMCCode)
        Me.PanelControl5.Controls.Add(Me.TbxMatABV)
        Me.PanelControl5.Controls.Add(Me.Label22)
        Me.PanelControl5.Controls.Add(Me.Label19)
        Me.PanelControl5.Controls.Add(Me.Label16)
        Me.PanelControl5.Controls.Add(Me.TbxDOQty)
        Me.PanelControl5.Controls.Add(Me.Label21)
        Me.PanelControl5.Controls.Add(Me.TbxSize)
        Me.PanelControl5.Controls.Add(Me.Label18)
        Me.PanelControl5.Controls.Add(Me.TbxMatCode)
        Me.PanelControl5.Controls.Add(Me.Label15)
        Me.PanelControl5.Controls.Add(Me.TbxMatNo)
        Me.PanelControl5.Controls.Add(Me.Label14)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 159)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(843, 142)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxMCLine
        '
        Me.TbxMCLine.EnterMoveNextControl = True
        Me.TbxMCLine.Location = New System.Drawing.Point(638, 68)
        Me.TbxMCLine.Name = "TbxMCLine"
        Me.TbxMCLine.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxMCLine.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMCLine.Size = New System.Drawing.Size(116, 20)
        Me.TbxMCLine.TabIndex = 6
        '
        'TbxPackNo
        '
        Me.TbxPackNo.EnterMoveNextControl = True
        Me.TbxPackNo.Location = New System.Drawing.Point(638, 42)
        Me.TbxPackNo.Name = "TbxPackNo"
        Me.TbxPackNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxPackNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPackNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackNo.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(547, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "MC Line :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(547, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Pack No. :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDOWt
        '
        Me.TbxDOWt.EnterMoveNextControl = True
        Me.TbxDOWt.Location = New System.Drawing.Point(384, 94)
        Me.TbxDOWt.Name = "TbxDOWt"
        Me.TbxDOWt.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxDOWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDOWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxDOWt.TabIndex = 8
        '
        'TbxMCCode
        '
        Me.TbxMCCode.EnterMoveNextControl = True
        Me.TbxMCCode.Location = New System.Drawing.Point(384, 68)
        Me.TbxMCCode.Name = "TbxMCCode"
        Me.TbxMCCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxMCCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMCCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMCCode.TabIndex = 5
        '
        'TbxMatABV
        '
        Me.TbxMatABV.EnterMoveNextControl = True
        Me.TbxMatABV.Location = New System.Drawing.Point(384, 42)
        Me.TbxMatABV.Name = "TbxMatABV"
        Me.TbxMatABV.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxMatABV.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatABV.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatABV.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(293, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "D/O Wt :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(293, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "MC Code :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(293, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Mat ABV :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDOQty
        '
        Me.TbxDOQty.EnterMoveNextControl = True
        Me.TbxDOQty.Location = New System.Drawing.Point(127, 94)
        Me.TbxDOQty.Name = "TbxDOQty"
        Me.TbxDOQty.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxDOQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDOQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxDOQty.TabIndex = 7
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(36, 98)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "D/O Qty :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(127, 68)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(36, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Size :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(127, 42)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxMatCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(36, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Mat Code :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatNo
        '
        Me.TbxMatNo.EnterMoveNextControl = True
        Me.TbxMatNo.Location = New System.Drawing.Point(127, 16)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxMatNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(36, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Mat No. :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.ChkChangeSpecFlag)
        Me.PanelControl3.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl3.Controls.Add(Me.ChkInvFlag)
        Me.PanelControl3.Controls.Add(Me.ChkDOFlag)
        Me.PanelControl3.Controls.Add(Me.TbxOutDate)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.TbxDODate)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.TbxDOType)
        Me.PanelControl3.Controls.Add(Me.TbxPartCode)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 150)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'ChkChangeSpecFlag
        '
        Me.ChkChangeSpecFlag.Location = New System.Drawing.Point(382, 93)
        Me.ChkChangeSpecFlag.Name = "ChkChangeSpecFlag"
        Me.ChkChangeSpecFlag.Properties.Caption = "Yes"
        Me.ChkChangeSpecFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkChangeSpecFlag.TabIndex = 8
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(636, 41)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "Yes"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsignFlag.TabIndex = 3
        '
        'ChkInvFlag
        '
        Me.ChkInvFlag.Location = New System.Drawing.Point(382, 41)
        Me.ChkInvFlag.Name = "ChkInvFlag"
        Me.ChkInvFlag.Properties.Caption = "Yes"
        Me.ChkInvFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkInvFlag.TabIndex = 2
        '
        'ChkDOFlag
        '
        Me.ChkDOFlag.Location = New System.Drawing.Point(125, 41)
        Me.ChkDOFlag.Name = "ChkDOFlag"
        Me.ChkDOFlag.Properties.Caption = "Yes"
        Me.ChkDOFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkDOFlag.TabIndex = 1
        '
        'TbxOutDate
        '
        Me.TbxOutDate.EnterMoveNextControl = True
        Me.TbxOutDate.Location = New System.Drawing.Point(384, 65)
        Me.TbxOutDate.Name = "TbxOutDate"
        Me.TbxOutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutDate.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(272, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "OUT Date :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDODate
        '
        Me.TbxDODate.EnterMoveNextControl = True
        Me.TbxDODate.Location = New System.Drawing.Point(127, 65)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxDODate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDODate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDODate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDODate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(273, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 17)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Change Spec Flag :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 16)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "D/O Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(547, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Consign Flag :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDOType
        '
        Me.TbxDOType.EnterMoveNextControl = True
        Me.TbxDOType.Location = New System.Drawing.Point(127, 15)
        Me.TbxDOType.Name = "TbxDOType"
        Me.TbxDOType.Size = New System.Drawing.Size(116, 20)
        Me.TbxDOType.TabIndex = 0
        '
        'TbxPartCode
        '
        Me.TbxPartCode.EnterMoveNextControl = True
        Me.TbxPartCode.Location = New System.Drawing.Point(127, 91)
        Me.TbxPartCode.Name = "TbxPartCode"
        Me.TbxPartCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxPartCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPartCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxPartCode.TabIndex = 7
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(638, 65)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(36, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "D/O Type :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(36, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Part Code :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(293, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "INV Flag :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(547, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Cust Code :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(36, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "D/O Flag :"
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
        Me.PanelControl2.Controls.Add(Me.RdoDOType)
        Me.PanelControl2.Controls.Add(Me.Label32)
        Me.PanelControl2.Controls.Add(Me.CboItemNo)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxDO_NO)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'RdoDOType
        '
        Me.RdoDOType.Location = New System.Drawing.Point(569, 6)
        Me.RdoDOType.Name = "RdoDOType"
        Me.RdoDOType.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoDOType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdoDOType.Properties.Appearance.Options.UseBackColor = True
        Me.RdoDOType.Properties.Appearance.Options.UseFont = True
        Me.RdoDOType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoDOType.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.RdoDOType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "D/O"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Internal D/O")})
        Me.RdoDOType.Size = New System.Drawing.Size(110, 43)
        Me.RdoDOType.TabIndex = 2
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label32.Location = New System.Drawing.Point(457, 18)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(106, 16)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "DO Type :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboItemNo
        '
        Me.CboItemNo.Location = New System.Drawing.Point(393, 14)
        Me.CboItemNo.Name = "CboItemNo"
        Me.CboItemNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboItemNo.Properties.Appearance.Options.UseFont = True
        Me.CboItemNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboItemNo.Size = New System.Drawing.Size(58, 22)
        Me.CboItemNo.TabIndex = 1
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
        Me.Label1.Text = "D/O No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDO_NO
        '
        Me.TbxDO_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxDO_NO.Name = "TbxDO_NO"
        Me.TbxDO_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxDO_NO.TabIndex = 0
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
        'PF007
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
        Me.Name = "PF007"
        Me.Text = "PF007"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxMCLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDOWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatABV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDOQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ChkChangeSpecFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkInvFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDOFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDOType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.RdoDOType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboItemNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CboItemNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxDO_NO As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RdoDOType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkConsignFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkInvFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkDOFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxOutDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxDOType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPartCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxMCLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPackNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TbxDOWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMCCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatABV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxDOQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ChkChangeSpecFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
