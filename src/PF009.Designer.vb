<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF009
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
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TbxNewWt = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TbxNewSpec = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TbxNewQty = New DevExpress.XtraEditors.TextEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TbxNewMat = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit()
        Me.TbxNewSize = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxProcessDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TbxRefNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldWt = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldSpec = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldMat = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldSize = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TbxPackNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.CboItemNo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxPROCESS_NO = New FenvoRix.TextBoxSearchPFRF()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxNewWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewMat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldMat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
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
        Me.LabelControl1.Text = "(PF009)   TRANSACTION DATA - NEW SPEC / SIZE / QTY"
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
        Me.PanelControl5.Controls.Add(Me.Label11)
        Me.PanelControl5.Controls.Add(Me.Label14)
        Me.PanelControl5.Controls.Add(Me.TbxNewWt)
        Me.PanelControl5.Controls.Add(Me.Label15)
        Me.PanelControl5.Controls.Add(Me.TbxNewSpec)
        Me.PanelControl5.Controls.Add(Me.Label16)
        Me.PanelControl5.Controls.Add(Me.TbxNewQty)
        Me.PanelControl5.Controls.Add(Me.Label17)
        Me.PanelControl5.Controls.Add(Me.TbxNewMat)
        Me.PanelControl5.Controls.Add(Me.Label18)
        Me.PanelControl5.Controls.Add(Me.TbxRemark)
        Me.PanelControl5.Controls.Add(Me.TbxNewSize)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 104)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(843, 105)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(36, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Remark :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(36, 44)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "New Size :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNewWt
        '
        Me.TbxNewWt.EnterMoveNextControl = True
        Me.TbxNewWt.Location = New System.Drawing.Point(638, 40)
        Me.TbxNewWt.Name = "TbxNewWt"
        Me.TbxNewWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewWt.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(293, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "New Mat :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNewSpec
        '
        Me.TbxNewSpec.EnterMoveNextControl = True
        Me.TbxNewSpec.Location = New System.Drawing.Point(638, 14)
        Me.TbxNewSpec.Name = "TbxNewSpec"
        Me.TbxNewSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewSpec.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(547, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "New Spec :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNewQty
        '
        Me.TbxNewQty.EnterMoveNextControl = True
        Me.TbxNewQty.Location = New System.Drawing.Point(384, 40)
        Me.TbxNewQty.Name = "TbxNewQty"
        Me.TbxNewQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewQty.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(293, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "New Qty :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNewMat
        '
        Me.TbxNewMat.EnterMoveNextControl = True
        Me.TbxNewMat.Location = New System.Drawing.Point(384, 14)
        Me.TbxNewMat.Name = "TbxNewMat"
        Me.TbxNewMat.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewMat.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(547, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "New Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(127, 66)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(627, 20)
        Me.TbxRemark.TabIndex = 5
        '
        'TbxNewSize
        '
        Me.TbxNewSize.EnterMoveNextControl = True
        Me.TbxNewSize.Location = New System.Drawing.Point(127, 40)
        Me.TbxNewSize.Name = "TbxNewSize"
        Me.TbxNewSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewSize.TabIndex = 2
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxProcessDate)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.TbxRefNo)
        Me.PanelControl3.Controls.Add(Me.TbxOldWt)
        Me.PanelControl3.Controls.Add(Me.TbxOldSpec)
        Me.PanelControl3.Controls.Add(Me.TbxOldQty)
        Me.PanelControl3.Controls.Add(Me.TbxOldMat)
        Me.PanelControl3.Controls.Add(Me.TbxOldSize)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.TbxPackNo)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(843, 95)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'TbxProcessDate
        '
        Me.TbxProcessDate.EnterMoveNextControl = True
        Me.TbxProcessDate.Location = New System.Drawing.Point(127, 10)
        Me.TbxProcessDate.Name = "TbxProcessDate"
        Me.TbxProcessDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcessDate.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(36, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Process Date :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRefNo
        '
        Me.TbxRefNo.EnterMoveNextControl = True
        Me.TbxRefNo.Location = New System.Drawing.Point(384, 10)
        Me.TbxRefNo.Name = "TbxRefNo"
        Me.TbxRefNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxRefNo.TabIndex = 1
        '
        'TbxOldWt
        '
        Me.TbxOldWt.EnterMoveNextControl = True
        Me.TbxOldWt.Location = New System.Drawing.Point(638, 62)
        Me.TbxOldWt.Name = "TbxOldWt"
        Me.TbxOldWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldWt.TabIndex = 7
        '
        'TbxOldSpec
        '
        Me.TbxOldSpec.EnterMoveNextControl = True
        Me.TbxOldSpec.Location = New System.Drawing.Point(638, 36)
        Me.TbxOldSpec.Name = "TbxOldSpec"
        Me.TbxOldSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldSpec.TabIndex = 4
        '
        'TbxOldQty
        '
        Me.TbxOldQty.EnterMoveNextControl = True
        Me.TbxOldQty.Location = New System.Drawing.Point(384, 62)
        Me.TbxOldQty.Name = "TbxOldQty"
        Me.TbxOldQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldQty.TabIndex = 6
        '
        'TbxOldMat
        '
        Me.TbxOldMat.EnterMoveNextControl = True
        Me.TbxOldMat.Location = New System.Drawing.Point(384, 36)
        Me.TbxOldMat.Name = "TbxOldMat"
        Me.TbxOldMat.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldMat.TabIndex = 3
        '
        'TbxOldSize
        '
        Me.TbxOldSize.EnterMoveNextControl = True
        Me.TbxOldSize.Location = New System.Drawing.Point(127, 62)
        Me.TbxOldSize.Name = "TbxOldSize"
        Me.TbxOldSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldSize.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(547, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Old Wt :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPackNo
        '
        Me.TbxPackNo.EnterMoveNextControl = True
        Me.TbxPackNo.Location = New System.Drawing.Point(127, 36)
        Me.TbxPackNo.Name = "TbxPackNo"
        Me.TbxPackNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackNo.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(293, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Old Qty :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(547, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Old Spec :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(293, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Old Mat :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(36, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Old Size :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(293, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Ref No. :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(36, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Pack No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.PanelControl2.Controls.Add(Me.TbxPROCESS_NO)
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
        Me.Label1.Text = "Process No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPROCESS_NO
        '
        Me.TbxPROCESS_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxPROCESS_NO.Name = "TbxPROCESS_NO"
        Me.TbxPROCESS_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxPROCESS_NO.TabIndex = 0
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
        'PF009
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
        Me.Name = "PF009"
        Me.Text = "PF009"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxNewWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewMat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldMat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CboItemNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxProcessDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPackNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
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
    Friend WithEvents TbxPROCESS_NO As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxNewWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxNewSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxNewQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TbxNewMat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldMat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
