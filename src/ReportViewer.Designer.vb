<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportViewer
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GridParameter = New DevExpress.XtraGrid.GridControl()
        Me.GridViewParameter = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colparam_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldefault = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colparam_desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnViewReport = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewParameter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 140)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.ShowRefreshButton = False
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(992, 509)
        Me.CrystalReportViewer1.TabIndex = 1
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridParameter)
        Me.GroupControl1.Controls.Add(Me.BtnClear)
        Me.GroupControl1.Controls.Add(Me.BtnViewReport)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(992, 140)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Assign Parameter Value"
        '
        'GridParameter
        '
        Me.GridParameter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridParameter.Location = New System.Drawing.Point(5, 23)
        Me.GridParameter.MainView = Me.GridViewParameter
        Me.GridParameter.Name = "GridParameter"
        Me.GridParameter.Size = New System.Drawing.Size(779, 112)
        Me.GridParameter.TabIndex = 0
        Me.GridParameter.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewParameter})
        '
        'GridViewParameter
        '
        Me.GridViewParameter.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colparam_name, Me.coldefault, Me.colparam_desc})
        Me.GridViewParameter.GridControl = Me.GridParameter
        Me.GridViewParameter.Name = "GridViewParameter"
        Me.GridViewParameter.OptionsCustomization.AllowColumnMoving = False
        Me.GridViewParameter.OptionsCustomization.AllowFilter = False
        Me.GridViewParameter.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridViewParameter.OptionsView.ShowGroupPanel = False
        Me.GridViewParameter.OptionsView.ShowIndicator = False
        '
        'colparam_name
        '
        Me.colparam_name.Caption = "Parameter"
        Me.colparam_name.FieldName = "Param_Name"
        Me.colparam_name.Name = "colparam_name"
        Me.colparam_name.OptionsColumn.AllowEdit = False
        Me.colparam_name.OptionsColumn.AllowFocus = False
        Me.colparam_name.Visible = True
        Me.colparam_name.VisibleIndex = 0
        Me.colparam_name.Width = 120
        '
        'coldefault
        '
        Me.coldefault.Caption = "Value"
        Me.coldefault.FieldName = "Default"
        Me.coldefault.Name = "coldefault"
        Me.coldefault.Visible = True
        Me.coldefault.VisibleIndex = 1
        Me.coldefault.Width = 142
        '
        'colparam_desc
        '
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
        Me.BtnClear.Location = New System.Drawing.Point(790, 23)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(73, 65)
        Me.BtnClear.TabIndex = 1
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnViewReport
        '
        Me.BtnViewReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnViewReport.Location = New System.Drawing.Point(869, 23)
        Me.BtnViewReport.Name = "BtnViewReport"
        Me.BtnViewReport.Size = New System.Drawing.Size(118, 65)
        Me.BtnViewReport.TabIndex = 2
        Me.BtnViewReport.Text = "VIEW REPORT"
        '
        'ReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "ReportViewer"
        Me.Size = New System.Drawing.Size(992, 649)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridParameter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewParameter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridParameter As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewParameter As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colparam_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colparam_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnViewReport As DevExpress.XtraEditors.SimpleButton
End Class
