<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSBI
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.DataColumn14 = New System.Data.DataColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJIS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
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
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMILL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxPaymentYear = New DevExpress.XtraEditors.TextEdit
        Me.CboType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxBookDate = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxPaymentMonth = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxAmount = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxType = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxBookNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxExcRate = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxInvoice = New DevExpress.XtraEditors.TextEdit
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPaymentYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPaymentMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxExcRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(872, 61)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 9
        Me.BtnSave.Text = "SAVE"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(12, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSBI) BOOK INVOICE"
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
        Me.PanelControl1.TabIndex = 107
        Me.PanelControl1.Text = "PanelControl1"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST_CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "MAT_SIZE"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Image = Global.FenvoRix.My.Resources.Resources.edit_remove20
        Me.SimpleButton1.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.SimpleButton1.Location = New System.Drawing.Point(988, 137)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton1.TabIndex = 45
        Me.SimpleButton1.Text = "Del."
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "SIZE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "COMMODITY"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "CUST_CODE"
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT_CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        '
        'DataColumn15
        '
        Me.DataColumn15.Caption = "PALLETE_NO"
        Me.DataColumn15.ColumnName = "PACK_NO"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PO_NO"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.SimpleButton3.Image = Global.FenvoRix.My.Resources.Resources.edit_add20
        Me.SimpleButton3.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButton3.Location = New System.Drawing.Point(988, 91)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton3.TabIndex = 44
        Me.SimpleButton3.Text = "Add"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MAT_NO"
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT_SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        '
        'colIN_NO
        '
        Me.colIN_NO.Caption = "IN_NO"
        Me.colIN_NO.FieldName = "IN_NO"
        Me.colIN_NO.Name = "colIN_NO"
        '
        'colQTY
        '
        Me.colQTY.AppearanceCell.Options.UseTextOptions = True
        Me.colQTY.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.DisplayFormat.FormatString = "n0"
        Me.colQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 78
        '
        'colWT
        '
        Me.colWT.AppearanceCell.Options.UseTextOptions = True
        Me.colWT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt"
        Me.colWT.DisplayFormat.FormatString = "n2"
        Me.colWT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 6
        Me.colWT.Width = 78
        '
        'colUNIT_PRICE
        '
        Me.colUNIT_PRICE.AppearanceCell.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUNIT_PRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseFont = True
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUNIT_PRICE.Caption = "Unit Price"
        Me.colUNIT_PRICE.DisplayFormat.FormatString = "n5"
        Me.colUNIT_PRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUNIT_PRICE.FieldName = "UNIT_PRICE"
        Me.colUNIT_PRICE.Name = "colUNIT_PRICE"
        Me.colUNIT_PRICE.Visible = True
        Me.colUNIT_PRICE.VisibleIndex = 7
        Me.colUNIT_PRICE.Width = 80
        '
        'colJIS
        '
        Me.colJIS.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJIS.AppearanceHeader.Options.UseFont = True
        Me.colJIS.AppearanceHeader.Options.UseTextOptions = True
        Me.colJIS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJIS.Caption = "JIS"
        Me.colJIS.FieldName = "JIS"
        Me.colJIS.Name = "colJIS"
        Me.colJIS.Visible = True
        Me.colJIS.VisibleIndex = 8
        Me.colJIS.Width = 60
        '
        'colAMOUNT
        '
        Me.colAMOUNT.AppearanceCell.Options.UseTextOptions = True
        Me.colAMOUNT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAMOUNT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAMOUNT.AppearanceHeader.Options.UseFont = True
        Me.colAMOUNT.AppearanceHeader.Options.UseTextOptions = True
        Me.colAMOUNT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAMOUNT.Caption = "Amount"
        Me.colAMOUNT.DisplayFormat.FormatString = "n"
        Me.colAMOUNT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAMOUNT.FieldName = "AMOUNT"
        Me.colAMOUNT.Name = "colAMOUNT"
        Me.colAMOUNT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colAMOUNT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colAMOUNT.Visible = True
        Me.colAMOUNT.VisibleIndex = 9
        Me.colAMOUNT.Width = 110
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
        Me.colSIZE.Width = 128
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceHeader.Options.UseFont = True
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Mat Code"
        Me.GridColumn2.FieldName = "MAT_CODE"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 112
        '
        'colSPEC
        '
        Me.colSPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSPEC.AppearanceHeader.Options.UseFont = True
        Me.colSPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPEC.Caption = "Spec"
        Me.colSPEC.FieldName = "SPEC"
        Me.colSPEC.Name = "colSPEC"
        Me.colSPEC.Visible = True
        Me.colSPEC.VisibleIndex = 2
        Me.colSPEC.Width = 121
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton3)
        Me.PanelControl2.Location = New System.Drawing.Point(17, 204)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(920, 501)
        Me.PanelControl2.TabIndex = 108
        Me.PanelControl2.Text = "PanelControl2"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(910, 491)
        Me.GridControl1.TabIndex = 46
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn16})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "CONTRACT_NO"
        Me.DataColumn2.ColumnName = "CONTRACT_NO"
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
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "WT"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "AMOUNT"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn18})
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
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colMILL_NO, Me.colSPEC, Me.GridColumn2, Me.colSIZE, Me.colQTY, Me.colWT, Me.colUNIT_PRICE, Me.colJIS, Me.colAMOUNT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn1.AppearanceHeader.Options.UseFont = True
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "No."
        Me.GridColumn1.FieldName = "ITEM"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 39
        '
        'colMILL_NO
        '
        Me.colMILL_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMILL_NO.AppearanceHeader.Options.UseFont = True
        Me.colMILL_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colMILL_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMILL_NO.Caption = "Mill Coil No."
        Me.colMILL_NO.FieldName = "MILL_NO"
        Me.colMILL_NO.Name = "colMILL_NO"
        Me.colMILL_NO.Visible = True
        Me.colMILL_NO.VisibleIndex = 1
        Me.colMILL_NO.Width = 94
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.SimpleButton2.Image = Global.FenvoRix.My.Resources.Resources.button_ok20
        Me.SimpleButton2.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButton2.Location = New System.Drawing.Point(988, 45)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton2.TabIndex = 43
        Me.SimpleButton2.Text = "Add"
        Me.SimpleButton2.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(640, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 16)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Payment Year :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPaymentYear
        '
        Me.TbxPaymentYear.EnterMoveNextControl = True
        Me.TbxPaymentYear.Location = New System.Drawing.Point(741, 46)
        Me.TbxPaymentYear.Name = "TbxPaymentYear"
        Me.TbxPaymentYear.Properties.Mask.EditMask = "[0-9]{4}"
        Me.TbxPaymentYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPaymentYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPaymentYear.Size = New System.Drawing.Size(47, 20)
        Me.TbxPaymentYear.TabIndex = 5
        '
        'CboType
        '
        Me.CboType.Location = New System.Drawing.Point(370, 45)
        Me.CboType.Name = "CboType"
        Me.CboType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboType.Properties.Items.AddRange(New Object() {"USD", "JPY"})
        Me.CboType.Size = New System.Drawing.Size(62, 20)
        Me.CboType.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(269, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 16)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "Currency Type :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(594, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 16)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "Book Date :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBookDate
        '
        Me.TbxBookDate.EnterMoveNextControl = True
        Me.TbxBookDate.Location = New System.Drawing.Point(670, 9)
        Me.TbxBookDate.Name = "TbxBookDate"
        Me.TbxBookDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBookDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBookDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBookDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxBookDate.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(473, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 16)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Payment Month :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPaymentMonth
        '
        Me.TbxPaymentMonth.EnterMoveNextControl = True
        Me.TbxPaymentMonth.Location = New System.Drawing.Point(574, 46)
        Me.TbxPaymentMonth.Name = "TbxPaymentMonth"
        Me.TbxPaymentMonth.Properties.Mask.EditMask = "([1-9]|1[012])"
        Me.TbxPaymentMonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPaymentMonth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPaymentMonth.Size = New System.Drawing.Size(37, 20)
        Me.TbxPaymentMonth.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(21, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "Amount :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAmount
        '
        Me.TbxAmount.EnterMoveNextControl = True
        Me.TbxAmount.Location = New System.Drawing.Point(122, 81)
        Me.TbxAmount.Name = "TbxAmount"
        Me.TbxAmount.Properties.Mask.EditMask = "n"
        Me.TbxAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAmount.Size = New System.Drawing.Size(133, 20)
        Me.TbxAmount.TabIndex = 6
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.TbxType)
        Me.PanelControl4.Controls.Add(Me.Label9)
        Me.PanelControl4.Controls.Add(Me.TbxBookNo)
        Me.PanelControl4.Controls.Add(Me.TbxExcRate)
        Me.PanelControl4.Controls.Add(Me.Label1)
        Me.PanelControl4.Controls.Add(Me.Label8)
        Me.PanelControl4.Controls.Add(Me.TbxInvoice)
        Me.PanelControl4.Controls.Add(Me.Label7)
        Me.PanelControl4.Controls.Add(Me.TbxPaymentYear)
        Me.PanelControl4.Controls.Add(Me.CboType)
        Me.PanelControl4.Controls.Add(Me.Label6)
        Me.PanelControl4.Controls.Add(Me.Label5)
        Me.PanelControl4.Controls.Add(Me.TbxBookDate)
        Me.PanelControl4.Controls.Add(Me.Label3)
        Me.PanelControl4.Controls.Add(Me.TbxPaymentMonth)
        Me.PanelControl4.Controls.Add(Me.Label2)
        Me.PanelControl4.Controls.Add(Me.TbxAmount)
        Me.PanelControl4.Controls.Add(Me.TbxPONo)
        Me.PanelControl4.Controls.Add(Me.Label23)
        Me.PanelControl4.Controls.Add(Me.Label4)
        Me.PanelControl4.Location = New System.Drawing.Point(17, 61)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(830, 128)
        Me.PanelControl4.TabIndex = 109
        Me.PanelControl4.Text = "PanelControl4"
        '
        'TbxType
        '
        Me.TbxType.Enabled = False
        Me.TbxType.EnterMoveNextControl = True
        Me.TbxType.Location = New System.Drawing.Point(741, 79)
        Me.TbxType.Name = "TbxType"
        Me.TbxType.Properties.Mask.ShowPlaceHolders = False
        Me.TbxType.Size = New System.Drawing.Size(37, 20)
        Me.TbxType.TabIndex = 121
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(280, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 17)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Book No :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBookNo
        '
        Me.TbxBookNo.EnterMoveNextControl = True
        Me.TbxBookNo.Location = New System.Drawing.Point(341, 81)
        Me.TbxBookNo.Name = "TbxBookNo"
        Me.TbxBookNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBookNo.Size = New System.Drawing.Size(129, 20)
        Me.TbxBookNo.TabIndex = 7
        '
        'TbxExcRate
        '
        Me.TbxExcRate.Enabled = False
        Me.TbxExcRate.EnterMoveNextControl = True
        Me.TbxExcRate.Location = New System.Drawing.Point(606, 80)
        Me.TbxExcRate.Name = "TbxExcRate"
        Me.TbxExcRate.Properties.Mask.EditMask = "n5"
        Me.TbxExcRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxExcRate.Size = New System.Drawing.Size(116, 20)
        Me.TbxExcRate.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(505, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Exchange Rate :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(46, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Invocie No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInvoice
        '
        Me.TbxInvoice.EnterMoveNextControl = True
        Me.TbxInvoice.Location = New System.Drawing.Point(122, 46)
        Me.TbxInvoice.Name = "TbxInvoice"
        Me.TbxInvoice.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInvoice.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInvoice.Size = New System.Drawing.Size(133, 20)
        Me.TbxInvoice.TabIndex = 2
        '
        'TbxPONo
        '
        Me.TbxPONo.EnterMoveNextControl = True
        Me.TbxPONo.Location = New System.Drawing.Point(121, 9)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxPONo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Size = New System.Drawing.Size(134, 20)
        Me.TbxPONo.TabIndex = 0
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(269, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 87
        Me.Label23.Text = "(CSNYYMM999)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(30, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "P/O No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(872, 108)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 106
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(872, 157)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 110
        Me.BtnCancel.Text = "CANCEL"
        '
        'CSBI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSBI"
        Me.Text = "CSBI"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPaymentYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPaymentMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxExcRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMILL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxPaymentYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxBookDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxPaymentMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxPONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxInvoice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxBookNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxExcRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents TbxType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
End Class
