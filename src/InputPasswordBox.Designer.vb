<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InputPasswordBox
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_Prompt = New DevExpress.XtraEditors.LabelControl
        Me.TbxPassword = New DevExpress.XtraEditors.TextEdit
        Me.BtnOK = New DevExpress.XtraEditors.SimpleButton
        CType(Me.TbxPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Prompt
        '
        Me.Lbl_Prompt.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Prompt.Appearance.Options.UseForeColor = True
        Me.Lbl_Prompt.Location = New System.Drawing.Point(34, 18)
        Me.Lbl_Prompt.Name = "Lbl_Prompt"
        Me.Lbl_Prompt.Size = New System.Drawing.Size(64, 13)
        Me.Lbl_Prompt.TabIndex = 13
        Me.Lbl_Prompt.Text = "PASSWORD :"
        '
        'TbxPassword
        '
        Me.TbxPassword.Location = New System.Drawing.Point(106, 12)
        Me.TbxPassword.Name = "TbxPassword"
        Me.TbxPassword.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPassword.Properties.Appearance.Options.UseFont = True
        Me.TbxPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TbxPassword.Size = New System.Drawing.Size(153, 22)
        Me.TbxPassword.TabIndex = 14
        '
        'BtnOK
        '
        Me.BtnOK.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnOK.Location = New System.Drawing.Point(282, 11)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 15
        Me.BtnOK.Text = "OK"
        '
        'InputPasswordBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(381, 49)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.Lbl_Prompt)
        Me.Controls.Add(Me.TbxPassword)
        Me.Name = "InputPasswordBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InputPasswordBox"
        CType(Me.TbxPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Prompt As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnOK As DevExpress.XtraEditors.SimpleButton
End Class
