<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR030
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
        Me.TbxMatNoFrom = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxMatNoTo = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.BtnPreview1A4 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.BtnPreview2 = New DevExpress.XtraEditors.SimpleButton
        Me.TbxPoNo = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.BtnPreview3 = New DevExpress.XtraEditors.SimpleButton
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtnPreview2D = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxMatNoFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNoTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.LabelControl1.Text = "(CSR030)   PRINT MATERIAL LABEL"
        '
        'TbxMatNoFrom
        '
        Me.TbxMatNoFrom.EnterMoveNextControl = True
        Me.TbxMatNoFrom.Location = New System.Drawing.Point(270, 55)
        Me.TbxMatNoFrom.Name = "TbxMatNoFrom"
        Me.TbxMatNoFrom.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNoFrom.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(163, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 18)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Mat No. From :"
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
        'TbxMatNoTo
        '
        Me.TbxMatNoTo.EnterMoveNextControl = True
        Me.TbxMatNoTo.Location = New System.Drawing.Point(439, 55)
        Me.TbxMatNoTo.Name = "TbxMatNoTo"
        Me.TbxMatNoTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNoTo.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BtnPreview2D)
        Me.GroupControl1.Controls.Add(Me.BtnPreview1A4)
        Me.GroupControl1.Controls.Add(Me.BtnPreview1)
        Me.GroupControl1.Controls.Add(Me.TbxMatNoFrom)
        Me.GroupControl1.Controls.Add(Me.TbxMatNoTo)
        Me.GroupControl1.Controls.Add(Me.Label17)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 56)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(992, 125)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "By Mat No."
        '
        'BtnPreview1A4
        '
        Me.BtnPreview1A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1A4.Appearance.Options.UseFont = True
        Me.BtnPreview1A4.Location = New System.Drawing.Point(717, 46)
        Me.BtnPreview1A4.Name = "BtnPreview1A4"
        Me.BtnPreview1A4.Size = New System.Drawing.Size(83, 41)
        Me.BtnPreview1A4.TabIndex = 39
        Me.BtnPreview1A4.Text = "A4 SIZE"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(584, 46)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview1.TabIndex = 2
        Me.BtnPreview1.Text = "PREVIEW"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.BtnPreview2)
        Me.GroupControl2.Controls.Add(Me.TbxPoNo)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 187)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(992, 125)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "By P/O No."
        '
        'BtnPreview2
        '
        Me.BtnPreview2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2.Appearance.Options.UseFont = True
        Me.BtnPreview2.Location = New System.Drawing.Point(584, 46)
        Me.BtnPreview2.Name = "BtnPreview2"
        Me.BtnPreview2.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview2.TabIndex = 1
        Me.BtnPreview2.Text = "PREVIEW"
        '
        'TbxPoNo
        '
        Me.TbxPoNo.EnterMoveNextControl = True
        Me.TbxPoNo.Location = New System.Drawing.Point(270, 55)
        Me.TbxPoNo.Name = "TbxPoNo"
        Me.TbxPoNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPoNo.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(163, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 18)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "P/O No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.BtnPreview3)
        Me.GroupControl3.Controls.Add(Me.TbxCustCode)
        Me.GroupControl3.Controls.Add(Me.Label3)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 318)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(992, 125)
        Me.GroupControl3.TabIndex = 38
        Me.GroupControl3.Text = "By Customer Code."
        '
        'BtnPreview3
        '
        Me.BtnPreview3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview3.Appearance.Options.UseFont = True
        Me.BtnPreview3.Location = New System.Drawing.Point(584, 46)
        Me.BtnPreview3.Name = "BtnPreview3"
        Me.BtnPreview3.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview3.TabIndex = 1
        Me.BtnPreview3.Text = "PREVIEW"
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(270, 55)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(163, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 18)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Customer Code. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnPreview2D
        '
        Me.BtnPreview2D.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPreview2D.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2D.Appearance.Options.UseFont = True
        Me.BtnPreview2D.Location = New System.Drawing.Point(824, 46)
        Me.BtnPreview2D.Name = "BtnPreview2D"
        Me.BtnPreview2D.Size = New System.Drawing.Size(107, 41)
        Me.BtnPreview2D.TabIndex = 40
        Me.BtnPreview2D.Text = "2D"
        '
        'CSR030
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSR030"
        Me.Text = "CSR030"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxMatNoFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNoTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMatNoTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxMatNoFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnPreview1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnPreview2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxPoNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnPreview3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnPreview1A4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPreview2D As DevExpress.XtraEditors.SimpleButton
End Class
