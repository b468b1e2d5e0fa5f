<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR030B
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.BtnPreview2D = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview1A4 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton
        Me.TbxPackNoFrom = New DevExpress.XtraEditors.TextEdit
        Me.TbxPackNoTo = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.BtnPreview2 = New DevExpress.XtraEditors.SimpleButton
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.BtnPreview3 = New DevExpress.XtraEditors.SimpleButton
        Me.TbxPackNoFrom3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPackNoTo3 = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.BtnPreview4 = New DevExpress.XtraEditors.SimpleButton
        Me.TbxCustCode4 = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxPackNoFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackNoTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxPackNoFrom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackNoTo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TbxCustCode4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BtnPreview2D)
        Me.GroupControl1.Controls.Add(Me.BtnPreview1A4)
        Me.GroupControl1.Controls.Add(Me.BtnPreview1)
        Me.GroupControl1.Controls.Add(Me.TbxPackNoFrom)
        Me.GroupControl1.Controls.Add(Me.TbxPackNoTo)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 56)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(992, 125)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "By Pack No."
        '
        'BtnPreview2D
        '
        Me.BtnPreview2D.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview2D.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2D.Appearance.Options.UseFont = True
        Me.BtnPreview2D.Location = New System.Drawing.Point(584, 46)
        Me.BtnPreview2D.Name = "BtnPreview2D"
        Me.BtnPreview2D.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview2D.TabIndex = 41
        Me.BtnPreview2D.Text = "PREVIEW"
        '
        'BtnPreview1A4
        '
        Me.BtnPreview1A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1A4.Appearance.Options.UseFont = True
        Me.BtnPreview1A4.Location = New System.Drawing.Point(712, 46)
        Me.BtnPreview1A4.Name = "BtnPreview1A4"
        Me.BtnPreview1A4.Size = New System.Drawing.Size(83, 41)
        Me.BtnPreview1A4.TabIndex = 38
        Me.BtnPreview1A4.Text = "A4 SIZE"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(19, 46)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview1.TabIndex = 2
        Me.BtnPreview1.Text = "PREVIEW"
        Me.BtnPreview1.Visible = False
        '
        'TbxPackNoFrom
        '
        Me.TbxPackNoFrom.EditValue = ""
        Me.TbxPackNoFrom.EnterMoveNextControl = True
        Me.TbxPackNoFrom.Location = New System.Drawing.Point(270, 55)
        Me.TbxPackNoFrom.Name = "TbxPackNoFrom"
        Me.TbxPackNoFrom.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackNoFrom.TabIndex = 0
        '
        'TbxPackNoTo
        '
        Me.TbxPackNoTo.EditValue = ""
        Me.TbxPackNoTo.EnterMoveNextControl = True
        Me.TbxPackNoTo.Location = New System.Drawing.Point(439, 55)
        Me.TbxPackNoTo.Name = "TbxPackNoTo"
        Me.TbxPackNoTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackNoTo.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(163, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 18)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Pack No. From :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(398, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 18)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "To :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.SlateGray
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
        Me.LabelControl1.Text = "(CSR030B)   PRINT PACKING LABEL"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.BtnPreview2)
        Me.GroupControl2.Controls.Add(Me.TbxCustCode)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 187)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(992, 125)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "By Customer Code."
        '
        'BtnPreview2
        '
        Me.BtnPreview2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2.Appearance.Options.UseFont = True
        Me.BtnPreview2.Location = New System.Drawing.Point(584, 46)
        Me.BtnPreview2.Name = "BtnPreview2"
        Me.BtnPreview2.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview2.TabIndex = 2
        Me.BtnPreview2.Text = "PREVIEW"
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EditValue = ""
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(270, 55)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(163, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 18)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Customer Code"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.BtnPreview3)
        Me.GroupControl3.Controls.Add(Me.TbxPackNoFrom3)
        Me.GroupControl3.Controls.Add(Me.TbxPackNoTo3)
        Me.GroupControl3.Controls.Add(Me.Label3)
        Me.GroupControl3.Controls.Add(Me.Label4)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 356)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(992, 125)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Barcode Only Packing Label"
        '
        'BtnPreview3
        '
        Me.BtnPreview3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview3.Appearance.Options.UseFont = True
        Me.BtnPreview3.Location = New System.Drawing.Point(584, 46)
        Me.BtnPreview3.Name = "BtnPreview3"
        Me.BtnPreview3.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview3.TabIndex = 2
        Me.BtnPreview3.Text = "PREVIEW"
        '
        'TbxPackNoFrom3
        '
        Me.TbxPackNoFrom3.EditValue = ""
        Me.TbxPackNoFrom3.EnterMoveNextControl = True
        Me.TbxPackNoFrom3.Location = New System.Drawing.Point(270, 55)
        Me.TbxPackNoFrom3.Name = "TbxPackNoFrom3"
        Me.TbxPackNoFrom3.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackNoFrom3.TabIndex = 0
        '
        'TbxPackNoTo3
        '
        Me.TbxPackNoTo3.EditValue = ""
        Me.TbxPackNoTo3.EnterMoveNextControl = True
        Me.TbxPackNoTo3.Location = New System.Drawing.Point(439, 55)
        Me.TbxPackNoTo3.Name = "TbxPackNoTo3"
        Me.TbxPackNoTo3.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackNoTo3.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(163, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 18)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Pack No. From :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(398, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 18)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "To :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.BtnPreview4)
        Me.GroupControl4.Controls.Add(Me.TbxCustCode4)
        Me.GroupControl4.Controls.Add(Me.Label5)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 487)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(992, 125)
        Me.GroupControl4.TabIndex = 4
        Me.GroupControl4.Text = "By Customer Code."
        '
        'BtnPreview4
        '
        Me.BtnPreview4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview4.Appearance.Options.UseFont = True
        Me.BtnPreview4.Location = New System.Drawing.Point(584, 46)
        Me.BtnPreview4.Name = "BtnPreview4"
        Me.BtnPreview4.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview4.TabIndex = 2
        Me.BtnPreview4.Text = "PREVIEW"
        '
        'TbxCustCode4
        '
        Me.TbxCustCode4.EditValue = ""
        Me.TbxCustCode4.EnterMoveNextControl = True
        Me.TbxCustCode4.Location = New System.Drawing.Point(270, 55)
        Me.TbxCustCode4.Name = "TbxCustCode4"
        Me.TbxCustCode4.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode4.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(163, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 18)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Customer Code"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CSR030B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSR030B"
        Me.Text = "CSR030B"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TbxPackNoFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackNoTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TbxPackNoFrom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackNoTo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TbxCustCode4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnPreview1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxPackNoFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPackNoTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnPreview2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnPreview3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxPackNoFrom3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPackNoTo3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnPreview4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxCustCode4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtnPreview1A4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPreview2D As DevExpress.XtraEditors.SimpleButton
End Class
