<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSRM23
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSRM23))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.coldefault = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparam_desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnViewReport = New DevExpress.XtraEditors.SimpleButton()
        Me.colparam_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewParameter = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridParameter = New DevExpress.XtraGrid.GridControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PicTip = New DevExpress.XtraEditors.PictureEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridViewParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PicTip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.LabelControl1.Text = "(CSRM23)   COST OR GOOD - EXPENSE REGARDING THE CARGO FOR CSN"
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
        Me.PanelControl1.TabIndex = 4
        Me.PanelControl1.Text = "PanelControl1"
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowRefreshButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1012, 517)
        Me.CrystalReportViewer1.TabIndex = 0
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'coldefault
        '
        Me.coldefault.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.coldefault.AppearanceCell.Options.UseFont = True
        Me.coldefault.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coldefault.AppearanceHeader.Options.UseFont = True
        Me.coldefault.AppearanceHeader.Options.UseTextOptions = True
        Me.coldefault.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldefault.Caption = "Value"
        Me.coldefault.FieldName = "Default"
        Me.coldefault.Name = "coldefault"
        Me.coldefault.OptionsColumn.FixedWidth = True
        Me.coldefault.Visible = True
        Me.coldefault.VisibleIndex = 1
        Me.coldefault.Width = 142
        '
        'colparam_desc
        '
        Me.colparam_desc.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.colparam_desc.AppearanceCell.Options.UseFont = True
        Me.colparam_desc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparam_desc.AppearanceHeader.Options.UseFont = True
        Me.colparam_desc.AppearanceHeader.Options.UseTextOptions = True
        Me.colparam_desc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparam_desc.Caption = "Description"
        Me.colparam_desc.FieldName = "Param_desc"
        Me.colparam_desc.Name = "colparam_desc"
        Me.colparam_desc.OptionsColumn.AllowEdit = False
        Me.colparam_desc.OptionsColumn.AllowFocus = False
        Me.colparam_desc.Visible = True
        Me.colparam_desc.VisibleIndex = 2
        Me.colparam_desc.Width = 441
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(790, 23)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(73, 65)
        Me.BtnClear.TabIndex = 1
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewReport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewReport.Appearance.Options.UseFont = True
        Me.BtnViewReport.Location = New System.Drawing.Point(859, 23)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(120, 65)
        Me.BtnViewReport.TabIndex = 1
        Me.BtnViewReport.Text = "VIEW REPORT"
        '
        'colparam_name
        '
        Me.colparam_name.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.colparam_name.AppearanceCell.Options.UseFont = True
        Me.colparam_name.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colparam_name.AppearanceHeader.Options.UseFont = True
        Me.colparam_name.AppearanceHeader.Options.UseTextOptions = True
        Me.colparam_name.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colparam_name.Caption = "Parameter"
        Me.colparam_name.FieldName = "Param_Name"
        Me.colparam_name.Name = "colparam_name"
        Me.colparam_name.OptionsColumn.AllowEdit = False
        Me.colparam_name.OptionsColumn.AllowFocus = False
        Me.colparam_name.OptionsColumn.FixedWidth = True
        Me.colparam_name.Visible = True
        Me.colparam_name.VisibleIndex = 0
        Me.colparam_name.Width = 120
        '
        'GridViewParameter
        '
        Me.GridViewParameter.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colparam_name, Me.coldefault, Me.colparam_desc})
        Me.GridViewParameter.GridControl = Me.GridParameter
        Me.GridViewParameter.Name = "GridViewParameter"
        Me.GridViewParameter.OptionsCustomization.AllowColumnMoving = False
        Me.GridViewParameter.OptionsCustomization.AllowFilter = False
        Me.GridViewParameter.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridViewParameter.OptionsView.ShowDetailButtons = False
        Me.GridViewParameter.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridViewParameter.OptionsView.ShowGroupPanel = False
        Me.GridViewParameter.OptionsView.ShowIndicator = False
        '
        'GridParameter
        '
        Me.GridParameter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GridParameter.EmbeddedNavigator.Name = ""
        Me.GridParameter.Location = New System.Drawing.Point(5, 23)
        Me.GridParameter.MainView = Me.GridViewParameter
        Me.GridParameter.Name = "GridParameter"
        Me.GridParameter.Size = New System.Drawing.Size(779, 108)
        Me.GridParameter.TabIndex = 5
        Me.GridParameter.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewParameter})
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 50)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.MinSize = 140
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.CrystalReportViewer1)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1016, 667)
        Me.SplitContainerControl1.SplitterPosition = 140
        Me.SplitContainerControl1.TabIndex = 5
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.PicTip)
        Me.GroupControl1.Controls.Add(Me.GridParameter)
        Me.GroupControl1.Controls.Add(Me.BtnClear)
        Me.GroupControl1.Controls.Add(Me.BtnViewReport)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1012, 136)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Assign Parameter Value"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(790, 88)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(189, 41)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "EXPORT TO EXCEL"
        '
        'PicTip
        '
        Me.PicTip.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicTip.EditValue = CType(resources.GetObject("PicTip.EditValue"), Object)
        Me.PicTip.Location = New System.Drawing.Point(985, 23)
        Me.PicTip.Name = "PicTip"
        Me.PicTip.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PicTip.Properties.Appearance.Options.UseBackColor = True
        Me.PicTip.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PicTip.Size = New System.Drawing.Size(22, 37)
        SuperToolTip1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SuperToolTip1.Appearance.Options.UseFont = True
        ToolTipItem1.Appearance.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipItem1.Appearance.Options.UseImage = True
        ToolTipItem1.Image = CType(resources.GetObject("ToolTipItem1.Image"), System.Drawing.Image)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.PicTip.SuperTip = SuperToolTip1
        Me.PicTip.TabIndex = 6
        '
        'GridControl1
        '
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(5, 69)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1182, 418)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowRowSizing = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls"
        '
        'CSRM23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSRM23"
        Me.Text = "CSRM23"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridViewParameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PicTip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents coldefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparam_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnViewReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colparam_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridViewParameter As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridParameter As DevExpress.XtraGrid.GridControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PicTip As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
