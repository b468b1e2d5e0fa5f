<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSPD
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcessNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpdateRow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini1 As ReportViewerMini
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextBoxSearchPFRF1 As TextBoxSearchPFRF
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBoxSearchPFRF2 As TextBoxSearchPFRF
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxCommodity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxOrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxINDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxDate = New DevExpress.XtraEditors.TextEdit()
        Me.TbxProcessNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ReportViewerMini1 = New ReportViewerMini()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSpec = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit()
        Me.TextBoxSearchPFRF1 = New TextBoxSearchPFRF()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIN_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBoxSearchPFRF2 = New TextBoxSearchPFRF()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxCommodity = New DevExpress.XtraEditors.TextEdit()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TbxQty = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tbxWt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TbxINDATE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Size = New System.Drawing.Size(300, 50)
        Me.PanelControl1.Name = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 5)
        Me.LabelControl1.Size = New System.Drawing.Size(992, 40)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSPD)  DIRECT DELIVERY"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton3)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 134)
        Me.PanelControl2.Size = New System.Drawing.Size(992, 576)
        Me.PanelControl2.TabIndex = 9
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Name = "PanelControl2"
        '
        'TbxDate
        '
        Me.TbxDate.Location = New System.Drawing.Point(671, 64)
        Me.TbxDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDate.TabIndex = 5
        Me.TbxDate.EnterMoveNextControl = True
        Me.TbxDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDate.Name = "TbxDate"
        '
        'TbxProcessNo
        '
        Me.TbxProcessNo.Location = New System.Drawing.Point(121, 64)
        Me.TbxProcessNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcessNo.TabIndex = 2
        Me.TbxProcessNo.EnterMoveNextControl = True
        Me.TbxProcessNo.Name = "TbxProcessNo"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(558, 68)
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Process Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label14.Name = "Label14"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(243, 68)
        Me.Label11.Size = New System.Drawing.Size(93, 17)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = ""
        Me.Label11.Name = "Label11"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(30, 68)
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Process No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Name = "Label2"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(940, 4)
        Me.SimpleButton1.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Del."
        Me.SimpleButton1.Visible = False
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(940, 4)
        Me.SimpleButton2.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton2.TabIndex = 2
        Me.SimpleButton2.Text = "Add"
        Me.SimpleButton2.Visible = False
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(940, 4)
        Me.SimpleButton3.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton3.TabIndex = 3
        Me.SimpleButton3.Text = "Add"
        Me.SimpleButton3.Visible = False
        Me.SimpleButton3.Name = "SimpleButton3"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(142, 8)
        Me.LabelControl18.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl18.TabIndex = 2
        Me.LabelControl18.Text = "Coil No."
        Me.LabelControl18.Name = "LabelControl18"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(504, 8)
        Me.LabelControl19.Size = New System.Drawing.Size(140, 20)
        Me.LabelControl19.TabIndex = 8
        Me.LabelControl19.Text = "Size"
        Me.LabelControl19.Name = "LabelControl19"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(276, 8)
        Me.LabelControl20.Size = New System.Drawing.Size(100, 20)
        Me.LabelControl20.TabIndex = 4
        Me.LabelControl20.Text = "Mat Code"
        Me.LabelControl20.Name = "LabelControl20"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(8, 294)
        Me.LabelControl21.Size = New System.Drawing.Size(300, 16)
        Me.LabelControl21.TabIndex = 26
        Me.LabelControl21.Text = "Direct delivery items of the process"
        Me.LabelControl21.Name = "LabelControl21"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(900, 178)
        Me.SimpleButton4.Size = New System.Drawing.Size(60, 40)
        Me.SimpleButton4.TabIndex = 25
        Me.SimpleButton4.Text = "Del."
        Me.SimpleButton4.Name = "SimpleButton4"
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Location = New System.Drawing.Point(900, 132)
        Me.BtnUpdateRow.Size = New System.Drawing.Size(60, 40)
        Me.BtnUpdateRow.TabIndex = 24
        Me.BtnUpdateRow.Text = "Update"
        Me.BtnUpdateRow.Visible = False
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(900, 86)
        Me.SimpleButton6.Size = New System.Drawing.Size(60, 40)
        Me.SimpleButton6.TabIndex = 23
        Me.SimpleButton6.Text = "Add"
        Me.SimpleButton6.Name = "SimpleButton6"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(4, 4)
        Me.XtraTabControl1.Size = New System.Drawing.Size(984, 568)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Text = "DIRECT DELIVERY"
        Me.XtraTabPage1.Name = "XtraTabPage1"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.TextBoxSearchPFRF1)
        Me.PanelControl3.Controls.Add(Me.LabelControl18)
        Me.PanelControl3.Controls.Add(Me.TextBoxSearchPFRF2)
        Me.PanelControl3.Controls.Add(Me.LabelControl20)
        Me.PanelControl3.Controls.Add(Me.TbxMatCode)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.TbxSpec)
        Me.PanelControl3.Controls.Add(Me.LabelControl19)
        Me.PanelControl3.Controls.Add(Me.TbxSize)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.TbxQty)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.tbxWt)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.TbxCommodity)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.TbxINDATE)
        Me.PanelControl3.Controls.Add(Me.GridControl2)
        Me.PanelControl3.Controls.Add(Me.SimpleButton6)
        Me.PanelControl3.Controls.Add(Me.BtnUpdateRow)
        Me.PanelControl3.Controls.Add(Me.SimpleButton4)
        Me.PanelControl3.Controls.Add(Me.LabelControl21)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Name = "PanelControl3"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Text = "Report"
        Me.XtraTabPage2.Name = "XtraTabPage2"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Size = New System.Drawing.Size(851, 520)
        Me.ReportViewerMini1.TabIndex = 0
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        '
        'BtnView
        '
        Me.BtnView.Location = New System.Drawing.Point(856, 3)
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 1
        Me.BtnView.Text = "VIEW REPORT"
        Me.BtnView.Name = "BtnView"
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(683, 92)
        Me.BtnSave.Size = New System.Drawing.Size(107, 36)
        Me.BtnSave.TabIndex = 6
        Me.BtnSave.Text = "SAVE"
        Me.BtnSave.Name = "BtnSave"
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(909, 92)
        Me.BtnCancel.Size = New System.Drawing.Size(95, 36)
        Me.BtnCancel.TabIndex = 8
        Me.BtnCancel.Text = "CANCEL"
        Me.BtnCancel.Name = "BtnCancel"
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(796, 92)
        Me.BtnClear.Size = New System.Drawing.Size(107, 36)
        Me.BtnClear.TabIndex = 7
        Me.BtnClear.Text = "CLEAR"
        Me.BtnClear.Name = "BtnClear"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn16, Me.DataColumn17, Me.DataColumn19, Me.DataColumn20})
        Me.DataTable1.TableName = "Table1"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'TbxMatCode
        '
        Me.TbxMatCode.Location = New System.Drawing.Point(276, 28)
        Me.TbxMatCode.Size = New System.Drawing.Size(100, 20)
        Me.TbxMatCode.TabIndex = 5
        Me.TbxMatCode.Properties.ReadOnly = True
        Me.TbxMatCode.Name = "TbxMatCode"
        '
        'TbxSpec
        '
        Me.TbxSpec.Location = New System.Drawing.Point(380, 28)
        Me.TbxSpec.Size = New System.Drawing.Size(120, 20)
        Me.TbxSpec.TabIndex = 7
        Me.TbxSpec.Properties.ReadOnly = True
        Me.TbxSpec.Name = "TbxSpec"
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(504, 28)
        Me.TbxSize.Size = New System.Drawing.Size(140, 20)
        Me.TbxSize.TabIndex = 9
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Name = "TbxSize"
        '
        'TextBoxSearchPFRF1
        '
        Me.TextBoxSearchPFRF1.Location = New System.Drawing.Point(8, 28)
        Me.TextBoxSearchPFRF1.Size = New System.Drawing.Size(130, 20)
        Me.TextBoxSearchPFRF1.TabIndex = 1
        Me.TextBoxSearchPFRF1.Name = "TextBoxSearchPFRF1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_SPEC"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "MAT_SIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "QTY"
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(796, 28)
        Me.TbxCustCode.Size = New System.Drawing.Size(80, 20)
        Me.TbxCustCode.TabIndex = 15
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Name = "TbxCustCode"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(648, 8)
        Me.LabelControl2.Size = New System.Drawing.Size(60, 20)
        Me.LabelControl2.TabIndex = 10
        Me.LabelControl2.Text = "Qty"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "WT"
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(8, 86)
        Me.GridControl2.Size = New System.Drawing.Size(880, 200)
        Me.GridControl2.TabIndex = 22
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.DataMember = "Table1"
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn15, Me.GridColumn9, Me.GridColumn11, Me.GridColumn1, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn10, Me.GridColumn16, Me.GridColumn17})
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.Name = "GridView2"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Spec"
        Me.GridColumn1.FieldName = "MAT_SPEC"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 4
        Me.GridColumn1.Width = 60
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Pack No."
        Me.GridColumn6.FieldName = "PACK_NO"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 74
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Mat No."
        Me.GridColumn2.FieldName = "MAT_NO"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 66
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Coil No."
        Me.GridColumn4.FieldName = "COIL_NO"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 74
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Size"
        Me.GridColumn5.FieldName = "SIZE"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        Me.GridColumn5.Width = 136
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Qty"
        Me.GridColumn3.FieldName = "REMAIN_QTY"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 7
        Me.GridColumn3.Width = 60
        Me.GridColumn3.Name = "GridColumn3"
        '
        'colITEM
        '
        Me.colITEM.Caption = "No."
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 39
        Me.colITEM.Name = "colITEM"
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 4
        Me.colMAT_CODE.Width = 74
        Me.colMAT_CODE.Name = "colMAT_CODE"
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 5
        Me.colMAT_SPEC.Width = 60
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "MAT_SIZE"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Width = 74
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "Cust Code"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 9
        Me.colCUST_CODE.Width = 82
        Me.colCUST_CODE.Name = "colCUST_CODE"
        '
        'colIN_NO
        '
        Me.colIN_NO.Caption = "IN_NO"
        Me.colIN_NO.FieldName = "IN_NO"
        Me.colIN_NO.Width = 60
        Me.colIN_NO.Name = "colIN_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_NO"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(8, 312)
        Me.GridControl1.Size = New System.Drawing.Size(880, 200)
        Me.GridControl1.TabIndex = 27
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.DataMember = "Table2"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn18, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "ITEM"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "MAT_CODE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MAT_SPEC"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "SIZE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "CUST_CODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PO_NO"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MAT_NO"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PACK_NO"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.GridColumn6, Me.GridColumn2, Me.GridColumn4, Me.colMAT_CODE, Me.colMAT_SPEC, Me.GridColumn5, Me.GridColumn3, Me.GridColumn18, Me.colCUST_CODE, Me.GridColumn21, Me.GridColumn7, Me.GridColumn19, Me.GridColumn20, Me.GridColumn22, Me.colIN_NO, Me.colMAT_SIZE})
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.Name = "GridView1"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "No."
        Me.GridColumn8.FieldName = "ITEM"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 39
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Mat No."
        Me.GridColumn15.FieldName = "MAT_NO"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        Me.GridColumn15.Width = 66
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Coil No."
        Me.GridColumn9.FieldName = "HEAT_NO"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        Me.GridColumn9.Width = 74
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Mat Code"
        Me.GridColumn11.FieldName = "MAT_CODE"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        Me.GridColumn11.Width = 74
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Size"
        Me.GridColumn12.FieldName = "MAT_SIZE"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 5
        Me.GridColumn12.Width = 136
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Qty"
        Me.GridColumn13.FieldName = "QTY"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 6
        Me.GridColumn13.Width = 60
        Me.GridColumn13.Name = "GridColumn13"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 62)
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "PO NO :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Name = "Label1"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl4.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Mat No."
        Me.LabelControl4.Name = "LabelControl4"
        '
        'TextBoxSearchPFRF2
        '
        Me.TextBoxSearchPFRF2.Location = New System.Drawing.Point(142, 28)
        Me.TextBoxSearchPFRF2.Size = New System.Drawing.Size(130, 20)
        Me.TextBoxSearchPFRF2.TabIndex = 3
        Me.TextBoxSearchPFRF2.Name = "TextBoxSearchPFRF2"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "HEAT_NO"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Cust Code"
        Me.GridColumn10.FieldName = "CUST_CODE"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 8
        Me.GridColumn10.Width = 82
        Me.GridColumn10.Name = "GridColumn10"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(240, 62)
        Me.LabelControl5.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl5.TabIndex = 18
        Me.LabelControl5.Text = "Commodity"
        Me.LabelControl5.Name = "LabelControl5"
        '
        'TbxCommodity
        '
        Me.TbxCommodity.Location = New System.Drawing.Point(314, 58)
        Me.TbxCommodity.Size = New System.Drawing.Size(130, 20)
        Me.TbxCommodity.TabIndex = 19
        Me.TbxCommodity.EnterMoveNextControl = True
        Me.TbxCommodity.Name = "TbxCommodity"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "CUST_CODE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "COMMODITY"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Wt"
        Me.GridColumn14.FieldName = "WT"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 7
        Me.GridColumn14.Width = 60
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Order No."
        Me.GridColumn16.FieldName = "PO_NO"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 9
        Me.GridColumn16.Width = 82
        Me.GridColumn16.Name = "GridColumn16"
        '
        'TbxQty
        '
        Me.TbxQty.Location = New System.Drawing.Point(648, 28)
        Me.TbxQty.Size = New System.Drawing.Size(60, 20)
        Me.TbxQty.TabIndex = 11
        Me.TbxQty.Properties.ReadOnly = True
        Me.TbxQty.Name = "TbxQty"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(796, 8)
        Me.LabelControl7.Size = New System.Drawing.Size(80, 20)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Cust Code"
        Me.LabelControl7.Name = "LabelControl7"
        '
        'tbxWt
        '
        Me.tbxWt.Location = New System.Drawing.Point(712, 28)
        Me.tbxWt.Size = New System.Drawing.Size(80, 20)
        Me.tbxWt.TabIndex = 13
        Me.tbxWt.Properties.ReadOnly = True
        Me.tbxWt.Name = "tbxWt"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(380, 8)
        Me.LabelControl6.Size = New System.Drawing.Size(120, 20)
        Me.LabelControl6.TabIndex = 6
        Me.LabelControl6.Text = "Spec"
        Me.LabelControl6.Name = "LabelControl6"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Commodity"
        Me.GridColumn17.FieldName = "COMMODITY"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 10
        Me.GridColumn17.Width = 82
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Wt"
        Me.GridColumn18.FieldName = "REMAIN_WT"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 8
        Me.GridColumn18.Width = 60
        Me.GridColumn18.Name = "GridColumn18"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PO_NO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "COMMODITY"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "COIL_NO"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "REMAIN_QTY"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "REMAIN_WT"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "In Date"
        Me.GridColumn19.FieldName = "IN_DATE"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 12
        Me.GridColumn19.Width = 66
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Remain Wt"
        Me.GridColumn20.FieldName = "REMAIN_WT"
        Me.GridColumn20.Width = 82
        Me.GridColumn20.Name = "GridColumn20"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Order No."
        Me.GridColumn21.FieldName = "PO_NO"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 10
        Me.GridColumn21.Width = 82
        Me.GridColumn21.Name = "GridColumn21"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(712, 8)
        Me.LabelControl3.Size = New System.Drawing.Size(80, 20)
        Me.LabelControl3.TabIndex = 12
        Me.LabelControl3.Text = "Wt"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.Location = New System.Drawing.Point(99, 58)
        Me.TbxOrderNo.Size = New System.Drawing.Size(130, 20)
        Me.TbxOrderNo.TabIndex = 17
        Me.TbxOrderNo.EnterMoveNextControl = True
        Me.TbxOrderNo.Name = "TbxOrderNo"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Commodity"
        Me.GridColumn7.FieldName = "COMMODITY"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 11
        Me.GridColumn7.Width = 82
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Remain Qty"
        Me.GridColumn22.FieldName = "REMAIN_QTY"
        Me.GridColumn22.Width = 90
        Me.GridColumn22.Name = "GridColumn22"
        '
        'TbxINDATE
        '
        Me.TbxINDATE.Location = New System.Drawing.Point(520, 58)
        Me.TbxINDATE.Size = New System.Drawing.Size(90, 20)
        Me.TbxINDATE.TabIndex = 21
        Me.TbxINDATE.Properties.ReadOnly = True
        Me.TbxINDATE.Name = "TbxINDATE"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(456, 62)
        Me.LabelControl8.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl8.TabIndex = 20
        Me.LabelControl8.Text = "In Date"
        Me.LabelControl8.Name = "LabelControl8"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "IN_DATE"
        '
        'BtnDel
        '
        Me.BtnDel.Location = New System.Drawing.Point(900, 312)
        Me.BtnDel.Size = New System.Drawing.Size(60, 40)
        Me.BtnDel.TabIndex = 28
        Me.BtnDel.Text = "Del."
        Me.BtnDel.Name = "BtnDel"
        '
        'CSPD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 720)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TbxProcessNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TbxDate)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "CSPD"
        Me.Text = "[CSPD] DIRECT DELIVERY"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
