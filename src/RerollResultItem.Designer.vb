<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RerollResultItem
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
        Me.LueSpoolNFG = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxLengthNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxQtyNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxODNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxCoilWtNFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxIDNFG = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxWtNFG = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.PnlCFG = New DevExpress.XtraEditors.PanelControl
        Me.LueSpoolCFG = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxLengthCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxODCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxIDCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxPriceCFG = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxQtyCFG = New DevExpress.XtraEditors.TextEdit
        Me.TbxWtCFG = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxCoilWtCFG = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.LblPriceType = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.CboCustPoNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.LuePartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.CboResultAs = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label16 = New System.Windows.Forms.Label
        CType(Me.PnlNFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlNFG.SuspendLayout()
        CType(Me.LueSpoolNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLengthNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQtyNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxODNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilWtNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIDNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWtNFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PnlCFG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCFG.SuspendLayout()
        CType(Me.LueSpoolCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLengthCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxODCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIDCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPriceCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQtyCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWtCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilWtCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboResultAs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlNFG
        '
        Me.PnlNFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlNFG.Controls.Add(Me.LueSpoolNFG)
        Me.PnlNFG.Controls.Add(Me.TbxLengthNFG)
        Me.PnlNFG.Controls.Add(Me.TbxQtyNFG)
        Me.PnlNFG.Controls.Add(Me.TbxODNFG)
        Me.PnlNFG.Controls.Add(Me.TbxCoilWtNFG)
        Me.PnlNFG.Controls.Add(Me.TbxIDNFG)
        Me.PnlNFG.Controls.Add(Me.Label3)
        Me.PnlNFG.Controls.Add(Me.Label2)
        Me.PnlNFG.Controls.Add(Me.Label10)
        Me.PnlNFG.Controls.Add(Me.TbxWtNFG)
        Me.PnlNFG.Controls.Add(Me.Label15)
        Me.PnlNFG.Controls.Add(Me.Label11)
        Me.PnlNFG.Controls.Add(Me.Label14)
        Me.PnlNFG.Controls.Add(Me.Label13)
        Me.PnlNFG.Location = New System.Drawing.Point(155, 46)
        Me.PnlNFG.Name = "PnlNFG"
        Me.PnlNFG.Size = New System.Drawing.Size(746, 45)
        Me.PnlNFG.TabIndex = 3
        Me.PnlNFG.Text = "PanelControl2"
        Me.PnlNFG.Visible = False
        '
        'LueSpoolNFG
        '
        Me.LueSpoolNFG.EnterMoveNextControl = True
        Me.LueSpoolNFG.Location = New System.Drawing.Point(572, 20)
        Me.LueSpoolNFG.Name = "LueSpoolNFG"
        Me.LueSpoolNFG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueSpoolNFG.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL_DESC", "Name16", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LueSpoolNFG.Properties.NullText = ""
        Me.LueSpoolNFG.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueSpoolNFG.Properties.ShowFooter = False
        Me.LueSpoolNFG.Properties.ShowHeader = False
        Me.LueSpoolNFG.Properties.ShowLines = False
        Me.LueSpoolNFG.Size = New System.Drawing.Size(100, 20)
        Me.LueSpoolNFG.TabIndex = 6
        '
        'TbxLengthNFG
        '
        Me.TbxLengthNFG.EnterMoveNextControl = True
        Me.TbxLengthNFG.Location = New System.Drawing.Point(205, 20)
        Me.TbxLengthNFG.Name = "TbxLengthNFG"
        Me.TbxLengthNFG.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxLengthNFG.Properties.Mask.EditMask = "(\d)+(\.\d)?"
        Me.TbxLengthNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLengthNFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLengthNFG.Size = New System.Drawing.Size(105, 20)
        Me.TbxLengthNFG.TabIndex = 0
        '
        'TbxQtyNFG
        '
        Me.TbxQtyNFG.EnterMoveNextControl = True
        Me.TbxQtyNFG.Location = New System.Drawing.Point(312, 20)
        Me.TbxQtyNFG.Name = "TbxQtyNFG"
        Me.TbxQtyNFG.Properties.Mask.EditMask = "d"
        Me.TbxQtyNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQtyNFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxQtyNFG.TabIndex = 1
        '
        'TbxODNFG
        '
        Me.TbxODNFG.Location = New System.Drawing.Point(527, 20)
        Me.TbxODNFG.Name = "TbxODNFG"
        Me.TbxODNFG.Properties.Mask.EditMask = "d"
        Me.TbxODNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxODNFG.Properties.ReadOnly = True
        Me.TbxODNFG.Size = New System.Drawing.Size(43, 20)
        Me.TbxODNFG.TabIndex = 5
        Me.TbxODNFG.TabStop = False
        '
        'TbxCoilWtNFG
        '
        Me.TbxCoilWtNFG.Location = New System.Drawing.Point(350, 20)
        Me.TbxCoilWtNFG.Name = "TbxCoilWtNFG"
        Me.TbxCoilWtNFG.Properties.ReadOnly = True
        Me.TbxCoilWtNFG.Size = New System.Drawing.Size(64, 20)
        Me.TbxCoilWtNFG.TabIndex = 2
        Me.TbxCoilWtNFG.TabStop = False
        '
        'TbxIDNFG
        '
        Me.TbxIDNFG.EnterMoveNextControl = True
        Me.TbxIDNFG.Location = New System.Drawing.Point(482, 20)
        Me.TbxIDNFG.Name = "TbxIDNFG"
        Me.TbxIDNFG.Properties.Mask.EditMask = "d"
        Me.TbxIDNFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIDNFG.Size = New System.Drawing.Size(43, 20)
        Me.TbxIDNFG.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(205, 4)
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
        Me.Label2.Location = New System.Drawing.Point(349, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Coil Wt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(311, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Qty"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxWtNFG
        '
        Me.TbxWtNFG.Location = New System.Drawing.Point(416, 20)
        Me.TbxWtNFG.Name = "TbxWtNFG"
        Me.TbxWtNFG.Properties.ReadOnly = True
        Me.TbxWtNFG.Size = New System.Drawing.Size(64, 20)
        Me.TbxWtNFG.TabIndex = 3
        Me.TbxWtNFG.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(574, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "SPOOL"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(415, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Wt"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(526, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "OD"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(481, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "ID"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PnlCFG
        '
        Me.PnlCFG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlCFG.Controls.Add(Me.LueSpoolCFG)
        Me.PnlCFG.Controls.Add(Me.TbxLengthCFG)
        Me.PnlCFG.Controls.Add(Me.TbxODCFG)
        Me.PnlCFG.Controls.Add(Me.TbxIDCFG)
        Me.PnlCFG.Controls.Add(Me.TbxPriceCFG)
        Me.PnlCFG.Controls.Add(Me.Label1)
        Me.PnlCFG.Controls.Add(Me.TbxQtyCFG)
        Me.PnlCFG.Controls.Add(Me.TbxWtCFG)
        Me.PnlCFG.Controls.Add(Me.Label12)
        Me.PnlCFG.Controls.Add(Me.Label6)
        Me.PnlCFG.Controls.Add(Me.TbxCoilWtCFG)
        Me.PnlCFG.Controls.Add(Me.Label9)
        Me.PnlCFG.Controls.Add(Me.LblPriceType)
        Me.PnlCFG.Controls.Add(Me.Label5)
        Me.PnlCFG.Controls.Add(Me.Label4)
        Me.PnlCFG.Controls.Add(Me.Label17)
        Me.PnlCFG.Controls.Add(Me.CboCustPoNo)
        Me.PnlCFG.Controls.Add(Me.Label8)
        Me.PnlCFG.Controls.Add(Me.LuePartCode)
        Me.PnlCFG.Controls.Add(Me.Label7)
        Me.PnlCFG.Location = New System.Drawing.Point(155, 0)
        Me.PnlCFG.Name = "PnlCFG"
        Me.PnlCFG.Size = New System.Drawing.Size(746, 45)
        Me.PnlCFG.TabIndex = 2
        Me.PnlCFG.Text = "PanelControl2"
        Me.PnlCFG.Visible = False
        '
        'LueSpoolCFG
        '
        Me.LueSpoolCFG.EnterMoveNextControl = True
        Me.LueSpoolCFG.Location = New System.Drawing.Point(572, 20)
        Me.LueSpoolCFG.Name = "LueSpoolCFG"
        Me.LueSpoolCFG.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueSpoolCFG.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL_DESC", "Name1", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LueSpoolCFG.Properties.NullText = ""
        Me.LueSpoolCFG.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueSpoolCFG.Properties.ShowFooter = False
        Me.LueSpoolCFG.Properties.ShowHeader = False
        Me.LueSpoolCFG.Properties.ShowLines = False
        Me.LueSpoolCFG.Size = New System.Drawing.Size(100, 20)
        Me.LueSpoolCFG.TabIndex = 8
        '
        'TbxLengthCFG
        '
        Me.TbxLengthCFG.EnterMoveNextControl = True
        Me.TbxLengthCFG.Location = New System.Drawing.Point(205, 20)
        Me.TbxLengthCFG.Name = "TbxLengthCFG"
        Me.TbxLengthCFG.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxLengthCFG.Properties.Mask.EditMask = "(\d)+(\.\d)?"
        Me.TbxLengthCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLengthCFG.Properties.Mask.ShowPlaceHolders = False
        Me.TbxLengthCFG.Size = New System.Drawing.Size(105, 20)
        Me.TbxLengthCFG.TabIndex = 2
        '
        'TbxODCFG
        '
        Me.TbxODCFG.Location = New System.Drawing.Point(527, 20)
        Me.TbxODCFG.Name = "TbxODCFG"
        Me.TbxODCFG.Properties.Mask.EditMask = "d"
        Me.TbxODCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxODCFG.Properties.ReadOnly = True
        Me.TbxODCFG.Size = New System.Drawing.Size(43, 20)
        Me.TbxODCFG.TabIndex = 7
        Me.TbxODCFG.TabStop = False
        '
        'TbxIDCFG
        '
        Me.TbxIDCFG.EnterMoveNextControl = True
        Me.TbxIDCFG.Location = New System.Drawing.Point(482, 20)
        Me.TbxIDCFG.Name = "TbxIDCFG"
        Me.TbxIDCFG.Properties.Mask.EditMask = "d"
        Me.TbxIDCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxIDCFG.Size = New System.Drawing.Size(43, 20)
        Me.TbxIDCFG.TabIndex = 6
        '
        'TbxPriceCFG
        '
        Me.TbxPriceCFG.EnterMoveNextControl = True
        Me.TbxPriceCFG.Location = New System.Drawing.Point(674, 20)
        Me.TbxPriceCFG.Name = "TbxPriceCFG"
        Me.TbxPriceCFG.Size = New System.Drawing.Size(67, 20)
        Me.TbxPriceCFG.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(205, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Length"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxQtyCFG
        '
        Me.TbxQtyCFG.EnterMoveNextControl = True
        Me.TbxQtyCFG.Location = New System.Drawing.Point(312, 20)
        Me.TbxQtyCFG.Name = "TbxQtyCFG"
        Me.TbxQtyCFG.Properties.Mask.EditMask = "d"
        Me.TbxQtyCFG.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQtyCFG.Size = New System.Drawing.Size(36, 20)
        Me.TbxQtyCFG.TabIndex = 3
        '
        'TbxWtCFG
        '
        Me.TbxWtCFG.Location = New System.Drawing.Point(416, 20)
        Me.TbxWtCFG.Name = "TbxWtCFG"
        Me.TbxWtCFG.Properties.ReadOnly = True
        Me.TbxWtCFG.Size = New System.Drawing.Size(64, 20)
        Me.TbxWtCFG.TabIndex = 5
        Me.TbxWtCFG.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(574, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "SPOOL"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(526, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "OD"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCoilWtCFG
        '
        Me.TbxCoilWtCFG.Location = New System.Drawing.Point(350, 20)
        Me.TbxCoilWtCFG.Name = "TbxCoilWtCFG"
        Me.TbxCoilWtCFG.Properties.ReadOnly = True
        Me.TbxCoilWtCFG.Size = New System.Drawing.Size(64, 20)
        Me.TbxCoilWtCFG.TabIndex = 4
        Me.TbxCoilWtCFG.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(481, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(18, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "ID"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(415, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Wt"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(311, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Qty"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.Location = New System.Drawing.Point(349, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Coil Wt"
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
        Me.LuePartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "ITEM", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LAST_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_NO", "Part No", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL", "Spool", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LuePartCode.Properties.DisplayMember = "PART_CODE"
        Me.LuePartCode.Properties.NullText = ""
        Me.LuePartCode.Properties.PopupWidth = 400
        Me.LuePartCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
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
        Me.CboResultAs.Properties.Items.AddRange(New Object() {"Customer Finish Goods", "Keep To Stock", "-None-"})
        Me.CboResultAs.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboResultAs.Size = New System.Drawing.Size(146, 20)
        Me.CboResultAs.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(3, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Result As"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RerollResultItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.PnlNFG)
        Me.Controls.Add(Me.PnlCFG)
        Me.Controls.Add(Me.CboResultAs)
        Me.Controls.Add(Me.Label16)
        Me.Name = "RerollResultItem"
        Me.Size = New System.Drawing.Size(904, 95)
        CType(Me.PnlNFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlNFG.ResumeLayout(False)
        Me.PnlNFG.PerformLayout()
        CType(Me.LueSpoolNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLengthNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQtyNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxODNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilWtNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIDNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWtNFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PnlCFG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCFG.ResumeLayout(False)
        Me.PnlCFG.PerformLayout()
        CType(Me.LueSpoolCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLengthCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxODCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIDCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPriceCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQtyCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWtCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilWtCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LuePartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboResultAs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnlNFG As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxLengthNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQtyNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCoilWtNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PnlCFG As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxIDCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPriceCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQtyCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCoilWtCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblPriceType As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CboCustPoNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LuePartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CboResultAs As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxLengthCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxWtCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxWtNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LueSpoolCFG As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TbxODCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LueSpoolNFG As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TbxODNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxIDNFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label

End Class
