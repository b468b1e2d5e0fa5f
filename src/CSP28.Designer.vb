<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP28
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.Rdo1FG = New System.Windows.Forms.RadioButton
        Me.Rdo2MC = New System.Windows.Forms.RadioButton
        Me.Rdo3InFG = New System.Windows.Forms.RadioButton
        Me.Rdo4InMC = New System.Windows.Forms.RadioButton
        Me.Rdo5SP = New System.Windows.Forms.RadioButton
        Me.ChkConsigment = New DevExpress.XtraEditors.CheckEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxDueDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxTerm = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxDONo = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colpack_no = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colmat_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsize = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldo_qty = New DevExpress.XtraGrid.Columns.GridColumn
        Me.coldo_wt = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTerm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(CSP28)   โปรแกรมกรอกลบ D/O Detail "
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.Rdo1FG)
        Me.PanelControl2.Controls.Add(Me.Rdo2MC)
        Me.PanelControl2.Controls.Add(Me.Rdo3InFG)
        Me.PanelControl2.Controls.Add(Me.Rdo4InMC)
        Me.PanelControl2.Controls.Add(Me.Rdo5SP)
        Me.PanelControl2.Controls.Add(Me.ChkConsigment)
        Me.PanelControl2.Controls.Add(Me.Label20)
        Me.PanelControl2.Controls.Add(Me.TbxDODate)
        Me.PanelControl2.Controls.Add(Me.TbxContractNo)
        Me.PanelControl2.Controls.Add(Me.TbxDueDate)
        Me.PanelControl2.Controls.Add(Me.TbxTerm)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl2.Controls.Add(Me.TbxDONo)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 195)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'Rdo1FG
        '
        Me.Rdo1FG.AutoSize = True
        Me.Rdo1FG.Checked = True
        Me.Rdo1FG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rdo1FG.Location = New System.Drawing.Point(134, 14)
        Me.Rdo1FG.Name = "Rdo1FG"
        Me.Rdo1FG.Size = New System.Drawing.Size(63, 20)
        Me.Rdo1FG.TabIndex = 1
        Me.Rdo1FG.TabStop = True
        Me.Rdo1FG.Text = "1 F/G"
        Me.Rdo1FG.UseVisualStyleBackColor = True
        '
        'Rdo2MC
        '
        Me.Rdo2MC.AutoSize = True
        Me.Rdo2MC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rdo2MC.Location = New System.Drawing.Point(203, 14)
        Me.Rdo2MC.Name = "Rdo2MC"
        Me.Rdo2MC.Size = New System.Drawing.Size(65, 20)
        Me.Rdo2MC.TabIndex = 2
        Me.Rdo2MC.Text = "2 M/C"
        Me.Rdo2MC.UseVisualStyleBackColor = True
        '
        'Rdo3InFG
        '
        Me.Rdo3InFG.AutoSize = True
        Me.Rdo3InFG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rdo3InFG.Location = New System.Drawing.Point(274, 14)
        Me.Rdo3InFG.Name = "Rdo3InFG"
        Me.Rdo3InFG.Size = New System.Drawing.Size(79, 20)
        Me.Rdo3InFG.TabIndex = 3
        Me.Rdo3InFG.Text = "3 In F/G"
        Me.Rdo3InFG.UseVisualStyleBackColor = True
        '
        'Rdo4InMC
        '
        Me.Rdo4InMC.AutoSize = True
        Me.Rdo4InMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rdo4InMC.Location = New System.Drawing.Point(359, 14)
        Me.Rdo4InMC.Name = "Rdo4InMC"
        Me.Rdo4InMC.Size = New System.Drawing.Size(81, 20)
        Me.Rdo4InMC.TabIndex = 4
        Me.Rdo4InMC.Text = "4 In M/C"
        Me.Rdo4InMC.UseVisualStyleBackColor = True
        '
        'Rdo5SP
        '
        Me.Rdo5SP.AutoSize = True
        Me.Rdo5SP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Rdo5SP.Location = New System.Drawing.Point(446, 14)
        Me.Rdo5SP.Name = "Rdo5SP"
        Me.Rdo5SP.Size = New System.Drawing.Size(131, 20)
        Me.Rdo5SP.TabIndex = 5
        Me.Rdo5SP.Text = "5 Special Case"
        Me.Rdo5SP.UseVisualStyleBackColor = True
        '
        'ChkConsigment
        '
        Me.ChkConsigment.Location = New System.Drawing.Point(132, 107)
        Me.ChkConsigment.Name = "ChkConsigment"
        Me.ChkConsigment.Properties.Caption = "Yes"
        Me.ChkConsigment.Properties.ReadOnly = True
        Me.ChkConsigment.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsigment.TabIndex = 12
        Me.ChkConsigment.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 16)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Consignment :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDODate
        '
        Me.TbxDODate.Location = New System.Drawing.Point(436, 52)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDODate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDODate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDODate.Properties.ReadOnly = True
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 7
        Me.TbxDODate.TabStop = False
        '
        'TbxContractNo
        '
        Me.TbxContractNo.Location = New System.Drawing.Point(684, 52)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Properties.ReadOnly = True
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 8
        Me.TbxContractNo.TabStop = False
        '
        'TbxDueDate
        '
        Me.TbxDueDate.Location = New System.Drawing.Point(684, 79)
        Me.TbxDueDate.Name = "TbxDueDate"
        Me.TbxDueDate.Properties.ReadOnly = True
        Me.TbxDueDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDueDate.TabIndex = 11
        Me.TbxDueDate.TabStop = False
        '
        'TbxTerm
        '
        Me.TbxTerm.Location = New System.Drawing.Point(436, 78)
        Me.TbxTerm.Name = "TbxTerm"
        Me.TbxTerm.Properties.ReadOnly = True
        Me.TbxTerm.Size = New System.Drawing.Size(73, 20)
        Me.TbxTerm.TabIndex = 10
        Me.TbxTerm.TabStop = False
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(518, 105)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(282, 20)
        Me.TbxCustName.TabIndex = 14
        Me.TbxCustName.TabStop = False
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(436, 105)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(73, 20)
        Me.TbxCustCode.TabIndex = 13
        Me.TbxCustCode.TabStop = False
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.Location = New System.Drawing.Point(134, 78)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Properties.ReadOnly = True
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 9
        Me.TbxOrderNo.TabStop = False
        '
        'TbxDONo
        '
        Me.TbxDONo.Location = New System.Drawing.Point(134, 52)
        Me.TbxDONo.Name = "TbxDONo"
        Me.TbxDONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDONo.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(323, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "D/O Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(593, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Due Date :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(593, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Contract No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(515, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 18)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "day(s)"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(345, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Term :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(345, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Customer :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(43, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Order No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(43, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Type :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "D/O No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 163)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 210)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 257)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 448)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(935, 438)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colpack_no, Me.colmat_code, Me.colsize, Me.coldo_qty, Me.coldo_wt})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colpack_no
        '
        Me.colpack_no.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpack_no.AppearanceHeader.Options.UseFont = True
        Me.colpack_no.AppearanceHeader.Options.UseTextOptions = True
        Me.colpack_no.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpack_no.Caption = "CSN-No."
        Me.colpack_no.FieldName = "pack_no"
        Me.colpack_no.Name = "colpack_no"
        Me.colpack_no.Visible = True
        Me.colpack_no.VisibleIndex = 0
        '
        'colmat_code
        '
        Me.colmat_code.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmat_code.AppearanceHeader.Options.UseFont = True
        Me.colmat_code.AppearanceHeader.Options.UseTextOptions = True
        Me.colmat_code.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmat_code.Caption = "Mat Code"
        Me.colmat_code.FieldName = "mat_code"
        Me.colmat_code.Name = "colmat_code"
        Me.colmat_code.Visible = True
        Me.colmat_code.VisibleIndex = 1
        '
        'colsize
        '
        Me.colsize.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsize.AppearanceHeader.Options.UseFont = True
        Me.colsize.AppearanceHeader.Options.UseTextOptions = True
        Me.colsize.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsize.Caption = "Size"
        Me.colsize.FieldName = "size"
        Me.colsize.Name = "colsize"
        Me.colsize.Visible = True
        Me.colsize.VisibleIndex = 2
        '
        'coldo_qty
        '
        Me.coldo_qty.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldo_qty.AppearanceHeader.Options.UseFont = True
        Me.coldo_qty.AppearanceHeader.Options.UseTextOptions = True
        Me.coldo_qty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldo_qty.Caption = "Sheet"
        Me.coldo_qty.FieldName = "do_qty"
        Me.coldo_qty.Name = "coldo_qty"
        Me.coldo_qty.Visible = True
        Me.coldo_qty.VisibleIndex = 3
        '
        'coldo_wt
        '
        Me.coldo_wt.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldo_wt.AppearanceHeader.Options.UseFont = True
        Me.coldo_wt.AppearanceHeader.Options.UseTextOptions = True
        Me.coldo_wt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldo_wt.Caption = "Weight"
        Me.coldo_wt.FieldName = "do_wt"
        Me.coldo_wt.Name = "coldo_wt"
        Me.coldo_wt.Visible = True
        Me.coldo_wt.VisibleIndex = 4
        '
        'CSP28
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP28"
        Me.Text = "CSP28"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTerm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkConsigment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxContractNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDueDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTerm As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Rdo1FG As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo2MC As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo3InFG As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo4InMC As System.Windows.Forms.RadioButton
    Friend WithEvents Rdo5SP As System.Windows.Forms.RadioButton
    Friend WithEvents TbxCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colpack_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmat_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldo_qty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldo_wt As DevExpress.XtraGrid.Columns.GridColumn
End Class
