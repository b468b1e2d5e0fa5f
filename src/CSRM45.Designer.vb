<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSRM45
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TbxToDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFromDate = New DevExpress.XtraEditors.TextEdit
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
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
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colORDER_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUPPLIER_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colDELIVERY_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResINT = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colDELIVERY_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBALANCE_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBALANCE_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colETA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colETA_CSN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE_JPY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE_USD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAMT_JPY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colAMT_USD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPIC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMOUNT_JPY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMOUNT_USD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCLOSE_STATUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colYYYY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE_THB = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAMT_THB = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDecimal5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colPO_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.DataColumn33 = New System.Data.DataColumn
        Me.colPO_ITEM = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TbxToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResINT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDecimal5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TbxToDate)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.TbxFromDate)
        Me.GroupBox1.Controls.Add(Me.BtnExcel)
        Me.GroupBox1.Controls.Add(Me.BtnView)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(370, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(639, 40)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parameter"
        '
        'TbxToDate
        '
        Me.TbxToDate.EnterMoveNextControl = True
        Me.TbxToDate.Location = New System.Drawing.Point(248, 12)
        Me.TbxToDate.Name = "TbxToDate"
        Me.TbxToDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxToDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxToDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxToDate.Size = New System.Drawing.Size(99, 20)
        Me.TbxToDate.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(192, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "To Date"
        '
        'TbxFromDate
        '
        Me.TbxFromDate.EnterMoveNextControl = True
        Me.TbxFromDate.Location = New System.Drawing.Point(87, 13)
        Me.TbxFromDate.Name = "TbxFromDate"
        Me.TbxFromDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxFromDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFromDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFromDate.Size = New System.Drawing.Size(99, 20)
        Me.TbxFromDate.TabIndex = 1
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.Appearance.Options.UseFont = True
        Me.BtnExcel.Location = New System.Drawing.Point(505, 12)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(128, 25)
        Me.BtnExcel.TabIndex = 5
        Me.BtnExcel.Text = "EXCEL"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(371, 12)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(128, 25)
        Me.BtnView.TabIndex = 4
        Me.BtnView.Text = "VIEW"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 17)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "From Date"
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
        Me.LabelControl1.Text = "(CSRM45) PO LIST (EXCEL)"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ORDER_DATE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PO_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "SUPPLIER_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "REF_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MAKER"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "ALLOY"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "SPEC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "PO_WT"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DELIVERY_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PO_QTY"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "DELIVERY_QTY"
        Me.DataColumn12.DataType = GetType(Integer)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "BALANCE_WT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "BALANCE_QTY"
        Me.DataColumn14.DataType = GetType(Integer)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ETA"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "ETA_CSN"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "UNIT_PRICE_JPY"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "UNIT_PRICE_USD"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "AMT_JPY"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "AMT_USD"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "CUST_CODE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "BOOK_TYPE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "PIC"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "BOOK_AMOUNT_JPY"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "BOOK_AMOUNT_USD"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "CLOSE_STATUS"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "YYYY"
        Me.DataColumn27.DataType = GetType(Integer)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "MM"
        Me.DataColumn28.DataType = GetType(Integer)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "DD"
        Me.DataColumn29.DataType = GetType(Integer)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "UNIT_PRICE_THB"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "AMT_THB"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "PO_TYPE"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 56)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResDecimal2, Me.ResDecimal3, Me.ResDecimal5, Me.ResINT})
        Me.GridControl1.Size = New System.Drawing.Size(1004, 661)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colORDER_DATE, Me.colPO_NO, Me.colSUPPLIER_NO, Me.colREF_NO, Me.colMAKER, Me.colALLOY, Me.colSPEC, Me.colSIZE, Me.colPO_WT, Me.colDELIVERY_WT, Me.colPO_QTY, Me.colDELIVERY_QTY, Me.colBALANCE_WT, Me.colBALANCE_QTY, Me.colETA, Me.colETA_CSN, Me.colUNIT_PRICE_JPY, Me.colUNIT_PRICE_USD, Me.colAMT_JPY, Me.colAMT_USD, Me.colCUST_CODE, Me.colBOOK_TYPE, Me.colPIC, Me.colBOOK_AMOUNT_JPY, Me.colBOOK_AMOUNT_USD, Me.colCLOSE_STATUS, Me.colYYYY, Me.colDD, Me.colMM, Me.colUNIT_PRICE_THB, Me.colAMT_THB, Me.colPO_TYPE, Me.colPO_ITEM})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colORDER_DATE
        '
        Me.colORDER_DATE.Caption = "ORDER DATE"
        Me.colORDER_DATE.FieldName = "ORDER_DATE"
        Me.colORDER_DATE.Name = "colORDER_DATE"
        Me.colORDER_DATE.Visible = True
        Me.colORDER_DATE.VisibleIndex = 3
        Me.colORDER_DATE.Width = 84
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "PO NO"
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 4
        '
        'colSUPPLIER_NO
        '
        Me.colSUPPLIER_NO.Caption = "SUPPLIER NO"
        Me.colSUPPLIER_NO.FieldName = "SUPPLIER_NO"
        Me.colSUPPLIER_NO.Name = "colSUPPLIER_NO"
        Me.colSUPPLIER_NO.Visible = True
        Me.colSUPPLIER_NO.VisibleIndex = 6
        Me.colSUPPLIER_NO.Width = 91
        '
        'colREF_NO
        '
        Me.colREF_NO.Caption = "REF NO"
        Me.colREF_NO.FieldName = "REF_NO"
        Me.colREF_NO.Name = "colREF_NO"
        Me.colREF_NO.Visible = True
        Me.colREF_NO.VisibleIndex = 7
        Me.colREF_NO.Width = 66
        '
        'colMAKER
        '
        Me.colMAKER.Caption = "MAKER"
        Me.colMAKER.FieldName = "MAKER"
        Me.colMAKER.Name = "colMAKER"
        Me.colMAKER.Visible = True
        Me.colMAKER.VisibleIndex = 8
        Me.colMAKER.Width = 56
        '
        'colALLOY
        '
        Me.colALLOY.Caption = "ALLOY"
        Me.colALLOY.FieldName = "ALLOY"
        Me.colALLOY.Name = "colALLOY"
        Me.colALLOY.Visible = True
        Me.colALLOY.VisibleIndex = 9
        Me.colALLOY.Width = 114
        '
        'colSPEC
        '
        Me.colSPEC.Caption = "SPEC"
        Me.colSPEC.FieldName = "SPEC"
        Me.colSPEC.Name = "colSPEC"
        Me.colSPEC.Visible = True
        Me.colSPEC.VisibleIndex = 10
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 11
        Me.colSIZE.Width = 105
        '
        'colPO_WT
        '
        Me.colPO_WT.Caption = "PO WT"
        Me.colPO_WT.ColumnEdit = Me.ResDecimal3
        Me.colPO_WT.FieldName = "PO_WT"
        Me.colPO_WT.Name = "colPO_WT"
        Me.colPO_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colPO_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_WT.Visible = True
        Me.colPO_WT.VisibleIndex = 12
        '
        'ResDecimal3
        '
        Me.ResDecimal3.AutoHeight = False
        Me.ResDecimal3.DisplayFormat.FormatString = "n3"
        Me.ResDecimal3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResDecimal3.EditFormat.FormatString = "n3"
        Me.ResDecimal3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResDecimal3.Mask.EditMask = "n3"
        Me.ResDecimal3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDecimal3.Name = "ResDecimal3"
        '
        'colDELIVERY_WT
        '
        Me.colDELIVERY_WT.Caption = "DELI WT"
        Me.colDELIVERY_WT.ColumnEdit = Me.ResDecimal3
        Me.colDELIVERY_WT.FieldName = "DELIVERY_WT"
        Me.colDELIVERY_WT.Name = "colDELIVERY_WT"
        Me.colDELIVERY_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colDELIVERY_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colDELIVERY_WT.Visible = True
        Me.colDELIVERY_WT.VisibleIndex = 13
        Me.colDELIVERY_WT.Width = 80
        '
        'colPO_QTY
        '
        Me.colPO_QTY.Caption = "PO QTY"
        Me.colPO_QTY.ColumnEdit = Me.ResINT
        Me.colPO_QTY.FieldName = "PO_QTY"
        Me.colPO_QTY.Name = "colPO_QTY"
        Me.colPO_QTY.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colPO_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_QTY.Visible = True
        Me.colPO_QTY.VisibleIndex = 14
        Me.colPO_QTY.Width = 62
        '
        'ResINT
        '
        Me.ResINT.AutoHeight = False
        Me.ResINT.DisplayFormat.FormatString = "n"
        Me.ResINT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResINT.EditFormat.FormatString = "d"
        Me.ResINT.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResINT.Mask.EditMask = "d"
        Me.ResINT.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResINT.Name = "ResINT"
        '
        'colDELIVERY_QTY
        '
        Me.colDELIVERY_QTY.Caption = "DELI QTY"
        Me.colDELIVERY_QTY.ColumnEdit = Me.ResINT
        Me.colDELIVERY_QTY.FieldName = "DELIVERY_QTY"
        Me.colDELIVERY_QTY.Name = "colDELIVERY_QTY"
        Me.colDELIVERY_QTY.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colDELIVERY_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colDELIVERY_QTY.Visible = True
        Me.colDELIVERY_QTY.VisibleIndex = 15
        Me.colDELIVERY_QTY.Width = 65
        '
        'colBALANCE_WT
        '
        Me.colBALANCE_WT.Caption = "BALANCE WT"
        Me.colBALANCE_WT.ColumnEdit = Me.ResDecimal3
        Me.colBALANCE_WT.FieldName = "BALANCE_WT"
        Me.colBALANCE_WT.Name = "colBALANCE_WT"
        Me.colBALANCE_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colBALANCE_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colBALANCE_WT.Visible = True
        Me.colBALANCE_WT.VisibleIndex = 16
        Me.colBALANCE_WT.Width = 86
        '
        'colBALANCE_QTY
        '
        Me.colBALANCE_QTY.Caption = "BALANCE QTY"
        Me.colBALANCE_QTY.ColumnEdit = Me.ResINT
        Me.colBALANCE_QTY.FieldName = "BALANCE_QTY"
        Me.colBALANCE_QTY.Name = "colBALANCE_QTY"
        Me.colBALANCE_QTY.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colBALANCE_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colBALANCE_QTY.Visible = True
        Me.colBALANCE_QTY.VisibleIndex = 17
        Me.colBALANCE_QTY.Width = 88
        '
        'colETA
        '
        Me.colETA.Caption = "ETA"
        Me.colETA.FieldName = "ETA"
        Me.colETA.Name = "colETA"
        Me.colETA.Visible = True
        Me.colETA.VisibleIndex = 18
        Me.colETA.Width = 84
        '
        'colETA_CSN
        '
        Me.colETA_CSN.Caption = "ETA CSN"
        Me.colETA_CSN.FieldName = "ETA_CSN"
        Me.colETA_CSN.Name = "colETA_CSN"
        Me.colETA_CSN.Visible = True
        Me.colETA_CSN.VisibleIndex = 19
        Me.colETA_CSN.Width = 66
        '
        'colUNIT_PRICE_JPY
        '
        Me.colUNIT_PRICE_JPY.Caption = "@JPY"
        Me.colUNIT_PRICE_JPY.ColumnEdit = Me.ResDecimal3
        Me.colUNIT_PRICE_JPY.FieldName = "UNIT_PRICE_JPY"
        Me.colUNIT_PRICE_JPY.Name = "colUNIT_PRICE_JPY"
        Me.colUNIT_PRICE_JPY.Visible = True
        Me.colUNIT_PRICE_JPY.VisibleIndex = 20
        Me.colUNIT_PRICE_JPY.Width = 65
        '
        'colUNIT_PRICE_USD
        '
        Me.colUNIT_PRICE_USD.Caption = "@USD"
        Me.colUNIT_PRICE_USD.ColumnEdit = Me.ResDecimal3
        Me.colUNIT_PRICE_USD.FieldName = "UNIT_PRICE_USD"
        Me.colUNIT_PRICE_USD.Name = "colUNIT_PRICE_USD"
        Me.colUNIT_PRICE_USD.Visible = True
        Me.colUNIT_PRICE_USD.VisibleIndex = 22
        Me.colUNIT_PRICE_USD.Width = 65
        '
        'colAMT_JPY
        '
        Me.colAMT_JPY.Caption = "AMT JPY"
        Me.colAMT_JPY.ColumnEdit = Me.ResDecimal2
        Me.colAMT_JPY.FieldName = "AMT_JPY"
        Me.colAMT_JPY.Name = "colAMT_JPY"
        Me.colAMT_JPY.Visible = True
        Me.colAMT_JPY.VisibleIndex = 23
        Me.colAMT_JPY.Width = 83
        '
        'ResDecimal2
        '
        Me.ResDecimal2.AutoHeight = False
        Me.ResDecimal2.DisplayFormat.FormatString = "n"
        Me.ResDecimal2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResDecimal2.EditFormat.FormatString = "n"
        Me.ResDecimal2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResDecimal2.Mask.EditMask = "n"
        Me.ResDecimal2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDecimal2.Name = "ResDecimal2"
        '
        'colAMT_USD
        '
        Me.colAMT_USD.Caption = "AMT USD"
        Me.colAMT_USD.ColumnEdit = Me.ResDecimal2
        Me.colAMT_USD.FieldName = "AMT_USD"
        Me.colAMT_USD.Name = "colAMT_USD"
        Me.colAMT_USD.Visible = True
        Me.colAMT_USD.VisibleIndex = 25
        Me.colAMT_USD.Width = 83
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 26
        Me.colCUST_CODE.Width = 46
        '
        'colBOOK_TYPE
        '
        Me.colBOOK_TYPE.Caption = "BOOK TYPE"
        Me.colBOOK_TYPE.FieldName = "BOOK_TYPE"
        Me.colBOOK_TYPE.Name = "colBOOK_TYPE"
        Me.colBOOK_TYPE.Visible = True
        Me.colBOOK_TYPE.VisibleIndex = 27
        Me.colBOOK_TYPE.Width = 76
        '
        'colPIC
        '
        Me.colPIC.Caption = "PIC"
        Me.colPIC.FieldName = "PIC"
        Me.colPIC.Name = "colPIC"
        Me.colPIC.Visible = True
        Me.colPIC.VisibleIndex = 28
        Me.colPIC.Width = 121
        '
        'colBOOK_AMOUNT_JPY
        '
        Me.colBOOK_AMOUNT_JPY.Caption = "BOOK AMT JPY"
        Me.colBOOK_AMOUNT_JPY.ColumnEdit = Me.ResDecimal2
        Me.colBOOK_AMOUNT_JPY.FieldName = "BOOK_AMOUNT_JPY"
        Me.colBOOK_AMOUNT_JPY.Name = "colBOOK_AMOUNT_JPY"
        Me.colBOOK_AMOUNT_JPY.Visible = True
        Me.colBOOK_AMOUNT_JPY.VisibleIndex = 29
        Me.colBOOK_AMOUNT_JPY.Width = 94
        '
        'colBOOK_AMOUNT_USD
        '
        Me.colBOOK_AMOUNT_USD.Caption = "BOOK AMT USD"
        Me.colBOOK_AMOUNT_USD.ColumnEdit = Me.ResDecimal2
        Me.colBOOK_AMOUNT_USD.FieldName = "BOOK_AMOUNT_USD"
        Me.colBOOK_AMOUNT_USD.Name = "colBOOK_AMOUNT_USD"
        Me.colBOOK_AMOUNT_USD.Visible = True
        Me.colBOOK_AMOUNT_USD.VisibleIndex = 30
        Me.colBOOK_AMOUNT_USD.Width = 95
        '
        'colCLOSE_STATUS
        '
        Me.colCLOSE_STATUS.Caption = "CLOSE STATUS"
        Me.colCLOSE_STATUS.FieldName = "CLOSE_STATUS"
        Me.colCLOSE_STATUS.Name = "colCLOSE_STATUS"
        Me.colCLOSE_STATUS.Visible = True
        Me.colCLOSE_STATUS.VisibleIndex = 31
        Me.colCLOSE_STATUS.Width = 96
        '
        'colYYYY
        '
        Me.colYYYY.Caption = "YEAR"
        Me.colYYYY.FieldName = "YYYY"
        Me.colYYYY.Name = "colYYYY"
        Me.colYYYY.Visible = True
        Me.colYYYY.VisibleIndex = 0
        Me.colYYYY.Width = 46
        '
        'colDD
        '
        Me.colDD.Caption = "DAY"
        Me.colDD.FieldName = "DD"
        Me.colDD.Name = "colDD"
        Me.colDD.Visible = True
        Me.colDD.VisibleIndex = 2
        Me.colDD.Width = 42
        '
        'colMM
        '
        Me.colMM.Caption = "MONTH"
        Me.colMM.FieldName = "MM"
        Me.colMM.Name = "colMM"
        Me.colMM.Visible = True
        Me.colMM.VisibleIndex = 1
        Me.colMM.Width = 58
        '
        'colUNIT_PRICE_THB
        '
        Me.colUNIT_PRICE_THB.Caption = "@BAHT"
        Me.colUNIT_PRICE_THB.ColumnEdit = Me.ResDecimal3
        Me.colUNIT_PRICE_THB.FieldName = "UNIT_PRICE_THB"
        Me.colUNIT_PRICE_THB.Name = "colUNIT_PRICE_THB"
        Me.colUNIT_PRICE_THB.Visible = True
        Me.colUNIT_PRICE_THB.VisibleIndex = 21
        '
        'colAMT_THB
        '
        Me.colAMT_THB.Caption = "AMT THB"
        Me.colAMT_THB.ColumnEdit = Me.ResDecimal5
        Me.colAMT_THB.FieldName = "AMT_THB"
        Me.colAMT_THB.Name = "colAMT_THB"
        Me.colAMT_THB.Visible = True
        Me.colAMT_THB.VisibleIndex = 24
        '
        'ResDecimal5
        '
        Me.ResDecimal5.AutoHeight = False
        Me.ResDecimal5.DisplayFormat.FormatString = "n5"
        Me.ResDecimal5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResDecimal5.EditFormat.FormatString = "n5"
        Me.ResDecimal5.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResDecimal5.Mask.EditMask = "n5"
        Me.ResDecimal5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResDecimal5.Name = "ResDecimal5"
        '
        'colPO_TYPE
        '
        Me.colPO_TYPE.Caption = "PO TYPE"
        Me.colPO_TYPE.FieldName = "PO_TYPE"
        Me.colPO_TYPE.Name = "colPO_TYPE"
        Me.colPO_TYPE.Visible = True
        Me.colPO_TYPE.VisibleIndex = 32
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "PO_ITEM"
        Me.DataColumn33.DataType = GetType(Integer)
        '
        'colPO_ITEM
        '
        Me.colPO_ITEM.Caption = "PO Item"
        Me.colPO_ITEM.FieldName = "PO_ITEM"
        Me.colPO_ITEM.Name = "colPO_ITEM"
        Me.colPO_ITEM.Visible = True
        Me.colPO_ITEM.VisibleIndex = 5
        Me.colPO_ITEM.Width = 60
        '
        'CSRM45
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSRM45"
        Me.Text = "CSRM45"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TbxToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResINT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDecimal5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnView As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxToDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFromDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colORDER_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLIER_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREF_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAKER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLOY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBALANCE_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBALANCE_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colETA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colETA_CSN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE_JPY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUNIT_PRICE_USD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMT_JPY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMT_USD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPIC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMOUNT_JPY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMOUNT_USD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCLOSE_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYYYY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents colDD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResDecimal3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResINT As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDecimal5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDecimal2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents colUNIT_PRICE_THB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAMT_THB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents colPO_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents colPO_ITEM As DevExpress.XtraGrid.Columns.GridColumn
End Class
