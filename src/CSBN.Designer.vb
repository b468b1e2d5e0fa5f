<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSBN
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.colIN_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TbxBookNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TbxYear = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMonth = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbxAmount = New DevExpress.XtraEditors.TextEdit()
        Me.TbxBankRate = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TbxBank = New TextBoxSearchPFRF()
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBOOK_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBANK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_RATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMONTH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYEAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TbxYearReport = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TbxMonthReport = New DevExpress.XtraEditors.TextEdit()
        Me.CboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBankRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxYearReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMonthReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.TabIndex = 107
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSBN) BOOKING NO"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(858, 15)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 105
        Me.BtnSave.Text = "SAVE"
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
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MAT_SPEC"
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
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT_CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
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
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "BOOK_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "BANK"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "AMOUNT"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "BOOK_RATE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MONTH"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "YEAR"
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
        'colIN_NO
        '
        Me.colIN_NO.Caption = "IN_NO"
        Me.colIN_NO.FieldName = "IN_NO"
        Me.colIN_NO.Name = "colIN_NO"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(73, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 17)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Book No :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBookNo
        '
        Me.TbxBookNo.EnterMoveNextControl = True
        Me.TbxBookNo.Location = New System.Drawing.Point(134, 9)
        Me.TbxBookNo.Name = "TbxBookNo"
        Me.TbxBookNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBookNo.Size = New System.Drawing.Size(129, 20)
        Me.TbxBookNo.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(181, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 17)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "Year :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxYear
        '
        Me.TbxYear.EnterMoveNextControl = True
        Me.TbxYear.Location = New System.Drawing.Point(233, 132)
        Me.TbxYear.Name = "TbxYear"
        Me.TbxYear.Properties.Mask.EditMask = "[0-9]{4}"
        Me.TbxYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYear.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYear.Size = New System.Drawing.Size(47, 20)
        Me.TbxYear.TabIndex = 6
        '
        'TbxMonth
        '
        Me.TbxMonth.EnterMoveNextControl = True
        Me.TbxMonth.Location = New System.Drawing.Point(133, 133)
        Me.TbxMonth.Name = "TbxMonth"
        Me.TbxMonth.Properties.Mask.EditMask = "([1-9]|1[012])"
        Me.TbxMonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMonth.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMonth.Size = New System.Drawing.Size(37, 20)
        Me.TbxMonth.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 16)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Month :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(33, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "Amount :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAmount
        '
        Me.TbxAmount.EnterMoveNextControl = True
        Me.TbxAmount.Location = New System.Drawing.Point(134, 39)
        Me.TbxAmount.Name = "TbxAmount"
        Me.TbxAmount.Properties.Mask.EditMask = "n"
        Me.TbxAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAmount.Size = New System.Drawing.Size(116, 20)
        Me.TbxAmount.TabIndex = 3
        '
        'TbxBankRate
        '
        Me.TbxBankRate.EnterMoveNextControl = True
        Me.TbxBankRate.Location = New System.Drawing.Point(134, 71)
        Me.TbxBankRate.Name = "TbxBankRate"
        Me.TbxBankRate.Properties.Mask.EditMask = "n5"
        Me.TbxBankRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBankRate.Size = New System.Drawing.Size(116, 20)
        Me.TbxBankRate.TabIndex = 4
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CboType)
        Me.PanelControl4.Controls.Add(Me.Label6)
        Me.PanelControl4.Controls.Add(Me.Label9)
        Me.PanelControl4.Controls.Add(Me.TbxBookNo)
        Me.PanelControl4.Controls.Add(Me.Label7)
        Me.PanelControl4.Controls.Add(Me.TbxYear)
        Me.PanelControl4.Controls.Add(Me.Label3)
        Me.PanelControl4.Controls.Add(Me.TbxMonth)
        Me.PanelControl4.Controls.Add(Me.Label2)
        Me.PanelControl4.Controls.Add(Me.TbxAmount)
        Me.PanelControl4.Controls.Add(Me.TbxBankRate)
        Me.PanelControl4.Controls.Add(Me.Label1)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 79)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(830, 172)
        Me.PanelControl4.TabIndex = 109
        Me.PanelControl4.Text = "PanelControl4"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(33, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 16)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "Booking Rate :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.BtnClear.Location = New System.Drawing.Point(858, 109)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 106
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.TbxBank)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(830, 59)
        Me.PanelControl2.TabIndex = 110
        Me.PanelControl2.Text = "PanelControl2"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(21, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 16)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Bank :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBank
        '
        Me.TbxBank.Location = New System.Drawing.Point(134, 19)
        Me.TbxBank.Name = "TbxBank"
        Me.TbxBank.Size = New System.Drawing.Size(176, 22)
        Me.TbxBank.TabIndex = 1
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.Appearance.Options.UseFont = True
        Me.BtnDel.Location = New System.Drawing.Point(858, 62)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(107, 41)
        Me.BtnDel.TabIndex = 111
        Me.BtnDel.Text = "DELETE"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 61)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(992, 644)
        Me.XtraTabControl1.TabIndex = 112
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Controls.Add(Me.BtnDel)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.BtnClear)
        Me.XtraTabPage1.Controls.Add(Me.BtnSave)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(983, 613)
        Me.XtraTabPage1.Text = "BOOK NO."
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Controls.Add(Me.Label4)
        Me.XtraTabPage2.Controls.Add(Me.TbxYearReport)
        Me.XtraTabPage2.Controls.Add(Me.Label5)
        Me.XtraTabPage2.Controls.Add(Me.TbxMonthReport)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(983, 613)
        Me.XtraTabPage2.Text = "BOOK NO. REPORT"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 50)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(977, 560)
        Me.GridControl1.TabIndex = 120
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBOOK_NO, Me.colBANK, Me.colAMOUNT, Me.colBOOK_RATE, Me.colMONTH, Me.colYEAR})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colBOOK_NO
        '
        Me.colBOOK_NO.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colBOOK_NO.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_NO.Caption = "BOOK_NO"
        Me.colBOOK_NO.FieldName = "BOOK_NO"
        Me.colBOOK_NO.Name = "colBOOK_NO"
        Me.colBOOK_NO.Visible = True
        Me.colBOOK_NO.VisibleIndex = 0
        Me.colBOOK_NO.Width = 146
        '
        'colBANK
        '
        Me.colBANK.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colBANK.AppearanceHeader.Options.UseFont = True
        Me.colBANK.AppearanceHeader.Options.UseTextOptions = True
        Me.colBANK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBANK.Caption = "BANK"
        Me.colBANK.FieldName = "BANK"
        Me.colBANK.Name = "colBANK"
        Me.colBANK.Visible = True
        Me.colBANK.VisibleIndex = 1
        Me.colBANK.Width = 310
        '
        'colAMOUNT
        '
        Me.colAMOUNT.AppearanceCell.Options.UseTextOptions = True
        Me.colAMOUNT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAMOUNT.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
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
        Me.colAMOUNT.VisibleIndex = 2
        Me.colAMOUNT.Width = 136
        '
        'colBOOK_RATE
        '
        Me.colBOOK_RATE.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colBOOK_RATE.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE.Caption = "BOOK_RATE"
        Me.colBOOK_RATE.FieldName = "BOOK_RATE"
        Me.colBOOK_RATE.Name = "colBOOK_RATE"
        Me.colBOOK_RATE.Visible = True
        Me.colBOOK_RATE.VisibleIndex = 3
        Me.colBOOK_RATE.Width = 131
        '
        'colMONTH
        '
        Me.colMONTH.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colMONTH.AppearanceHeader.Options.UseFont = True
        Me.colMONTH.AppearanceHeader.Options.UseTextOptions = True
        Me.colMONTH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMONTH.Caption = "MONTH"
        Me.colMONTH.FieldName = "MONTH"
        Me.colMONTH.Name = "colMONTH"
        Me.colMONTH.Visible = True
        Me.colMONTH.VisibleIndex = 4
        Me.colMONTH.Width = 125
        '
        'colYEAR
        '
        Me.colYEAR.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colYEAR.AppearanceHeader.Options.UseFont = True
        Me.colYEAR.AppearanceHeader.Options.UseTextOptions = True
        Me.colYEAR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colYEAR.Caption = "YEAR"
        Me.colYEAR.FieldName = "YEAR"
        Me.colYEAR.Name = "colYEAR"
        Me.colYEAR.Visible = True
        Me.colYEAR.VisibleIndex = 5
        Me.colYEAR.Width = 124
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(316, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 119
        Me.BtnView.Text = "VIEW REPORT"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(165, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 17)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "Year :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxYearReport
        '
        Me.TbxYearReport.EnterMoveNextControl = True
        Me.TbxYearReport.Location = New System.Drawing.Point(217, 18)
        Me.TbxYearReport.Name = "TbxYearReport"
        Me.TbxYearReport.Properties.Mask.EditMask = "[0-9]{4}"
        Me.TbxYearReport.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxYearReport.Properties.Mask.ShowPlaceHolders = False
        Me.TbxYearReport.Size = New System.Drawing.Size(47, 20)
        Me.TbxYearReport.TabIndex = 116
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 16)
        Me.Label5.TabIndex = 117
        Me.Label5.Text = "Month :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMonthReport
        '
        Me.TbxMonthReport.EnterMoveNextControl = True
        Me.TbxMonthReport.Location = New System.Drawing.Point(117, 19)
        Me.TbxMonthReport.Name = "TbxMonthReport"
        Me.TbxMonthReport.Properties.Mask.EditMask = "([1-9]|1[012])"
        Me.TbxMonthReport.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMonthReport.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMonthReport.Size = New System.Drawing.Size(37, 20)
        Me.TbxMonthReport.TabIndex = 115
        '
        'CboType
        '
        Me.CboType.Location = New System.Drawing.Point(134, 104)
        Me.CboType.Name = "CboType"
        Me.CboType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboType.Properties.Items.AddRange(New Object() {"USD", "JPY"})
        Me.CboType.Size = New System.Drawing.Size(62, 20)
        Me.CboType.TabIndex = 115
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(33, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 16)
        Me.Label6.TabIndex = 116
        Me.Label6.Text = "Currency Type :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CSBN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSBN"
        Me.Text = "CSBN"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBankRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxYearReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMonthReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents colIN_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxBookNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMonth As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBankRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxBank As TextBoxSearchPFRF
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxYearReport As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxMonthReport As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents colBOOK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBANK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMONTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYEAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
