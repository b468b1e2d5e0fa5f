<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RF003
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RF003))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.cboTISid = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxTISMessage = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboPlatingSpec = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.MemoEdit3 = New DevExpress.XtraEditors.MemoEdit
        Me.MemoEdit2 = New DevExpress.XtraEditors.MemoEdit
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit
        Me.CboAbbr = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CboMatSpec = New DevExpress.XtraEditors.ComboBoxEdit
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ChkSoC = New DevExpress.XtraEditors.CheckEdit
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ChkRoHS = New DevExpress.XtraEditors.CheckEdit
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ChkISO = New DevExpress.XtraEditors.CheckEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxThickness = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxMAT_CODE = New FenvoRix.TextBoxSearchPFRF
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.PicLogo = New DevExpress.XtraEditors.PictureEdit
        Me.ChkCuttingLicense = New DevExpress.XtraEditors.CheckEdit
        Me.ChkImportLicense = New DevExpress.XtraEditors.CheckEdit
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.cboTISid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTISMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPlatingSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.MemoEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboAbbr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSoC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkRoHS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkISO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxThickness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCuttingLicense.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkImportLicense.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(RF003)   MASTER DATA - MATERIAL CODE"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 497)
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
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Location = New System.Drawing.Point(897, 321)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(107, 41)
        Me.BtnDelete.TabIndex = 5
        Me.BtnDelete.Text = "DELETE"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 274)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 4
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 368)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.ChkCuttingLicense)
        Me.PanelControl3.Controls.Add(Me.ChkImportLicense)
        Me.PanelControl3.Controls.Add(Me.PicLogo)
        Me.PanelControl3.Controls.Add(Me.cboTISid)
        Me.PanelControl3.Controls.Add(Me.TbxTISMessage)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.cboPlatingSpec)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.PanelControl5)
        Me.PanelControl3.Controls.Add(Me.CboAbbr)
        Me.PanelControl3.Controls.Add(Me.CboMatSpec)
        Me.PanelControl3.Controls.Add(Me.PictureBox3)
        Me.PanelControl3.Controls.Add(Me.ChkSoC)
        Me.PanelControl3.Controls.Add(Me.PictureBox2)
        Me.PanelControl3.Controls.Add(Me.ChkRoHS)
        Me.PanelControl3.Controls.Add(Me.PictureBox1)
        Me.PanelControl3.Controls.Add(Me.ChkISO)
        Me.PanelControl3.Controls.Add(Me.TbxRemark)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxThickness)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 114)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(879, 377)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl2"
        '
        'cboTISid
        '
        Me.cboTISid.Location = New System.Drawing.Point(137, 150)
        Me.cboTISid.Name = "cboTISid"
        Me.cboTISid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTISid.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTISid.Size = New System.Drawing.Size(176, 20)
        Me.cboTISid.TabIndex = 24
        '
        'TbxTISMessage
        '
        Me.TbxTISMessage.EnterMoveNextControl = True
        Me.TbxTISMessage.Location = New System.Drawing.Point(137, 176)
        Me.TbxTISMessage.Name = "TbxTISMessage"
        Me.TbxTISMessage.Properties.ReadOnly = True
        Me.TbxTISMessage.Size = New System.Drawing.Size(223, 20)
        Me.TbxTISMessage.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(46, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "TIS ID :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(47, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "TIS Message :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboPlatingSpec
        '
        Me.cboPlatingSpec.Location = New System.Drawing.Point(137, 45)
        Me.cboPlatingSpec.Name = "cboPlatingSpec"
        Me.cboPlatingSpec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPlatingSpec.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboPlatingSpec.Size = New System.Drawing.Size(176, 20)
        Me.cboPlatingSpec.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(45, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Plating Spec :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.MemoEdit3)
        Me.PanelControl5.Controls.Add(Me.MemoEdit2)
        Me.PanelControl5.Controls.Add(Me.MemoEdit1)
        Me.PanelControl5.Location = New System.Drawing.Point(365, 5)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(509, 262)
        Me.PanelControl5.TabIndex = 15
        Me.PanelControl5.Text = "PanelControl5"
        '
        'MemoEdit3
        '
        Me.MemoEdit3.EditValue = "3rd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PLANING" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HARDNESS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SURFACE TREATMENT / SUR" & _
            "FACE FINISH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEMPER"
        Me.MemoEdit3.Location = New System.Drawing.Point(238, 134)
        Me.MemoEdit3.Name = "MemoEdit3"
        Me.MemoEdit3.Size = New System.Drawing.Size(266, 118)
        Me.MemoEdit3.TabIndex = 2
        '
        'MemoEdit2
        '
        Me.MemoEdit2.EditValue = "2nd Character" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ALLOY"
        Me.MemoEdit2.Location = New System.Drawing.Point(238, 5)
        Me.MemoEdit2.Name = "MemoEdit2"
        Me.MemoEdit2.Size = New System.Drawing.Size(266, 123)
        Me.MemoEdit2.TabIndex = 1
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = resources.GetString("MemoEdit1.EditValue")
        Me.MemoEdit1.Location = New System.Drawing.Point(5, 5)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(227, 247)
        Me.MemoEdit1.TabIndex = 0
        '
        'CboAbbr
        '
        Me.CboAbbr.Location = New System.Drawing.Point(137, 71)
        Me.CboAbbr.Name = "CboAbbr"
        Me.CboAbbr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboAbbr.Properties.Items.AddRange(New Object() {"OT", "CR", "HR", "EG", "GI"})
        Me.CboAbbr.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboAbbr.Size = New System.Drawing.Size(116, 20)
        Me.CboAbbr.TabIndex = 1
        '
        'CboMatSpec
        '
        Me.CboMatSpec.Location = New System.Drawing.Point(136, 19)
        Me.CboMatSpec.Name = "CboMatSpec"
        Me.CboMatSpec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboMatSpec.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboMatSpec.Size = New System.Drawing.Size(176, 20)
        Me.CboMatSpec.TabIndex = 0
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(289, 259)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox3.TabIndex = 14
        Me.PictureBox3.TabStop = False
        '
        'ChkSoC
        '
        Me.ChkSoC.Location = New System.Drawing.Point(287, 335)
        Me.ChkSoC.Name = "ChkSoC"
        Me.ChkSoC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSoC.Properties.Appearance.Options.UseFont = True
        Me.ChkSoC.Properties.Caption = "SoC"
        Me.ChkSoC.Size = New System.Drawing.Size(63, 21)
        Me.ChkSoC.TabIndex = 6
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.RoHS
        Me.PictureBox2.Location = New System.Drawing.Point(213, 259)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'ChkRoHS
        '
        Me.ChkRoHS.Location = New System.Drawing.Point(211, 335)
        Me.ChkRoHS.Name = "ChkRoHS"
        Me.ChkRoHS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkRoHS.Properties.Appearance.Options.UseFont = True
        Me.ChkRoHS.Properties.Caption = "RoHS"
        Me.ChkRoHS.Size = New System.Drawing.Size(63, 21)
        Me.ChkRoHS.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ISO_1
        Me.PictureBox1.Location = New System.Drawing.Point(137, 259)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'ChkISO
        '
        Me.ChkISO.Location = New System.Drawing.Point(134, 335)
        Me.ChkISO.Name = "ChkISO"
        Me.ChkISO.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkISO.Properties.Appearance.Options.UseFont = True
        Me.ChkISO.Properties.Caption = "ISO"
        Me.ChkISO.Size = New System.Drawing.Size(63, 21)
        Me.ChkISO.TabIndex = 4
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(137, 124)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(223, 20)
        Me.TbxRemark.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(46, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Remark :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxThickness
        '
        Me.TbxThickness.EnterMoveNextControl = True
        Me.TbxThickness.Location = New System.Drawing.Point(137, 98)
        Me.TbxThickness.Name = "TbxThickness"
        Me.TbxThickness.Properties.Mask.EditMask = "[0-9]+(\.[0-9]+)?"
        Me.TbxThickness.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxThickness.Size = New System.Drawing.Size(116, 20)
        Me.TbxThickness.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(46, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Thickness :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(46, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Abbr Name :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(45, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Mat Spec :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxMAT_CODE)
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
        Me.ChkCancelled.Location = New System.Drawing.Point(782, 15)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "Cancelled"
        Me.ChkCancelled.Size = New System.Drawing.Size(87, 21)
        Me.ChkCancelled.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mat Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMAT_CODE
        '
        Me.TbxMAT_CODE.Location = New System.Drawing.Point(136, 14)
        Me.TbxMAT_CODE.Name = "TbxMAT_CODE"
        Me.TbxMAT_CODE.Size = New System.Drawing.Size(176, 22)
        Me.TbxMAT_CODE.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PicLogo
        '
        Me.PicLogo.Location = New System.Drawing.Point(60, 259)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Properties.ReadOnly = True
        Me.PicLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PicLogo.Size = New System.Drawing.Size(72, 70)
        Me.PicLogo.TabIndex = 25
        '
        'ChkCuttingLicense
        '
        Me.ChkCuttingLicense.Location = New System.Drawing.Point(134, 220)
        Me.ChkCuttingLicense.Name = "ChkCuttingLicense"
        Me.ChkCuttingLicense.Properties.Caption = "TIS Cutting License"
        Me.ChkCuttingLicense.Properties.ReadOnly = True
        Me.ChkCuttingLicense.Size = New System.Drawing.Size(160, 18)
        Me.ChkCuttingLicense.TabIndex = 27
        '
        'ChkImportLicense
        '
        Me.ChkImportLicense.Location = New System.Drawing.Point(135, 202)
        Me.ChkImportLicense.Name = "ChkImportLicense"
        Me.ChkImportLicense.Properties.Caption = "TIS Import License"
        Me.ChkImportLicense.Properties.ReadOnly = True
        Me.ChkImportLicense.Size = New System.Drawing.Size(160, 18)
        Me.ChkImportLicense.TabIndex = 26
        '
        'RF003
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "RF003"
        Me.Text = "RF003"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.cboTISid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTISMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPlatingSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.MemoEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboAbbr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSoC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkRoHS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkISO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxThickness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCuttingLicense.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkImportLicense.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxMAT_CODE As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents TbxThickness As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ChkSoC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ChkRoHS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ChkISO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CboMatSpec As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CboAbbr As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents MemoEdit3 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents MemoEdit2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboPlatingSpec As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboTISid As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxTISMessage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PicLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ChkCuttingLicense As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkImportLicense As DevExpress.XtraEditors.CheckEdit
End Class
