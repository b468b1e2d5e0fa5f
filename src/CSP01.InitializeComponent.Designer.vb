Partial Class CSP01
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP01))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.colIN_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxCustPONO = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxCommodityCode = New FenvoRix.TextBoxWithSearch
        Me.CboUnitPrice = New System.Windows.Forms.ComboBox
        Me.BtnNewLot = New DevExpress.XtraEditors.SimpleButton
        Me.CboSubLotNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.LueImportType = New DevExpress.XtraEditors.LookUpEdit
        Me.LueLotNo = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxMakerCode = New FenvoRix.TextBoxWithSearch
        Me.TbxJISNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxPriceUSD = New DevExpress.XtraEditors.TextEdit
        Me.TbxPriceBath = New DevExpress.XtraEditors.TextEdit
        Me.TbxCerti = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxLCNo = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxMakerName = New DevExpress.XtraEditors.TextEdit
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxCertiDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxVSSL = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxWLDate = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxInputDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GTbxIndirect = New DevExpress.XtraEditors.LookUpEdit
        Me.GTbxCustomer = New FenvoRix.TextBoxWithSearch
        Me.GChkConsignment = New DevExpress.XtraEditors.CheckEdit
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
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
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHEAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHRB = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINDIRECT_CUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONSIGN_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResConsignCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colGRADE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GTbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.GTbxGrade = New DevExpress.XtraEditors.TextEdit
        Me.GTbxNetWT = New DevExpress.XtraEditors.TextEdit
        Me.GTbxSheet = New DevExpress.XtraEditors.TextEdit
        Me.GTbxHRB = New DevExpress.XtraEditors.TextEdit
        Me.GTbxID = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOD = New DevExpress.XtraEditors.TextEdit
        Me.GTbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMillNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxCustPONO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboSubLotNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueImportType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueLotNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJISNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPriceUSD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPriceBath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCerti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCertiDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVSSL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInputDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GTbxIndirect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GChkConsignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResConsignCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxNetWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSheet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxHRB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMillNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'colIN_FLAG
        '
        Me.colIN_FLAG.Caption = "IN_FLAG"
        Me.colIN_FLAG.FieldName = "IN_FLAG"
        Me.colIN_FLAG.Name = "colIN_FLAG"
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
        Me.LabelControl1.Text = "(CSP01)   โปรแกรมกรอกรับ MASTER COIL RECEIVING #1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxCustPONO)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.TbxCommodityCode)
        Me.PanelControl2.Controls.Add(Me.CboUnitPrice)
        Me.PanelControl2.Controls.Add(Me.BtnNewLot)
        Me.PanelControl2.Controls.Add(Me.CboSubLotNo)
        Me.PanelControl2.Controls.Add(Me.Label16)
        Me.PanelControl2.Controls.Add(Me.LueImportType)
        Me.PanelControl2.Controls.Add(Me.LueLotNo)
        Me.PanelControl2.Controls.Add(Me.TbxMakerCode)
        Me.PanelControl2.Controls.Add(Me.TbxJISNo)
        Me.PanelControl2.Controls.Add(Me.TbxPriceUSD)
        Me.PanelControl2.Controls.Add(Me.TbxPriceBath)
        Me.PanelControl2.Controls.Add(Me.TbxCerti)
        Me.PanelControl2.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.TbxSize)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.TbxLCNo)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.TbxMakerName)
        Me.PanelControl2.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxCertiDate)
        Me.PanelControl2.Controls.Add(Me.TbxVSSL)
        Me.PanelControl2.Controls.Add(Me.TbxMatCode)
        Me.PanelControl2.Controls.Add(Me.TbxContractNo)
        Me.PanelControl2.Controls.Add(Me.TbxWLDate)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxPONo)
        Me.PanelControl2.Controls.Add(Me.Label19)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label18)
        Me.PanelControl2.Controls.Add(Me.Label15)
        Me.PanelControl2.Controls.Add(Me.TbxInputDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label20)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.Label17)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 246)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxCustPONO
        '
        Me.TbxCustPONO.EnterMoveNextControl = True
        Me.TbxCustPONO.Location = New System.Drawing.Point(454, 9)
        Me.TbxCustPONO.Name = "TbxCustPONO"
        Me.TbxCustPONO.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxCustPONO.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCustPONO.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxCustPONO.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCustPONO.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustPONO.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(341, 13)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 16)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Supplier P/O No. :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCommodityCode
        '
        Me.TbxCommodityCode.Location = New System.Drawing.Point(134, 216)
        Me.TbxCommodityCode.Name = "TbxCommodityCode"
        Me.TbxCommodityCode.Size = New System.Drawing.Size(314, 20)
        Me.TbxCommodityCode.TabIndex = 2
        '
        'CboUnitPrice
        '
        Me.CboUnitPrice.BackColor = System.Drawing.Color.White
        Me.CboUnitPrice.ForeColor = System.Drawing.Color.Black
        Me.CboUnitPrice.FormattingEnabled = True
        Me.CboUnitPrice.Items.AddRange(New Object() {"USD", "JPY"})
        Me.CboUnitPrice.Location = New System.Drawing.Point(635, 137)
        Me.CboUnitPrice.Name = "CboUnitPrice"
        Me.CboUnitPrice.Size = New System.Drawing.Size(58, 21)
        Me.CboUnitPrice.TabIndex = 33
        '
        'BtnNewLot
        '
        Me.BtnNewLot.Location = New System.Drawing.Point(800, 34)
        Me.BtnNewLot.Name = "BtnNewLot"
        Me.BtnNewLot.Size = New System.Drawing.Size(53, 22)
        Me.BtnNewLot.TabIndex = 11
        Me.BtnNewLot.Text = "New Lot"
        '
        'CboSubLotNo
        '
        Me.CboSubLotNo.EnterMoveNextControl = True
        Me.CboSubLotNo.Location = New System.Drawing.Point(736, 35)
        Me.CboSubLotNo.Name = "CboSubLotNo"
        Me.CboSubLotNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboSubLotNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboSubLotNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboSubLotNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboSubLotNo.Size = New System.Drawing.Size(60, 20)
        Me.CboSubLotNo.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(645, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Sub Lot No. :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LueImportType
        '
        Me.LueImportType.EnterMoveNextControl = True
        Me.LueImportType.Location = New System.Drawing.Point(454, 189)
        Me.LueImportType.Name = "LueImportType"
        Me.LueImportType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueImportType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("IMPORT_DESC", "IMPORT_TYPE", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueImportType.Properties.NullText = ""
        Me.LueImportType.Properties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Simple
        Me.LueImportType.Properties.PopupSizeable = False
        Me.LueImportType.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.LueImportType.Properties.ShowFooter = False
        Me.LueImportType.Properties.ShowHeader = False
        Me.LueImportType.Properties.ShowLines = False
        Me.LueImportType.Size = New System.Drawing.Size(398, 20)
        Me.LueImportType.TabIndex = 0
        '
        'LueLotNo
        '
        Me.LueLotNo.EnterMoveNextControl = True
        Me.LueLotNo.Location = New System.Drawing.Point(454, 34)
        Me.LueLotNo.Name = "LueLotNo"
        Me.LueLotNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.LueLotNo.Properties.Appearance.Options.UseBackColor = True
        Me.LueLotNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueLotNo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "Item", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPEC", "Mat Spec", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueLotNo.Properties.DisplayMember = "ITEM"
        Me.LueLotNo.Properties.NullText = ""
        Me.LueLotNo.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoFilter
        Me.LueLotNo.Size = New System.Drawing.Size(116, 20)
        Me.LueLotNo.TabIndex = 8
        '
        'TbxMakerCode
        '
        Me.TbxMakerCode.Enabled = False
        Me.TbxMakerCode.Location = New System.Drawing.Point(134, 85)
        Me.TbxMakerCode.Name = "TbxMakerCode"
        Me.TbxMakerCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMakerCode.TabIndex = 19
        '
        'TbxJISNo
        '
        Me.TbxJISNo.EnterMoveNextControl = True
        Me.TbxJISNo.Location = New System.Drawing.Point(134, 189)
        Me.TbxJISNo.Name = "TbxJISNo"
        Me.TbxJISNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJISNo.TabIndex = 42
        '
        'TbxPriceUSD
        '
        Me.TbxPriceUSD.EnterMoveNextControl = True
        Me.TbxPriceUSD.Location = New System.Drawing.Point(570, 138)
        Me.TbxPriceUSD.Name = "TbxPriceUSD"
        Me.TbxPriceUSD.Properties.Mask.EditMask = "f"
        Me.TbxPriceUSD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPriceUSD.Size = New System.Drawing.Size(59, 20)
        Me.TbxPriceUSD.TabIndex = 32
        '
        'TbxPriceBath
        '
        Me.TbxPriceBath.EnterMoveNextControl = True
        Me.TbxPriceBath.Location = New System.Drawing.Point(454, 137)
        Me.TbxPriceBath.Name = "TbxPriceBath"
        Me.TbxPriceBath.Properties.Mask.EditMask = "f"
        Me.TbxPriceBath.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPriceBath.Size = New System.Drawing.Size(59, 20)
        Me.TbxPriceBath.TabIndex = 30
        '
        'TbxCerti
        '
        Me.TbxCerti.EnterMoveNextControl = True
        Me.TbxCerti.Location = New System.Drawing.Point(454, 163)
        Me.TbxCerti.Name = "TbxCerti"
        Me.TbxCerti.Size = New System.Drawing.Size(116, 20)
        Me.TbxCerti.TabIndex = 38
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(43, 219)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Commodity :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(736, 60)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 17
        Me.TbxSize.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(43, 193)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "JIS No. :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(454, 60)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 15
        Me.TbxMatSpec.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(363, 141)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Unit Price :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLCNo
        '
        Me.TbxLCNo.EnterMoveNextControl = True
        Me.TbxLCNo.Location = New System.Drawing.Point(134, 137)
        Me.TbxLCNo.Name = "TbxLCNo"
        Me.TbxLCNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxLCNo.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(363, 167)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Certificate No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMakerName
        '
        Me.TbxMakerName.EnterMoveNextControl = True
        Me.TbxMakerName.Location = New System.Drawing.Point(256, 85)
        Me.TbxMakerName.Name = "TbxMakerName"
        Me.TbxMakerName.Properties.ReadOnly = True
        Me.TbxMakerName.Size = New System.Drawing.Size(314, 20)
        Me.TbxMakerName.TabIndex = 20
        Me.TbxMakerName.TabStop = False
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.EnterMoveNextControl = True
        Me.TbxOrderNo.Location = New System.Drawing.Point(454, 111)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(645, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Size :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCertiDate
        '
        Me.TbxCertiDate.EnterMoveNextControl = True
        Me.TbxCertiDate.Location = New System.Drawing.Point(736, 163)
        Me.TbxCertiDate.Name = "TbxCertiDate"
        Me.TbxCertiDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCertiDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCertiDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCertiDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxCertiDate.TabIndex = 40
        '
        'TbxVSSL
        '
        Me.TbxVSSL.EnterMoveNextControl = True
        Me.TbxVSSL.Location = New System.Drawing.Point(134, 163)
        Me.TbxVSSL.Name = "TbxVSSL"
        Me.TbxVSSL.Size = New System.Drawing.Size(116, 20)
        Me.TbxVSSL.TabIndex = 35
        '
        'TbxMatCode
        '
        Me.TbxMatCode.Location = New System.Drawing.Point(134, 59)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Properties.ReadOnly = True
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 13
        Me.TbxMatCode.TabStop = False
        '
        'TbxContractNo
        '
        Me.TbxContractNo.EnterMoveNextControl = True
        Me.TbxContractNo.Location = New System.Drawing.Point(736, 111)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 26
        '
        'TbxWLDate
        '
        Me.TbxWLDate.EnterMoveNextControl = True
        Me.TbxWLDate.Location = New System.Drawing.Point(134, 111)
        Me.TbxWLDate.Name = "TbxWLDate"
        Me.TbxWLDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxWLDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxWLDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxWLDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxWLDate.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(363, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Mat Spec :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPONo
        '
        Me.TbxPONo.EnterMoveNextControl = True
        Me.TbxPONo.Location = New System.Drawing.Point(134, 34)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxPONo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(LORROZA|BOI|EVN)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(620, 167)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 16)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Certificate Date :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(43, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "L/C No. :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(18, 167)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "VSSL Name :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(620, 115)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 16)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Invoice No. :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInputDate
        '
        Me.TbxInputDate.EnterMoveNextControl = True
        Me.TbxInputDate.Location = New System.Drawing.Point(134, 8)
        Me.TbxInputDate.Name = "TbxInputDate"
        Me.TbxInputDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInputDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInputDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInputDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxInputDate.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(21, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Weight List Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(363, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Order No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(43, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Maker Code :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(338, 192)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 16)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "Type of Imported :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(519, 140)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 19)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Bath"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 17)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "(CSNYYMM999)"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(18, 63)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 16)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Mat Code :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(363, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Lot No. :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "P/O No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Input Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GTbxIndirect)
        Me.PanelControl3.Controls.Add(Me.GTbxCustomer)
        Me.PanelControl3.Controls.Add(Me.GChkConsignment)
        Me.PanelControl3.Controls.Add(Me.BtnUpdateRow)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Controls.Add(Me.BtnAdd)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.GTbxRemark)
        Me.PanelControl3.Controls.Add(Me.GTbxGrade)
        Me.PanelControl3.Controls.Add(Me.GTbxNetWT)
        Me.PanelControl3.Controls.Add(Me.GTbxSheet)
        Me.PanelControl3.Controls.Add(Me.GTbxHRB)
        Me.PanelControl3.Controls.Add(Me.GTbxID)
        Me.PanelControl3.Controls.Add(Me.GTbxOD)
        Me.PanelControl3.Controls.Add(Me.GTbxCoilNo)
        Me.PanelControl3.Controls.Add(Me.GTbxMatNo)
        Me.PanelControl3.Controls.Add(Me.GTbxMillNo)
        Me.PanelControl3.Controls.Add(Me.LabelControl13)
        Me.PanelControl3.Controls.Add(Me.LabelControl10)
        Me.PanelControl3.Controls.Add(Me.LabelControl11)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl14)
        Me.PanelControl3.Controls.Add(Me.LabelControl12)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(2, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 367)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GTbxIndirect
        '
        Me.GTbxIndirect.Location = New System.Drawing.Point(551, 25)
        Me.GTbxIndirect.Name = "GTbxIndirect"
        Me.GTbxIndirect.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxIndirect.Properties.NullText = ""
        Me.GTbxIndirect.Size = New System.Drawing.Size(63, 20)
        Me.GTbxIndirect.TabIndex = 17
        '
        'GTbxCustomer
        '
        Me.GTbxCustomer.Location = New System.Drawing.Point(481, 25)
        Me.GTbxCustomer.Name = "GTbxCustomer"
        Me.GTbxCustomer.Size = New System.Drawing.Size(71, 20)
        Me.GTbxCustomer.TabIndex = 6
        '
        'GChkConsignment
        '
        Me.GChkConsignment.Location = New System.Drawing.Point(743, 25)
        Me.GChkConsignment.Name = "GChkConsignment"
        Me.GChkConsignment.Properties.Caption = ""
        Me.GChkConsignment.Properties.ReadOnly = True
        Me.GChkConsignment.Size = New System.Drawing.Size(19, 19)
        Me.GChkConsignment.TabIndex = 10
        Me.GChkConsignment.TabStop = False
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = Global.FenvoRix.My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(908, 5)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRow.TabIndex = 13
        Me.BtnUpdateRow.Text = "Add"
        Me.BtnUpdateRow.Visible = False
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BtnDel.Location = New System.Drawing.Point(947, 51)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 16
        Me.BtnDel.Text = "Del."
        Me.BtnDel.Visible = False
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = CType(resources.GetObject("BtnAdd.Image"), System.Drawing.Image)
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(947, 5)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 14
        Me.BtnAdd.Text = "Add"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 51)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResConsignCheck})
        Me.GridControl1.Size = New System.Drawing.Size(935, 311)
        Me.GridControl1.TabIndex = 15
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "HEAT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "COIL_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "OD"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "ID"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "HRB"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "IN_QTY"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "IN_WT"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "GRADE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "ITEM"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "CONSIGN_FLAG"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "IN_FLAG"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "CUST_CODE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "REMARK"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "INDIRECT_CUST_CODE"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1})
        Me.DataTable2.TableName = "DeletedMATNo"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "MAT_NO"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 22
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.colMAT_NO, Me.colHEAT_NO, Me.colCOIL_NO, Me.colOD, Me.colID, Me.colHRB, Me.colCUST_CODE, Me.colINDIRECT_CUST_CODE, Me.colIN_QTY, Me.colIN_WT, Me.colCONSIGN_FLAG, Me.colGRADE, Me.colIN_FLAG, Me.colREMARK})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.DarkSeaGreen
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.colIN_FLAG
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
        Me.colitem.Width = 40
        '
        'colMAT_NO
        '
        Me.colMAT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_NO.AppearanceHeader.Options.UseFont = True
        Me.colMAT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_NO.Caption = "LORROZA-ID"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 1
        Me.colMAT_NO.Width = 90
        '
        'colHEAT_NO
        '
        Me.colHEAT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colHEAT_NO.AppearanceHeader.Options.UseFont = True
        Me.colHEAT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colHEAT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHEAT_NO.Caption = "Mill Coil No."
        Me.colHEAT_NO.FieldName = "HEAT_NO"
        Me.colHEAT_NO.Name = "colHEAT_NO"
        Me.colHEAT_NO.Visible = True
        Me.colHEAT_NO.VisibleIndex = 2
        Me.colHEAT_NO.Width = 87
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCOIL_NO.AppearanceHeader.Options.UseFont = True
        Me.colCOIL_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colCOIL_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCOIL_NO.Caption = "Package No."
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 3
        Me.colCOIL_NO.Width = 87
        '
        'colOD
        '
        Me.colOD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOD.AppearanceHeader.Options.UseFont = True
        Me.colOD.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD.Caption = "OD"
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.Visible = True
        Me.colOD.VisibleIndex = 4
        Me.colOD.Width = 49
        '
        'colID
        '
        Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colID.AppearanceHeader.Options.UseFont = True
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 5
        Me.colID.Width = 49
        '
        'colHRB
        '
        Me.colHRB.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colHRB.AppearanceHeader.Options.UseFont = True
        Me.colHRB.AppearanceHeader.Options.UseTextOptions = True
        Me.colHRB.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHRB.Caption = "MCP No."
        Me.colHRB.FieldName = "HRB"
        Me.colHRB.Name = "colHRB"
        Me.colHRB.Visible = True
        Me.colHRB.VisibleIndex = 6
        Me.colHRB.Width = 73
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCUST_CODE.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE.Caption = "Customer"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 7
        Me.colCUST_CODE.Width = 70
        '
        'colINDIRECT_CUST_CODE
        '
        Me.colINDIRECT_CUST_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colINDIRECT_CUST_CODE.AppearanceHeader.Options.UseFont = True
        Me.colINDIRECT_CUST_CODE.Caption = "Indirect"
        Me.colINDIRECT_CUST_CODE.FieldName = "INDIRECT_CUST_CODE"
        Me.colINDIRECT_CUST_CODE.Name = "colINDIRECT_CUST_CODE"
        Me.colINDIRECT_CUST_CODE.Visible = True
        Me.colINDIRECT_CUST_CODE.VisibleIndex = 8
        Me.colINDIRECT_CUST_CODE.Width = 62
        '
        'colIN_QTY
        '
        Me.colIN_QTY.AppearanceCell.Options.UseTextOptions = True
        Me.colIN_QTY.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIN_QTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colIN_QTY.AppearanceHeader.Options.UseFont = True
        Me.colIN_QTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colIN_QTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIN_QTY.Caption = "Qty"
        Me.colIN_QTY.FieldName = "IN_QTY"
        Me.colIN_QTY.Name = "colIN_QTY"
        Me.colIN_QTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_QTY.Visible = True
        Me.colIN_QTY.VisibleIndex = 9
        Me.colIN_QTY.Width = 46
        '
        'colIN_WT
        '
        Me.colIN_WT.AppearanceCell.Options.UseTextOptions = True
        Me.colIN_WT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIN_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colIN_WT.AppearanceHeader.Options.UseFont = True
        Me.colIN_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colIN_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIN_WT.Caption = "Net WT"
        Me.colIN_WT.FieldName = "IN_WT"
        Me.colIN_WT.Name = "colIN_WT"
        Me.colIN_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colIN_WT.Visible = True
        Me.colIN_WT.VisibleIndex = 10
        Me.colIN_WT.Width = 57
        '
        'colCONSIGN_FLAG
        '
        Me.colCONSIGN_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCONSIGN_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colCONSIGN_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colCONSIGN_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCONSIGN_FLAG.Caption = "Consignment"
        Me.colCONSIGN_FLAG.ColumnEdit = Me.ResConsignCheck
        Me.colCONSIGN_FLAG.FieldName = "CONSIGN_FLAG"
        Me.colCONSIGN_FLAG.Name = "colCONSIGN_FLAG"
        Me.colCONSIGN_FLAG.Visible = True
        Me.colCONSIGN_FLAG.VisibleIndex = 11
        Me.colCONSIGN_FLAG.Width = 70
        '
        'ResConsignCheck
        '
        Me.ResConsignCheck.AutoHeight = False
        Me.ResConsignCheck.Name = "ResConsignCheck"
        Me.ResConsignCheck.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResConsignCheck.ValueChecked = "*"
        Me.ResConsignCheck.ValueUnchecked = Nothing
        '
        'colGRADE
        '
        Me.colGRADE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colGRADE.AppearanceHeader.Options.UseFont = True
        Me.colGRADE.AppearanceHeader.Options.UseTextOptions = True
        Me.colGRADE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colGRADE.Caption = "Grade"
        Me.colGRADE.FieldName = "GRADE"
        Me.colGRADE.Name = "colGRADE"
        Me.colGRADE.Visible = True
        Me.colGRADE.VisibleIndex = 12
        Me.colGRADE.Width = 52
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 13
        Me.colREMARK.Width = 82
        '
        'GTbxRemark
        '
        Me.GTbxRemark.EnterMoveNextControl = True
        Me.GTbxRemark.Location = New System.Drawing.Point(838, 25)
        Me.GTbxRemark.Name = "GTbxRemark"
        Me.GTbxRemark.Size = New System.Drawing.Size(64, 20)
        Me.GTbxRemark.TabIndex = 12
        '
        'GTbxGrade
        '
        Me.GTbxGrade.EnterMoveNextControl = True
        Me.GTbxGrade.Location = New System.Drawing.Point(786, 25)
        Me.GTbxGrade.Name = "GTbxGrade"
        Me.GTbxGrade.Size = New System.Drawing.Size(53, 20)
        Me.GTbxGrade.TabIndex = 11
        '
        'GTbxNetWT
        '
        Me.GTbxNetWT.EnterMoveNextControl = True
        Me.GTbxNetWT.Location = New System.Drawing.Point(659, 25)
        Me.GTbxNetWT.Name = "GTbxNetWT"
        Me.GTbxNetWT.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxNetWT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxNetWT.Properties.Mask.EditMask = "f3"
        Me.GTbxNetWT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxNetWT.Size = New System.Drawing.Size(58, 20)
        Me.GTbxNetWT.TabIndex = 9
        '
        'GTbxSheet
        '
        Me.GTbxSheet.EnterMoveNextControl = True
        Me.GTbxSheet.Location = New System.Drawing.Point(613, 25)
        Me.GTbxSheet.Name = "GTbxSheet"
        Me.GTbxSheet.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxSheet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxSheet.Properties.Mask.EditMask = "d"
        Me.GTbxSheet.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxSheet.Size = New System.Drawing.Size(47, 20)
        Me.GTbxSheet.TabIndex = 8
        '
        'GTbxHRB
        '
        Me.GTbxHRB.EnterMoveNextControl = True
        Me.GTbxHRB.Location = New System.Drawing.Point(408, 25)
        Me.GTbxHRB.Name = "GTbxHRB"
        Me.GTbxHRB.Size = New System.Drawing.Size(74, 20)
        Me.GTbxHRB.TabIndex = 5
        '
        'GTbxID
        '
        Me.GTbxID.EnterMoveNextControl = True
        Me.GTbxID.Location = New System.Drawing.Point(359, 25)
        Me.GTbxID.Name = "GTbxID"
        Me.GTbxID.Properties.Mask.EditMask = "d"
        Me.GTbxID.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxID.Size = New System.Drawing.Size(50, 20)
        Me.GTbxID.TabIndex = 4
        '
        'GTbxOD
        '
        Me.GTbxOD.EnterMoveNextControl = True
        Me.GTbxOD.Location = New System.Drawing.Point(310, 25)
        Me.GTbxOD.Name = "GTbxOD"
        Me.GTbxOD.Properties.Mask.EditMask = "d"
        Me.GTbxOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxOD.Size = New System.Drawing.Size(50, 20)
        Me.GTbxOD.TabIndex = 3
        '
        'GTbxCoilNo
        '
        Me.GTbxCoilNo.EnterMoveNextControl = True
        Me.GTbxCoilNo.Location = New System.Drawing.Point(223, 25)
        Me.GTbxCoilNo.Name = "GTbxCoilNo"
        Me.GTbxCoilNo.Size = New System.Drawing.Size(88, 20)
        Me.GTbxCoilNo.TabIndex = 2
        '
        'GTbxMatNo
        '
        Me.GTbxMatNo.EnterMoveNextControl = True
        Me.GTbxMatNo.Location = New System.Drawing.Point(46, 25)
        Me.GTbxMatNo.Name = "GTbxMatNo"
        Me.GTbxMatNo.Properties.ReadOnly = True
        Me.GTbxMatNo.Size = New System.Drawing.Size(91, 20)
        Me.GTbxMatNo.TabIndex = 0
        Me.GTbxMatNo.TabStop = False
        '
        'GTbxMillNo
        '
        Me.GTbxMillNo.EnterMoveNextControl = True
        Me.GTbxMillNo.Location = New System.Drawing.Point(136, 25)
        Me.GTbxMillNo.Name = "GTbxMillNo"
        Me.GTbxMillNo.Size = New System.Drawing.Size(88, 20)
        Me.GTbxMillNo.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl13.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl13.Location = New System.Drawing.Point(838, 5)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(64, 20)
        Me.LabelControl13.TabIndex = 3
        Me.LabelControl13.Text = "Remark"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl10.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl10.Location = New System.Drawing.Point(786, 5)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(53, 20)
        Me.LabelControl10.TabIndex = 3
        Me.LabelControl10.Text = "Grade"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl11.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl11.Location = New System.Drawing.Point(716, 5)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(71, 20)
        Me.LabelControl11.TabIndex = 3
        Me.LabelControl11.Text = "Consigment"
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
        Me.LabelControl9.Location = New System.Drawing.Point(659, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(58, 20)
        Me.LabelControl9.TabIndex = 3
        Me.LabelControl9.Text = "Net WT"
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
        Me.LabelControl8.Location = New System.Drawing.Point(613, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(47, 20)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Qty"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl14.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseBackColor = True
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl14.Location = New System.Drawing.Point(551, 5)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(63, 20)
        Me.LabelControl14.TabIndex = 3
        Me.LabelControl14.Text = "Indirect"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl12.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl12.Location = New System.Drawing.Point(481, 5)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(71, 20)
        Me.LabelControl12.TabIndex = 3
        Me.LabelControl12.Text = "Customer"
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
        Me.LabelControl7.Location = New System.Drawing.Point(408, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 20)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "MCP No."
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
        Me.LabelControl6.Location = New System.Drawing.Point(359, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 20)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "ID"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(310, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 20)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "OD"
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
        Me.LabelControl4.Location = New System.Drawing.Point(223, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 20)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Package No."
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
        Me.LabelControl3.Location = New System.Drawing.Point(46, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 20)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "LORROZA-ID"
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
        Me.LabelControl2.Location = New System.Drawing.Point(136, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(88, 20)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Mill Coil No."
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 261)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 4
        Me.BtnClear.Text = "CLEAR"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 308)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 397)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 366)
        Me.XtraTabPage1.Text = "Data Detail"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(997, 366)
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
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 351)
        Me.ReportViewerMini1.TabIndex = 2
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(896, 214)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 5
        Me.BtnSave.Text = "SAVE"
        '
        'CSP01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSP01"
        Me.Text = "CSP01"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxCustPONO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboSubLotNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueImportType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueLotNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJISNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPriceUSD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPriceBath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCerti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLCNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCertiDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVSSL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWLDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInputDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GTbxIndirect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GChkConsignment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResConsignCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxNetWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSheet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxHRB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMillNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
