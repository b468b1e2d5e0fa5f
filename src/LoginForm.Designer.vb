<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
    Inherits DevExpress.XtraEditors.XtraForm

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblServer = New DevExpress.XtraEditors.LabelControl
        Me.LblUserID = New DevExpress.XtraEditors.LabelControl
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.LblPassword = New DevExpress.XtraEditors.LabelControl
        Me.TbxPassword = New DevExpress.XtraEditors.TextEdit
        Me.BtnOK = New DevExpress.XtraEditors.SimpleButton
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblServer
        '
        Me.LblServer.Location = New System.Drawing.Point(20, 15)
        Me.LblServer.Name = "LblServer"
        Me.LblServer.Size = New System.Drawing.Size(300, 13)
        Me.LblServer.TabIndex = 0
        Me.LblServer.Text = "Server :"
        '
        'LblUserID
        '
        Me.LblUserID.Location = New System.Drawing.Point(20, 46)
        Me.LblUserID.Name = "LblUserID"
        Me.LblUserID.Size = New System.Drawing.Size(60, 13)
        Me.LblUserID.TabIndex = 1
        Me.LblUserID.Text = "USER ID :"
        '
        'TbxUserID
        '
        Me.TbxUserID.EnterMoveNextControl = True
        Me.TbxUserID.Location = New System.Drawing.Point(100, 42)
        Me.TbxUserID.Name = "TbxUserID"
        Me.TbxUserID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxUserID.Properties.Appearance.Options.UseFont = True
        Me.TbxUserID.Size = New System.Drawing.Size(180, 22)
        Me.TbxUserID.TabIndex = 2
        '
        'LblPassword
        '
        Me.LblPassword.Location = New System.Drawing.Point(20, 76)
        Me.LblPassword.Name = "LblPassword"
        Me.LblPassword.Size = New System.Drawing.Size(64, 13)
        Me.LblPassword.TabIndex = 3
        Me.LblPassword.Text = "PASSWORD :"
        '
        'TbxPassword
        '
        Me.TbxPassword.Location = New System.Drawing.Point(100, 72)
        Me.TbxPassword.Name = "TbxPassword"
        Me.TbxPassword.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPassword.Properties.Appearance.Options.UseFont = True
        Me.TbxPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TbxPassword.Size = New System.Drawing.Size(180, 22)
        Me.TbxPassword.TabIndex = 4
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(100, 110)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(85, 25)
        Me.BtnOK.TabIndex = 5
        Me.BtnOK.Text = "OK"
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(195, 110)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(85, 25)
        Me.BtnCancel.TabIndex = 6
        Me.BtnCancel.Text = "Cancel"
        '
        'LoginForm
        '
        Me.AcceptButton = Me.BtnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 150)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.TbxPassword)
        Me.Controls.Add(Me.LblPassword)
        Me.Controls.Add(Me.TbxUserID)
        Me.Controls.Add(Me.LblUserID)
        Me.Controls.Add(Me.LblServer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoginForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblServer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblUserID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LblPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
End Class
