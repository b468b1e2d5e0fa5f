Partial Class CS_CLAIM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CS_CLAIM))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GTbxWHCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxOldPack = New DevExpress.XtraEditors.ComboBoxEdit
        Me.CboAmountType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxUnitPrice = New DevExpress.XtraEditors.TextEdit
        Me.GTbxSTArea = New DevExpress.XtraEditors.ComboBoxEdit
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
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
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNEW_PACK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOLD_PACK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE_T = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE_W = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE_L = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOLD_COIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWH_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResConsignCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GTbxWt = New DevExpress.XtraEditors.TextEdit
        Me.GTbxQty = New DevExpress.XtraEditors.TextEdit
        Me.GTbxLength = New DevExpress.XtraEditors.TextEdit
        Me.GTbxThick = New DevExpress.XtraEditors.TextEdit
        Me.GTbxWidth = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOldCoil = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini1 = New ReportViewerMini
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.lblVatPercent = New System.Windows.Forms.Label
        Me.CbxConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.CbxVAT = New DevExpress.XtraEditors.CheckEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.TbxDoNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxProcessNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxDoDate = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxProcessDate = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GTbxWHCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOldPack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboAmountType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSTArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResConsignCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxLength.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxThick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOldCoil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CbxConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxVAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcessNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDoDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 196)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 515)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 484)
        Me.XtraTabPage1.Text = "Data Detail"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GTbxWHCode)
        Me.PanelControl3.Controls.Add(Me.GTbxOldPack)
        Me.PanelControl3.Controls.Add(Me.CboAmountType)
        Me.PanelControl3.Controls.Add(Me.GTbxUnitPrice)
        Me.PanelControl3.Controls.Add(Me.GTbxSTArea)
        Me.PanelControl3.Controls.Add(Me.BtnUpdateRow)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Controls.Add(Me.BtnAdd)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.GTbxWt)
        Me.PanelControl3.Controls.Add(Me.GTbxQty)
        Me.PanelControl3.Controls.Add(Me.GTbxLength)
        Me.PanelControl3.Controls.Add(Me.GTbxThick)
        Me.PanelControl3.Controls.Add(Me.GTbxWidth)
        Me.PanelControl3.Controls.Add(Me.GTbxMatSpec)
        Me.PanelControl3.Controls.Add(Me.GTbxOldCoil)
        Me.PanelControl3.Controls.Add(Me.GTbxMatCode)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl12)
        Me.PanelControl3.Controls.Add(Me.LabelControl11)
        Me.PanelControl3.Controls.Add(Me.LabelControl10)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(2, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 487)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GTbxWHCode
        '
        Me.GTbxWHCode.EditValue = "01CC"
        Me.GTbxWHCode.Location = New System.Drawing.Point(874, 25)
        Me.GTbxWHCode.Name = "GTbxWHCode"
        Me.GTbxWHCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxWHCode.Properties.Items.AddRange(New Object() {"01CC", "01GD"})
        Me.GTbxWHCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxWHCode.Size = New System.Drawing.Size(66, 20)
        Me.GTbxWHCode.TabIndex = 11
        '
        'GTbxOldPack
        '
        Me.GTbxOldPack.EnterMoveNextControl = True
        Me.GTbxOldPack.Location = New System.Drawing.Point(125, 25)
        Me.GTbxOldPack.Name = "GTbxOldPack"
        Me.GTbxOldPack.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxOldPack.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxOldPack.Size = New System.Drawing.Size(90, 20)
        Me.GTbxOldPack.TabIndex = 0
        '
        'CboAmountType
        '
        Me.CboAmountType.EditValue = "Price @KGS"
        Me.CboAmountType.Location = New System.Drawing.Point(728, 5)
        Me.CboAmountType.Name = "CboAmountType"
        Me.CboAmountType.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CboAmountType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboAmountType.Properties.Appearance.Options.UseBackColor = True
        Me.CboAmountType.Properties.Appearance.Options.UseFont = True
        Me.CboAmountType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboAmountType.Properties.Items.AddRange(New Object() {"Price @KGS", "Price @PCS", "Price @LOT"})
        Me.CboAmountType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboAmountType.Size = New System.Drawing.Size(90, 20)
        Me.CboAmountType.TabIndex = 17
        '
        'GTbxUnitPrice
        '
        Me.GTbxUnitPrice.EnterMoveNextControl = True
        Me.GTbxUnitPrice.Location = New System.Drawing.Point(727, 25)
        Me.GTbxUnitPrice.Name = "GTbxUnitPrice"
        Me.GTbxUnitPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxUnitPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxUnitPrice.Properties.Mask.EditMask = "n5"
        Me.GTbxUnitPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxUnitPrice.Properties.ReadOnly = True
        Me.GTbxUnitPrice.Size = New System.Drawing.Size(91, 20)
        Me.GTbxUnitPrice.TabIndex = 9
        '
        'GTbxSTArea
        '
        Me.GTbxSTArea.EnterMoveNextControl = True
        Me.GTbxSTArea.Location = New System.Drawing.Point(817, 25)
        Me.GTbxSTArea.Name = "GTbxSTArea"
        Me.GTbxSTArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxSTArea.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxSTArea.Size = New System.Drawing.Size(58, 20)
        Me.GTbxSTArea.TabIndex = 10
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = Global.FenvoRix.My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(947, 5)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRow.TabIndex = 14
        Me.BtnUpdateRow.Text = "Add"
        Me.BtnUpdateRow.Visible = False
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BtnDel.Location = New System.Drawing.Point(947, 97)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 15
        Me.BtnDel.Text = "Del."
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = CType(resources.GetObject("BtnAdd.Image"), System.Drawing.Image)
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(947, 51)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 12
        Me.BtnAdd.Text = "Add"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "PACK_LIST"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 51)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResConsignCheck})
        Me.GridControl1.Size = New System.Drawing.Size(935, 431)
        Me.GridControl1.TabIndex = 13
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn22})
        Me.DataTable1.TableName = "PACK_LIST"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "NEW_PACK"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "OLD_PACK"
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
        Me.DataColumn6.ColumnName = "SIZE_T"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "SIZE_W"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SIZE_L"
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
        Me.DataColumn11.ColumnName = "OLD_COIL"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "ST_AREA"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "WH_CODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "UNIT_PRICE_TYPE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "UNIT_PRICE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "CONSIGN_FLAG"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25})
        Me.DataTable2.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"PACK_NO"}, True)})
        Me.DataTable2.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn16}
        Me.DataTable2.TableName = "DO_ITEM"
        '
        'DataColumn16
        '
        Me.DataColumn16.AllowDBNull = False
        Me.DataColumn16.ColumnName = "PACK_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "MAT_CODE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "MAT_SPEC"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "SIZE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "DO_QTY"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "DO_WT"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "COIL_NO"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "PRICE"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "PRC_TYPE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 22
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.colNEW_PACK, Me.colOLD_PACK, Me.colMAT_SPEC, Me.colMAT_CODE, Me.colSIZE_T, Me.colSIZE_W, Me.colSIZE_L, Me.colQTY, Me.colWT, Me.colOLD_COIL, Me.colUNIT_PRICE, Me.colST_AREA, Me.colWH_CODE})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.DarkSeaGreen
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "*"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colitem
        '
        Me.colitem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colitem.AppearanceHeader.Options.UseFont = True
        Me.colitem.AppearanceHeader.Options.UseTextOptions = True
        Me.colitem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colitem.Caption = "No."
        Me.colitem.FieldName = "ITEM"
        Me.colitem.Name = "colitem"
        Me.colitem.Visible = True
        Me.colitem.VisibleIndex = 0
        Me.colitem.Width = 30
        '
        'colNEW_PACK
        '
        Me.colNEW_PACK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colNEW_PACK.AppearanceHeader.Options.UseFont = True
        Me.colNEW_PACK.AppearanceHeader.Options.UseTextOptions = True
        Me.colNEW_PACK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colNEW_PACK.Caption = "New Pack"
        Me.colNEW_PACK.FieldName = "NEW_PACK"
        Me.colNEW_PACK.Name = "colNEW_PACK"
        Me.colNEW_PACK.Visible = True
        Me.colNEW_PACK.VisibleIndex = 1
        Me.colNEW_PACK.Width = 89
        '
        'colOLD_PACK
        '
        Me.colOLD_PACK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOLD_PACK.AppearanceHeader.Options.UseFont = True
        Me.colOLD_PACK.AppearanceHeader.Options.UseTextOptions = True
        Me.colOLD_PACK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOLD_PACK.Caption = "Old Pack"
        Me.colOLD_PACK.FieldName = "OLD_PACK"
        Me.colOLD_PACK.Name = "colOLD_PACK"
        Me.colOLD_PACK.Visible = True
        Me.colOLD_PACK.VisibleIndex = 2
        Me.colOLD_PACK.Width = 89
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_SPEC.AppearanceHeader.Options.UseFont = True
        Me.colMAT_SPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_SPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 3
        Me.colMAT_SPEC.Width = 95
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_CODE.AppearanceHeader.Options.UseFont = True
        Me.colMAT_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 4
        Me.colMAT_CODE.Width = 71
        '
        'colSIZE_T
        '
        Me.colSIZE_T.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSIZE_T.AppearanceHeader.Options.UseFont = True
        Me.colSIZE_T.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE_T.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE_T.Caption = "T"
        Me.colSIZE_T.FieldName = "SIZE_T"
        Me.colSIZE_T.Name = "colSIZE_T"
        Me.colSIZE_T.Visible = True
        Me.colSIZE_T.VisibleIndex = 5
        Me.colSIZE_T.Width = 42
        '
        'colSIZE_W
        '
        Me.colSIZE_W.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSIZE_W.AppearanceHeader.Options.UseFont = True
        Me.colSIZE_W.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE_W.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE_W.Caption = "W"
        Me.colSIZE_W.FieldName = "SIZE_W"
        Me.colSIZE_W.Name = "colSIZE_W"
        Me.colSIZE_W.Visible = True
        Me.colSIZE_W.VisibleIndex = 6
        Me.colSIZE_W.Width = 42
        '
        'colSIZE_L
        '
        Me.colSIZE_L.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSIZE_L.AppearanceHeader.Options.UseFont = True
        Me.colSIZE_L.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE_L.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE_L.Caption = "L"
        Me.colSIZE_L.FieldName = "SIZE_L"
        Me.colSIZE_L.Name = "colSIZE_L"
        Me.colSIZE_L.Visible = True
        Me.colSIZE_L.VisibleIndex = 7
        Me.colSIZE_L.Width = 42
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 8
        Me.colQTY.Width = 60
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 9
        Me.colWT.Width = 60
        '
        'colOLD_COIL
        '
        Me.colOLD_COIL.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOLD_COIL.AppearanceHeader.Options.UseFont = True
        Me.colOLD_COIL.AppearanceHeader.Options.UseTextOptions = True
        Me.colOLD_COIL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOLD_COIL.Caption = "Old Coil"
        Me.colOLD_COIL.FieldName = "OLD_COIL"
        Me.colOLD_COIL.Name = "colOLD_COIL"
        Me.colOLD_COIL.Visible = True
        Me.colOLD_COIL.VisibleIndex = 10
        Me.colOLD_COIL.Width = 101
        '
        'colUNIT_PRICE
        '
        Me.colUNIT_PRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseFont = True
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUNIT_PRICE.Caption = "Unit Price"
        Me.colUNIT_PRICE.FieldName = "UNIT_PRICE"
        Me.colUNIT_PRICE.Name = "colUNIT_PRICE"
        Me.colUNIT_PRICE.Visible = True
        Me.colUNIT_PRICE.VisibleIndex = 11
        Me.colUNIT_PRICE.Width = 90
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 12
        Me.colST_AREA.Width = 57
        '
        'colWH_CODE
        '
        Me.colWH_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWH_CODE.AppearanceHeader.Options.UseFont = True
        Me.colWH_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colWH_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWH_CODE.Caption = "WH Code"
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 13
        Me.colWH_CODE.Width = 63
        '
        'ResConsignCheck
        '
        Me.ResConsignCheck.AutoHeight = False
        Me.ResConsignCheck.Name = "ResConsignCheck"
        Me.ResConsignCheck.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResConsignCheck.ValueChecked = "*"
        Me.ResConsignCheck.ValueUnchecked = Nothing
        '
        'GTbxWt
        '
        Me.GTbxWt.EnterMoveNextControl = True
        Me.GTbxWt.Location = New System.Drawing.Point(566, 25)
        Me.GTbxWt.Name = "GTbxWt"
        Me.GTbxWt.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxWt.Properties.Mask.EditMask = "f3"
        Me.GTbxWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxWt.Size = New System.Drawing.Size(61, 20)
        Me.GTbxWt.TabIndex = 7
        '
        'GTbxQty
        '
        Me.GTbxQty.EnterMoveNextControl = True
        Me.GTbxQty.Location = New System.Drawing.Point(506, 25)
        Me.GTbxQty.Name = "GTbxQty"
        Me.GTbxQty.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxQty.Properties.Mask.EditMask = "d"
        Me.GTbxQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxQty.Size = New System.Drawing.Size(61, 20)
        Me.GTbxQty.TabIndex = 6
        '
        'GTbxLength
        '
        Me.GTbxLength.EnterMoveNextControl = True
        Me.GTbxLength.Location = New System.Drawing.Point(464, 25)
        Me.GTbxLength.Name = "GTbxLength"
        Me.GTbxLength.Properties.Mask.EditMask = "((\d+(\.\d{1,2})?)|(COIL))"
        Me.GTbxLength.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.GTbxLength.Properties.Mask.ShowPlaceHolders = False
        Me.GTbxLength.Size = New System.Drawing.Size(43, 20)
        Me.GTbxLength.TabIndex = 5
        '
        'GTbxThick
        '
        Me.GTbxThick.EnterMoveNextControl = True
        Me.GTbxThick.Location = New System.Drawing.Point(380, 25)
        Me.GTbxThick.Name = "GTbxThick"
        Me.GTbxThick.Properties.Mask.EditMask = "\d+(\.\d{1,3})?"
        Me.GTbxThick.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.GTbxThick.Properties.Mask.ShowPlaceHolders = False
        Me.GTbxThick.Size = New System.Drawing.Size(43, 20)
        Me.GTbxThick.TabIndex = 3
        '
        'GTbxWidth
        '
        Me.GTbxWidth.EnterMoveNextControl = True
        Me.GTbxWidth.Location = New System.Drawing.Point(422, 25)
        Me.GTbxWidth.Name = "GTbxWidth"
        Me.GTbxWidth.Properties.Mask.EditMask = "\d+(\.\d{1,2})?"
        Me.GTbxWidth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.GTbxWidth.Properties.Mask.ShowPlaceHolders = False
        Me.GTbxWidth.Size = New System.Drawing.Size(43, 20)
        Me.GTbxWidth.TabIndex = 4
        '
        'GTbxMatSpec
        '
        Me.GTbxMatSpec.EnterMoveNextControl = True
        Me.GTbxMatSpec.Location = New System.Drawing.Point(214, 25)
        Me.GTbxMatSpec.Name = "GTbxMatSpec"
        Me.GTbxMatSpec.Size = New System.Drawing.Size(96, 20)
        Me.GTbxMatSpec.TabIndex = 1
        '
        'GTbxOldCoil
        '
        Me.GTbxOldCoil.EnterMoveNextControl = True
        Me.GTbxOldCoil.Location = New System.Drawing.Point(626, 25)
        Me.GTbxOldCoil.Name = "GTbxOldCoil"
        Me.GTbxOldCoil.Size = New System.Drawing.Size(102, 20)
        Me.GTbxOldCoil.TabIndex = 8
        '
        'GTbxMatCode
        '
        Me.GTbxMatCode.EnterMoveNextControl = True
        Me.GTbxMatCode.Location = New System.Drawing.Point(309, 25)
        Me.GTbxMatCode.Name = "GTbxMatCode"
        Me.GTbxMatCode.Size = New System.Drawing.Size(72, 20)
        Me.GTbxMatCode.TabIndex = 2
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl9.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl9.Location = New System.Drawing.Point(566, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(61, 20)
        Me.LabelControl9.TabIndex = 3
        Me.LabelControl9.Text = "Wt"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl8.Location = New System.Drawing.Point(506, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(61, 20)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Qty"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(464, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(43, 20)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "L"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl7.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(380, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(43, 20)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "T"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(422, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 20)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "W"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(214, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 20)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Mat Spec"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl12.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl12.Location = New System.Drawing.Point(817, 5)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(58, 20)
        Me.LabelControl12.TabIndex = 3
        Me.LabelControl12.Text = "ST Area"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl11.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl11.Location = New System.Drawing.Point(874, 5)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(66, 20)
        Me.LabelControl11.TabIndex = 3
        Me.LabelControl11.Text = "WH Code"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl10.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl10.Location = New System.Drawing.Point(626, 5)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(102, 20)
        Me.LabelControl10.TabIndex = 3
        Me.LabelControl10.Text = "Old Coil"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(309, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 20)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Mat Code"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(125, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Old Pack"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(997, 484)
        Me.XtraTabPage2.Text = "Report"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(888, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 7
        Me.BtnView.Text = "VIEW REPORT"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 480)
        Me.ReportViewerMini1.TabIndex = 2
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.BtnPreview1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(997, 484)
        Me.XtraTabPage3.Text = "Print Label"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(137, 32)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(193, 41)
        Me.BtnPreview1.TabIndex = 5
        Me.BtnPreview1.Text = "PREVIEW PACKING LABEL"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.lblVatPercent)
        Me.PanelControl2.Controls.Add(Me.CbxConsignFlag)
        Me.PanelControl2.Controls.Add(Me.CbxVAT)
        Me.PanelControl2.Controls.Add(Me.TbxRemark)
        Me.PanelControl2.Controls.Add(Me.TbxDoNo)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxProcessNo)
        Me.PanelControl2.Controls.Add(Me.TbxDoDate)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxProcessDate)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.Label17)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 134)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'lblVatPercent
        '
        Me.lblVatPercent.Location = New System.Drawing.Point(513, 76)
        Me.lblVatPercent.Name = "lblVatPercent"
        Me.lblVatPercent.Size = New System.Drawing.Size(38, 16)
        Me.lblVatPercent.TabIndex = 8
        Me.lblVatPercent.Text = "= 0 %"
        Me.lblVatPercent.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CbxConsignFlag
        '
        Me.CbxConsignFlag.Location = New System.Drawing.Point(399, 74)
        Me.CbxConsignFlag.Name = "CbxConsignFlag"
        Me.CbxConsignFlag.Properties.Caption = "SUBCON"
        Me.CbxConsignFlag.Size = New System.Drawing.Size(65, 19)
        Me.CbxConsignFlag.TabIndex = 5
        '
        'CbxVAT
        '
        Me.CbxVAT.Location = New System.Drawing.Point(474, 73)
        Me.CbxVAT.Name = "CbxVAT"
        Me.CbxVAT.Properties.Caption = "VAT"
        Me.CbxVAT.Size = New System.Drawing.Size(39, 19)
        Me.CbxVAT.TabIndex = 6
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(134, 98)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(458, 20)
        Me.TbxRemark.TabIndex = 7
        '
        'TbxDoNo
        '
        Me.TbxDoNo.EnterMoveNextControl = True
        Me.TbxDoNo.Location = New System.Drawing.Point(134, 45)
        Me.TbxDoNo.Name = "TbxDoNo"
        Me.TbxDoNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDoNo.TabIndex = 2
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(134, 72)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 4
        Me.TbxCustCode.TabStop = False
        '
        'TbxProcessNo
        '
        Me.TbxProcessNo.EnterMoveNextControl = True
        Me.TbxProcessNo.Location = New System.Drawing.Point(134, 19)
        Me.TbxProcessNo.Name = "TbxProcessNo"
        Me.TbxProcessNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxProcessNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxProcessNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxProcessNo.Properties.Mask.EditMask = "(BC|NC|C)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxProcessNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxProcessNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxProcessNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcessNo.TabIndex = 0
        '
        'TbxDoDate
        '
        Me.TbxDoDate.EnterMoveNextControl = True
        Me.TbxDoDate.Location = New System.Drawing.Point(476, 46)
        Me.TbxDoDate.Name = "TbxDoDate"
        Me.TbxDoDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDoDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDoDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDoDate.Properties.ReadOnly = True
        Me.TbxDoDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDoDate.TabIndex = 3
        Me.TbxDoDate.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(18, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Remark :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxProcessDate
        '
        Me.TbxProcessDate.EnterMoveNextControl = True
        Me.TbxProcessDate.Location = New System.Drawing.Point(476, 19)
        Me.TbxProcessDate.Name = "TbxProcessDate"
        Me.TbxProcessDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxProcessDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxProcessDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxProcessDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcessDate.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(18, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "D/O No :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "(NCYYMM999)"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(18, 76)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Customer :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(364, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "D/O Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Process No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(364, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Process Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CS_CLAIM)   SALE RETURN RECEIVING"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(896, 56)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(896, 103)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "CLEAR"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Appearance.Options.UseForeColor = True
        Me.BtnCancel.Location = New System.Drawing.Point(896, 149)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 6
        Me.BtnCancel.Text = "CANCEL"
        '
        'CS_CLAIM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CS_CLAIM"
        Me.Text = "CS_CLAIM"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GTbxWHCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOldPack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboAmountType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSTArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResConsignCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxLength.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxThick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOldCoil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CbxConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxVAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcessNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDoDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcessDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
