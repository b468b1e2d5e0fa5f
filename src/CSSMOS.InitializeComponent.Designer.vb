Partial Class CSSMOS
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxCUST_PO_NO = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TbxDebitTo = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TbxHandTo = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TbxCredit = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TbxDeliveryTime = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TbxDeliveryTo = New DevExpress.XtraEditors.TextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.TbxSpec = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TbxSpool = New DevExpress.XtraEditors.TextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TbxW = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMinOD = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMaxID = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMaxWt = New DevExpress.XtraEditors.TextEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TbxTemper = New DevExpress.XtraEditors.TextEdit()
        Me.TbxT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMinID = New DevExpress.XtraEditors.TextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TbxMaxOD = New DevExpress.XtraEditors.TextEdit()
        Me.TbxAlloy = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxLotPrice = New DevExpress.XtraEditors.TextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TbxSalePrice = New DevExpress.XtraEditors.TextEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxScrap = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDeliWT = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDeliPC = New DevExpress.XtraEditors.TextEdit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TbxGainWT = New DevExpress.XtraEditors.TextEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TbxGainPC = New DevExpress.XtraEditors.TextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.CboEYE = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TbxTruck = New DevExpress.XtraEditors.TextEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TbxPCPrice = New DevExpress.XtraEditors.TextEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxCutL = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCutW = New DevExpress.XtraEditors.TextEdit()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TbxUseWT = New DevExpress.XtraEditors.TextEdit()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TbxUsePC = New DevExpress.XtraEditors.TextEdit()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TbxCondition = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatSize = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatTemper = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatAlloy = New DevExpress.XtraEditors.TextEdit()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxSellPrice = New DevExpress.XtraEditors.TextEdit()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TbxMatCost = New DevExpress.XtraEditors.TextEdit()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.SpnScrapRatio = New DevExpress.XtraEditors.SpinEdit()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TbxRawProfit = New DevExpress.XtraEditors.TextEdit()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.BtnMoveDown = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMoveUp = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxPalleteNoSearch = New FenvoRix.TextBoxSearchMAT_FG()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.CboDeliveryType = New System.Windows.Forms.ComboBox()
        Me.CboSaleType = New System.Windows.Forms.ComboBox()
        Me.CboJobType = New System.Windows.Forms.ComboBox()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJOB_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSALE_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELIVERY_TYPE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGAIN_PC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGAIN_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELI_PC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELI_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEYE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCRAP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSALE_PRICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLOT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTRUCK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCONDITION = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_ALLOY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_TEMPER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUSE_PC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUSE_WT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUT_W = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCUT_L = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMAT_COST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSCRAP_RATIO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSELL_PRICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAW_PROFIT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.colDELIVERY_TO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDELIVERY_TIME = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.LuePartCode = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(CSSMOS)   ORDER SHEET"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.TbxCUST_PO_NO)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.TbxDeliveryDate)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Controls.Add(Me.TbxDeliveryTime)
        Me.GroupControl1.Controls.Add(Me.Label5)
        Me.GroupControl1.Controls.Add(Me.TbxDebitTo)
        Me.GroupControl1.Controls.Add(Me.Label2)
        Me.GroupControl1.Controls.Add(Me.TbxCredit)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.TbxHandTo)
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.TbxDeliveryTo)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 56)
        Me.GroupControl1.Size = New System.Drawing.Size(880, 110)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Cust P/O"
        Me.GroupControl1.Name = "GroupControl1"
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(897, 60)
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 2
        Me.BtnSave.Text = "SAVE"
        Me.BtnSave.Name = "BtnSave"
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(897, 107)
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "CLEAR"
        Me.BtnClear.Name = "BtnClear"
        '
        'TbxCUST_PO_NO
        '
        Me.TbxCUST_PO_NO.Location = New System.Drawing.Point(117, 26)
        Me.TbxCUST_PO_NO.Size = New System.Drawing.Size(116, 20)
        Me.TbxCUST_PO_NO.TabIndex = 1
        Me.TbxCUST_PO_NO.Name = "TbxCUST_PO_NO"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 30)
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cust P/O No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Name = "Label1"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(478, 30)
        Me.Label7.Size = New System.Drawing.Size(103, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Job Type :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 56)
        Me.Label8.Size = New System.Drawing.Size(103, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Sale Type :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(243, 56)
        Me.Label9.Size = New System.Drawing.Size(103, 16)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Delivery Type :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label9.Name = "Label9"
        '
        'TbxDebitTo
        '
        Me.TbxDebitTo.Location = New System.Drawing.Point(117, 52)
        Me.TbxDebitTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDebitTo.TabIndex = 7
        Me.TbxDebitTo.Name = "TbxDebitTo"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 56)
        Me.Label5.Size = New System.Drawing.Size(103, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Debit To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Name = "Label5"
        '
        'TbxHandTo
        '
        Me.TbxHandTo.Location = New System.Drawing.Point(587, 52)
        Me.TbxHandTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxHandTo.TabIndex = 11
        Me.TbxHandTo.Name = "TbxHandTo"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(478, 56)
        Me.Label6.Size = New System.Drawing.Size(103, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Hand To :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Name = "Label6"
        '
        'TbxCredit
        '
        Me.TbxCredit.Location = New System.Drawing.Point(352, 52)
        Me.TbxCredit.Size = New System.Drawing.Size(116, 20)
        Me.TbxCredit.TabIndex = 9
        Me.TbxCredit.Name = "TbxCredit"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(243, 56)
        Me.Label2.Size = New System.Drawing.Size(103, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Credit :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(243, 30)
        Me.Label3.Size = New System.Drawing.Size(103, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Delivery Date :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Name = "Label3"
        '
        'TbxDeliveryTime
        '
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(587, 26)
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTime.TabIndex = 5
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(478, 30)
        Me.Label4.Size = New System.Drawing.Size(103, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Delivery Time :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label4.Name = "Label4"
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(352, 26)
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 3
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 82)
        Me.Label10.Size = New System.Drawing.Size(103, 16)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Delivery To :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label10.Name = "Label10"
        '
        'TbxDeliveryTo
        '
        Me.TbxDeliveryTo.Location = New System.Drawing.Point(117, 78)
        Me.TbxDeliveryTo.Size = New System.Drawing.Size(580, 20)
        Me.TbxDeliveryTo.TabIndex = 13
        Me.TbxDeliveryTo.Name = "TbxDeliveryTo"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 30)
        Me.Label11.Size = New System.Drawing.Size(103, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Job No. :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label11.Name = "Label11"
        '
        'TbxJobNo
        '
        Me.TbxJobNo.Location = New System.Drawing.Point(117, 26)
        Me.TbxJobNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobNo.TabIndex = 1
        Me.TbxJobNo.Properties.ReadOnly = True
        Me.TbxJobNo.Name = "TbxJobNo"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(243, 30)
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Part Code :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label12.Name = "Label12"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Label13)
        Me.GroupControl2.Controls.Add(Me.TbxSpec)
        Me.GroupControl2.Controls.Add(Me.Label15)
        Me.GroupControl2.Controls.Add(Me.TbxAlloy)
        Me.GroupControl2.Controls.Add(Me.Label17)
        Me.GroupControl2.Controls.Add(Me.TbxSpool)
        Me.GroupControl2.Controls.Add(Me.Label19)
        Me.GroupControl2.Controls.Add(Me.TbxMaxID)
        Me.GroupControl2.Controls.Add(Me.Label21)
        Me.GroupControl2.Controls.Add(Me.TbxMaxOD)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.TbxT)
        Me.GroupControl2.Controls.Add(Me.Label23)
        Me.GroupControl2.Controls.Add(Me.Label14)
        Me.GroupControl2.Controls.Add(Me.TbxSize)
        Me.GroupControl2.Controls.Add(Me.Label16)
        Me.GroupControl2.Controls.Add(Me.TbxTemper)
        Me.GroupControl2.Controls.Add(Me.Label18)
        Me.GroupControl2.Controls.Add(Me.TbxMaxWt)
        Me.GroupControl2.Controls.Add(Me.Label20)
        Me.GroupControl2.Controls.Add(Me.TbxMinID)
        Me.GroupControl2.Controls.Add(Me.Label22)
        Me.GroupControl2.Controls.Add(Me.TbxMinOD)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.TbxW)
        Me.GroupControl2.Controls.Add(Me.Label24)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 258)
        Me.GroupControl2.Size = New System.Drawing.Size(880, 84)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Part Code Detail"
        Me.GroupControl2.Name = "GroupControl2"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.Label11)
        Me.GroupControl3.Controls.Add(Me.TbxJobNo)
        Me.GroupControl3.Controls.Add(Me.Label12)
        Me.GroupControl3.Controls.Add(Me.LuePartCode)
        Me.GroupControl3.Controls.Add(Me.Label7)
        Me.GroupControl3.Controls.Add(Me.CboJobType)
        Me.GroupControl3.Controls.Add(Me.Label8)
        Me.GroupControl3.Controls.Add(Me.CboSaleType)
        Me.GroupControl3.Controls.Add(Me.Label9)
        Me.GroupControl3.Controls.Add(Me.CboDeliveryType)
        Me.GroupControl3.Location = New System.Drawing.Point(8, 170)
        Me.GroupControl3.Size = New System.Drawing.Size(880, 84)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Order Detail"
        Me.GroupControl3.Name = "GroupControl3"
        '
        'TbxSpec
        '
        Me.TbxSpec.Location = New System.Drawing.Point(74, 26)
        Me.TbxSpec.Size = New System.Drawing.Size(120, 20)
        Me.TbxSpec.TabIndex = 1
        Me.TbxSpec.Properties.ReadOnly = True
        Me.TbxSpec.Name = "TbxSpec"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 56)
        Me.Label14.Size = New System.Drawing.Size(60, 16)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Size :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 30)
        Me.Label13.Size = New System.Drawing.Size(60, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Spec :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label13.Name = "Label13"
        '
        'TbxSpool
        '
        Me.TbxSpool.Location = New System.Drawing.Point(397, 26)
        Me.TbxSpool.Size = New System.Drawing.Size(51, 20)
        Me.TbxSpool.TabIndex = 5
        Me.TbxSpool.Properties.ReadOnly = True
        Me.TbxSpool.Name = "TbxSpool"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(839, 56)
        Me.Label24.Size = New System.Drawing.Size(30, 16)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "mm."
        Me.Label24.Name = "Label24"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(331, 30)
        Me.Label17.Size = New System.Drawing.Size(60, 16)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "SPOOL :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label17.Name = "Label17"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(204, 30)
        Me.Label15.Size = New System.Drawing.Size(60, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "ALLOY :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label15.Name = "Label15"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(331, 56)
        Me.Label18.Size = New System.Drawing.Size(60, 16)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "MAX Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label18.Name = "Label18"
        '
        'TbxW
        '
        Me.TbxW.Location = New System.Drawing.Point(778, 52)
        Me.TbxW.Size = New System.Drawing.Size(51, 20)
        Me.TbxW.TabIndex = 24
        Me.TbxW.Properties.ReadOnly = True
        Me.TbxW.Name = "TbxW"
        '
        'TbxMinOD
        '
        Me.TbxMinOD.Location = New System.Drawing.Point(651, 52)
        Me.TbxMinOD.Size = New System.Drawing.Size(51, 20)
        Me.TbxMinOD.TabIndex = 22
        Me.TbxMinOD.Properties.ReadOnly = True
        Me.TbxMinOD.Name = "TbxMinOD"
        '
        'TbxMaxID
        '
        Me.TbxMaxID.Location = New System.Drawing.Point(524, 26)
        Me.TbxMaxID.Size = New System.Drawing.Size(51, 20)
        Me.TbxMaxID.TabIndex = 7
        Me.TbxMaxID.Properties.ReadOnly = True
        Me.TbxMaxID.Name = "TbxMaxID"
        '
        'TbxMaxWt
        '
        Me.TbxMaxWt.Location = New System.Drawing.Point(397, 52)
        Me.TbxMaxWt.Size = New System.Drawing.Size(51, 20)
        Me.TbxMaxWt.TabIndex = 18
        Me.TbxMaxWt.Properties.ReadOnly = True
        Me.TbxMaxWt.Name = "TbxMaxWt"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(839, 30)
        Me.Label23.Size = New System.Drawing.Size(30, 16)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "mm."
        Me.Label23.Name = "Label23"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(458, 30)
        Me.Label19.Size = New System.Drawing.Size(60, 16)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "MAX ID :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label19.Name = "Label19"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(204, 56)
        Me.Label16.Size = New System.Drawing.Size(60, 16)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "TEMPER :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label16.Name = "Label16"
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(74, 52)
        Me.TbxSize.Size = New System.Drawing.Size(120, 20)
        Me.TbxSize.TabIndex = 14
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Name = "TbxSize"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(458, 56)
        Me.Label20.Size = New System.Drawing.Size(60, 16)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "MIN ID :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label20.Name = "Label20"
        '
        'TbxTemper
        '
        Me.TbxTemper.Location = New System.Drawing.Point(270, 52)
        Me.TbxTemper.Size = New System.Drawing.Size(51, 20)
        Me.TbxTemper.TabIndex = 16
        Me.TbxTemper.Properties.ReadOnly = True
        Me.TbxTemper.Name = "TbxTemper"
        '
        'TbxT
        '
        Me.TbxT.Location = New System.Drawing.Point(778, 26)
        Me.TbxT.Size = New System.Drawing.Size(51, 20)
        Me.TbxT.TabIndex = 11
        Me.TbxT.Properties.ReadOnly = True
        Me.TbxT.Name = "TbxT"
        '
        'TbxMinID
        '
        Me.TbxMinID.Location = New System.Drawing.Point(524, 52)
        Me.TbxMinID.Size = New System.Drawing.Size(51, 20)
        Me.TbxMinID.TabIndex = 20
        Me.TbxMinID.Properties.ReadOnly = True
        Me.TbxMinID.Name = "TbxMinID"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(585, 30)
        Me.Label21.Size = New System.Drawing.Size(60, 16)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "MAX OD :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(585, 56)
        Me.Label22.Size = New System.Drawing.Size(60, 16)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "MIN OD :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label22.Name = "Label22"
        '
        'TbxMaxOD
        '
        Me.TbxMaxOD.Location = New System.Drawing.Point(651, 26)
        Me.TbxMaxOD.Size = New System.Drawing.Size(51, 20)
        Me.TbxMaxOD.TabIndex = 9
        Me.TbxMaxOD.Properties.ReadOnly = True
        Me.TbxMaxOD.Name = "TbxMaxOD"
        '
        'TbxAlloy
        '
        Me.TbxAlloy.Location = New System.Drawing.Point(270, 26)
        Me.TbxAlloy.Size = New System.Drawing.Size(51, 20)
        Me.TbxAlloy.TabIndex = 3
        Me.TbxAlloy.Properties.ReadOnly = True
        Me.TbxAlloy.Name = "TbxAlloy"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(712, 56)
        Me.LabelControl3.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl3.TabIndex = 23
        Me.LabelControl3.Text = "Limit W :"
        Me.LabelControl3.Name = "LabelControl3"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(712, 30)
        Me.LabelControl2.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl2.TabIndex = 10
        Me.LabelControl2.Text = "Limit T :"
        Me.LabelControl2.Name = "LabelControl2"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Label27)
        Me.PanelControl3.Controls.Add(Me.TbxSalePrice)
        Me.PanelControl3.Controls.Add(Me.Label34)
        Me.PanelControl3.Controls.Add(Me.Label28)
        Me.PanelControl3.Controls.Add(Me.TbxLotPrice)
        Me.PanelControl3.Controls.Add(Me.Label35)
        Me.PanelControl3.Controls.Add(Me.Label36)
        Me.PanelControl3.Controls.Add(Me.TbxPCPrice)
        Me.PanelControl3.Controls.Add(Me.Label37)
        Me.PanelControl3.Controls.Add(Me.Label39)
        Me.PanelControl3.Controls.Add(Me.TbxTruck)
        Me.PanelControl3.Controls.Add(Me.Label38)
        Me.PanelControl3.Location = New System.Drawing.Point(8, 434)
        Me.PanelControl3.Size = New System.Drawing.Size(880, 58)
        Me.PanelControl3.TabIndex = 7
        Me.PanelControl3.Name = "PanelControl3"
        '
        'TbxLotPrice
        '
        Me.TbxLotPrice.Location = New System.Drawing.Point(377, 6)
        Me.TbxLotPrice.Size = New System.Drawing.Size(100, 20)
        Me.TbxLotPrice.TabIndex = 4
        Me.TbxLotPrice.Name = "TbxLotPrice"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 10)
        Me.Label27.Size = New System.Drawing.Size(103, 16)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Sale Price :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label27.Name = "Label27"
        '
        'TbxSalePrice
        '
        Me.TbxSalePrice.Location = New System.Drawing.Point(117, 6)
        Me.TbxSalePrice.Size = New System.Drawing.Size(100, 20)
        Me.TbxSalePrice.TabIndex = 1
        Me.TbxSalePrice.Name = "TbxSalePrice"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(268, 10)
        Me.Label28.Size = New System.Drawing.Size(103, 16)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "Lot Price :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label28.Name = "Label28"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Label25)
        Me.PanelControl2.Controls.Add(Me.TbxGainPC)
        Me.PanelControl2.Controls.Add(Me.Label26)
        Me.PanelControl2.Controls.Add(Me.TbxGainWT)
        Me.PanelControl2.Controls.Add(Me.Label29)
        Me.PanelControl2.Controls.Add(Me.TbxDeliPC)
        Me.PanelControl2.Controls.Add(Me.Label30)
        Me.PanelControl2.Controls.Add(Me.TbxDeliWT)
        Me.PanelControl2.Controls.Add(Me.Label31)
        Me.PanelControl2.Controls.Add(Me.TbxScrap)
        Me.PanelControl2.Controls.Add(Me.Label32)
        Me.PanelControl2.Controls.Add(Me.CboEYE)
        Me.PanelControl2.Controls.Add(Me.Label33)
        Me.PanelControl2.Controls.Add(Me.TbxRemark)
        Me.PanelControl2.Location = New System.Drawing.Point(8, 346)
        Me.PanelControl2.Size = New System.Drawing.Size(880, 84)
        Me.PanelControl2.TabIndex = 6
        Me.PanelControl2.Name = "PanelControl2"
        '
        'TbxScrap
        '
        Me.TbxScrap.Location = New System.Drawing.Point(117, 32)
        Me.TbxScrap.Size = New System.Drawing.Size(80, 20)
        Me.TbxScrap.TabIndex = 9
        Me.TbxScrap.Name = "TbxScrap"
        '
        'TbxDeliWT
        '
        Me.TbxDeliWT.Location = New System.Drawing.Point(714, 6)
        Me.TbxDeliWT.Size = New System.Drawing.Size(80, 20)
        Me.TbxDeliWT.TabIndex = 7
        Me.TbxDeliWT.Name = "TbxDeliWT"
        '
        'TbxDeliPC
        '
        Me.TbxDeliPC.Location = New System.Drawing.Point(515, 6)
        Me.TbxDeliPC.Size = New System.Drawing.Size(80, 20)
        Me.TbxDeliPC.TabIndex = 5
        Me.TbxDeliPC.Name = "TbxDeliPC"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(207, 36)
        Me.Label32.Size = New System.Drawing.Size(103, 16)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "EYE :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label32.Name = "Label32"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(605, 10)
        Me.Label30.Size = New System.Drawing.Size(103, 16)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Deli WT :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label30.Name = "Label30"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(207, 10)
        Me.Label26.Size = New System.Drawing.Size(103, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Gain WT :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label26.Name = "Label26"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 36)
        Me.Label31.Size = New System.Drawing.Size(103, 16)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "Scrap :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label31.Name = "Label31"
        '
        'TbxGainWT
        '
        Me.TbxGainWT.Location = New System.Drawing.Point(316, 6)
        Me.TbxGainWT.Size = New System.Drawing.Size(80, 20)
        Me.TbxGainWT.TabIndex = 3
        Me.TbxGainWT.Name = "TbxGainWT"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(406, 10)
        Me.Label29.Size = New System.Drawing.Size(103, 16)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "Deli PC :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label29.Name = "Label29"
        '
        'TbxGainPC
        '
        Me.TbxGainPC.Location = New System.Drawing.Point(117, 6)
        Me.TbxGainPC.Size = New System.Drawing.Size(80, 20)
        Me.TbxGainPC.TabIndex = 1
        Me.TbxGainPC.Name = "TbxGainPC"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 10)
        Me.Label25.Size = New System.Drawing.Size(103, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Gain PC :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label25.Name = "Label25"
        '
        'TbxRemark
        '
        Me.TbxRemark.Location = New System.Drawing.Point(117, 58)
        Me.TbxRemark.Size = New System.Drawing.Size(580, 20)
        Me.TbxRemark.TabIndex = 13
        Me.TbxRemark.Name = "TbxRemark"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 62)
        Me.Label33.Size = New System.Drawing.Size(103, 16)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "Remark :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label33.Name = "Label33"
        '
        'CboEYE
        '
        Me.CboEYE.Location = New System.Drawing.Point(316, 32)
        Me.CboEYE.Size = New System.Drawing.Size(80, 20)
        Me.CboEYE.TabIndex = 11
        Me.CboEYE.Properties.Items.AddRange(New Object() {"SKY", "WALL"})
        Me.CboEYE.Name = "CboEYE"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(487, 10)
        Me.Label35.Size = New System.Drawing.Size(35, 16)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Baht"
        Me.Label35.Name = "Label35"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(227, 36)
        Me.Label37.Size = New System.Drawing.Size(35, 16)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "Baht"
        Me.Label37.Name = "Label37"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(268, 36)
        Me.Label39.Size = New System.Drawing.Size(103, 16)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "Truck :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label39.Name = "Label39"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(227, 10)
        Me.Label34.Size = New System.Drawing.Size(35, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Baht"
        Me.Label34.Name = "Label34"
        '
        'TbxTruck
        '
        Me.TbxTruck.Location = New System.Drawing.Point(377, 32)
        Me.TbxTruck.Size = New System.Drawing.Size(100, 20)
        Me.TbxTruck.TabIndex = 10
        Me.TbxTruck.Name = "TbxTruck"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 36)
        Me.Label36.Size = New System.Drawing.Size(103, 16)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "PC Price :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label36.Name = "Label36"
        '
        'TbxPCPrice
        '
        Me.TbxPCPrice.Location = New System.Drawing.Point(117, 32)
        Me.TbxPCPrice.Size = New System.Drawing.Size(100, 20)
        Me.TbxPCPrice.TabIndex = 7
        Me.TbxPCPrice.Name = "TbxPCPrice"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(487, 36)
        Me.Label38.Size = New System.Drawing.Size(35, 16)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Baht"
        Me.Label38.Name = "Label38"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GridControl1)
        Me.PanelControl4.Controls.Add(Me.BtnAdd)
        Me.PanelControl4.Controls.Add(Me.BtnUpdateRow)
        Me.PanelControl4.Controls.Add(Me.BtnDel)
        Me.PanelControl4.Controls.Add(Me.BtnMoveUp)
        Me.PanelControl4.Controls.Add(Me.BtnMoveDown)
        Me.PanelControl4.Location = New System.Drawing.Point(8, 696)
        Me.PanelControl4.Size = New System.Drawing.Size(996, 230)
        Me.PanelControl4.TabIndex = 9
        Me.PanelControl4.Name = "PanelControl4"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.Size = New System.Drawing.Size(936, 220)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colJOB_NO, Me.colPART_CODE, Me.colJOB_TYPE, Me.colSALE_TYPE, Me.colDELIVERY_TYPE, Me.colDELIVERY_TO, Me.colDELIVERY_TIME, Me.colGAIN_PC, Me.colGAIN_WT, Me.colDELI_PC, Me.colDELI_WT, Me.colEYE, Me.colSCRAP, Me.colSALE_PRICE, Me.colLOT, Me.colPC, Me.colTRUCK, Me.colREMARK, Me.colPALLETE_NO, Me.colPO_NO, Me.colMAT_SPEC, Me.colMAT_SIZE, Me.colCONDITION, Me.colMAT_ALLOY, Me.colMAT_TEMPER, Me.colUSE_PC, Me.colUSE_WT, Me.colCUT_W, Me.colCUT_L, Me.colMAT_COST, Me.colSCRAP_RATIO, Me.colSELL_PRICE, Me.colRAW_PROFIT})
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.Name = "GridView1"
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Location = New System.Drawing.Point(947, 50)
        Me.BtnUpdateRow.Size = New System.Drawing.Size(44, 40)
        Me.BtnUpdateRow.TabIndex = 2
        Me.BtnUpdateRow.Text = "Upd."
        Me.BtnUpdateRow.Visible = False
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        '
        'BtnDel
        '
        Me.BtnDel.Location = New System.Drawing.Point(947, 95)
        Me.BtnDel.Size = New System.Drawing.Size(44, 40)
        Me.BtnDel.TabIndex = 3
        Me.BtnDel.Text = "Del."
        Me.BtnDel.Name = "BtnDel"
        '
        'BtnAdd
        '
        Me.BtnAdd.Location = New System.Drawing.Point(947, 5)
        Me.BtnAdd.Size = New System.Drawing.Size(44, 40)
        Me.BtnAdd.TabIndex = 1
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.Name = "BtnAdd"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl5)
        Me.GroupControl4.Controls.Add(Me.TbxPalleteNoSearch)
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.TbxPONo)
        Me.GroupControl4.Controls.Add(Me.Label60)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainQty)
        Me.GroupControl4.Controls.Add(Me.Label42)
        Me.GroupControl4.Controls.Add(Me.Label59)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainWt)
        Me.GroupControl4.Controls.Add(Me.Label43)
        Me.GroupControl4.Controls.Add(Me.PanelControl5)
        Me.GroupControl4.Controls.Add(Me.PanelControl6)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 496)
        Me.GroupControl4.Size = New System.Drawing.Size(880, 196)
        Me.GroupControl4.TabIndex = 8
        Me.GroupControl4.Text = "Material"
        Me.GroupControl4.Name = "GroupControl4"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 10)
        Me.Label40.Size = New System.Drawing.Size(60, 16)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Spec :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label40.Name = "Label40"
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(74, 6)
        Me.TbxMatSpec.Size = New System.Drawing.Size(110, 20)
        Me.TbxMatSpec.TabIndex = 1
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Name = "TbxMatSpec"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(267, 30)
        Me.LabelControl4.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "P/O No. :"
        Me.LabelControl4.Name = "LabelControl4"
        '
        'TbxPONo
        '
        Me.TbxPONo.Location = New System.Drawing.Point(333, 26)
        Me.TbxPONo.Size = New System.Drawing.Size(100, 20)
        Me.TbxPONo.TabIndex = 3
        Me.TbxPONo.Properties.ReadOnly = True
        Me.TbxPONo.Name = "TbxPONo"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.Label40)
        Me.PanelControl5.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl5.Controls.Add(Me.Label49)
        Me.PanelControl5.Controls.Add(Me.TbxMatSize)
        Me.PanelControl5.Controls.Add(Me.Label44)
        Me.PanelControl5.Controls.Add(Me.TbxMatAlloy)
        Me.PanelControl5.Controls.Add(Me.Label45)
        Me.PanelControl5.Controls.Add(Me.TbxMatTemper)
        Me.PanelControl5.Controls.Add(Me.Label48)
        Me.PanelControl5.Controls.Add(Me.TbxCondition)
        Me.PanelControl5.Controls.Add(Me.Label51)
        Me.PanelControl5.Controls.Add(Me.TbxUsePC)
        Me.PanelControl5.Controls.Add(Me.Label52)
        Me.PanelControl5.Controls.Add(Me.TbxUseWT)
        Me.PanelControl5.Controls.Add(Me.Label41)
        Me.PanelControl5.Controls.Add(Me.TbxCutW)
        Me.PanelControl5.Controls.Add(Me.Label46)
        Me.PanelControl5.Controls.Add(Me.TbxCutL)
        Me.PanelControl5.Location = New System.Drawing.Point(8, 52)
        Me.PanelControl5.Size = New System.Drawing.Size(864, 60)
        Me.PanelControl5.TabIndex = 10
        Me.PanelControl5.Name = "PanelControl5"
        '
        'TbxCutL
        '
        Me.TbxCutL.Location = New System.Drawing.Point(542, 32)
        Me.TbxCutL.Size = New System.Drawing.Size(80, 20)
        Me.TbxCutL.TabIndex = 17
        Me.TbxCutL.Name = "TbxCutL"
        '
        'TbxCutW
        '
        Me.TbxCutW.Location = New System.Drawing.Point(386, 32)
        Me.TbxCutW.Size = New System.Drawing.Size(80, 20)
        Me.TbxCutW.TabIndex = 15
        Me.TbxCutW.Name = "TbxCutW"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(642, 10)
        Me.Label48.Size = New System.Drawing.Size(70, 16)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Condition :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label48.Name = "Label48"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(194, 10)
        Me.Label49.Size = New System.Drawing.Size(50, 16)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Size :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label49.Name = "Label49"
        '
        'TbxUseWT
        '
        Me.TbxUseWT.Location = New System.Drawing.Point(230, 32)
        Me.TbxUseWT.Size = New System.Drawing.Size(80, 20)
        Me.TbxUseWT.TabIndex = 13
        Me.TbxUseWT.Name = "TbxUseWT"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 36)
        Me.Label51.Size = New System.Drawing.Size(60, 16)
        Me.Label51.TabIndex = 10
        Me.Label51.Text = "Use PC :"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label51.Name = "Label51"
        '
        'TbxUsePC
        '
        Me.TbxUsePC.Location = New System.Drawing.Point(74, 32)
        Me.TbxUsePC.Size = New System.Drawing.Size(80, 20)
        Me.TbxUsePC.TabIndex = 11
        Me.TbxUsePC.Name = "TbxUsePC"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(164, 36)
        Me.Label52.Size = New System.Drawing.Size(60, 16)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "Use WT :"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label52.Name = "Label52"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(506, 10)
        Me.Label45.Size = New System.Drawing.Size(60, 16)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "TEMPER :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label45.Name = "Label45"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(320, 36)
        Me.Label41.Size = New System.Drawing.Size(60, 16)
        Me.Label41.TabIndex = 14
        Me.Label41.Text = "Cut W :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label41.Name = "Label41"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(476, 36)
        Me.Label46.Size = New System.Drawing.Size(60, 16)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "Cut L :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label46.Name = "Label46"
        '
        'TbxCondition
        '
        Me.TbxCondition.Location = New System.Drawing.Point(718, 6)
        Me.TbxCondition.Size = New System.Drawing.Size(100, 20)
        Me.TbxCondition.TabIndex = 9
        Me.TbxCondition.Name = "TbxCondition"
        '
        'TbxMatSize
        '
        Me.TbxMatSize.Location = New System.Drawing.Point(250, 6)
        Me.TbxMatSize.Size = New System.Drawing.Size(110, 20)
        Me.TbxMatSize.TabIndex = 3
        Me.TbxMatSize.Properties.ReadOnly = True
        Me.TbxMatSize.Name = "TbxMatSize"
        '
        'TbxMatTemper
        '
        Me.TbxMatTemper.Location = New System.Drawing.Point(572, 6)
        Me.TbxMatTemper.Size = New System.Drawing.Size(60, 20)
        Me.TbxMatTemper.TabIndex = 7
        Me.TbxMatTemper.Properties.ReadOnly = True
        Me.TbxMatTemper.Name = "TbxMatTemper"
        '
        'TbxMatAlloy
        '
        Me.TbxMatAlloy.Location = New System.Drawing.Point(436, 6)
        Me.TbxMatAlloy.Size = New System.Drawing.Size(60, 20)
        Me.TbxMatAlloy.TabIndex = 5
        Me.TbxMatAlloy.Properties.ReadOnly = True
        Me.TbxMatAlloy.Name = "TbxMatAlloy"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(370, 10)
        Me.Label44.Size = New System.Drawing.Size(60, 16)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "ALLOY :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label44.Name = "Label44"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(8, 30)
        Me.LabelControl5.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Pallete No. :"
        Me.LabelControl5.Name = "LabelControl5"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.Label56)
        Me.PanelControl6.Controls.Add(Me.TbxMatCost)
        Me.PanelControl6.Controls.Add(Me.Label53)
        Me.PanelControl6.Controls.Add(Me.Label47)
        Me.PanelControl6.Controls.Add(Me.SpnScrapRatio)
        Me.PanelControl6.Controls.Add(Me.Label50)
        Me.PanelControl6.Controls.Add(Me.Label57)
        Me.PanelControl6.Controls.Add(Me.TbxSellPrice)
        Me.PanelControl6.Controls.Add(Me.Label55)
        Me.PanelControl6.Controls.Add(Me.Label54)
        Me.PanelControl6.Controls.Add(Me.TbxRawProfit)
        Me.PanelControl6.Controls.Add(Me.Label58)
        Me.PanelControl6.Location = New System.Drawing.Point(8, 118)
        Me.PanelControl6.Size = New System.Drawing.Size(864, 60)
        Me.PanelControl6.TabIndex = 11
        Me.PanelControl6.Name = "PanelControl6"
        '
        'TbxSellPrice
        '
        Me.TbxSellPrice.Location = New System.Drawing.Point(124, 32)
        Me.TbxSellPrice.Size = New System.Drawing.Size(100, 20)
        Me.TbxSellPrice.TabIndex = 7
        Me.TbxSellPrice.Name = "TbxSellPrice"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(275, 10)
        Me.Label47.Size = New System.Drawing.Size(110, 16)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "Scrap Ratio :"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label47.Name = "Label47"
        '
        'TbxMatCost
        '
        Me.TbxMatCost.Location = New System.Drawing.Point(124, 6)
        Me.TbxMatCost.Size = New System.Drawing.Size(100, 20)
        Me.TbxMatCost.TabIndex = 1
        Me.TbxMatCost.Name = "TbxMatCost"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(466, 10)
        Me.Label50.Size = New System.Drawing.Size(35, 16)
        Me.Label50.TabIndex = 5
        Me.Label50.Text = ""
        Me.Label50.Name = "Label50"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(234, 10)
        Me.Label53.Size = New System.Drawing.Size(35, 16)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Baht"
        Me.Label53.Name = "Label53"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(275, 36)
        Me.Label54.Size = New System.Drawing.Size(110, 16)
        Me.Label54.TabIndex = 9
        Me.Label54.Text = "Raw Profit :"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label54.Name = "Label54"
        '
        'SpnScrapRatio
        '
        Me.SpnScrapRatio.Location = New System.Drawing.Point(391, 6)
        Me.SpnScrapRatio.Size = New System.Drawing.Size(65, 20)
        Me.SpnScrapRatio.TabIndex = 4
        Me.SpnScrapRatio.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnScrapRatio.Name = "SpnScrapRatio"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(234, 36)
        Me.Label55.Size = New System.Drawing.Size(35, 16)
        Me.Label55.TabIndex = 8
        Me.Label55.Text = "Baht"
        Me.Label55.Name = "Label55"
        '
        'TbxRawProfit
        '
        Me.TbxRawProfit.Location = New System.Drawing.Point(391, 32)
        Me.TbxRawProfit.Size = New System.Drawing.Size(100, 20)
        Me.TbxRawProfit.TabIndex = 10
        Me.TbxRawProfit.Name = "TbxRawProfit"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(8, 10)
        Me.Label56.Size = New System.Drawing.Size(110, 16)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Material Cost :"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label56.Name = "Label56"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(501, 36)
        Me.Label58.Size = New System.Drawing.Size(35, 16)
        Me.Label58.TabIndex = 11
        Me.Label58.Text = "Baht"
        Me.Label58.Name = "Label58"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 36)
        Me.Label57.Size = New System.Drawing.Size(110, 16)
        Me.Label57.TabIndex = 6
        Me.Label57.Text = "Sale Unit Price :"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label57.Name = "Label57"
        '
        'BtnMoveDown
        '
        Me.BtnMoveDown.Location = New System.Drawing.Point(947, 185)
        Me.BtnMoveDown.Size = New System.Drawing.Size(44, 40)
        Me.BtnMoveDown.TabIndex = 5
        Me.BtnMoveDown.Text = "Down"
        Me.BtnMoveDown.Name = "BtnMoveDown"
        '
        'BtnMoveUp
        '
        Me.BtnMoveUp.Location = New System.Drawing.Point(947, 140)
        Me.BtnMoveUp.Size = New System.Drawing.Size(44, 40)
        Me.BtnMoveUp.TabIndex = 4
        Me.BtnMoveUp.Text = "Up"
        Me.BtnMoveUp.Name = "BtnMoveUp"
        '
        'TbxPalleteNoSearch
        '
        Me.TbxPalleteNoSearch.Location = New System.Drawing.Point(117, 26)
        Me.TbxPalleteNoSearch.Size = New System.Drawing.Size(140, 20)
        Me.TbxPalleteNoSearch.TabIndex = 1
        Me.TbxPalleteNoSearch.Name = "TbxPalleteNoSearch"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CboDeliveryType
        '
        Me.CboDeliveryType.Location = New System.Drawing.Point(352, 52)
        Me.CboDeliveryType.Size = New System.Drawing.Size(116, 20)
        Me.CboDeliveryType.TabIndex = 9
        Me.CboDeliveryType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDeliveryType.Name = "CboDeliveryType"
        '
        'CboSaleType
        '
        Me.CboSaleType.Location = New System.Drawing.Point(117, 52)
        Me.CboSaleType.Size = New System.Drawing.Size(116, 20)
        Me.CboSaleType.TabIndex = 7
        Me.CboSaleType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSaleType.Name = "CboSaleType"
        '
        'CboJobType
        '
        Me.CboJobType.Location = New System.Drawing.Point(587, 26)
        Me.CboJobType.Size = New System.Drawing.Size(116, 20)
        Me.CboJobType.TabIndex = 5
        Me.CboJobType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboJobType.Name = "CboJobType"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "JOB_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PART_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "JOB_TYPE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "JOB_TYPE_NAME"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "SALE_TYPE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "GAIN_PC"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "GAIN_WT"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "DELI_PC"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "DELI_WT"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "EYE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "SCRAP"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "SALE_PRICE"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "LOT"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PC"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "TRUCK"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "REMARK"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "PALLETE_NO"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "PO_NO"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "CONDITION"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "MAT_SPEC"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "MAT_SIZE"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "MAT_ALLOY"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "MAT_TEMPER"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "USE_PC"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "USE_WT"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "CUT_W"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "CUT_L"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "SCRAP_RATIO"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "MAT_COST"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "SELL_PRICE"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "RAW_PROFIT"
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "Job No."
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 0
        Me.colJOB_NO.Width = 66
        Me.colJOB_NO.Name = "colJOB_NO"
        '
        'colPART_CODE
        '
        Me.colPART_CODE.Caption = "Part Code"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 1
        Me.colPART_CODE.Width = 82
        Me.colPART_CODE.Name = "colPART_CODE"
        '
        'colJOB_TYPE
        '
        Me.colJOB_TYPE.Caption = "Job Type"
        Me.colJOB_TYPE.FieldName = "JOB_TYPE"
        Me.colJOB_TYPE.Visible = True
        Me.colJOB_TYPE.VisibleIndex = 2
        Me.colJOB_TYPE.Width = 74
        Me.colJOB_TYPE.Name = "colJOB_TYPE"
        '
        'colSALE_TYPE
        '
        Me.colSALE_TYPE.Caption = "Sale Type"
        Me.colSALE_TYPE.FieldName = "SALE_TYPE"
        Me.colSALE_TYPE.Visible = True
        Me.colSALE_TYPE.VisibleIndex = 3
        Me.colSALE_TYPE.Width = 82
        Me.colSALE_TYPE.Name = "colSALE_TYPE"
        '
        'colDELIVERY_TYPE
        '
        Me.colDELIVERY_TYPE.Caption = "Delivery Type"
        Me.colDELIVERY_TYPE.FieldName = "DELIVERY_TYPE"
        Me.colDELIVERY_TYPE.Visible = True
        Me.colDELIVERY_TYPE.VisibleIndex = 4
        Me.colDELIVERY_TYPE.Width = 114
        Me.colDELIVERY_TYPE.Name = "colDELIVERY_TYPE"
        '
        'colGAIN_PC
        '
        Me.colGAIN_PC.Caption = "Gain PC"
        Me.colGAIN_PC.FieldName = "GAIN_PC"
        Me.colGAIN_PC.Visible = True
        Me.colGAIN_PC.VisibleIndex = 7
        Me.colGAIN_PC.Width = 66
        Me.colGAIN_PC.Name = "colGAIN_PC"
        '
        'colGAIN_WT
        '
        Me.colGAIN_WT.Caption = "Gain WT"
        Me.colGAIN_WT.FieldName = "GAIN_WT"
        Me.colGAIN_WT.Visible = True
        Me.colGAIN_WT.VisibleIndex = 8
        Me.colGAIN_WT.Width = 66
        Me.colGAIN_WT.Name = "colGAIN_WT"
        '
        'colDELI_PC
        '
        Me.colDELI_PC.Caption = "Deli PC"
        Me.colDELI_PC.FieldName = "DELI_PC"
        Me.colDELI_PC.Visible = True
        Me.colDELI_PC.VisibleIndex = 9
        Me.colDELI_PC.Width = 66
        Me.colDELI_PC.Name = "colDELI_PC"
        '
        'colDELI_WT
        '
        Me.colDELI_WT.Caption = "Deli WT"
        Me.colDELI_WT.FieldName = "DELI_WT"
        Me.colDELI_WT.Visible = True
        Me.colDELI_WT.VisibleIndex = 10
        Me.colDELI_WT.Width = 66
        Me.colDELI_WT.Name = "colDELI_WT"
        '
        'colEYE
        '
        Me.colEYE.Caption = "EYE"
        Me.colEYE.FieldName = "EYE"
        Me.colEYE.Visible = True
        Me.colEYE.VisibleIndex = 11
        Me.colEYE.Width = 60
        Me.colEYE.Name = "colEYE"
        '
        'colSCRAP
        '
        Me.colSCRAP.Caption = "Scrap"
        Me.colSCRAP.FieldName = "SCRAP"
        Me.colSCRAP.Visible = True
        Me.colSCRAP.VisibleIndex = 12
        Me.colSCRAP.Width = 60
        Me.colSCRAP.Name = "colSCRAP"
        '
        'colSALE_PRICE
        '
        Me.colSALE_PRICE.Caption = "Sale Price"
        Me.colSALE_PRICE.FieldName = "SALE_PRICE"
        Me.colSALE_PRICE.Visible = True
        Me.colSALE_PRICE.VisibleIndex = 13
        Me.colSALE_PRICE.Width = 90
        Me.colSALE_PRICE.Name = "colSALE_PRICE"
        '
        'colLOT
        '
        Me.colLOT.Caption = "Lot Price"
        Me.colLOT.FieldName = "LOT"
        Me.colLOT.Visible = True
        Me.colLOT.VisibleIndex = 14
        Me.colLOT.Width = 82
        Me.colLOT.Name = "colLOT"
        '
        'colPC
        '
        Me.colPC.Caption = "PC Price"
        Me.colPC.FieldName = "PC"
        Me.colPC.Visible = True
        Me.colPC.VisibleIndex = 15
        Me.colPC.Width = 74
        Me.colPC.Name = "colPC"
        '
        'colTRUCK
        '
        Me.colTRUCK.Caption = "Truck"
        Me.colTRUCK.FieldName = "TRUCK"
        Me.colTRUCK.Visible = True
        Me.colTRUCK.VisibleIndex = 16
        Me.colTRUCK.Width = 60
        Me.colTRUCK.Name = "colTRUCK"
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 17
        Me.colREMARK.Width = 60
        Me.colREMARK.Name = "colREMARK"
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.Caption = "Pallete No."
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 18
        Me.colPALLETE_NO.Width = 98
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "P/O No."
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 19
        Me.colPO_NO.Width = 66
        Me.colPO_NO.Name = "colPO_NO"
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "Mat Spec"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 20
        Me.colMAT_SPEC.Width = 74
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "Mat Size"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Visible = True
        Me.colMAT_SIZE.VisibleIndex = 21
        Me.colMAT_SIZE.Width = 74
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        '
        'colCONDITION
        '
        Me.colCONDITION.Caption = "Condition"
        Me.colCONDITION.FieldName = "CONDITION"
        Me.colCONDITION.Visible = True
        Me.colCONDITION.VisibleIndex = 22
        Me.colCONDITION.Width = 82
        Me.colCONDITION.Name = "colCONDITION"
        '
        'colMAT_ALLOY
        '
        Me.colMAT_ALLOY.Caption = "Alloy"
        Me.colMAT_ALLOY.FieldName = "MAT_ALLOY"
        Me.colMAT_ALLOY.Visible = True
        Me.colMAT_ALLOY.VisibleIndex = 23
        Me.colMAT_ALLOY.Width = 60
        Me.colMAT_ALLOY.Name = "colMAT_ALLOY"
        '
        'colMAT_TEMPER
        '
        Me.colMAT_TEMPER.Caption = "Temper"
        Me.colMAT_TEMPER.FieldName = "MAT_TEMPER"
        Me.colMAT_TEMPER.Visible = True
        Me.colMAT_TEMPER.VisibleIndex = 24
        Me.colMAT_TEMPER.Width = 60
        Me.colMAT_TEMPER.Name = "colMAT_TEMPER"
        '
        'colUSE_PC
        '
        Me.colUSE_PC.Caption = "Use PC"
        Me.colUSE_PC.FieldName = "USE_PC"
        Me.colUSE_PC.Visible = True
        Me.colUSE_PC.VisibleIndex = 25
        Me.colUSE_PC.Width = 60
        Me.colUSE_PC.Name = "colUSE_PC"
        '
        'colUSE_WT
        '
        Me.colUSE_WT.Caption = "Use WT"
        Me.colUSE_WT.FieldName = "USE_WT"
        Me.colUSE_WT.Visible = True
        Me.colUSE_WT.VisibleIndex = 26
        Me.colUSE_WT.Width = 60
        Me.colUSE_WT.Name = "colUSE_WT"
        '
        'colCUT_W
        '
        Me.colCUT_W.Caption = "Cut W"
        Me.colCUT_W.FieldName = "CUT_W"
        Me.colCUT_W.Visible = True
        Me.colCUT_W.VisibleIndex = 27
        Me.colCUT_W.Width = 60
        Me.colCUT_W.Name = "colCUT_W"
        '
        'colCUT_L
        '
        Me.colCUT_L.Caption = "Cut L"
        Me.colCUT_L.FieldName = "CUT_L"
        Me.colCUT_L.Visible = True
        Me.colCUT_L.VisibleIndex = 28
        Me.colCUT_L.Width = 60
        Me.colCUT_L.Name = "colCUT_L"
        '
        'colMAT_COST
        '
        Me.colMAT_COST.Caption = "Material Cost"
        Me.colMAT_COST.FieldName = "MAT_COST"
        Me.colMAT_COST.Visible = True
        Me.colMAT_COST.VisibleIndex = 29
        Me.colMAT_COST.Width = 114
        Me.colMAT_COST.Name = "colMAT_COST"
        '
        'colSCRAP_RATIO
        '
        Me.colSCRAP_RATIO.Caption = "Scrap Ratio"
        Me.colSCRAP_RATIO.FieldName = "SCRAP_RATIO"
        Me.colSCRAP_RATIO.Visible = True
        Me.colSCRAP_RATIO.VisibleIndex = 30
        Me.colSCRAP_RATIO.Width = 98
        Me.colSCRAP_RATIO.Name = "colSCRAP_RATIO"
        '
        'colSELL_PRICE
        '
        Me.colSELL_PRICE.Caption = "Sell Price"
        Me.colSELL_PRICE.FieldName = "SELL_PRICE"
        Me.colSELL_PRICE.Visible = True
        Me.colSELL_PRICE.VisibleIndex = 31
        Me.colSELL_PRICE.Width = 90
        Me.colSELL_PRICE.Name = "colSELL_PRICE"
        '
        'colRAW_PROFIT
        '
        Me.colRAW_PROFIT.Caption = "Raw Profit"
        Me.colRAW_PROFIT.FieldName = "RAW_PROFIT"
        Me.colRAW_PROFIT.Visible = True
        Me.colRAW_PROFIT.VisibleIndex = 32
        Me.colRAW_PROFIT.Width = 90
        Me.colRAW_PROFIT.Name = "colRAW_PROFIT"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "SALE_TYPE_NAME"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "DELIVERY_TYPE"
        '
        'colDELIVERY_TO
        '
        Me.colDELIVERY_TO.Caption = "Delivery To"
        Me.colDELIVERY_TO.FieldName = "DELIVERY_TO"
        Me.colDELIVERY_TO.Visible = True
        Me.colDELIVERY_TO.VisibleIndex = 5
        Me.colDELIVERY_TO.Width = 98
        Me.colDELIVERY_TO.Name = "colDELIVERY_TO"
        '
        'colDELIVERY_TIME
        '
        Me.colDELIVERY_TIME.Caption = "Delivery Time"
        Me.colDELIVERY_TIME.FieldName = "DELIVERY_TIME"
        Me.colDELIVERY_TIME.Visible = True
        Me.colDELIVERY_TIME.VisibleIndex = 6
        Me.colDELIVERY_TIME.Width = 114
        Me.colDELIVERY_TIME.Name = "colDELIVERY_TIME"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "DELIVERY_TYPE_NAME"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "DELIVERY_TO"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DELIVERY_TIME"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(443, 30)
        Me.Label60.Size = New System.Drawing.Size(80, 16)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "Remain Qty :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label60.Name = "Label60"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(609, 30)
        Me.Label42.Size = New System.Drawing.Size(30, 16)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "Pcs."
        Me.Label42.Name = "Label42"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(811, 30)
        Me.Label43.Size = New System.Drawing.Size(30, 16)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "Kgs."
        Me.Label43.Name = "Label43"
        '
        'TbxMatRemainQty
        '
        Me.TbxMatRemainQty.Location = New System.Drawing.Point(529, 26)
        Me.TbxMatRemainQty.Size = New System.Drawing.Size(70, 20)
        Me.TbxMatRemainQty.TabIndex = 5
        Me.TbxMatRemainQty.Properties.ReadOnly = True
        Me.TbxMatRemainQty.Name = "TbxMatRemainQty"
        '
        'TbxMatRemainWt
        '
        Me.TbxMatRemainWt.Location = New System.Drawing.Point(731, 26)
        Me.TbxMatRemainWt.Size = New System.Drawing.Size(70, 20)
        Me.TbxMatRemainWt.TabIndex = 8
        Me.TbxMatRemainWt.Properties.ReadOnly = True
        Me.TbxMatRemainWt.Name = "TbxMatRemainWt"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(645, 30)
        Me.Label59.Size = New System.Drawing.Size(80, 16)
        Me.Label59.TabIndex = 7
        Me.Label59.Text = "Remain Wt :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label59.Name = "Label59"
        '
        'LuePartCode
        '
        Me.LuePartCode.Location = New System.Drawing.Point(352, 26)
        Me.LuePartCode.Size = New System.Drawing.Size(116, 20)
        Me.LuePartCode.TabIndex = 3
        Me.LuePartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30)})
        Me.LuePartCode.Properties.DisplayMember = "PART_CODE"
        Me.LuePartCode.Properties.ValueMember = "PART_CODE"
        Me.LuePartCode.Properties.NullText = ""
        Me.LuePartCode.Name = "LuePartCode"
        '
        'CSSMOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 740)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl4)
        Me.AutoScroll = True
        Me.Name = "CSSMOS"
        Me.Text = "[CSSMOS] ORDER SHEET"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region

End Class
