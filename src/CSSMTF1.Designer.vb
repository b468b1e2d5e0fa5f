<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSSMTF1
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_DATA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.GTbxWt = New DevExpress.XtraEditors.TextEdit
        Me.GTbxQty = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxSize = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.GTbxSpec = New DevExpress.XtraEditors.TextEdit
        Me.GTbxCustData = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini1 = New ReportViewerMini
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.CboCustPoNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.ChkConsignFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit
        Me.TbxDueDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxTransferDate = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxTransferNo = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxCustData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTransferDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTransferNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(CSSMTF1)   MATERIAL TRANSFER SLIP"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(7, 267)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1004, 449)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(995, 419)
        Me.XtraTabPage1.Text = "Data Detail"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Controls.Add(Me.BtnUpdateRow)
        Me.PanelControl3.Controls.Add(Me.BtnAdd)
        Me.PanelControl3.Controls.Add(Me.GTbxWt)
        Me.PanelControl3.Controls.Add(Me.GTbxQty)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.GTbxSize)
        Me.PanelControl3.Controls.Add(Me.GTbxMatCode)
        Me.PanelControl3.Controls.Add(Me.GTbxSpec)
        Me.PanelControl3.Controls.Add(Me.GTbxCustData)
        Me.PanelControl3.Controls.Add(Me.GTbxMatNo)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Location = New System.Drawing.Point(2, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 419)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 51)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(936, 362)
        Me.GridControl1.TabIndex = 10
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"MAT_NO"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn2}
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.AllowDBNull = False
        Me.DataColumn2.ColumnName = "MAT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SPEC"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "SIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "QTY"
        Me.DataColumn6.DataType = GetType(Integer)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "WT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "CUSTOM_DATA"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 22
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPALLETE_NO, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colSIZE, Me.colQTY, Me.colWT, Me.colCUST_DATA})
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
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "No."
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 39
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPALLETE_NO.AppearanceHeader.Options.UseFont = True
        Me.colPALLETE_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALLETE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALLETE_NO.Caption = "Mat No."
        Me.colPALLETE_NO.FieldName = "MAT_NO"
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 1
        Me.colPALLETE_NO.Width = 172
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
        Me.colMAT_CODE.VisibleIndex = 2
        Me.colMAT_CODE.Width = 99
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_SPEC.AppearanceHeader.Options.UseFont = True
        Me.colMAT_SPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_SPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_SPEC.Caption = "Spec"
        Me.colMAT_SPEC.FieldName = "SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 3
        Me.colMAT_SPEC.Width = 157
        '
        'colSIZE
        '
        Me.colSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSIZE.AppearanceHeader.Options.UseFont = True
        Me.colSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 4
        Me.colSIZE.Width = 136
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
        Me.colQTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 81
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
        Me.colWT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 6
        Me.colWT.Width = 81
        '
        'colCUST_DATA
        '
        Me.colCUST_DATA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUST_DATA.AppearanceHeader.Options.UseFont = True
        Me.colCUST_DATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_DATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_DATA.Caption = "Customer Data"
        Me.colCUST_DATA.FieldName = "CUSTOM_DATA"
        Me.colCUST_DATA.Name = "colCUST_DATA"
        Me.colCUST_DATA.Visible = True
        Me.colCUST_DATA.VisibleIndex = 7
        Me.colCUST_DATA.Width = 130
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Image = My.Resources.Resources.edit_remove20
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BtnDel.Location = New System.Drawing.Point(947, 51)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 9
        Me.BtnDel.Text = "Del."
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(908, 5)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRow.TabIndex = 8
        Me.BtnUpdateRow.Text = "Add"
        Me.BtnUpdateRow.Visible = False
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = My.Resources.Resources.edit_add20
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(947, 5)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 7
        Me.BtnAdd.Text = "Add"
        '
        'GTbxWt
        '
        Me.GTbxWt.Location = New System.Drawing.Point(690, 25)
        Me.GTbxWt.Name = "GTbxWt"
        Me.GTbxWt.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxWt.Properties.Mask.EditMask = "n"
        Me.GTbxWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxWt.Properties.ReadOnly = True
        Me.GTbxWt.Size = New System.Drawing.Size(82, 20)
        Me.GTbxWt.TabIndex = 5
        Me.GTbxWt.TabStop = False
        '
        'GTbxQty
        '
        Me.GTbxQty.Location = New System.Drawing.Point(609, 25)
        Me.GTbxQty.Name = "GTbxQty"
        Me.GTbxQty.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxQty.Properties.Mask.EditMask = "n0"
        Me.GTbxQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxQty.Properties.ReadOnly = True
        Me.GTbxQty.Size = New System.Drawing.Size(82, 20)
        Me.GTbxQty.TabIndex = 4
        Me.GTbxQty.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl9.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl9.Location = New System.Drawing.Point(690, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(82, 20)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Wt"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl8.Location = New System.Drawing.Point(609, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 20)
        Me.LabelControl8.TabIndex = 23
        Me.LabelControl8.Text = "Qty"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(217, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 20)
        Me.LabelControl2.TabIndex = 24
        Me.LabelControl2.Text = "Mat Code"
        '
        'GTbxSize
        '
        Me.GTbxSize.Location = New System.Drawing.Point(473, 25)
        Me.GTbxSize.Name = "GTbxSize"
        Me.GTbxSize.Properties.ReadOnly = True
        Me.GTbxSize.Size = New System.Drawing.Size(137, 20)
        Me.GTbxSize.TabIndex = 3
        Me.GTbxSize.TabStop = False
        '
        'GTbxMatCode
        '
        Me.GTbxMatCode.Location = New System.Drawing.Point(217, 25)
        Me.GTbxMatCode.Name = "GTbxMatCode"
        Me.GTbxMatCode.Properties.ReadOnly = True
        Me.GTbxMatCode.Size = New System.Drawing.Size(100, 20)
        Me.GTbxMatCode.TabIndex = 1
        Me.GTbxMatCode.TabStop = False
        '
        'GTbxSpec
        '
        Me.GTbxSpec.Location = New System.Drawing.Point(316, 25)
        Me.GTbxSpec.Name = "GTbxSpec"
        Me.GTbxSpec.Properties.ReadOnly = True
        Me.GTbxSpec.Size = New System.Drawing.Size(158, 20)
        Me.GTbxSpec.TabIndex = 2
        Me.GTbxSpec.TabStop = False
        '
        'GTbxCustData
        '
        Me.GTbxCustData.EnterMoveNextControl = True
        Me.GTbxCustData.Location = New System.Drawing.Point(771, 25)
        Me.GTbxCustData.Name = "GTbxCustData"
        Me.GTbxCustData.Size = New System.Drawing.Size(131, 20)
        Me.GTbxCustData.TabIndex = 6
        '
        'GTbxMatNo
        '
        Me.GTbxMatNo.EnterMoveNextControl = True
        Me.GTbxMatNo.Location = New System.Drawing.Point(45, 25)
        Me.GTbxMatNo.Name = "GTbxMatNo"
        Me.GTbxMatNo.Size = New System.Drawing.Size(173, 20)
        Me.GTbxMatNo.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(473, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(137, 20)
        Me.LabelControl4.TabIndex = 24
        Me.LabelControl4.Text = "Size"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl7.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(316, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(158, 20)
        Me.LabelControl7.TabIndex = 22
        Me.LabelControl7.Text = "Spec"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(771, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(131, 20)
        Me.LabelControl6.TabIndex = 20
        Me.LabelControl6.Text = "Customer Data"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(45, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(173, 20)
        Me.LabelControl3.TabIndex = 20
        Me.LabelControl3.Text = "Mat No."
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(995, 419)
        Me.XtraTabPage2.Text = "Report"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(887, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 9
        Me.BtnView.Text = "VIEW REPORT"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(2, 3)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 416)
        Me.ReportViewerMini1.TabIndex = 8
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(897, 173)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 4
        Me.BtnCancel.Text = "CANCEL"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 127)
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
        Me.BtnClear.Location = New System.Drawing.Point(897, 220)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.CboCustPoNo)
        Me.PanelControl2.Controls.Add(Me.ChkConsignFlag)
        Me.PanelControl2.Controls.Add(Me.Label16)
        Me.PanelControl2.Controls.Add(Me.CboJobNo)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxRemark)
        Me.PanelControl2.Controls.Add(Me.TbxDueDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.TbxTransferDate)
        Me.PanelControl2.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxAddress2)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.TbxAddress1)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxTransferNo)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 205)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'CboCustPoNo
        '
        Me.CboCustPoNo.EditValue = ""
        Me.CboCustPoNo.EnterMoveNextControl = True
        Me.CboCustPoNo.Location = New System.Drawing.Point(663, 114)
        Me.CboCustPoNo.Name = "CboCustPoNo"
        Me.CboCustPoNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCustPoNo.Size = New System.Drawing.Size(116, 20)
        Me.CboCustPoNo.TabIndex = 9
        '
        'ChkConsignFlag
        '
        Me.ChkConsignFlag.Location = New System.Drawing.Point(423, 115)
        Me.ChkConsignFlag.Name = "ChkConsignFlag"
        Me.ChkConsignFlag.Properties.Caption = "SUB CON"
        Me.ChkConsignFlag.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsignFlag.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(575, 118)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 16)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "Cust P/O No. :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(310, 114)
        Me.CboJobNo.Name = "CboJobNo"
        Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboJobNo.Size = New System.Drawing.Size(58, 20)
        Me.CboJobNo.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(255, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Job No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(128, 140)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(651, 60)
        Me.TbxRemark.TabIndex = 10
        '
        'TbxDueDate
        '
        Me.TbxDueDate.EnterMoveNextControl = True
        Me.TbxDueDate.Location = New System.Drawing.Point(663, 11)
        Me.TbxDueDate.Name = "TbxDueDate"
        Me.TbxDueDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDueDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDueDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDueDate.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(594, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 16)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Due Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTransferDate
        '
        Me.TbxTransferDate.EnterMoveNextControl = True
        Me.TbxTransferDate.Location = New System.Drawing.Point(425, 11)
        Me.TbxTransferDate.Name = "TbxTransferDate"
        Me.TbxTransferDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxTransferDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxTransferDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTransferDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxTransferDate.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(334, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Transfer Date :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(250, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "(CTRYYMM999)"
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(128, 36)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(37, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Transfer To :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress2
        '
        Me.TbxAddress2.Location = New System.Drawing.Point(128, 88)
        Me.TbxAddress2.Name = "TbxAddress2"
        Me.TbxAddress2.Properties.ReadOnly = True
        Me.TbxAddress2.Size = New System.Drawing.Size(651, 20)
        Me.TbxAddress2.TabIndex = 6
        Me.TbxAddress2.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(37, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "2 :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress1
        '
        Me.TbxAddress1.Location = New System.Drawing.Point(128, 62)
        Me.TbxAddress1.Name = "TbxAddress1"
        Me.TbxAddress1.Properties.ReadOnly = True
        Me.TbxAddress1.Size = New System.Drawing.Size(651, 20)
        Me.TbxAddress1.TabIndex = 5
        Me.TbxAddress1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(37, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Address 1 :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(192, 36)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(587, 20)
        Me.TbxCustName.TabIndex = 4
        Me.TbxCustName.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 142)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Remark :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(128, 114)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(5, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Order Sheet No. :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTransferNo
        '
        Me.TbxTransferNo.EnterMoveNextControl = True
        Me.TbxTransferNo.Location = New System.Drawing.Point(128, 10)
        Me.TbxTransferNo.Name = "TbxTransferNo"
        Me.TbxTransferNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxTransferNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxTransferNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxTransferNo.Properties.Mask.EditMask = "CTR(\d\d)(0+[1-9]|1+[012])(\d){3}"
        Me.TbxTransferNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTransferNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxTransferNo.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Transfer No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSSMTF1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSSMTF1"
        Me.Text = "CSSMTF1"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxCustData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CboCustPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkConsignFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTransferDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTransferNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALLETE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_DATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpdateRow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GTbxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GTbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxCustData As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini1 As ReportViewerMini
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TbxDueDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxTransferDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TbxTransferNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxOrderSheetNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CboJobNo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChkConsignFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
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
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CboCustPoNo As DevExpress.XtraEditors.ComboBoxEdit
End Class
