<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class CutResultItem
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.PnlNFG = New DevExpress.XtraEditors.PanelControl
        Me.TbxWidthNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxLengthNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxSizeNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainPcNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxQtyPcsNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainWtNFG = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LblQtyPcNFG = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PnlTM = New DevExpress.XtraEditors.PanelControl
        Me.TbxWidthTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxLengthTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxTempMatNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxSizeTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxQtyPcsTM = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TbxGainPcTM = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainWtTM = New DevExpress.XtraEditors.TextEdit
        Me.LblQtyPcTM = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.PnlCFG = New DevExpress.XtraEditors.PanelControl
        Me.TbxSizeCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliPcCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxPriceCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxDeliWtCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxQtyPcsCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainPcCFG = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxGainWtCFG = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.LblPriceType = New System.Windows.Forms.Label
        Me.LblQtyPcCFG = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.CboCustPoNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.LuePartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.CboResultAs = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.PnlKFG = New DevExpress.XtraEditors.PanelControl
        Me.TbxSizeKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseLKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxQtyPcsKFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxGainPcKFG = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxGainWtKFG = New DevExpress.XtraEditors.TextEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.LblQtyPcKFG = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.LuePartCodeKFG = New DevExpress.XtraEditors.LookUpEdit
        CType(Me.PnlNFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlNFG.SuspendLayout()
        CType(Me.TbxWidthNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLengthNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSizeNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPcNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQtyPcsNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlTM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlTM.SuspendLayout()
        CType(Me.TbxWidthTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLengthTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTempMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSizeTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQtyPcsTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPcTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtTM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlCFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCFG.SuspendLayout()
        CType(Me.TbxSizeCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliPcCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPriceCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliWtCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQtyPcsCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPcCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboResultAs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlKFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlKFG.SuspendLayout()
        CType(Me.TbxSizeKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseLKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQtyPcsKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainPcKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxGainWtKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LuePartCodeKFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlNFG
        '
        Me.PnlNFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlNFG.Controls.Add(Me.TbxWidthNFG)
        Me.PnlNFG.Controls.Add(Me.TbxLengthNFG)
        Me.PnlNFG.Controls.Add(Me.TbxUseLNFG)
        Me.PnlNFG.Controls.Add(Me.TbxSizeNFG)
        Me.PnlNFG.Controls.Add(Me.TbxGainPcNFG)
        Me.PnlNFG.Controls.Add(Me.TbxQtyPcsNFG)
        Me.PnlNFG.Controls.Add(Me.TbxGainWtNFG)
        Me.PnlNFG.Controls.Add(Me.Label1)
        Me.PnlNFG.Controls.Add(Me.Label19)
        Me.PnlNFG.Controls.Add(Me.Label11)
        Me.PnlNFG.Controls.Add(Me.Label3)
        Me.PnlNFG.Controls.Add(Me.Label2)
        Me.PnlNFG.Controls.Add(Me.LblQtyPcNFG)
        Me.PnlNFG.Controls.Add(Me.Label10)
        Me.PnlNFG.Location = New System.Drawing.Point(155, 46)
        Me.PnlNFG.Name = "PnlNFG"
        Me.PnlNFG.Size = New System.Drawing.Size(746, 45)
        Me.PnlNFG.TabIndex = 2
        Me.PnlNFG.Text = "PanelControl2"
        Me.PnlNFG.Visible = False
        '
        'TbxWidthNFG
        '
        Me.TbxWidthNFG.EnterMoveNextControl = True
        Me.TbxWidthNFG.Location = New System.Drawing.Point(99, 20)
        Me.TbxWidthNFG.Name = "TbxWidthNFG"
        Me.TbxWidthNFG.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxWidthNFG.Properties.Mask.EditMask = "[0-9]+([\.][0-9]+)?"
        Me.TbxWidthNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWidthNFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWidthNFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxWidthNFG.TabIndex = 0
        '
        'TbxLengthNFG
        '
        Me.TbxLengthNFG.EnterMoveNextControl = True
        Me.TbxLengthNFG.Location = New System.Drawing.Point(152, 20)
        Me.TbxLengthNFG.Name = "TbxLengthNFG"
        Me.TbxLengthNFG.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxLengthNFG.Properties.Mask.EditMask = "(\d)+(\.\d)?"
        Me.TbxLengthNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLengthNFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLengthNFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxLengthNFG.TabIndex = 1
        '
        'TbxUseLNFG
        '
        Me.TbxUseLNFG.Location = New System.Drawing.Point(471, 20)
        Me.TbxUseLNFG.Name = "TbxUseLNFG"
        Me.TbxUseLNFG.Properties.Mask.EditMask = "d"
        Me.TbxUseLNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLNFG.Properties.ReadOnly = True
        Me.TbxUseLNFG.Size = New System.Drawing.Size(73, 20)
        Me.TbxUseLNFG.TabIndex = 6
        Me.TbxUseLNFG.TabStop = False
        '
        'TbxSizeNFG
        '
        Me.TbxSizeNFG.Location = New System.Drawing.Point(207, 20)
        Me.TbxSizeNFG.Name = "TbxSizeNFG"
        Me.TbxSizeNFG.Properties.ReadOnly = True
        Me.TbxSizeNFG.Size = New System.Drawing.Size(99, 20)
        Me.TbxSizeNFG.TabIndex = 2
        Me.TbxSizeNFG.TabStop = False
        '
        'TbxGainPcNFG
        '
        Me.TbxGainPcNFG.EnterMoveNextControl = True
        Me.TbxGainPcNFG.Location = New System.Drawing.Point(359, 20)
        Me.TbxGainPcNFG.Name = "TbxGainPcNFG"
        Me.TbxGainPcNFG.Properties.Mask.EditMask = "d"
        Me.TbxGainPcNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGainPcNFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPcNFG.TabIndex = 4
        '
        'TbxQtyPcsNFG
        '
        Me.TbxQtyPcsNFG.EnterMoveNextControl = True
        Me.TbxQtyPcsNFG.Location = New System.Drawing.Point(310, 20)
        Me.TbxQtyPcsNFG.Name = "TbxQtyPcsNFG"
        Me.TbxQtyPcsNFG.Properties.Mask.EditMask = "d"
        Me.TbxQtyPcsNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQtyPcsNFG.Size = New System.Drawing.Size(46, 20)
        Me.TbxQtyPcsNFG.TabIndex = 3
        '
        'TbxGainWtNFG
        '
        Me.TbxGainWtNFG.Location = New System.Drawing.Point(413, 20)
        Me.TbxGainWtNFG.Name = "TbxGainWtNFG"
        Me.TbxGainWtNFG.Properties.ReadOnly = True
        Me.TbxGainWtNFG.Size = New System.Drawing.Size(55, 20)
        Me.TbxGainWtNFG.TabIndex = 5
        Me.TbxGainWtNFG.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(206, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Size"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(96, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Width"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(470, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Use L"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(149, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Length"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(412, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Gain Wt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblQtyPcNFG
        '
        Me.LblQtyPcNFG.AutoSize = True
        Me.LblQtyPcNFG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblQtyPcNFG.Location = New System.Drawing.Point(309, 4)
        Me.LblQtyPcNFG.Name = "LblQtyPcNFG"
        Me.LblQtyPcNFG.Size = New System.Drawing.Size(42, 13)
        Me.LblQtyPcNFG.TabIndex = 10
        Me.LblQtyPcNFG.Text = "Qty/PC"
        Me.LblQtyPcNFG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(358, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Gain PC"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PnlTM
        '
        Me.PnlTM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlTM.Controls.Add(Me.TbxWidthTM)
        Me.PnlTM.Controls.Add(Me.TbxLengthTM)
        Me.PnlTM.Controls.Add(Me.TbxUseLTM)
        Me.PnlTM.Controls.Add(Me.TbxTempMatNo)
        Me.PnlTM.Controls.Add(Me.TbxSizeTM)
        Me.PnlTM.Controls.Add(Me.TbxQtyPcsTM)
        Me.PnlTM.Controls.Add(Me.Label18)
        Me.PnlTM.Controls.Add(Me.Label22)
        Me.PnlTM.Controls.Add(Me.Label21)
        Me.PnlTM.Controls.Add(Me.Label12)
        Me.PnlTM.Controls.Add(Me.TbxGainPcTM)
        Me.PnlTM.Controls.Add(Me.TbxGainWtTM)
        Me.PnlTM.Controls.Add(Me.LblQtyPcTM)
        Me.PnlTM.Controls.Add(Me.Label20)
        Me.PnlTM.Controls.Add(Me.Label13)
        Me.PnlTM.Controls.Add(Me.Label14)
        Me.PnlTM.Location = New System.Drawing.Point(155, 92)
        Me.PnlTM.Name = "PnlTM"
        Me.PnlTM.Size = New System.Drawing.Size(746, 45)
        Me.PnlTM.TabIndex = 3
        Me.PnlTM.Text = "PanelControl2"
        Me.PnlTM.Visible = False
        '
        'TbxWidthTM
        '
        Me.TbxWidthTM.EnterMoveNextControl = True
        Me.TbxWidthTM.Location = New System.Drawing.Point(99, 20)
        Me.TbxWidthTM.Name = "TbxWidthTM"
        Me.TbxWidthTM.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxWidthTM.Properties.Mask.EditMask = "(\d)+(\.\d)?"
        Me.TbxWidthTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWidthTM.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWidthTM.Size = New System.Drawing.Size(51, 20)
        Me.TbxWidthTM.TabIndex = 1
        '
        'TbxLengthTM
        '
        Me.TbxLengthTM.EnterMoveNextControl = True
        Me.TbxLengthTM.Location = New System.Drawing.Point(152, 20)
        Me.TbxLengthTM.Name = "TbxLengthTM"
        Me.TbxLengthTM.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxLengthTM.Properties.Mask.EditMask = "(\d)+(\.\d)?"
        Me.TbxLengthTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLengthTM.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLengthTM.Size = New System.Drawing.Size(51, 20)
        Me.TbxLengthTM.TabIndex = 2
        '
        'TbxUseLTM
        '
        Me.TbxUseLTM.Location = New System.Drawing.Point(471, 20)
        Me.TbxUseLTM.Name = "TbxUseLTM"
        Me.TbxUseLTM.Properties.Mask.EditMask = "d"
        Me.TbxUseLTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLTM.Properties.ReadOnly = True
        Me.TbxUseLTM.Size = New System.Drawing.Size(73, 20)
        Me.TbxUseLTM.TabIndex = 7
        Me.TbxUseLTM.TabStop = False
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
        'TbxSizeTM
        '
        Me.TbxSizeTM.Location = New System.Drawing.Point(207, 20)
        Me.TbxSizeTM.Name = "TbxSizeTM"
        Me.TbxSizeTM.Properties.ReadOnly = True
        Me.TbxSizeTM.Size = New System.Drawing.Size(99, 20)
        Me.TbxSizeTM.TabIndex = 3
        Me.TbxSizeTM.TabStop = False
        '
        'TbxQtyPcsTM
        '
        Me.TbxQtyPcsTM.EnterMoveNextControl = True
        Me.TbxQtyPcsTM.Location = New System.Drawing.Point(310, 20)
        Me.TbxQtyPcsTM.Name = "TbxQtyPcsTM"
        Me.TbxQtyPcsTM.Properties.Mask.EditMask = "d"
        Me.TbxQtyPcsTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQtyPcsTM.Size = New System.Drawing.Size(46, 20)
        Me.TbxQtyPcsTM.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(206, 4)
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
        Me.Label22.Location = New System.Drawing.Point(149, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Length"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(96, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Width"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(470, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Use L"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGainPcTM
        '
        Me.TbxGainPcTM.EnterMoveNextControl = True
        Me.TbxGainPcTM.Location = New System.Drawing.Point(359, 20)
        Me.TbxGainPcTM.Name = "TbxGainPcTM"
        Me.TbxGainPcTM.Properties.Mask.EditMask = "d"
        Me.TbxGainPcTM.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGainPcTM.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPcTM.TabIndex = 5
        '
        'TbxGainWtTM
        '
        Me.TbxGainWtTM.Location = New System.Drawing.Point(413, 20)
        Me.TbxGainWtTM.Name = "TbxGainWtTM"
        Me.TbxGainWtTM.Properties.ReadOnly = True
        Me.TbxGainWtTM.Size = New System.Drawing.Size(55, 20)
        Me.TbxGainWtTM.TabIndex = 6
        Me.TbxGainWtTM.TabStop = False
        '
        'LblQtyPcTM
        '
        Me.LblQtyPcTM.AutoSize = True
        Me.LblQtyPcTM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblQtyPcTM.Location = New System.Drawing.Point(309, 4)
        Me.LblQtyPcTM.Name = "LblQtyPcTM"
        Me.LblQtyPcTM.Size = New System.Drawing.Size(42, 13)
        Me.LblQtyPcTM.TabIndex = 10
        Me.LblQtyPcTM.Text = "Qty/PC"
        Me.LblQtyPcTM.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Label13.Location = New System.Drawing.Point(358, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Gain PC"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(412, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Gain Wt"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PnlCFG
        '
        Me.PnlCFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlCFG.Controls.Add(Me.TbxSizeCFG)
        Me.PnlCFG.Controls.Add(Me.TbxUseLCFG)
        Me.PnlCFG.Controls.Add(Me.TbxDeliPcCFG)
        Me.PnlCFG.Controls.Add(Me.TbxPriceCFG)
        Me.PnlCFG.Controls.Add(Me.TbxDeliWtCFG)
        Me.PnlCFG.Controls.Add(Me.TbxQtyPcsCFG)
        Me.PnlCFG.Controls.Add(Me.TbxGainPcCFG)
        Me.PnlCFG.Controls.Add(Me.Label5)
        Me.PnlCFG.Controls.Add(Me.TbxGainWtCFG)
        Me.PnlCFG.Controls.Add(Me.Label9)
        Me.PnlCFG.Controls.Add(Me.Label15)
        Me.PnlCFG.Controls.Add(Me.LblPriceType)
        Me.PnlCFG.Controls.Add(Me.LblQtyPcCFG)
        Me.PnlCFG.Controls.Add(Me.Label6)
        Me.PnlCFG.Controls.Add(Me.Label4)
        Me.PnlCFG.Controls.Add(Me.Label17)
        Me.PnlCFG.Controls.Add(Me.CboCustPoNo)
        Me.PnlCFG.Controls.Add(Me.Label8)
        Me.PnlCFG.Controls.Add(Me.LuePartCode)
        Me.PnlCFG.Controls.Add(Me.Label7)
        Me.PnlCFG.Location = New System.Drawing.Point(155, 0)
        Me.PnlCFG.Name = "PnlCFG"
        Me.PnlCFG.Size = New System.Drawing.Size(746, 45)
        Me.PnlCFG.TabIndex = 1
        Me.PnlCFG.Text = "PanelControl2"
        Me.PnlCFG.Visible = False
        '
        'TbxSizeCFG
        '
        Me.TbxSizeCFG.Location = New System.Drawing.Point(206, 20)
        Me.TbxSizeCFG.Name = "TbxSizeCFG"
        Me.TbxSizeCFG.Properties.ReadOnly = True
        Me.TbxSizeCFG.Size = New System.Drawing.Size(100, 20)
        Me.TbxSizeCFG.TabIndex = 2
        Me.TbxSizeCFG.TabStop = False
        '
        'TbxUseLCFG
        '
        Me.TbxUseLCFG.Location = New System.Drawing.Point(471, 20)
        Me.TbxUseLCFG.Name = "TbxUseLCFG"
        Me.TbxUseLCFG.Properties.Mask.EditMask = "d"
        Me.TbxUseLCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLCFG.Properties.ReadOnly = True
        Me.TbxUseLCFG.Size = New System.Drawing.Size(73, 20)
        Me.TbxUseLCFG.TabIndex = 6
        Me.TbxUseLCFG.TabStop = False
        '
        'TbxDeliPcCFG
        '
        Me.TbxDeliPcCFG.EnterMoveNextControl = True
        Me.TbxDeliPcCFG.Location = New System.Drawing.Point(547, 20)
        Me.TbxDeliPcCFG.Name = "TbxDeliPcCFG"
        Me.TbxDeliPcCFG.Properties.Mask.EditMask = "d"
        Me.TbxDeliPcCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDeliPcCFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliPcCFG.TabIndex = 7
        '
        'TbxPriceCFG
        '
        Me.TbxPriceCFG.EnterMoveNextControl = True
        Me.TbxPriceCFG.Location = New System.Drawing.Point(674, 20)
        Me.TbxPriceCFG.Name = "TbxPriceCFG"
        Me.TbxPriceCFG.Size = New System.Drawing.Size(67, 20)
        Me.TbxPriceCFG.TabIndex = 9
        '
        'TbxDeliWtCFG
        '
        Me.TbxDeliWtCFG.Location = New System.Drawing.Point(611, 20)
        Me.TbxDeliWtCFG.Name = "TbxDeliWtCFG"
        Me.TbxDeliWtCFG.Properties.ReadOnly = True
        Me.TbxDeliWtCFG.Size = New System.Drawing.Size(61, 20)
        Me.TbxDeliWtCFG.TabIndex = 8
        Me.TbxDeliWtCFG.TabStop = False
        '
        'TbxQtyPcsCFG
        '
        Me.TbxQtyPcsCFG.EnterMoveNextControl = True
        Me.TbxQtyPcsCFG.Location = New System.Drawing.Point(310, 20)
        Me.TbxQtyPcsCFG.Name = "TbxQtyPcsCFG"
        Me.TbxQtyPcsCFG.Properties.Mask.EditMask = "d"
        Me.TbxQtyPcsCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQtyPcsCFG.Size = New System.Drawing.Size(46, 20)
        Me.TbxQtyPcsCFG.TabIndex = 3
        '
        'TbxGainPcCFG
        '
        Me.TbxGainPcCFG.EnterMoveNextControl = True
        Me.TbxGainPcCFG.Location = New System.Drawing.Point(359, 20)
        Me.TbxGainPcCFG.Name = "TbxGainPcCFG"
        Me.TbxGainPcCFG.Properties.Mask.EditMask = "d"
        Me.TbxGainPcCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGainPcCFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPcCFG.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(470, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Use L"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGainWtCFG
        '
        Me.TbxGainWtCFG.Location = New System.Drawing.Point(413, 20)
        Me.TbxGainWtCFG.Name = "TbxGainWtCFG"
        Me.TbxGainWtCFG.Properties.ReadOnly = True
        Me.TbxGainWtCFG.Size = New System.Drawing.Size(55, 20)
        Me.TbxGainWtCFG.TabIndex = 5
        Me.TbxGainWtCFG.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(546, 4)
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
        Me.Label15.Location = New System.Drawing.Point(205, 4)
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
        Me.LblPriceType.Location = New System.Drawing.Point(674, 4)
        Me.LblPriceType.Name = "LblPriceType"
        Me.LblPriceType.Size = New System.Drawing.Size(45, 13)
        Me.LblPriceType.TabIndex = 10
        Me.LblPriceType.Text = "Price @"
        Me.LblPriceType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblQtyPcCFG
        '
        Me.LblQtyPcCFG.AutoSize = True
        Me.LblQtyPcCFG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblQtyPcCFG.Location = New System.Drawing.Point(309, 4)
        Me.LblQtyPcCFG.Name = "LblQtyPcCFG"
        Me.LblQtyPcCFG.Size = New System.Drawing.Size(42, 13)
        Me.LblQtyPcCFG.TabIndex = 10
        Me.LblQtyPcCFG.Text = "Qty/PC"
        Me.LblQtyPcCFG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(610, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Delivery Wt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(358, 4)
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
        Me.Label17.Location = New System.Drawing.Point(412, 4)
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
        Me.LuePartCode.Size = New System.Drawing.Size(105, 20)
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
        Me.CboResultAs.Location = New System.Drawing.Point(3, 20)
        Me.CboResultAs.Name = "CboResultAs"
        Me.CboResultAs.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboResultAs.Properties.Items.AddRange(New Object() {"Customer Finish Goods", "Keep To Stock", "Material for Next Process", "Keep Stock Finish Goods", "-None-"})
        Me.CboResultAs.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboResultAs.Size = New System.Drawing.Size(146, 20)
        Me.CboResultAs.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Result As"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PnlKFG
        '
        Me.PnlKFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlKFG.Controls.Add(Me.TbxSizeKFG)
        Me.PnlKFG.Controls.Add(Me.TbxUseLKFG)
        Me.PnlKFG.Controls.Add(Me.TbxQtyPcsKFG)
        Me.PnlKFG.Controls.Add(Me.TbxGainPcKFG)
        Me.PnlKFG.Controls.Add(Me.Label23)
        Me.PnlKFG.Controls.Add(Me.TbxGainWtKFG)
        Me.PnlKFG.Controls.Add(Me.Label25)
        Me.PnlKFG.Controls.Add(Me.LblQtyPcKFG)
        Me.PnlKFG.Controls.Add(Me.Label29)
        Me.PnlKFG.Controls.Add(Me.Label30)
        Me.PnlKFG.Controls.Add(Me.Label31)
        Me.PnlKFG.Controls.Add(Me.LuePartCodeKFG)
        Me.PnlKFG.Location = New System.Drawing.Point(155, 138)
        Me.PnlKFG.Name = "PnlKFG"
        Me.PnlKFG.Size = New System.Drawing.Size(746, 45)
        Me.PnlKFG.TabIndex = 19
        Me.PnlKFG.Text = "PanelControl2"
        Me.PnlKFG.Visible = False
        '
        'TbxSizeKFG
        '
        Me.TbxSizeKFG.Location = New System.Drawing.Point(206, 20)
        Me.TbxSizeKFG.Name = "TbxSizeKFG"
        Me.TbxSizeKFG.Properties.ReadOnly = True
        Me.TbxSizeKFG.Size = New System.Drawing.Size(100, 20)
        Me.TbxSizeKFG.TabIndex = 2
        Me.TbxSizeKFG.TabStop = False
        '
        'TbxUseLKFG
        '
        Me.TbxUseLKFG.Location = New System.Drawing.Point(471, 20)
        Me.TbxUseLKFG.Name = "TbxUseLKFG"
        Me.TbxUseLKFG.Properties.Mask.EditMask = "d"
        Me.TbxUseLKFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseLKFG.Properties.ReadOnly = True
        Me.TbxUseLKFG.Size = New System.Drawing.Size(73, 20)
        Me.TbxUseLKFG.TabIndex = 6
        Me.TbxUseLKFG.TabStop = False
        '
        'TbxQtyPcsKFG
        '
        Me.TbxQtyPcsKFG.EnterMoveNextControl = True
        Me.TbxQtyPcsKFG.Location = New System.Drawing.Point(310, 20)
        Me.TbxQtyPcsKFG.Name = "TbxQtyPcsKFG"
        Me.TbxQtyPcsKFG.Properties.Mask.EditMask = "d"
        Me.TbxQtyPcsKFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQtyPcsKFG.Size = New System.Drawing.Size(46, 20)
        Me.TbxQtyPcsKFG.TabIndex = 3
        '
        'TbxGainPcKFG
        '
        Me.TbxGainPcKFG.EnterMoveNextControl = True
        Me.TbxGainPcKFG.Location = New System.Drawing.Point(359, 20)
        Me.TbxGainPcKFG.Name = "TbxGainPcKFG"
        Me.TbxGainPcKFG.Properties.Mask.EditMask = "d"
        Me.TbxGainPcKFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxGainPcKFG.Size = New System.Drawing.Size(51, 20)
        Me.TbxGainPcKFG.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.Location = New System.Drawing.Point(470, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 13)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "Use L"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxGainWtKFG
        '
        Me.TbxGainWtKFG.Location = New System.Drawing.Point(413, 20)
        Me.TbxGainWtKFG.Name = "TbxGainWtKFG"
        Me.TbxGainWtKFG.Properties.ReadOnly = True
        Me.TbxGainWtKFG.Size = New System.Drawing.Size(55, 20)
        Me.TbxGainWtKFG.TabIndex = 5
        Me.TbxGainWtKFG.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.Location = New System.Drawing.Point(205, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 13)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Size"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblQtyPcKFG
        '
        Me.LblQtyPcKFG.AutoSize = True
        Me.LblQtyPcKFG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblQtyPcKFG.Location = New System.Drawing.Point(309, 4)
        Me.LblQtyPcKFG.Name = "LblQtyPcKFG"
        Me.LblQtyPcKFG.Size = New System.Drawing.Size(42, 13)
        Me.LblQtyPcKFG.TabIndex = 10
        Me.LblQtyPcKFG.Text = "Qty/PC"
        Me.LblQtyPcKFG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label29.Location = New System.Drawing.Point(358, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Gain PC"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(412, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 13)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "Gain Wt"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label31.Location = New System.Drawing.Point(96, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 13)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Part Code"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LuePartCodeKFG
        '
        Me.LuePartCodeKFG.EnterMoveNextControl = True
        Me.LuePartCodeKFG.Location = New System.Drawing.Point(98, 20)
        Me.LuePartCodeKFG.Name = "LuePartCodeKFG"
        Me.LuePartCodeKFG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LuePartCodeKFG.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "ITEM", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LAST_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_NO", "Part No", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL", "Spool", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LuePartCodeKFG.Properties.DisplayMember = "PART_CODE"
        Me.LuePartCodeKFG.Properties.NullText = ""
        Me.LuePartCodeKFG.Properties.PopupWidth = 500
        Me.LuePartCodeKFG.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.LuePartCodeKFG.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LuePartCodeKFG.Properties.ValueMember = "PART_CODE"
        Me.LuePartCodeKFG.Size = New System.Drawing.Size(105, 20)
        Me.LuePartCodeKFG.TabIndex = 1
        '
        'CutResultItem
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
        Me.Name = "CutResultItem"
        Me.Size = New System.Drawing.Size(904, 200)
        CType(Me.PnlNFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlNFG.ResumeLayout(False)
        Me.PnlNFG.PerformLayout()
        CType(Me.TbxWidthNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLengthNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSizeNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPcNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQtyPcsNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlTM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlTM.ResumeLayout(False)
        Me.PnlTM.PerformLayout()
        CType(Me.TbxWidthTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLengthTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTempMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSizeTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQtyPcsTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPcTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlCFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCFG.ResumeLayout(False)
        Me.PnlCFG.PerformLayout()
        CType(Me.TbxSizeCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliPcCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPriceCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliWtCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQtyPcsCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPcCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboResultAs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlKFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlKFG.ResumeLayout(False)
        Me.PnlKFG.PerformLayout()
        CType(Me.TbxSizeKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseLKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQtyPcsKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainPcKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxGainWtKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LuePartCodeKFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnlNFG As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxLengthNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSizeNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGainPcNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGainWtNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PnlTM As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxLengthTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTempMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSizeTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TbxGainPcTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGainWtTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PnlCFG As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxSizeCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDeliPcCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPriceCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDeliWtCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGainPcCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGainWtCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LblPriceType As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CboCustPoNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LuePartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CboResultAs As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxUseLNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxUseLTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TbxUseLCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxWidthNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TbxWidthTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TbxQtyPcsNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblQtyPcNFG As System.Windows.Forms.Label
    Friend WithEvents TbxQtyPcsTM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblQtyPcTM As System.Windows.Forms.Label
    Friend WithEvents TbxQtyPcsCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblQtyPcCFG As System.Windows.Forms.Label
    Friend WithEvents PnlKFG As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxSizeKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxUseLKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQtyPcsKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGainPcKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TbxGainWtKFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LblQtyPcKFG As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LuePartCodeKFG As DevExpress.XtraEditors.LookUpEdit

End Class
