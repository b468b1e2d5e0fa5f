<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TextBoxSearchPFRF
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PopUpTextBox = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LblItemCount = New DevExpress.XtraEditors.LabelControl()
        Me.LblPage = New DevExpress.XtraEditors.LabelControl()
        Me.BtnLast = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnNexPage = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPreviousPage = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnTop = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.PopUpTextBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PopUpTextBox
        '
        Me.PopUpTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PopUpTextBox.EnterMoveNextControl = True
        Me.PopUpTextBox.Location = New System.Drawing.Point(0, 0)
        Me.PopUpTextBox.Name = "PopUpTextBox"
        Me.PopUpTextBox.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.PopUpTextBox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopUpTextBox.Properties.Appearance.Options.UseFont = True
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        SerializableAppearanceObject1.Options.UseBackColor = True
        Me.PopUpTextBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", 12, True, True, False, DevExpress.Utils.HorzAlignment.Center, CType(Nothing, System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1)})
        Me.PopUpTextBox.Properties.PopupControl = Me.PopupContainerControl1
        Me.PopUpTextBox.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.PopUpTextBox.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.PopUpTextBox.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.PopUpTextBox.Size = New System.Drawing.Size(164, 22)
        Me.PopUpTextBox.TabIndex = 0
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.LblItemCount)
        Me.PopupContainerControl1.Controls.Add(Me.LblPage)
        Me.PopupContainerControl1.Controls.Add(Me.BtnLast)
        Me.PopupContainerControl1.Controls.Add(Me.BtnNexPage)
        Me.PopupContainerControl1.Controls.Add(Me.BtnPreviousPage)
        Me.PopupContainerControl1.Controls.Add(Me.BtnTop)
        Me.PopupContainerControl1.Controls.Add(Me.GridControl1)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(3, 26)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(276, 243)
        Me.PopupContainerControl1.TabIndex = 1
        Me.PopupContainerControl1.Text = "PopupContainerControl1"
        '
        'LblItemCount
        '
        Me.LblItemCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblItemCount.Appearance.Options.UseTextOptions = True
        Me.LblItemCount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblItemCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LblItemCount.Location = New System.Drawing.Point(58, 226)
        Me.LblItemCount.Name = "LblItemCount"
        Me.LblItemCount.Size = New System.Drawing.Size(160, 14)
        Me.LblItemCount.TabIndex = 6
        Me.LblItemCount.Text = "Total 50000 Items"
        '
        'LblPage
        '
        Me.LblPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPage.Appearance.Options.UseTextOptions = True
        Me.LblPage.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LblPage.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LblPage.Location = New System.Drawing.Point(58, 215)
        Me.LblPage.Name = "LblPage"
        Me.LblPage.Size = New System.Drawing.Size(160, 14)
        Me.LblPage.TabIndex = 5
        Me.LblPage.Text = "Page : 1 of 100"
        '
        'BtnLast
        '
        Me.BtnLast.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLast.Location = New System.Drawing.Point(248, 215)
        Me.BtnLast.Name = "BtnLast"
        Me.BtnLast.Size = New System.Drawing.Size(25, 25)
        Me.BtnLast.TabIndex = 4
        Me.BtnLast.Text = ">|"
        '
        'BtnNexPage
        '
        Me.BtnNexPage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnNexPage.Location = New System.Drawing.Point(224, 215)
        Me.BtnNexPage.Name = "BtnNexPage"
        Me.BtnNexPage.Size = New System.Drawing.Size(25, 25)
        Me.BtnNexPage.TabIndex = 3
        Me.BtnNexPage.Text = ">>"
        '
        'BtnPreviousPage
        '
        Me.BtnPreviousPage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPreviousPage.Location = New System.Drawing.Point(27, 215)
        Me.BtnPreviousPage.Name = "BtnPreviousPage"
        Me.BtnPreviousPage.Size = New System.Drawing.Size(25, 25)
        Me.BtnPreviousPage.TabIndex = 2
        Me.BtnPreviousPage.Text = "<<"
        '
        'BtnTop
        '
        Me.BtnTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnTop.Location = New System.Drawing.Point(3, 215)
        Me.BtnTop.Name = "BtnTop"
        Me.BtnTop.Size = New System.Drawing.Size(25, 25)
        Me.BtnTop.TabIndex = 1
        Me.BtnTop.Text = "|<"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 3)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(270, 211)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'TextBoxSearchPFRF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PopupContainerControl1)
        Me.Controls.Add(Me.PopUpTextBox)
        Me.Name = "TextBoxSearchPFRF"
        Me.Size = New System.Drawing.Size(164, 22)
        CType(Me.PopUpTextBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PopUpTextBox As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents BtnPreviousPage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnTop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LblPage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnLast As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnNexPage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblItemCount As DevExpress.XtraEditors.LabelControl

End Class
