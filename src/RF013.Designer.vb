<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RF013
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
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.TbxNewInvoiceNo = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxInvoiceDate = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxInvoiceNo = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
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
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDeliveryDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colCURRENCY_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCurrencyType = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colSELLER_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTOCK_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOT_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOT_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_AMT5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBOOK_RATE5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIMPORT_DUTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUSTOM_CLEARANCE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_PURCHASE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVAT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxNewInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvoiceDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDeliveryDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCurrencyType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colINVOICE_NO
        '
        Me.colINVOICE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colINVOICE_NO.AppearanceHeader.Options.UseFont = True
        Me.colINVOICE_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colINVOICE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colINVOICE_NO.Caption = "Invoice No."
        Me.colINVOICE_NO.FieldName = "INVOICE_NO"
        Me.colINVOICE_NO.Name = "colINVOICE_NO"
        Me.colINVOICE_NO.OptionsColumn.AllowEdit = False
        Me.colINVOICE_NO.OptionsColumn.AllowFocus = False
        Me.colINVOICE_NO.Width = 120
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
        Me.LabelControl1.Text = "(RF013) CHANGE INVOICE NO."
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TbxNewInvoiceNo)
        Me.PanelControl5.Controls.Add(Me.Label1)
        Me.PanelControl5.Controls.Add(Me.TbxInvoiceDate)
        Me.PanelControl5.Controls.Add(Me.Label30)
        Me.PanelControl5.Controls.Add(Me.TbxInvoiceNo)
        Me.PanelControl5.Controls.Add(Me.Label26)
        Me.PanelControl5.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(881, 140)
        Me.PanelControl5.TabIndex = 2
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxNewInvoiceNo
        '
        Me.TbxNewInvoiceNo.EnterMoveNextControl = True
        Me.TbxNewInvoiceNo.Location = New System.Drawing.Point(476, 28)
        Me.TbxNewInvoiceNo.Name = "TbxNewInvoiceNo"
        Me.TbxNewInvoiceNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxNewInvoiceNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxNewInvoiceNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxNewInvoiceNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxNewInvoiceNo.Size = New System.Drawing.Size(199, 20)
        Me.TbxNewInvoiceNo.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(373, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "New Invoice No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInvoiceDate
        '
        Me.TbxInvoiceDate.EnterMoveNextControl = True
        Me.TbxInvoiceDate.Location = New System.Drawing.Point(116, 54)
        Me.TbxInvoiceDate.Name = "TbxInvoiceDate"
        Me.TbxInvoiceDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInvoiceDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInvoiceDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInvoiceDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInvoiceDate.TabIndex = 1
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(3, 58)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(107, 16)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "Invoice Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInvoiceNo
        '
        Me.TbxInvoiceNo.EnterMoveNextControl = True
        Me.TbxInvoiceNo.Location = New System.Drawing.Point(116, 28)
        Me.TbxInvoiceNo.Name = "TbxInvoiceNo"
        Me.TbxInvoiceNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxInvoiceNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxInvoiceNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxInvoiceNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInvoiceNo.Size = New System.Drawing.Size(199, 20)
        Me.TbxInvoiceNo.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(25, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Invoice No. :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 202)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(992, 494)
        Me.PanelControl2.TabIndex = 3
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
        Me.GridControl1.Location = New System.Drawing.Point(6, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResDeliveryDate, Me.ResCurrencyType})
        Me.GridControl1.Size = New System.Drawing.Size(981, 480)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "SPEC"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PO_QTY"
        Me.DataColumn5.DataType = GetType(Integer)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PO_WT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PRICE"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PO_AMT"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "INVOICE_NO"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DELIVERY_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "DELIVERY_QTY"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "DELIVERY_DATE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "SELLER_RATE"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "STOCK_RATE"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "SPOT_RATE"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "SPOT_AMT"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "IMPORT_DUTY"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "CUSTOM_CLEARANCE"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "TOTAL_PURCHASE"
        Me.DataColumn22.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "VAT"
        Me.DataColumn23.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "CURRENCY_TYPE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "BOOK_AMT1"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "BOOK_RATE1"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "BOOK_AMT2"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "BOOK_RATE2"
        Me.DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "BOOK_AMT3"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "BOOK_RATE3"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "BOOK_AMT4"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "BOOK_RATE4"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "BOOK_AMT5"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "BOOK_RATE5"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "PO_NO"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "INVOICE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPO_NO, Me.colMAT_CODE, Me.colSPEC, Me.colSIZE, Me.colPO_QTY, Me.colPO_WT, Me.colPRICE, Me.colPO_AMT, Me.colINVOICE_NO, Me.colDELIVERY_WT, Me.colDELIVERY_QTY, Me.colDELIVERY_DATE, Me.colCURRENCY_TYPE, Me.colSELLER_RATE, Me.colSTOCK_RATE, Me.colSPOT_RATE, Me.colSPOT_AMT, Me.colBOOK_AMT1, Me.colBOOK_RATE1, Me.colBOOK_AMT2, Me.colBOOK_RATE2, Me.colBOOK_AMT3, Me.colBOOK_RATE3, Me.colBOOK_AMT4, Me.colBOOK_RATE4, Me.colBOOK_AMT5, Me.colBOOK_RATE5, Me.colIMPORT_DUTY, Me.colCUSTOM_CLEARANCE, Me.colTOTAL_PURCHASE, Me.colVAT})
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.DarkGray
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colINVOICE_NO
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "No."
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 50
        '
        'colPO_NO
        '
        Me.colPO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPO_NO.AppearanceHeader.Options.UseFont = True
        Me.colPO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_NO.Caption = "P/O No."
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.OptionsColumn.AllowEdit = False
        Me.colPO_NO.OptionsColumn.AllowFocus = False
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 1
        Me.colPO_NO.Width = 95
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMAT_CODE.AppearanceHeader.Options.UseFont = True
        Me.colMAT_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.OptionsColumn.AllowEdit = False
        Me.colMAT_CODE.OptionsColumn.AllowFocus = False
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 2
        Me.colMAT_CODE.Width = 99
        '
        'colSPEC
        '
        Me.colSPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPEC.AppearanceHeader.Options.UseFont = True
        Me.colSPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPEC.Caption = "Spec"
        Me.colSPEC.FieldName = "SPEC"
        Me.colSPEC.Name = "colSPEC"
        Me.colSPEC.OptionsColumn.AllowEdit = False
        Me.colSPEC.OptionsColumn.AllowFocus = False
        Me.colSPEC.Visible = True
        Me.colSPEC.VisibleIndex = 3
        Me.colSPEC.Width = 95
        '
        'colSIZE
        '
        Me.colSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE.AppearanceHeader.Options.UseFont = True
        Me.colSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.OptionsColumn.AllowEdit = False
        Me.colSIZE.OptionsColumn.AllowFocus = False
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 4
        Me.colSIZE.Width = 127
        '
        'colPO_QTY
        '
        Me.colPO_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_QTY.AppearanceHeader.Options.UseFont = True
        Me.colPO_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_QTY.Caption = "P/O Qty"
        Me.colPO_QTY.FieldName = "PO_QTY"
        Me.colPO_QTY.Name = "colPO_QTY"
        Me.colPO_QTY.OptionsColumn.AllowEdit = False
        Me.colPO_QTY.OptionsColumn.AllowFocus = False
        Me.colPO_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_QTY.Visible = True
        Me.colPO_QTY.VisibleIndex = 5
        '
        'colPO_WT
        '
        Me.colPO_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_WT.AppearanceHeader.Options.UseFont = True
        Me.colPO_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_WT.Caption = "P/O Wt"
        Me.colPO_WT.FieldName = "PO_WT"
        Me.colPO_WT.Name = "colPO_WT"
        Me.colPO_WT.OptionsColumn.AllowEdit = False
        Me.colPO_WT.OptionsColumn.AllowFocus = False
        Me.colPO_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_WT.Visible = True
        Me.colPO_WT.VisibleIndex = 6
        '
        'colPRICE
        '
        Me.colPRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPRICE.AppearanceHeader.Options.UseFont = True
        Me.colPRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRICE.Caption = "Unit Price"
        Me.colPRICE.DisplayFormat.FormatString = "n2"
        Me.colPRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.OptionsColumn.AllowEdit = False
        Me.colPRICE.OptionsColumn.AllowFocus = False
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 7
        Me.colPRICE.Width = 84
        '
        'colPO_AMT
        '
        Me.colPO_AMT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_AMT.AppearanceHeader.Options.UseFont = True
        Me.colPO_AMT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_AMT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_AMT.Caption = "Amount"
        Me.colPO_AMT.DisplayFormat.FormatString = "n2"
        Me.colPO_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPO_AMT.FieldName = "PO_AMT"
        Me.colPO_AMT.Name = "colPO_AMT"
        Me.colPO_AMT.OptionsColumn.AllowEdit = False
        Me.colPO_AMT.OptionsColumn.AllowFocus = False
        Me.colPO_AMT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colPO_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colPO_AMT.Visible = True
        Me.colPO_AMT.VisibleIndex = 8
        Me.colPO_AMT.Width = 105
        '
        'colDELIVERY_WT
        '
        Me.colDELIVERY_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_WT.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_WT.Caption = "Delivery Wt"
        Me.colDELIVERY_WT.FieldName = "DELIVERY_WT"
        Me.colDELIVERY_WT.Name = "colDELIVERY_WT"
        Me.colDELIVERY_WT.OptionsColumn.AllowEdit = False
        Me.colDELIVERY_WT.OptionsColumn.AllowFocus = False
        Me.colDELIVERY_WT.Visible = True
        Me.colDELIVERY_WT.VisibleIndex = 9
        Me.colDELIVERY_WT.Width = 97
        '
        'colDELIVERY_QTY
        '
        Me.colDELIVERY_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_QTY.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_QTY.Caption = "Delivery Qty"
        Me.colDELIVERY_QTY.FieldName = "DELIVERY_QTY"
        Me.colDELIVERY_QTY.Name = "colDELIVERY_QTY"
        Me.colDELIVERY_QTY.OptionsColumn.AllowEdit = False
        Me.colDELIVERY_QTY.OptionsColumn.AllowFocus = False
        Me.colDELIVERY_QTY.Visible = True
        Me.colDELIVERY_QTY.VisibleIndex = 10
        Me.colDELIVERY_QTY.Width = 99
        '
        'colDELIVERY_DATE
        '
        Me.colDELIVERY_DATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colDELIVERY_DATE.AppearanceCell.Options.UseBackColor = True
        Me.colDELIVERY_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_DATE.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_DATE.Caption = "Delivery Date"
        Me.colDELIVERY_DATE.ColumnEdit = Me.ResDeliveryDate
        Me.colDELIVERY_DATE.FieldName = "DELIVERY_DATE"
        Me.colDELIVERY_DATE.Name = "colDELIVERY_DATE"
        Me.colDELIVERY_DATE.OptionsColumn.AllowEdit = False
        Me.colDELIVERY_DATE.OptionsColumn.AllowFocus = False
        Me.colDELIVERY_DATE.Visible = True
        Me.colDELIVERY_DATE.VisibleIndex = 11
        Me.colDELIVERY_DATE.Width = 102
        '
        'ResDeliveryDate
        '
        Me.ResDeliveryDate.AutoHeight = False
        Me.ResDeliveryDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDeliveryDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDeliveryDate.Mask.ShowPlaceHolders = False
        Me.ResDeliveryDate.Name = "ResDeliveryDate"
        '
        'colCURRENCY_TYPE
        '
        Me.colCURRENCY_TYPE.AppearanceCell.Options.UseFont = True
        Me.colCURRENCY_TYPE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCURRENCY_TYPE.AppearanceHeader.Options.UseFont = True
        Me.colCURRENCY_TYPE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCURRENCY_TYPE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCURRENCY_TYPE.Caption = "Currency Type"
        Me.colCURRENCY_TYPE.ColumnEdit = Me.ResCurrencyType
        Me.colCURRENCY_TYPE.FieldName = "CURRENCY_TYPE"
        Me.colCURRENCY_TYPE.Name = "colCURRENCY_TYPE"
        Me.colCURRENCY_TYPE.OptionsColumn.AllowEdit = False
        Me.colCURRENCY_TYPE.OptionsColumn.AllowFocus = False
        Me.colCURRENCY_TYPE.Visible = True
        Me.colCURRENCY_TYPE.VisibleIndex = 12
        Me.colCURRENCY_TYPE.Width = 97
        '
        'ResCurrencyType
        '
        Me.ResCurrencyType.AutoHeight = False
        Me.ResCurrencyType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCurrencyType.Items.AddRange(New Object() {"USD", "BAHT", "YEN"})
        Me.ResCurrencyType.Name = "ResCurrencyType"
        Me.ResCurrencyType.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colSELLER_RATE
        '
        Me.colSELLER_RATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSELLER_RATE.AppearanceCell.Options.UseBackColor = True
        Me.colSELLER_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSELLER_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSELLER_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSELLER_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSELLER_RATE.Caption = "Seller Rate"
        Me.colSELLER_RATE.DisplayFormat.FormatString = "n2"
        Me.colSELLER_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSELLER_RATE.FieldName = "SELLER_RATE"
        Me.colSELLER_RATE.Name = "colSELLER_RATE"
        Me.colSELLER_RATE.OptionsColumn.AllowEdit = False
        Me.colSELLER_RATE.OptionsColumn.AllowFocus = False
        Me.colSELLER_RATE.Visible = True
        Me.colSELLER_RATE.VisibleIndex = 13
        Me.colSELLER_RATE.Width = 92
        '
        'colSTOCK_RATE
        '
        Me.colSTOCK_RATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSTOCK_RATE.AppearanceCell.Options.UseBackColor = True
        Me.colSTOCK_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSTOCK_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSTOCK_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTOCK_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTOCK_RATE.Caption = "Stock Rate"
        Me.colSTOCK_RATE.DisplayFormat.FormatString = "n2"
        Me.colSTOCK_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSTOCK_RATE.FieldName = "STOCK_RATE"
        Me.colSTOCK_RATE.Name = "colSTOCK_RATE"
        Me.colSTOCK_RATE.OptionsColumn.AllowEdit = False
        Me.colSTOCK_RATE.OptionsColumn.AllowFocus = False
        Me.colSTOCK_RATE.Visible = True
        Me.colSTOCK_RATE.VisibleIndex = 14
        Me.colSTOCK_RATE.Width = 86
        '
        'colSPOT_RATE
        '
        Me.colSPOT_RATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSPOT_RATE.AppearanceCell.Options.UseBackColor = True
        Me.colSPOT_RATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPOT_RATE.AppearanceHeader.Options.UseFont = True
        Me.colSPOT_RATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPOT_RATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPOT_RATE.Caption = "Spot Rate"
        Me.colSPOT_RATE.DisplayFormat.FormatString = "n2"
        Me.colSPOT_RATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSPOT_RATE.FieldName = "SPOT_RATE"
        Me.colSPOT_RATE.Name = "colSPOT_RATE"
        Me.colSPOT_RATE.OptionsColumn.AllowEdit = False
        Me.colSPOT_RATE.OptionsColumn.AllowFocus = False
        Me.colSPOT_RATE.Visible = True
        Me.colSPOT_RATE.VisibleIndex = 15
        Me.colSPOT_RATE.Width = 77
        '
        'colSPOT_AMT
        '
        Me.colSPOT_AMT.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colSPOT_AMT.AppearanceCell.Options.UseBackColor = True
        Me.colSPOT_AMT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSPOT_AMT.AppearanceHeader.Options.UseFont = True
        Me.colSPOT_AMT.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPOT_AMT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPOT_AMT.Caption = "Spot Amount"
        Me.colSPOT_AMT.DisplayFormat.FormatString = "n2"
        Me.colSPOT_AMT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSPOT_AMT.FieldName = "SPOT_AMT"
        Me.colSPOT_AMT.Name = "colSPOT_AMT"
        Me.colSPOT_AMT.OptionsColumn.AllowEdit = False
        Me.colSPOT_AMT.OptionsColumn.AllowFocus = False
        Me.colSPOT_AMT.Visible = True
        Me.colSPOT_AMT.VisibleIndex = 16
        Me.colSPOT_AMT.Width = 105
        '
        'colBOOK_AMT1
        '
        Me.colBOOK_AMT1.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT1.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT1.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT1.Caption = "Book Amount1"
        Me.colBOOK_AMT1.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT1.FieldName = "BOOK_AMT1"
        Me.colBOOK_AMT1.Name = "colBOOK_AMT1"
        Me.colBOOK_AMT1.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT1.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT1.Visible = True
        Me.colBOOK_AMT1.VisibleIndex = 17
        Me.colBOOK_AMT1.Width = 100
        '
        'colBOOK_RATE1
        '
        Me.colBOOK_RATE1.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE1.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE1.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE1.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE1.Caption = "Book Rate1"
        Me.colBOOK_RATE1.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE1.FieldName = "BOOK_RATE1"
        Me.colBOOK_RATE1.Name = "colBOOK_RATE1"
        Me.colBOOK_RATE1.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE1.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE1.Visible = True
        Me.colBOOK_RATE1.VisibleIndex = 18
        Me.colBOOK_RATE1.Width = 100
        '
        'colBOOK_AMT2
        '
        Me.colBOOK_AMT2.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT2.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT2.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT2.Caption = "Book Amount2"
        Me.colBOOK_AMT2.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT2.FieldName = "BOOK_AMT2"
        Me.colBOOK_AMT2.Name = "colBOOK_AMT2"
        Me.colBOOK_AMT2.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT2.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT2.Visible = True
        Me.colBOOK_AMT2.VisibleIndex = 19
        Me.colBOOK_AMT2.Width = 100
        '
        'colBOOK_RATE2
        '
        Me.colBOOK_RATE2.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE2.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE2.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE2.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE2.Caption = "Book Rate2"
        Me.colBOOK_RATE2.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE2.FieldName = "BOOK_RATE2"
        Me.colBOOK_RATE2.Name = "colBOOK_RATE2"
        Me.colBOOK_RATE2.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE2.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE2.Visible = True
        Me.colBOOK_RATE2.VisibleIndex = 20
        Me.colBOOK_RATE2.Width = 100
        '
        'colBOOK_AMT3
        '
        Me.colBOOK_AMT3.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT3.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT3.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT3.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT3.Caption = "Book Amount3"
        Me.colBOOK_AMT3.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT3.FieldName = "BOOK_AMT3"
        Me.colBOOK_AMT3.Name = "colBOOK_AMT3"
        Me.colBOOK_AMT3.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT3.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT3.Visible = True
        Me.colBOOK_AMT3.VisibleIndex = 21
        Me.colBOOK_AMT3.Width = 100
        '
        'colBOOK_RATE3
        '
        Me.colBOOK_RATE3.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE3.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE3.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE3.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE3.Caption = "Book Rate3"
        Me.colBOOK_RATE3.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE3.FieldName = "BOOK_RATE3"
        Me.colBOOK_RATE3.Name = "colBOOK_RATE3"
        Me.colBOOK_RATE3.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE3.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE3.Visible = True
        Me.colBOOK_RATE3.VisibleIndex = 22
        Me.colBOOK_RATE3.Width = 100
        '
        'colBOOK_AMT4
        '
        Me.colBOOK_AMT4.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT4.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT4.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT4.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT4.Caption = "Book Amount4"
        Me.colBOOK_AMT4.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT4.FieldName = "BOOK_AMT4"
        Me.colBOOK_AMT4.Name = "colBOOK_AMT4"
        Me.colBOOK_AMT4.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT4.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT4.Visible = True
        Me.colBOOK_AMT4.VisibleIndex = 23
        Me.colBOOK_AMT4.Width = 100
        '
        'colBOOK_RATE4
        '
        Me.colBOOK_RATE4.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE4.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE4.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE4.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE4.Caption = "Book Rate4"
        Me.colBOOK_RATE4.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE4.FieldName = "BOOK_RATE4"
        Me.colBOOK_RATE4.Name = "colBOOK_RATE4"
        Me.colBOOK_RATE4.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE4.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE4.Visible = True
        Me.colBOOK_RATE4.VisibleIndex = 24
        Me.colBOOK_RATE4.Width = 100
        '
        'colBOOK_AMT5
        '
        Me.colBOOK_AMT5.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT5.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_AMT5.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_AMT5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_AMT5.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_AMT5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_AMT5.Caption = "Book Amount5"
        Me.colBOOK_AMT5.DisplayFormat.FormatString = "n"
        Me.colBOOK_AMT5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_AMT5.FieldName = "BOOK_AMT5"
        Me.colBOOK_AMT5.Name = "colBOOK_AMT5"
        Me.colBOOK_AMT5.OptionsColumn.AllowEdit = False
        Me.colBOOK_AMT5.OptionsColumn.AllowFocus = False
        Me.colBOOK_AMT5.Visible = True
        Me.colBOOK_AMT5.VisibleIndex = 25
        Me.colBOOK_AMT5.Width = 100
        '
        'colBOOK_RATE5
        '
        Me.colBOOK_RATE5.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE5.AppearanceCell.Options.UseBackColor = True
        Me.colBOOK_RATE5.AppearanceHeader.BackColor = System.Drawing.Color.Honeydew
        Me.colBOOK_RATE5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseBackColor = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseFont = True
        Me.colBOOK_RATE5.AppearanceHeader.Options.UseTextOptions = True
        Me.colBOOK_RATE5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBOOK_RATE5.Caption = "Book Rate5"
        Me.colBOOK_RATE5.DisplayFormat.FormatString = "n4"
        Me.colBOOK_RATE5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBOOK_RATE5.FieldName = "BOOK_RATE5"
        Me.colBOOK_RATE5.Name = "colBOOK_RATE5"
        Me.colBOOK_RATE5.OptionsColumn.AllowEdit = False
        Me.colBOOK_RATE5.OptionsColumn.AllowFocus = False
        Me.colBOOK_RATE5.Visible = True
        Me.colBOOK_RATE5.VisibleIndex = 26
        Me.colBOOK_RATE5.Width = 100
        '
        'colIMPORT_DUTY
        '
        Me.colIMPORT_DUTY.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colIMPORT_DUTY.AppearanceCell.Options.UseBackColor = True
        Me.colIMPORT_DUTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colIMPORT_DUTY.AppearanceHeader.Options.UseFont = True
        Me.colIMPORT_DUTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colIMPORT_DUTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIMPORT_DUTY.Caption = "Import Duty"
        Me.colIMPORT_DUTY.DisplayFormat.FormatString = "n2"
        Me.colIMPORT_DUTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIMPORT_DUTY.FieldName = "IMPORT_DUTY"
        Me.colIMPORT_DUTY.Name = "colIMPORT_DUTY"
        Me.colIMPORT_DUTY.OptionsColumn.AllowEdit = False
        Me.colIMPORT_DUTY.OptionsColumn.AllowFocus = False
        Me.colIMPORT_DUTY.Visible = True
        Me.colIMPORT_DUTY.VisibleIndex = 27
        Me.colIMPORT_DUTY.Width = 96
        '
        'colCUSTOM_CLEARANCE
        '
        Me.colCUSTOM_CLEARANCE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colCUSTOM_CLEARANCE.AppearanceCell.Options.UseBackColor = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Options.UseFont = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUSTOM_CLEARANCE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUSTOM_CLEARANCE.Caption = "Custom Clearance"
        Me.colCUSTOM_CLEARANCE.DisplayFormat.FormatString = "n2"
        Me.colCUSTOM_CLEARANCE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCUSTOM_CLEARANCE.FieldName = "CUSTOM_CLEARANCE"
        Me.colCUSTOM_CLEARANCE.Name = "colCUSTOM_CLEARANCE"
        Me.colCUSTOM_CLEARANCE.OptionsColumn.AllowEdit = False
        Me.colCUSTOM_CLEARANCE.OptionsColumn.AllowFocus = False
        Me.colCUSTOM_CLEARANCE.Visible = True
        Me.colCUSTOM_CLEARANCE.VisibleIndex = 28
        Me.colCUSTOM_CLEARANCE.Width = 135
        '
        'colTOTAL_PURCHASE
        '
        Me.colTOTAL_PURCHASE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colTOTAL_PURCHASE.AppearanceCell.Options.UseBackColor = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTOTAL_PURCHASE.AppearanceHeader.Options.UseFont = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.Options.UseTextOptions = True
        Me.colTOTAL_PURCHASE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTOTAL_PURCHASE.Caption = "Total Purchase"
        Me.colTOTAL_PURCHASE.DisplayFormat.FormatString = "n2"
        Me.colTOTAL_PURCHASE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colTOTAL_PURCHASE.FieldName = "TOTAL_PURCHASE"
        Me.colTOTAL_PURCHASE.Name = "colTOTAL_PURCHASE"
        Me.colTOTAL_PURCHASE.OptionsColumn.AllowEdit = False
        Me.colTOTAL_PURCHASE.OptionsColumn.AllowFocus = False
        Me.colTOTAL_PURCHASE.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colTOTAL_PURCHASE.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colTOTAL_PURCHASE.Visible = True
        Me.colTOTAL_PURCHASE.VisibleIndex = 29
        Me.colTOTAL_PURCHASE.Width = 113
        '
        'colVAT
        '
        Me.colVAT.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colVAT.AppearanceCell.Options.UseBackColor = True
        Me.colVAT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVAT.AppearanceHeader.Options.UseFont = True
        Me.colVAT.AppearanceHeader.Options.UseTextOptions = True
        Me.colVAT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVAT.Caption = "VAT"
        Me.colVAT.DisplayFormat.FormatString = "n2"
        Me.colVAT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVAT.FieldName = "VAT"
        Me.colVAT.Name = "colVAT"
        Me.colVAT.OptionsColumn.AllowEdit = False
        Me.colVAT.OptionsColumn.AllowFocus = False
        Me.colVAT.Visible = True
        Me.colVAT.VisibleIndex = 30
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(899, 63)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 30
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(899, 114)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 31
        Me.BtnClear.Text = "CLEAR"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'RF013
        '
        Me.Appearance.BackColor = System.Drawing.Color.Silver
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "RF013"
        Me.Text = "(RF013) CHANGE INVOICE NO."
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxNewInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvoiceDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDeliveryDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCurrencyType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxInvoiceDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TbxInvoiceNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELIVERY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResDeliveryDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colCURRENCY_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResCurrencyType As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colSELLER_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTOCK_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_RATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOT_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_AMT5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBOOK_RATE5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIMPORT_DUTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUSTOM_CLEARANCE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_PURCHASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxNewInvoiceNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
