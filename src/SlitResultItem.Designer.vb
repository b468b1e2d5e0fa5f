Partial Class SlitResultItem
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PnlTM = New DevExpress.XtraEditors.PanelControl
        Me.SpnCutWTM = New DevExpress.XtraEditors.SpinEdit
        Me.TbxWidthTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliPcTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxTempMatNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxODTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxIDTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxSizeTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliWtTM = New DevExpress.XtraEditors.TextEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxGainPcTM = New DevExpress.XtraEditors.TextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TbxPcWtTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainWtTM = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.PnlCFG = New DevExpress.XtraEditors.PanelControl
        Me.SpnCutWCFG = New DevExpress.XtraEditors.SpinEdit
        Me.TbxSizeCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliPcCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxPriceCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliWtCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxIDCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxODCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainPcCFG = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.TbxGainWtCFG = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LblPriceType = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.CboCustPoNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.LuePartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.CboResultAs = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.PnlNFG = New DevExpress.XtraEditors.PanelControl
        Me.SpnCutWNFG = New DevExpress.XtraEditors.SpinEdit
        Me.TbxWidthNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliPcNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliWtNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxODNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxIDNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxSizeNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainPcNFG = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxGainWtNFG = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PnlKFG = New DevExpress.XtraEditors.PanelControl
        Me.SpnCutWKFG = New DevExpress.XtraEditors.SpinEdit
        Me.tbxSizeKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliPcKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliWtKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxIDKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxODKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainPCKFG = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.TbxGainWtKFG = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.luePartCodeKFG = New DevExpress.XtraEditors.LookUpEdit
        CType(Me.PnlTM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTM.SuspendLayout()
        CType(Me.SpnCutWTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWidthTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliPcTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTempMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxODTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIDTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSizeTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliWtTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPcTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPcWtTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlCFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCFG.SuspendLayout()
        CType(Me.SpnCutWCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSizeCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliPcCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPriceCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliWtCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIDCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxODCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPcCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboResultAs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlNFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlNFG.SuspendLayout()
        CType(Me.SpnCutWNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWidthNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliPcNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliWtNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxODNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIDNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSizeNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPcNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlKFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlKFG.SuspendLayout()
        CType(Me.SpnCutWKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxSizeKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliPcKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliWtKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIDKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxODKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPCKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.luePartCodeKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlTM
        '
        Me.PnlTM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlTM.Controls.Add(Me.SpnCutWTM)
        Me.PnlTM.Controls.Add(Me.TbxWidthTM)
        Me.PnlTM.Controls.Add(Me.TbxUseLTM)
        Me.PnlTM.Controls.Add(Me.TbxDeliPcTM)
        Me.PnlTM.Controls.Add(Me.TbxTempMatNo)
        Me.PnlTM.Controls.Add(Me.TbxODTM)
        Me.PnlTM.Controls.Add(Me.TbxIDTM)
        Me.PnlTM.Controls.Add(Me.TbxSizeTM)
        Me.PnlTM.Controls.Add(Me.TbxDeliWtTM)
        Me.PnlTM.Controls.Add(Me.Label31)
        Me.PnlTM.Controls.Add(Me.Label18)
        Me.PnlTM.Controls.Add(Me.Label22)
        Me.PnlTM.Controls.Add(Me.TbxGainPcTM)
        Me.PnlTM.Controls.Add(Me.Label28)
        Me.PnlTM.Controls.Add(Me.Label35)
        Me.PnlTM.Controls.Add(Me.Label24)
        Me.PnlTM.Controls.Add(Me.TbxPcWtTM)
        Me.PnlTM.Controls.Add(Me.TbxGainWtTM)
        Me.PnlTM.Controls.Add(Me.Label20)
        Me.PnlTM.Controls.Add(Me.Label13)
        Me.PnlTM.Controls.Add(Me.Label32)
        Me.PnlTM.Controls.Add(Me.Label21)
        Me.PnlTM.Controls.Add(Me.Label14)
        Me.PnlTM.Controls.Add(Me.Label19)
        Me.PnlTM.Location = New System.Drawing.Point(133, 92)
        Me.PnlTM.Name = "PnlTM"
        Me.PnlTM.Size = New System.Drawing.Size(771, 45)
        Me.PnlTM.TabIndex = 3
        Me.PnlTM.Text = "PanelControl2"
        Me.PnlTM.Visible = False
        '
        'SpnCutWTM
        '
        Me.SpnCutWTM.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWTM.EnterMoveNextControl = True
        Me.SpnCutWTM.Location = New System.Drawing.Point(279, 20)
        Me.SpnCutWTM.Name = "SpnCutWTM"
        Me.SpnCutWTM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnCutWTM.Properties.Mask.EditMask = "d"
        Me.SpnCutWTM.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpnCutWTM.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWTM.Size = New System.Drawing.Size(39, 20)
        Me.SpnCutWTM.TabIndex = 3
        '
        'TbxWidthTM
        '
        Me.TbxWidthTM.EnterMoveNextControl = True
        Me.TbxWidthTM.Location = New System.Drawing.Point(98, 20)
        Me.TbxWidthTM.Name = "TbxWidthTM"
        Me.TbxWidthTM.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.TbxWidthTM.Properties.Mask.EditMask = "(\d)+(\.\d\d)?"
        Me.TbxWidthTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWidthTM.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWidthTM.Size = New System.Drawing.Size(86, 20)
        Me.TbxWidthTM.TabIndex = 1
        '
        'TbxUseLTM
        '
        Me.TbxUseLTM.EnterMoveNextControl = True
        Me.TbxUseLTM.Location = New System.Drawing.Point(320, 20)
        Me.TbxUseLTM.Name = "TbxUseLTM"
        Me.TbxUseLTM.Properties.Mask.EditMask = "f2"
        Me.TbxUseLTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLTM.Size = New System.Drawing.Size(60, 20)
        Me.TbxUseLTM.TabIndex = 4
        '
        'TbxDeliPcTM
        '
        Me.TbxDeliPcTM.EnterMoveNextControl = True
        Me.TbxDeliPcTM.Location = New System.Drawing.Point(637, 20)
        Me.TbxDeliPcTM.Name = "TbxDeliPcTM"
        Me.TbxDeliPcTM.Properties.Mask.EditMask = "d"
        Me.TbxDeliPcTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDeliPcTM.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliPcTM.TabIndex = 8
        Me.TbxDeliPcTM.Visible = False
        '
        'TbxTempMatNo
        '
        Me.TbxTempMatNo.Location = New System.Drawing.Point(5, 20)
        Me.TbxTempMatNo.Name = "TbxTempMatNo"
        Me.TbxTempMatNo.Properties.ReadOnly = True
        Me.TbxTempMatNo.Size = New System.Drawing.Size(90, 20)
        Me.TbxTempMatNo.TabIndex = 0
        Me.TbxTempMatNo.TabStop = False
        '
        'TbxODTM
        '
        Me.TbxODTM.Location = New System.Drawing.Point(423, 20)
        Me.TbxODTM.Name = "TbxODTM"
        Me.TbxODTM.Properties.ReadOnly = True
        Me.TbxODTM.Size = New System.Drawing.Size(36, 20)
        Me.TbxODTM.TabIndex = 5
        Me.TbxODTM.TabStop = False
        '
        'TbxIDTM
        '
        Me.TbxIDTM.EnterMoveNextControl = True
        Me.TbxIDTM.Location = New System.Drawing.Point(383, 20)
        Me.TbxIDTM.Name = "TbxIDTM"
        Me.TbxIDTM.Properties.Mask.EditMask = "d"
        Me.TbxIDTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIDTM.Size = New System.Drawing.Size(36, 20)
        Me.TbxIDTM.TabIndex = 5
        '
        'TbxSizeTM
        '
        Me.TbxSizeTM.Location = New System.Drawing.Point(187, 20)
        Me.TbxSizeTM.Name = "TbxSizeTM"
        Me.TbxSizeTM.Properties.ReadOnly = True
        Me.TbxSizeTM.Size = New System.Drawing.Size(90, 20)
        Me.TbxSizeTM.TabIndex = 2
        Me.TbxSizeTM.TabStop = False
        '
        'TbxDeliWtTM
        '
        Me.TbxDeliWtTM.Location = New System.Drawing.Point(701, 20)
        Me.TbxDeliWtTM.Name = "TbxDeliWtTM"
        Me.TbxDeliWtTM.Properties.ReadOnly = True
        Me.TbxDeliWtTM.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliWtTM.TabIndex = 9
        Me.TbxDeliWtTM.TabStop = False
        Me.TbxDeliWtTM.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label31.Location = New System.Drawing.Point(319, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 13)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Use L"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(186, 4)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Size"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(98, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Width"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGainPcTM
        '
        Me.TbxGainPcTM.Location = New System.Drawing.Point(462, 20)
        Me.TbxGainPcTM.Name = "TbxGainPcTM"
        Me.TbxGainPcTM.Properties.ReadOnly = True
        Me.TbxGainPcTM.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPcTM.TabIndex = 6
        Me.TbxGainPcTM.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.Location = New System.Drawing.Point(422, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "OD"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label35.Location = New System.Drawing.Point(382, 4)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(18, 13)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "ID"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.Location = New System.Drawing.Point(278, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "Cut W"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPcWtTM
        '
        Me.TbxPcWtTM.Location = New System.Drawing.Point(573, 20)
        Me.TbxPcWtTM.Name = "TbxPcWtTM"
        Me.TbxPcWtTM.Properties.ReadOnly = True
        Me.TbxPcWtTM.Size = New System.Drawing.Size(62, 20)
        Me.TbxPcWtTM.TabIndex = 7
        Me.TbxPcWtTM.TabStop = False
        '
        'TbxGainWtTM
        '
        Me.TbxGainWtTM.Location = New System.Drawing.Point(516, 20)
        Me.TbxGainWtTM.Name = "TbxGainWtTM"
        Me.TbxGainWtTM.Properties.ReadOnly = True
        Me.TbxGainWtTM.Size = New System.Drawing.Size(54, 20)
        Me.TbxGainWtTM.TabIndex = 7
        Me.TbxGainWtTM.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label20.Location = New System.Drawing.Point(5, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 13)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Temp Mat No."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(461, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Gain PC"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label32.Location = New System.Drawing.Point(572, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "PC Wt"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(636, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 13)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Delivery PC"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label21.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(515, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Gain Wt"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(700, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Delivery Wt"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label19.Visible = False
        '
        'PnlCFG
        '
        Me.PnlCFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlCFG.Controls.Add(Me.SpnCutWCFG)
        Me.PnlCFG.Controls.Add(Me.TbxSizeCFG)
        Me.PnlCFG.Controls.Add(Me.TbxUseLCFG)
        Me.PnlCFG.Controls.Add(Me.TbxDeliPcCFG)
        Me.PnlCFG.Controls.Add(Me.TbxPriceCFG)
        Me.PnlCFG.Controls.Add(Me.TbxDeliWtCFG)
        Me.PnlCFG.Controls.Add(Me.TbxIDCFG)
        Me.PnlCFG.Controls.Add(Me.TbxODCFG)
        Me.PnlCFG.Controls.Add(Me.TbxGainPcCFG)
        Me.PnlCFG.Controls.Add(Me.Label29)
        Me.PnlCFG.Controls.Add(Me.TbxGainWtCFG)
        Me.PnlCFG.Controls.Add(Me.Label9)
        Me.PnlCFG.Controls.Add(Me.Label15)
        Me.PnlCFG.Controls.Add(Me.LblPriceType)
        Me.PnlCFG.Controls.Add(Me.Label33)
        Me.PnlCFG.Controls.Add(Me.Label6)
        Me.PnlCFG.Controls.Add(Me.Label25)
        Me.PnlCFG.Controls.Add(Me.Label5)
        Me.PnlCFG.Controls.Add(Me.Label4)
        Me.PnlCFG.Controls.Add(Me.Label17)
        Me.PnlCFG.Controls.Add(Me.CboCustPoNo)
        Me.PnlCFG.Controls.Add(Me.Label8)
        Me.PnlCFG.Controls.Add(Me.LuePartCode)
        Me.PnlCFG.Controls.Add(Me.Label7)
        Me.PnlCFG.Location = New System.Drawing.Point(133, 0)
        Me.PnlCFG.Name = "PnlCFG"
        Me.PnlCFG.Size = New System.Drawing.Size(771, 45)
        Me.PnlCFG.TabIndex = 1
        Me.PnlCFG.Text = "PanelControl2"
        Me.PnlCFG.Visible = False
        '
        'SpnCutWCFG
        '
        Me.SpnCutWCFG.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWCFG.EnterMoveNextControl = True
        Me.SpnCutWCFG.Location = New System.Drawing.Point(279, 20)
        Me.SpnCutWCFG.Name = "SpnCutWCFG"
        Me.SpnCutWCFG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnCutWCFG.Properties.Mask.EditMask = "d"
        Me.SpnCutWCFG.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpnCutWCFG.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWCFG.Size = New System.Drawing.Size(39, 20)
        Me.SpnCutWCFG.TabIndex = 3
        '
        'TbxSizeCFG
        '
        Me.TbxSizeCFG.EditValue = ""
        Me.TbxSizeCFG.Location = New System.Drawing.Point(187, 20)
        Me.TbxSizeCFG.Name = "TbxSizeCFG"
        Me.TbxSizeCFG.Properties.ReadOnly = True
        Me.TbxSizeCFG.Size = New System.Drawing.Size(90, 20)
        Me.TbxSizeCFG.TabIndex = 2
        Me.TbxSizeCFG.TabStop = False
        '
        'TbxUseLCFG
        '
        Me.TbxUseLCFG.EditValue = ""
        Me.TbxUseLCFG.EnterMoveNextControl = True
        Me.TbxUseLCFG.Location = New System.Drawing.Point(320, 20)
        Me.TbxUseLCFG.Name = "TbxUseLCFG"
        Me.TbxUseLCFG.Properties.Mask.EditMask = "f2"
        Me.TbxUseLCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLCFG.Size = New System.Drawing.Size(60, 20)
        Me.TbxUseLCFG.TabIndex = 4
        '
        'TbxDeliPcCFG
        '
        Me.TbxDeliPcCFG.EnterMoveNextControl = True
        Me.TbxDeliPcCFG.Location = New System.Drawing.Point(573, 20)
        Me.TbxDeliPcCFG.Name = "TbxDeliPcCFG"
        Me.TbxDeliPcCFG.Properties.Mask.EditMask = "d"
        Me.TbxDeliPcCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDeliPcCFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliPcCFG.TabIndex = 8
        '
        'TbxPriceCFG
        '
        Me.TbxPriceCFG.EnterMoveNextControl = True
        Me.TbxPriceCFG.Location = New System.Drawing.Point(701, 20)
        Me.TbxPriceCFG.Name = "TbxPriceCFG"
        Me.TbxPriceCFG.Size = New System.Drawing.Size(67, 20)
        Me.TbxPriceCFG.TabIndex = 10
        '
        'TbxDeliWtCFG
        '
        Me.TbxDeliWtCFG.Location = New System.Drawing.Point(637, 20)
        Me.TbxDeliWtCFG.Name = "TbxDeliWtCFG"
        Me.TbxDeliWtCFG.Properties.ReadOnly = True
        Me.TbxDeliWtCFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliWtCFG.TabIndex = 9
        Me.TbxDeliWtCFG.TabStop = False
        '
        'TbxIDCFG
        '
        Me.TbxIDCFG.EnterMoveNextControl = True
        Me.TbxIDCFG.Location = New System.Drawing.Point(383, 20)
        Me.TbxIDCFG.Name = "TbxIDCFG"
        Me.TbxIDCFG.Properties.Mask.EditMask = "d"
        Me.TbxIDCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIDCFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxIDCFG.TabIndex = 5
        '
        'TbxODCFG
        '
        Me.TbxODCFG.Location = New System.Drawing.Point(423, 20)
        Me.TbxODCFG.Name = "TbxODCFG"
        Me.TbxODCFG.Properties.ReadOnly = True
        Me.TbxODCFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxODCFG.TabIndex = 5
        Me.TbxODCFG.TabStop = False
        '
        'TbxGainPcCFG
        '
        Me.TbxGainPcCFG.Location = New System.Drawing.Point(462, 20)
        Me.TbxGainPcCFG.Name = "TbxGainPcCFG"
        Me.TbxGainPcCFG.Properties.ReadOnly = True
        Me.TbxGainPcCFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPcCFG.TabIndex = 6
        Me.TbxGainPcCFG.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label29.Location = New System.Drawing.Point(319, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 13)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Use L"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGainWtCFG
        '
        Me.TbxGainWtCFG.Location = New System.Drawing.Point(516, 20)
        Me.TbxGainWtCFG.Name = "TbxGainWtCFG"
        Me.TbxGainWtCFG.Properties.ReadOnly = True
        Me.TbxGainWtCFG.Size = New System.Drawing.Size(54, 20)
        Me.TbxGainWtCFG.TabIndex = 7
        Me.TbxGainWtCFG.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(572, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Delivery PC"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(185, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(27, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Size"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblPriceType
        '
        Me.LblPriceType.AutoSize = True
        Me.LblPriceType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblPriceType.Location = New System.Drawing.Point(701, 4)
        Me.LblPriceType.Name = "LblPriceType"
        Me.LblPriceType.Size = New System.Drawing.Size(45, 13)
        Me.LblPriceType.TabIndex = 10
        Me.LblPriceType.Text = "Price @"
        Me.LblPriceType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label33.Location = New System.Drawing.Point(382, 4)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(18, 13)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "ID"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(636, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Delivery Wt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.Location = New System.Drawing.Point(422, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "OD"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(278, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Cut W"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(461, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Gain PC"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.Location = New System.Drawing.Point(515, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Gain Wt"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCustPoNo
        '
        Me.CboCustPoNo.EditValue = ""
        Me.CboCustPoNo.EnterMoveNextControl = True
        Me.CboCustPoNo.Location = New System.Drawing.Point(6, 20)
        Me.CboCustPoNo.Name = "CboCustPoNo"
        Me.CboCustPoNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCustPoNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCustPoNo.Size = New System.Drawing.Size(89, 20)
        Me.CboCustPoNo.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(96, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Item"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LuePartCode
        '
        Me.LuePartCode.EnterMoveNextControl = True
        Me.LuePartCode.Location = New System.Drawing.Point(98, 20)
        Me.LuePartCode.Name = "LuePartCode"
        Me.LuePartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LuePartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "ITEM", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LAST_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_NO", "Part No", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL", "Spool", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LuePartCode.Properties.DisplayMember = "PART_CODE"
        Me.LuePartCode.Properties.NullText = ""
        Me.LuePartCode.Properties.PopupWidth = 500
        Me.LuePartCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.LuePartCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LuePartCode.Properties.ValueMember = "PART_CODE"
        Me.LuePartCode.Size = New System.Drawing.Size(86, 20)
        Me.LuePartCode.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Cust P/O No."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboResultAs
        '
        Me.CboResultAs.EditValue = "-None-"
        Me.CboResultAs.EnterMoveNextControl = True
        Me.CboResultAs.Location = New System.Drawing.Point(2, 20)
        Me.CboResultAs.Name = "CboResultAs"
        Me.CboResultAs.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboResultAs.Properties.Items.AddRange(New Object() {"Customer Finish Goods", "Keep To Stock", "Material for Next Process", "Keep Stock Finish Goods", "-None-"})
        Me.CboResultAs.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboResultAs.Size = New System.Drawing.Size(130, 20)
        Me.CboResultAs.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Result As"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PnlNFG
        '
        Me.PnlNFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlNFG.Controls.Add(Me.SpnCutWNFG)
        Me.PnlNFG.Controls.Add(Me.TbxWidthNFG)
        Me.PnlNFG.Controls.Add(Me.TbxUseLNFG)
        Me.PnlNFG.Controls.Add(Me.TbxDeliPcNFG)
        Me.PnlNFG.Controls.Add(Me.TbxDeliWtNFG)
        Me.PnlNFG.Controls.Add(Me.TbxODNFG)
        Me.PnlNFG.Controls.Add(Me.TbxIDNFG)
        Me.PnlNFG.Controls.Add(Me.TbxSizeNFG)
        Me.PnlNFG.Controls.Add(Me.TbxGainPcNFG)
        Me.PnlNFG.Controls.Add(Me.Label30)
        Me.PnlNFG.Controls.Add(Me.TbxGainWtNFG)
        Me.PnlNFG.Controls.Add(Me.Label1)
        Me.PnlNFG.Controls.Add(Me.Label12)
        Me.PnlNFG.Controls.Add(Me.Label27)
        Me.PnlNFG.Controls.Add(Me.Label34)
        Me.PnlNFG.Controls.Add(Me.Label23)
        Me.PnlNFG.Controls.Add(Me.Label3)
        Me.PnlNFG.Controls.Add(Me.Label11)
        Me.PnlNFG.Controls.Add(Me.Label2)
        Me.PnlNFG.Controls.Add(Me.Label10)
        Me.PnlNFG.Location = New System.Drawing.Point(133, 46)
        Me.PnlNFG.Name = "PnlNFG"
        Me.PnlNFG.Size = New System.Drawing.Size(771, 45)
        Me.PnlNFG.TabIndex = 2
        Me.PnlNFG.Text = "PanelControl2"
        Me.PnlNFG.Visible = False
        '
        'SpnCutWNFG
        '
        Me.SpnCutWNFG.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWNFG.EnterMoveNextControl = True
        Me.SpnCutWNFG.Location = New System.Drawing.Point(279, 20)
        Me.SpnCutWNFG.Name = "SpnCutWNFG"
        Me.SpnCutWNFG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnCutWNFG.Properties.Mask.EditMask = "d"
        Me.SpnCutWNFG.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpnCutWNFG.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWNFG.Size = New System.Drawing.Size(39, 20)
        Me.SpnCutWNFG.TabIndex = 2
        '
        'TbxWidthNFG
        '
        Me.TbxWidthNFG.EnterMoveNextControl = True
        Me.TbxWidthNFG.Location = New System.Drawing.Point(98, 20)
        Me.TbxWidthNFG.Name = "TbxWidthNFG"
        Me.TbxWidthNFG.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        Me.TbxWidthNFG.Properties.Mask.EditMask = "[0-9]+([\.][0-9]+)?"
        Me.TbxWidthNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWidthNFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWidthNFG.Size = New System.Drawing.Size(86, 20)
        Me.TbxWidthNFG.TabIndex = 0
        '
        'TbxUseLNFG
        '
        Me.TbxUseLNFG.EnterMoveNextControl = True
        Me.TbxUseLNFG.Location = New System.Drawing.Point(320, 20)
        Me.TbxUseLNFG.Name = "TbxUseLNFG"
        Me.TbxUseLNFG.Properties.Mask.EditMask = "f2"
        Me.TbxUseLNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLNFG.Size = New System.Drawing.Size(60, 20)
        Me.TbxUseLNFG.TabIndex = 3
        '
        'TbxDeliPcNFG
        '
        Me.TbxDeliPcNFG.EnterMoveNextControl = True
        Me.TbxDeliPcNFG.Location = New System.Drawing.Point(573, 20)
        Me.TbxDeliPcNFG.Name = "TbxDeliPcNFG"
        Me.TbxDeliPcNFG.Properties.Mask.EditMask = "d"
        Me.TbxDeliPcNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDeliPcNFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliPcNFG.TabIndex = 7
        Me.TbxDeliPcNFG.Visible = False
        '
        'TbxDeliWtNFG
        '
        Me.TbxDeliWtNFG.Location = New System.Drawing.Point(637, 20)
        Me.TbxDeliWtNFG.Name = "TbxDeliWtNFG"
        Me.TbxDeliWtNFG.Properties.ReadOnly = True
        Me.TbxDeliWtNFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliWtNFG.TabIndex = 8
        Me.TbxDeliWtNFG.TabStop = False
        Me.TbxDeliWtNFG.Visible = False
        '
        'TbxODNFG
        '
        Me.TbxODNFG.Location = New System.Drawing.Point(423, 20)
        Me.TbxODNFG.Name = "TbxODNFG"
        Me.TbxODNFG.Properties.ReadOnly = True
        Me.TbxODNFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxODNFG.TabIndex = 4
        Me.TbxODNFG.TabStop = False
        '
        'TbxIDNFG
        '
        Me.TbxIDNFG.EnterMoveNextControl = True
        Me.TbxIDNFG.Location = New System.Drawing.Point(383, 20)
        Me.TbxIDNFG.Name = "TbxIDNFG"
        Me.TbxIDNFG.Properties.Mask.EditMask = "d"
        Me.TbxIDNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIDNFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxIDNFG.TabIndex = 5
        '
        'TbxSizeNFG
        '
        Me.TbxSizeNFG.Location = New System.Drawing.Point(187, 20)
        Me.TbxSizeNFG.Name = "TbxSizeNFG"
        Me.TbxSizeNFG.Properties.ReadOnly = True
        Me.TbxSizeNFG.Size = New System.Drawing.Size(90, 20)
        Me.TbxSizeNFG.TabIndex = 1
        Me.TbxSizeNFG.TabStop = False
        '
        'TbxGainPcNFG
        '
        Me.TbxGainPcNFG.Location = New System.Drawing.Point(462, 20)
        Me.TbxGainPcNFG.Name = "TbxGainPcNFG"
        Me.TbxGainPcNFG.Properties.ReadOnly = True
        Me.TbxGainPcNFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPcNFG.TabIndex = 5
        Me.TbxGainPcNFG.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(319, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "Use L"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGainWtNFG
        '
        Me.TbxGainWtNFG.Location = New System.Drawing.Point(516, 20)
        Me.TbxGainWtNFG.Name = "TbxGainWtNFG"
        Me.TbxGainWtNFG.Properties.ReadOnly = True
        Me.TbxGainWtNFG.Size = New System.Drawing.Size(54, 20)
        Me.TbxGainWtNFG.TabIndex = 6
        Me.TbxGainWtNFG.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(186, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Size"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(572, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Delivery PC"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label12.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.Location = New System.Drawing.Point(422, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "OD"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label34.Location = New System.Drawing.Point(382, 4)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(18, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "ID"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.Location = New System.Drawing.Point(278, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 13)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "Cut W"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(98, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Width"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(636, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Delivery Wt"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label11.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(515, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Gain Wt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(461, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Gain PC"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PnlKFG
        '
        Me.PnlKFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlKFG.Controls.Add(Me.SpnCutWKFG)
        Me.PnlKFG.Controls.Add(Me.tbxSizeKFG)
        Me.PnlKFG.Controls.Add(Me.TbxUseLKFG)
        Me.PnlKFG.Controls.Add(Me.TbxDeliPcKFG)
        Me.PnlKFG.Controls.Add(Me.TbxDeliWtKFG)
        Me.PnlKFG.Controls.Add(Me.TbxIDKFG)
        Me.PnlKFG.Controls.Add(Me.TbxODKFG)
        Me.PnlKFG.Controls.Add(Me.TbxGainPCKFG)
        Me.PnlKFG.Controls.Add(Me.Label26)
        Me.PnlKFG.Controls.Add(Me.TbxGainWtKFG)
        Me.PnlKFG.Controls.Add(Me.Label36)
        Me.PnlKFG.Controls.Add(Me.Label37)
        Me.PnlKFG.Controls.Add(Me.Label39)
        Me.PnlKFG.Controls.Add(Me.Label40)
        Me.PnlKFG.Controls.Add(Me.Label41)
        Me.PnlKFG.Controls.Add(Me.Label42)
        Me.PnlKFG.Controls.Add(Me.Label43)
        Me.PnlKFG.Controls.Add(Me.Label44)
        Me.PnlKFG.Controls.Add(Me.Label45)
        Me.PnlKFG.Controls.Add(Me.luePartCodeKFG)
        Me.PnlKFG.Location = New System.Drawing.Point(133, 138)
        Me.PnlKFG.Name = "PnlKFG"
        Me.PnlKFG.Size = New System.Drawing.Size(771, 45)
        Me.PnlKFG.TabIndex = 4
        Me.PnlKFG.Text = "PanelControl2"
        Me.PnlKFG.Visible = False
        '
        'SpnCutWKFG
        '
        Me.SpnCutWKFG.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWKFG.EnterMoveNextControl = True
        Me.SpnCutWKFG.Location = New System.Drawing.Point(278, 20)
        Me.SpnCutWKFG.Name = "SpnCutWKFG"
        Me.SpnCutWKFG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnCutWKFG.Properties.Mask.EditMask = "d"
        Me.SpnCutWKFG.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.SpnCutWKFG.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnCutWKFG.Size = New System.Drawing.Size(39, 20)
        Me.SpnCutWKFG.TabIndex = 14
        '
        'tbxSizeKFG
        '
        Me.tbxSizeKFG.EditValue = ""
        Me.tbxSizeKFG.Location = New System.Drawing.Point(186, 20)
        Me.tbxSizeKFG.Name = "tbxSizeKFG"
        Me.tbxSizeKFG.Properties.ReadOnly = True
        Me.tbxSizeKFG.Size = New System.Drawing.Size(90, 20)
        Me.tbxSizeKFG.TabIndex = 13
        Me.tbxSizeKFG.TabStop = False
        '
        'TbxUseLKFG
        '
        Me.TbxUseLKFG.EditValue = ""
        Me.TbxUseLKFG.EnterMoveNextControl = True
        Me.TbxUseLKFG.Location = New System.Drawing.Point(319, 20)
        Me.TbxUseLKFG.Name = "TbxUseLKFG"
        Me.TbxUseLKFG.Properties.Mask.EditMask = "f2"
        Me.TbxUseLKFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLKFG.Size = New System.Drawing.Size(60, 20)
        Me.TbxUseLKFG.TabIndex = 15
        '
        'TbxDeliPcKFG
        '
        Me.TbxDeliPcKFG.EnterMoveNextControl = True
        Me.TbxDeliPcKFG.Location = New System.Drawing.Point(572, 20)
        Me.TbxDeliPcKFG.Name = "TbxDeliPcKFG"
        Me.TbxDeliPcKFG.Properties.Mask.EditMask = "d"
        Me.TbxDeliPcKFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDeliPcKFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliPcKFG.TabIndex = 21
        '
        'TbxDeliWtKFG
        '
        Me.TbxDeliWtKFG.Location = New System.Drawing.Point(636, 20)
        Me.TbxDeliWtKFG.Name = "TbxDeliWtKFG"
        Me.TbxDeliWtKFG.Properties.ReadOnly = True
        Me.TbxDeliWtKFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliWtKFG.TabIndex = 22
        Me.TbxDeliWtKFG.TabStop = False
        '
        'TbxIDKFG
        '
        Me.TbxIDKFG.EnterMoveNextControl = True
        Me.TbxIDKFG.Location = New System.Drawing.Point(382, 20)
        Me.TbxIDKFG.Name = "TbxIDKFG"
        Me.TbxIDKFG.Properties.Mask.EditMask = "d"
        Me.TbxIDKFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIDKFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxIDKFG.TabIndex = 17
        '
        'TbxODKFG
        '
        Me.TbxODKFG.Location = New System.Drawing.Point(422, 20)
        Me.TbxODKFG.Name = "TbxODKFG"
        Me.TbxODKFG.Properties.ReadOnly = True
        Me.TbxODKFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxODKFG.TabIndex = 16
        Me.TbxODKFG.TabStop = False
        '
        'TbxGainPCKFG
        '
        Me.TbxGainPCKFG.Location = New System.Drawing.Point(461, 20)
        Me.TbxGainPCKFG.Name = "TbxGainPCKFG"
        Me.TbxGainPCKFG.Properties.ReadOnly = True
        Me.TbxGainPCKFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPCKFG.TabIndex = 18
        Me.TbxGainPCKFG.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.Location = New System.Drawing.Point(318, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 13)
        Me.Label26.TabIndex = 31
        Me.Label26.Text = "Use L"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGainWtKFG
        '
        Me.TbxGainWtKFG.Location = New System.Drawing.Point(515, 20)
        Me.TbxGainWtKFG.Name = "TbxGainWtKFG"
        Me.TbxGainWtKFG.Properties.ReadOnly = True
        Me.TbxGainWtKFG.Size = New System.Drawing.Size(54, 20)
        Me.TbxGainWtKFG.TabIndex = 19
        Me.TbxGainWtKFG.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label36.Location = New System.Drawing.Point(571, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 13)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Delivery PC"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label37.Location = New System.Drawing.Point(184, 4)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 13)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "Size"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label39.Location = New System.Drawing.Point(381, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 13)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "ID"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(635, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(62, 13)
        Me.Label40.TabIndex = 33
        Me.Label40.Text = "Delivery Wt"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label41.Location = New System.Drawing.Point(421, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(23, 13)
        Me.Label41.TabIndex = 32
        Me.Label41.Text = "OD"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label42.Location = New System.Drawing.Point(277, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(37, 13)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Cut W"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label43.Location = New System.Drawing.Point(460, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(46, 13)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = "Gain PC"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label44.Location = New System.Drawing.Point(514, 4)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(46, 13)
        Me.Label44.TabIndex = 23
        Me.Label44.Text = "Gain Wt"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label45.Location = New System.Drawing.Point(95, 4)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 13)
        Me.Label45.TabIndex = 27
        Me.Label45.Text = "Part Code"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'luePartCodeKFG
        '
        Me.luePartCodeKFG.EnterMoveNextControl = True
        Me.luePartCodeKFG.Location = New System.Drawing.Point(97, 20)
        Me.luePartCodeKFG.Name = "luePartCodeKFG"
        Me.luePartCodeKFG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.luePartCodeKFG.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "ITEM", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LAST_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_NO", "Part No", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL", "Spool", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.luePartCodeKFG.Properties.DisplayMember = "PART_CODE"
        Me.luePartCodeKFG.Properties.NullText = ""
        Me.luePartCodeKFG.Properties.PopupWidth = 500
        Me.luePartCodeKFG.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.luePartCodeKFG.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.luePartCodeKFG.Properties.ValueMember = "PART_CODE"
        Me.luePartCodeKFG.Size = New System.Drawing.Size(86, 20)
        Me.luePartCodeKFG.TabIndex = 12
        '
        'SlitResultItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.PnlKFG)
        Me.Controls.Add(Me.PnlNFG)
        Me.Controls.Add(Me.PnlTM)
        Me.Controls.Add(Me.PnlCFG)
        Me.Controls.Add(Me.CboResultAs)
        Me.Controls.Add(Me.Label16)
        Me.Name = "SlitResultItem"
        Me.Size = New System.Drawing.Size(908, 190)
        CType(Me.PnlTM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTM.ResumeLayout(False)
        Me.PnlTM.PerformLayout()
        CType(Me.SpnCutWTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWidthTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliPcTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTempMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxODTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIDTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSizeTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliWtTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPcTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPcWtTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlCFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCFG.ResumeLayout(False)
        Me.PnlCFG.PerformLayout()
        CType(Me.SpnCutWCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSizeCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliPcCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPriceCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliWtCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIDCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxODCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPcCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboResultAs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlNFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlNFG.ResumeLayout(False)
        Me.PnlNFG.PerformLayout()
        CType(Me.SpnCutWNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWidthNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliPcNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliWtNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxODNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIDNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSizeNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPcNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlKFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlKFG.ResumeLayout(False)
        Me.PnlKFG.PerformLayout()
        CType(Me.SpnCutWKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxSizeKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliPcKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliWtKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIDKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxODKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPCKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.luePartCodeKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
