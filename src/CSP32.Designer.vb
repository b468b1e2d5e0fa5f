<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP32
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnScrapLabel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSELECT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepChkSelect = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNEW_MAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepNewMatCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colNEW_MAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_PER_KG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepSTArea = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colNEW_MAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepMaker2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colMILL_NO2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWH_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepWHCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit
        Me.tbxDueDate = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxCostPerKG = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.lueCustomer = New DevExpress.XtraEditors.LookUpEdit
        Me.LueSupplier = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxCustomerName = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxSupplierName = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ChkCancel = New DevExpress.XtraEditors.CheckEdit
        Me.ChkResult = New DevExpress.XtraEditors.CheckEdit
        Me.TbxOrderDate = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxPPONO = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New ReportViewerMini
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.DataColumn29 = New System.Data.DataColumn
        Me.colACTUAL_IN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepChkSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepNewMatCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepSTArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepMaker2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepWHCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCostPerKG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lueCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueSupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustomerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCancel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkResult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPPONO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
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
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 50)
        Me.PanelControl1.TabIndex = 1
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
        Me.LabelControl1.Text = "(CSP32)  PLATING RESULT"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BtnScrapLabel)
        Me.PanelControl2.Controls.Add(Me.BtnView)
        Me.PanelControl2.Controls.Add(Me.BtnCancel)
        Me.PanelControl2.Controls.Add(Me.BtnSave)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 668)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1016, 49)
        Me.PanelControl2.TabIndex = 3
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnScrapLabel
        '
        Me.BtnScrapLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnScrapLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnScrapLabel.Appearance.Options.UseFont = True
        Me.BtnScrapLabel.Location = New System.Drawing.Point(121, 4)
        Me.BtnScrapLabel.Name = "BtnScrapLabel"
        Me.BtnScrapLabel.Size = New System.Drawing.Size(107, 40)
        Me.BtnScrapLabel.TabIndex = 11
        Me.BtnScrapLabel.Text = "SCRAP LABEL"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(678, 6)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 40)
        Me.BtnView.TabIndex = 10
        Me.BtnView.Text = "VIEW REPORT"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(5, 5)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 7
        Me.BtnCancel.Text = "CANCEL"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(791, 5)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 6
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(904, 5)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 8
        Me.BtnClear.Text = "CLEAR"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 50)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1016, 618)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1007, 587)
        Me.XtraTabPage1.Text = "Data"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 150)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepChkSelect, Me.RepNewMatCode, Me.RepSTArea, Me.RepMaker2, Me.RepDate, Me.RepWHCode})
        Me.GridControl1.Size = New System.Drawing.Size(1007, 437)
        Me.GridControl1.TabIndex = 65
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn19, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "SELECT"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ITEM"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "MAT_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MAT_SPEC"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "NEW_MAT_CODE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "NEW_MAT_SPEC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "QTY"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "COST"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "COST_PER_KG"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "ST_AREA"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "INV_NO"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "INV_DATE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "NEW_MAT_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "MAKER_CODE2"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "MILL_NO2"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "T"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "W"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "L"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "ID"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "OD"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "WH_CODE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "REMARK"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "SCRAP_NO"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "SCRAP_QTY"
        Me.DataColumn27.DataType = GetType(Integer)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "SCRAP_WT"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSELECT, Me.colITEM, Me.colINV_NO, Me.colINV_DATE, Me.colMAT_NO, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colNEW_MAT_CODE, Me.colNEW_MAT_SPEC, Me.colSIZE, Me.colQTY, Me.colWT, Me.colCOST, Me.colCOST_PER_KG, Me.colST_AREA, Me.colNEW_MAT_NO, Me.colMAKER_CODE2, Me.colMILL_NO2, Me.colT, Me.colW, Me.colL, Me.colID, Me.colOD, Me.colWH_CODE, Me.colREMARK, Me.colSCRAP_NO, Me.colSCRAP_QTY, Me.colSCRAP_WT, Me.colACTUAL_IN_DATE})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colSELECT
        '
        Me.colSELECT.ColumnEdit = Me.RepChkSelect
        Me.colSELECT.FieldName = "SELECT"
        Me.colSELECT.Name = "colSELECT"
        Me.colSELECT.Visible = True
        Me.colSELECT.VisibleIndex = 0
        Me.colSELECT.Width = 32
        '
        'RepChkSelect
        '
        Me.RepChkSelect.AutoHeight = False
        Me.RepChkSelect.Name = "RepChkSelect"
        Me.RepChkSelect.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'colITEM
        '
        Me.colITEM.Caption = "Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 1
        Me.colITEM.Width = 43
        '
        'colINV_NO
        '
        Me.colINV_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colINV_NO.AppearanceHeader.Options.UseFont = True
        Me.colINV_NO.Caption = "Inv No"
        Me.colINV_NO.FieldName = "INV_NO"
        Me.colINV_NO.Name = "colINV_NO"
        Me.colINV_NO.Visible = True
        Me.colINV_NO.VisibleIndex = 2
        Me.colINV_NO.Width = 91
        '
        'colINV_DATE
        '
        Me.colINV_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colINV_DATE.AppearanceHeader.Options.UseFont = True
        Me.colINV_DATE.Caption = "Inv Date"
        Me.colINV_DATE.ColumnEdit = Me.RepDate
        Me.colINV_DATE.FieldName = "INV_DATE"
        Me.colINV_DATE.Name = "colINV_DATE"
        Me.colINV_DATE.Visible = True
        Me.colINV_DATE.VisibleIndex = 3
        Me.colINV_DATE.Width = 70
        '
        'RepDate
        '
        Me.RepDate.AutoHeight = False
        Me.RepDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.RepDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepDate.Name = "RepDate"
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "Mat No"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.OptionsColumn.AllowEdit = False
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 5
        Me.colMAT_NO.Width = 95
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.OptionsColumn.AllowEdit = False
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 6
        Me.colMAT_CODE.Width = 68
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.OptionsColumn.AllowEdit = False
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 7
        Me.colMAT_SPEC.Width = 113
        '
        'colNEW_MAT_CODE
        '
        Me.colNEW_MAT_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colNEW_MAT_CODE.AppearanceHeader.Options.UseFont = True
        Me.colNEW_MAT_CODE.Caption = "New Mat Code"
        Me.colNEW_MAT_CODE.ColumnEdit = Me.RepNewMatCode
        Me.colNEW_MAT_CODE.FieldName = "NEW_MAT_CODE"
        Me.colNEW_MAT_CODE.Name = "colNEW_MAT_CODE"
        Me.colNEW_MAT_CODE.Visible = True
        Me.colNEW_MAT_CODE.VisibleIndex = 9
        Me.colNEW_MAT_CODE.Width = 90
        '
        'RepNewMatCode
        '
        Me.RepNewMatCode.AutoHeight = False
        Me.RepNewMatCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNewMatCode.Name = "RepNewMatCode"
        Me.RepNewMatCode.NullText = ""
        '
        'colNEW_MAT_SPEC
        '
        Me.colNEW_MAT_SPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colNEW_MAT_SPEC.AppearanceHeader.Options.UseFont = True
        Me.colNEW_MAT_SPEC.Caption = "New Mat Spec"
        Me.colNEW_MAT_SPEC.FieldName = "NEW_MAT_SPEC"
        Me.colNEW_MAT_SPEC.Name = "colNEW_MAT_SPEC"
        Me.colNEW_MAT_SPEC.OptionsColumn.AllowEdit = False
        Me.colNEW_MAT_SPEC.Visible = True
        Me.colNEW_MAT_SPEC.VisibleIndex = 10
        Me.colNEW_MAT_SPEC.Width = 124
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 14
        Me.colSIZE.Width = 132
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 17
        Me.colQTY.Width = 44
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 18
        '
        'colCOST
        '
        Me.colCOST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCOST.AppearanceHeader.Options.UseFont = True
        Me.colCOST.Caption = "Cost"
        Me.colCOST.FieldName = "COST"
        Me.colCOST.Name = "colCOST"
        Me.colCOST.Visible = True
        Me.colCOST.VisibleIndex = 20
        Me.colCOST.Width = 86
        '
        'colCOST_PER_KG
        '
        Me.colCOST_PER_KG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCOST_PER_KG.AppearanceHeader.Options.UseFont = True
        Me.colCOST_PER_KG.Caption = "Cost/Kg"
        Me.colCOST_PER_KG.FieldName = "COST_PER_KG"
        Me.colCOST_PER_KG.Name = "colCOST_PER_KG"
        Me.colCOST_PER_KG.Visible = True
        Me.colCOST_PER_KG.VisibleIndex = 19
        Me.colCOST_PER_KG.Width = 71
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.ColumnEdit = Me.RepSTArea
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 21
        Me.colST_AREA.Width = 64
        '
        'RepSTArea
        '
        Me.RepSTArea.AutoHeight = False
        Me.RepSTArea.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepSTArea.Name = "RepSTArea"
        Me.RepSTArea.NullText = ""
        '
        'colNEW_MAT_NO
        '
        Me.colNEW_MAT_NO.Caption = "New Mat No"
        Me.colNEW_MAT_NO.FieldName = "NEW_MAT_NO"
        Me.colNEW_MAT_NO.Name = "colNEW_MAT_NO"
        Me.colNEW_MAT_NO.OptionsColumn.AllowEdit = False
        Me.colNEW_MAT_NO.Visible = True
        Me.colNEW_MAT_NO.VisibleIndex = 8
        Me.colNEW_MAT_NO.Width = 107
        '
        'colMAKER_CODE2
        '
        Me.colMAKER_CODE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMAKER_CODE2.AppearanceHeader.Options.UseFont = True
        Me.colMAKER_CODE2.Caption = "Maker2"
        Me.colMAKER_CODE2.ColumnEdit = Me.RepMaker2
        Me.colMAKER_CODE2.FieldName = "MAKER_CODE2"
        Me.colMAKER_CODE2.Name = "colMAKER_CODE2"
        Me.colMAKER_CODE2.Visible = True
        Me.colMAKER_CODE2.VisibleIndex = 23
        Me.colMAKER_CODE2.Width = 85
        '
        'RepMaker2
        '
        Me.RepMaker2.AutoHeight = False
        Me.RepMaker2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepMaker2.Name = "RepMaker2"
        Me.RepMaker2.NullText = ""
        '
        'colMILL_NO2
        '
        Me.colMILL_NO2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMILL_NO2.AppearanceHeader.Options.UseFont = True
        Me.colMILL_NO2.Caption = "Mill No2"
        Me.colMILL_NO2.FieldName = "MILL_NO2"
        Me.colMILL_NO2.Name = "colMILL_NO2"
        Me.colMILL_NO2.Visible = True
        Me.colMILL_NO2.VisibleIndex = 24
        Me.colMILL_NO2.Width = 147
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 11
        Me.colT.Width = 45
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 12
        Me.colW.Width = 51
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 13
        Me.colL.Width = 59
        '
        'colID
        '
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 15
        Me.colID.Width = 53
        '
        'colOD
        '
        Me.colOD.Caption = "OD"
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.Visible = True
        Me.colOD.VisibleIndex = 16
        Me.colOD.Width = 60
        '
        'colWH_CODE
        '
        Me.colWH_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWH_CODE.AppearanceHeader.Options.UseFont = True
        Me.colWH_CODE.Caption = "WH Code"
        Me.colWH_CODE.ColumnEdit = Me.RepWHCode
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 22
        '
        'RepWHCode
        '
        Me.RepWHCode.AutoHeight = False
        Me.RepWHCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepWHCode.Name = "RepWHCode"
        Me.RepWHCode.NullText = ""
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 25
        Me.colREMARK.Width = 155
        '
        'colSCRAP_NO
        '
        Me.colSCRAP_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSCRAP_NO.AppearanceHeader.Options.UseFont = True
        Me.colSCRAP_NO.Caption = "Scrap No."
        Me.colSCRAP_NO.FieldName = "SCRAP_NO"
        Me.colSCRAP_NO.Name = "colSCRAP_NO"
        Me.colSCRAP_NO.OptionsColumn.AllowEdit = False
        Me.colSCRAP_NO.Visible = True
        Me.colSCRAP_NO.VisibleIndex = 26
        Me.colSCRAP_NO.Width = 133
        '
        'colSCRAP_QTY
        '
        Me.colSCRAP_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSCRAP_QTY.AppearanceHeader.Options.UseFont = True
        Me.colSCRAP_QTY.Caption = "Scrap Qty"
        Me.colSCRAP_QTY.FieldName = "SCRAP_QTY"
        Me.colSCRAP_QTY.Name = "colSCRAP_QTY"
        Me.colSCRAP_QTY.Visible = True
        Me.colSCRAP_QTY.VisibleIndex = 27
        '
        'colSCRAP_WT
        '
        Me.colSCRAP_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSCRAP_WT.AppearanceHeader.Options.UseFont = True
        Me.colSCRAP_WT.Caption = "Scrap Wt"
        Me.colSCRAP_WT.FieldName = "SCRAP_WT"
        Me.colSCRAP_WT.Name = "colSCRAP_WT"
        Me.colSCRAP_WT.Visible = True
        Me.colSCRAP_WT.VisibleIndex = 28
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.TbxRemark)
        Me.PanelControl4.Controls.Add(Me.tbxDueDate)
        Me.PanelControl4.Controls.Add(Me.Label6)
        Me.PanelControl4.Controls.Add(Me.TbxCostPerKG)
        Me.PanelControl4.Controls.Add(Me.Label18)
        Me.PanelControl4.Controls.Add(Me.lueCustomer)
        Me.PanelControl4.Controls.Add(Me.LueSupplier)
        Me.PanelControl4.Controls.Add(Me.TbxCustomerName)
        Me.PanelControl4.Controls.Add(Me.Label16)
        Me.PanelControl4.Controls.Add(Me.Label15)
        Me.PanelControl4.Controls.Add(Me.TbxSupplierName)
        Me.PanelControl4.Controls.Add(Me.Label8)
        Me.PanelControl4.Controls.Add(Me.Label4)
        Me.PanelControl4.Controls.Add(Me.Label9)
        Me.PanelControl4.Controls.Add(Me.ChkCancel)
        Me.PanelControl4.Controls.Add(Me.ChkResult)
        Me.PanelControl4.Controls.Add(Me.TbxOrderDate)
        Me.PanelControl4.Controls.Add(Me.Label19)
        Me.PanelControl4.Controls.Add(Me.Label1)
        Me.PanelControl4.Controls.Add(Me.TbxPPONO)
        Me.PanelControl4.Controls.Add(Me.Label10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1007, 150)
        Me.PanelControl4.TabIndex = 0
        Me.PanelControl4.Text = "PanelControl4"
        '
        'TbxRemark
        '
        Me.TbxRemark.Location = New System.Drawing.Point(108, 92)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(687, 50)
        Me.TbxRemark.TabIndex = 73
        '
        'tbxDueDate
        '
        Me.tbxDueDate.EnterMoveNextControl = True
        Me.tbxDueDate.Location = New System.Drawing.Point(866, 95)
        Me.tbxDueDate.Name = "tbxDueDate"
        Me.tbxDueDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxDueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxDueDate.Properties.Mask.ShowPlaceHolders = False
        Me.tbxDueDate.Size = New System.Drawing.Size(116, 20)
        Me.tbxDueDate.TabIndex = 72
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(804, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Due Date:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCostPerKG
        '
        Me.TbxCostPerKG.EnterMoveNextControl = True
        Me.TbxCostPerKG.Location = New System.Drawing.Point(866, 69)
        Me.TbxCostPerKG.Name = "TbxCostPerKG"
        Me.TbxCostPerKG.Size = New System.Drawing.Size(116, 20)
        Me.TbxCostPerKG.TabIndex = 69
        Me.TbxCostPerKG.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(804, 73)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 16)
        Me.Label18.TabIndex = 70
        Me.Label18.Text = "Cost/Kg :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label18.Visible = False
        '
        'lueCustomer
        '
        Me.lueCustomer.EnterMoveNextControl = True
        Me.lueCustomer.Location = New System.Drawing.Point(109, 66)
        Me.lueCustomer.Name = "lueCustomer"
        Me.lueCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lueCustomer.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_CODE", "CUSTOMER", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CUST_NAME", "NAME", 200)})
        Me.lueCustomer.Properties.NullText = ""
        Me.lueCustomer.Properties.PopupSizeable = False
        Me.lueCustomer.Properties.PopupWidth = 250
        Me.lueCustomer.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.lueCustomer.Properties.ShowFooter = False
        Me.lueCustomer.Properties.ShowHeader = False
        Me.lueCustomer.Properties.ShowLines = False
        Me.lueCustomer.Size = New System.Drawing.Size(176, 20)
        Me.lueCustomer.TabIndex = 68
        '
        'LueSupplier
        '
        Me.LueSupplier.EnterMoveNextControl = True
        Me.LueSupplier.Location = New System.Drawing.Point(109, 40)
        Me.LueSupplier.Name = "LueSupplier"
        Me.LueSupplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueSupplier.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SUP_CODE", "SUPPLIER CODE", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("NAME_ENG", "NAME", 100), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ADDRESS1", "ADDRESS1", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ADDRESS2", "ADDRESS2", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.LueSupplier.Properties.NullText = ""
        Me.LueSupplier.Properties.PopupSizeable = False
        Me.LueSupplier.Properties.PopupWidth = 250
        Me.LueSupplier.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueSupplier.Properties.ShowFooter = False
        Me.LueSupplier.Properties.ShowHeader = False
        Me.LueSupplier.Properties.ShowLines = False
        Me.LueSupplier.Size = New System.Drawing.Size(176, 20)
        Me.LueSupplier.TabIndex = 67
        '
        'TbxCustomerName
        '
        Me.TbxCustomerName.EnterMoveNextControl = True
        Me.TbxCustomerName.Location = New System.Drawing.Point(397, 69)
        Me.TbxCustomerName.Name = "TbxCustomerName"
        Me.TbxCustomerName.Properties.ReadOnly = True
        Me.TbxCustomerName.Size = New System.Drawing.Size(398, 20)
        Me.TbxCustomerName.TabIndex = 60
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(291, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 16)
        Me.Label16.TabIndex = 59
        Me.Label16.Text = "Customer Name :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(24, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Customer Code :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSupplierName
        '
        Me.TbxSupplierName.EnterMoveNextControl = True
        Me.TbxSupplierName.Location = New System.Drawing.Point(397, 41)
        Me.TbxSupplierName.Name = "TbxSupplierName"
        Me.TbxSupplierName.Properties.ReadOnly = True
        Me.TbxSupplierName.Size = New System.Drawing.Size(398, 20)
        Me.TbxSupplierName.TabIndex = 55
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(291, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "Supplier Name :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Supplier Code :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(43, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 16)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Remark :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkCancel
        '
        Me.ChkCancel.Location = New System.Drawing.Point(669, 13)
        Me.ChkCancel.Name = "ChkCancel"
        Me.ChkCancel.Properties.Caption = "Cancel"
        Me.ChkCancel.Size = New System.Drawing.Size(75, 19)
        Me.ChkCancel.TabIndex = 44
        '
        'ChkResult
        '
        Me.ChkResult.Location = New System.Drawing.Point(588, 13)
        Me.ChkResult.Name = "ChkResult"
        Me.ChkResult.Properties.Caption = "Result"
        Me.ChkResult.Size = New System.Drawing.Size(75, 19)
        Me.ChkResult.TabIndex = 43
        '
        'TbxOrderDate
        '
        Me.TbxOrderDate.EnterMoveNextControl = True
        Me.TbxOrderDate.Location = New System.Drawing.Point(397, 12)
        Me.TbxOrderDate.Name = "TbxOrderDate"
        Me.TbxOrderDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOrderDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderDate.TabIndex = 42
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(319, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 17)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "Order Date :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(231, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 17)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "(PPYYMMXXX)"
        '
        'TbxPPONO
        '
        Me.TbxPPONO.EnterMoveNextControl = True
        Me.TbxPPONO.Location = New System.Drawing.Point(111, 12)
        Me.TbxPPONO.Name = "TbxPPONO"
        Me.TbxPPONO.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPPONO.Size = New System.Drawing.Size(114, 20)
        Me.TbxPPONO.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(40, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(69, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "PPO NO :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1007, 587)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(1007, 587)
        Me.ReportViewerMini1.TabIndex = 2
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "ACTUAL_IN_DATE"
        '
        'colACTUAL_IN_DATE
        '
        Me.colACTUAL_IN_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colACTUAL_IN_DATE.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_IN_DATE.Caption = "Actual IN Date"
        Me.colACTUAL_IN_DATE.FieldName = "ACTUAL_IN_DATE"
        Me.colACTUAL_IN_DATE.Name = "colACTUAL_IN_DATE"
        Me.colACTUAL_IN_DATE.Visible = True
        Me.colACTUAL_IN_DATE.VisibleIndex = 4
        Me.colACTUAL_IN_DATE.Width = 118
        '
        'CSP32
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP32"
        Me.Text = "CSP32"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepChkSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepNewMatCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepSTArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepMaker2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepWHCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCostPerKG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lueCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueSupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustomerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCancel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkResult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPPONO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxCustomerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxSupplierName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChkCancel As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkResult As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxOrderDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxPPONO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSELECT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepChkSelect As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEW_MAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEW_MAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOST_PER_KG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colST_AREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents lueCustomer As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueSupplier As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents tbxDueDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxCostPerKG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RepNewMatCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents colNEW_MAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAKER_CODE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMILL_NO2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepSTArea As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepMaker2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents colT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepWHCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini1 As ReportViewerMini
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents colSCRAP_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents BtnScrapLabel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents colACTUAL_IN_DATE As DevExpress.XtraGrid.Columns.GridColumn
End Class
