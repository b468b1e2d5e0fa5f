Partial Class CSBR01
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxGetData = New DevExpress.XtraEditors.SimpleButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TbxYear = New DevExpress.XtraEditors.TextEdit()
        Me.CboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TbxMonth = New DevExpress.XtraEditors.TextEdit()
        Me.BtnToExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TbxUNBOOK = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxBOOKAMOUNT = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TbxPOTOTAL = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPO_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSUP_PO_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPO_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPO_TOTAL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBOOK_PO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBOOK_INV_REQ = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBOOK_PO_AMT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colBOOK_INV_AMT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnGetData2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CboCurrencyType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TbxPONO = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSUPPONO = New DevExpress.XtraEditors.TextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TbxPODATE = New DevExpress.XtraEditors.TextEdit()
        Me.DataTable2 = New System.Data.DataTable()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataTable3 = New System.Data.DataTable()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataTable4 = New System.Data.DataTable()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDELIVERY_MONTH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYEAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAY_MONTH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAY_YEAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBOOK_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXC_RATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnSaveDelivery = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSaveInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.colBOOK_NO1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_DATE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBOOK_AMT1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnSaveBookingRate = New DevExpress.XtraEditors.SimpleButton()
        Me.RepDATE = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepDATE1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.colPAYMENT_MONTH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPAYMENT_YEAR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TbxTOTAL = New DevExpress.XtraEditors.TextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RepMONTH = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepYEAR = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepDECIMAL2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepDec5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepDec2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepMonth2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepYear2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepDeci2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.colPAYMENT_MONTH1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepMONTH4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colPAYMENT_YEAR1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepYEAR4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.colEXC_RATE1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepDeci5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.DataTable5 = New System.Data.DataTable()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataTable6 = New System.Data.DataTable()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataTable7 = New System.Data.DataTable()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.colACTUAL_AMT = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Size = New System.Drawing.Size(300, 36)
        Me.PanelControl1.Name = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 10)
        Me.LabelControl1.Size = New System.Drawing.Size(400, 18)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSBR01)   PO BOOKING MANAGEMENT"
        Me.LabelControl1.Name = "LabelControl1"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxYear)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.TbxMonth)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.CboType)
        Me.PanelControl2.Controls.Add(Me.TbxGetData)
        Me.PanelControl2.Controls.Add(Me.BtnToExcel)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Size = New System.Drawing.Size(300, 44)
        Me.PanelControl2.Name = "PanelControl2"
        '
        'TbxGetData
        '
        Me.TbxGetData.Location = New System.Drawing.Point(424, 10)
        Me.TbxGetData.Size = New System.Drawing.Size(80, 26)
        Me.TbxGetData.TabIndex = 6
        Me.TbxGetData.Text = "GET DATA"
        Me.TbxGetData.Name = "TbxGetData"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 12)
        Me.Label7.Size = New System.Drawing.Size(40, 20)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "YEAR"
        Me.Label7.Name = "Label7"
        '
        'TbxYear
        '
        Me.TbxYear.Location = New System.Drawing.Point(54, 10)
        Me.TbxYear.Size = New System.Drawing.Size(70, 20)
        Me.TbxYear.TabIndex = 1
        Me.TbxYear.Name = "TbxYear"
        '
        'CboType
        '
        Me.CboType.Location = New System.Drawing.Point(318, 10)
        Me.CboType.Size = New System.Drawing.Size(90, 20)
        Me.CboType.TabIndex = 5
        Me.CboType.Properties.Items.AddRange(New Object() {"USD", "JPY"})
        Me.CboType.Name = "CboType"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(242, 12)
        Me.Label6.Size = New System.Drawing.Size(70, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "CURRENCY"
        Me.Label6.Name = "Label6"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(130, 12)
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "MONTH"
        Me.Label3.Name = "Label3"
        '
        'TbxMonth
        '
        Me.TbxMonth.Location = New System.Drawing.Point(186, 10)
        Me.TbxMonth.Size = New System.Drawing.Size(50, 20)
        Me.TbxMonth.TabIndex = 3
        Me.TbxMonth.Name = "TbxMonth"
        '
        'BtnToExcel
        '
        Me.BtnToExcel.Location = New System.Drawing.Point(510, 10)
        Me.BtnToExcel.Size = New System.Drawing.Size(80, 26)
        Me.BtnToExcel.TabIndex = 7
        Me.BtnToExcel.Text = "TO EXCEL"
        Me.BtnToExcel.Name = "BtnToExcel"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2, Me.DataTable3, Me.DataTable4, Me.DataTable5, Me.DataTable6, Me.DataTable7})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8})
        Me.DataTable1.TableName = "DataTable1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PO_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "SUP_PO_NO"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.Panel1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Text = "BOOKING BY MONTH"
        Me.XtraTabPage1.Name = "XtraTabPage1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage2.Text = "BOOKING BY PO"
        Me.XtraTabPage2.Name = "XtraTabPage2"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PO_DATE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "TOTAL"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "BOOK_PO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "BOOK_INV_REQ"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "BOOK_PO_AMT"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "BOOK_INV_AMT"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.DataMember = "DataTable1"
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        Me.GridControl1.Name = "GridControl1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TbxPOTOTAL)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TbxBOOKAMOUNT)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TbxUNBOOK)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.TabIndex = 2
        Me.Panel1.Size = New System.Drawing.Size(300, 40)
        Me.Panel1.Name = "Panel1"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(444, 12)
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "UNBOOK"
        Me.Label2.Name = "Label2"
        '
        'TbxUNBOOK
        '
        Me.TbxUNBOOK.Location = New System.Drawing.Point(510, 10)
        Me.TbxUNBOOK.Size = New System.Drawing.Size(110, 20)
        Me.TbxUNBOOK.TabIndex = 7
        Me.TbxUNBOOK.Properties.ReadOnly = True
        Me.TbxUNBOOK.Name = "TbxUNBOOK"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(216, 12)
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "BOOK AMOUNT"
        Me.Label1.Name = "Label1"
        '
        'TbxBOOKAMOUNT
        '
        Me.TbxBOOKAMOUNT.Location = New System.Drawing.Point(312, 10)
        Me.TbxBOOKAMOUNT.Size = New System.Drawing.Size(110, 20)
        Me.TbxBOOKAMOUNT.TabIndex = 4
        Me.TbxBOOKAMOUNT.Properties.ReadOnly = True
        Me.TbxBOOKAMOUNT.Name = "TbxBOOKAMOUNT"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 12)
        Me.Label8.Size = New System.Drawing.Size(70, 20)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "PO TOTAL"
        Me.Label8.Name = "Label8"
        '
        'TbxPOTOTAL
        '
        Me.TbxPOTOTAL.Location = New System.Drawing.Point(84, 10)
        Me.TbxPOTOTAL.Size = New System.Drawing.Size(110, 20)
        Me.TbxPOTOTAL.TabIndex = 1
        Me.TbxPOTOTAL.Properties.ReadOnly = True
        Me.TbxPOTOTAL.Name = "TbxPOTOTAL"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(200, 12)
        Me.Label9.Size = New System.Drawing.Size(10, 20)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = ""
        Me.Label9.Name = "Label9"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(428, 12)
        Me.Label5.Size = New System.Drawing.Size(10, 20)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = ""
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(626, 12)
        Me.Label4.Size = New System.Drawing.Size(10, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = ""
        Me.Label4.Name = "Label4"
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colPO_NO, Me.colSUP_PO_NO, Me.colPO_DATE, Me.colPO_TOTAL, Me.colBOOK_PO, Me.colBOOK_INV_REQ, Me.colBOOK_PO_AMT, Me.colBOOK_INV_AMT})
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.GridBand3})
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.OptionsBehavior.Editable = False
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "PO"
        Me.GridBand1.Columns.Add(Me.colPO_NO)
        Me.GridBand1.Columns.Add(Me.colSUP_PO_NO)
        Me.GridBand1.Columns.Add(Me.colPO_DATE)
        Me.GridBand1.Columns.Add(Me.colPO_TOTAL)
        Me.GridBand1.Name = "GridBand1"
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "PO NO"
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.Width = 60
        Me.colPO_NO.Name = "colPO_NO"
        '
        'colSUP_PO_NO
        '
        Me.colSUP_PO_NO.Caption = "SUP PO NO"
        Me.colSUP_PO_NO.FieldName = "SUP_PO_NO"
        Me.colSUP_PO_NO.Visible = True
        Me.colSUP_PO_NO.Width = 82
        Me.colSUP_PO_NO.Name = "colSUP_PO_NO"
        '
        'colPO_DATE
        '
        Me.colPO_DATE.Caption = "PO DATE"
        Me.colPO_DATE.FieldName = "PO_DATE"
        Me.colPO_DATE.Visible = True
        Me.colPO_DATE.Width = 66
        Me.colPO_DATE.Name = "colPO_DATE"
        '
        'colPO_TOTAL
        '
        Me.colPO_TOTAL.Caption = "TOTAL"
        Me.colPO_TOTAL.FieldName = "TOTAL"
        Me.colPO_TOTAL.Visible = True
        Me.colPO_TOTAL.Width = 60
        Me.colPO_TOTAL.Name = "colPO_TOTAL"
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "BOOKING REQUEST"
        Me.GridBand2.Columns.Add(Me.colBOOK_PO)
        Me.GridBand2.Columns.Add(Me.colBOOK_INV_REQ)
        Me.GridBand2.Name = "GridBand2"
        '
        'colBOOK_PO
        '
        Me.colBOOK_PO.Caption = "BOOK PO"
        Me.colBOOK_PO.FieldName = "BOOK_PO"
        Me.colBOOK_PO.Visible = True
        Me.colBOOK_PO.Width = 66
        Me.colBOOK_PO.Name = "colBOOK_PO"
        '
        'colBOOK_INV_REQ
        '
        Me.colBOOK_INV_REQ.Caption = "BOOK INV"
        Me.colBOOK_INV_REQ.FieldName = "BOOK_INV_REQ"
        Me.colBOOK_INV_REQ.Visible = True
        Me.colBOOK_INV_REQ.Width = 74
        Me.colBOOK_INV_REQ.Name = "colBOOK_INV_REQ"
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "BOOKED AMOUNT"
        Me.GridBand3.Columns.Add(Me.colBOOK_PO_AMT)
        Me.GridBand3.Columns.Add(Me.colBOOK_INV_AMT)
        Me.GridBand3.Name = "GridBand3"
        '
        'colBOOK_PO_AMT
        '
        Me.colBOOK_PO_AMT.Caption = "BOOK PO AMT"
        Me.colBOOK_PO_AMT.FieldName = "BOOK_PO_AMT"
        Me.colBOOK_PO_AMT.Visible = True
        Me.colBOOK_PO_AMT.Width = 98
        Me.colBOOK_PO_AMT.Name = "colBOOK_PO_AMT"
        '
        'colBOOK_INV_AMT
        '
        Me.colBOOK_INV_AMT.Caption = "BOOK INV AMT"
        Me.colBOOK_INV_AMT.FieldName = "BOOK_INV_AMT"
        Me.colBOOK_INV_AMT.Visible = True
        Me.colBOOK_INV_AMT.Width = 106
        Me.colBOOK_INV_AMT.Name = "colBOOK_INV_AMT"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.TbxPONO)
        Me.PanelControl3.Controls.Add(Me.BtnGetData2)
        Me.PanelControl3.Controls.Add(Me.BtnClear)
        Me.PanelControl3.Controls.Add(Me.Label13)
        Me.PanelControl3.Controls.Add(Me.TbxPODATE)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxSUPPONO)
        Me.PanelControl3.Controls.Add(Me.Label12)
        Me.PanelControl3.Controls.Add(Me.CboCurrencyType)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.TbxTOTAL)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Size = New System.Drawing.Size(300, 72)
        Me.PanelControl3.Name = "PanelControl3"
        '
        'BtnGetData2
        '
        Me.BtnGetData2.Location = New System.Drawing.Point(220, 8)
        Me.BtnGetData2.Size = New System.Drawing.Size(80, 26)
        Me.BtnGetData2.TabIndex = 2
        Me.BtnGetData2.Text = "GET DATA"
        Me.BtnGetData2.Name = "BtnGetData2"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 10)
        Me.Label10.Size = New System.Drawing.Size(80, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "PO NO"
        Me.Label10.Name = "Label10"
        '
        'CboCurrencyType
        '
        Me.CboCurrencyType.Location = New System.Drawing.Point(296, 38)
        Me.CboCurrencyType.Size = New System.Drawing.Size(80, 20)
        Me.CboCurrencyType.TabIndex = 9
        Me.CboCurrencyType.Properties.Items.AddRange(New Object() {"USD", "JPY"})
        Me.CboCurrencyType.Name = "CboCurrencyType"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 40)
        Me.Label11.Size = New System.Drawing.Size(80, 20)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "SUP PO NO"
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(220, 40)
        Me.Label12.Size = New System.Drawing.Size(70, 20)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "CURRENCY"
        Me.Label12.Name = "Label12"
        '
        'TbxPONO
        '
        Me.TbxPONO.Location = New System.Drawing.Point(94, 8)
        Me.TbxPONO.Size = New System.Drawing.Size(120, 20)
        Me.TbxPONO.TabIndex = 1
        Me.TbxPONO.Name = "TbxPONO"
        '
        'TbxSUPPONO
        '
        Me.TbxSUPPONO.Location = New System.Drawing.Point(94, 38)
        Me.TbxSUPPONO.Size = New System.Drawing.Size(120, 20)
        Me.TbxSUPPONO.TabIndex = 7
        Me.TbxSUPPONO.Properties.ReadOnly = True
        Me.TbxSUPPONO.Name = "TbxSUPPONO"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(412, 10)
        Me.Label13.Size = New System.Drawing.Size(70, 20)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "PO DATE"
        Me.Label13.Name = "Label13"
        '
        'TbxPODATE
        '
        Me.TbxPODATE.Location = New System.Drawing.Point(488, 8)
        Me.TbxPODATE.Size = New System.Drawing.Size(100, 20)
        Me.TbxPODATE.TabIndex = 5
        Me.TbxPODATE.Properties.ReadOnly = True
        Me.TbxPODATE.Name = "TbxPODATE"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn36})
        Me.DataTable2.TableName = "DataTable2"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "DELIVERY_MONTH"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DELIVERY_YEAR"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "QTY"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "WT"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PAY_MONTH"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PAY_YEAR"
        '
        'DataTable3
        '
        Me.DataTable3.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn23, Me.DataColumn24})
        Me.DataTable3.TableName = "DataTable3"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "BOOK_NO"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "BOOK_DATE"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "EXC_RATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "BOOK_AMOUNT"
        '
        'DataTable4
        '
        Me.DataTable4.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27})
        Me.DataTable4.TableName = "DataTable4"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "BOOK_NO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "INVOICE_NO"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "BOOK_DATE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "BOOK_AMOUNT"
        '
        'GridControl2
        '
        Me.GridControl2.Location = New System.Drawing.Point(4, 24)
        Me.GridControl2.Size = New System.Drawing.Size(472, 136)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.DataMember = "DataTable2"
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepMONTH, Me.RepYEAR, Me.RepDECIMAL2, Me.RepMonth2, Me.RepYear2, Me.RepDeci2})
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridControl2.Name = "GridControl2"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDELIVERY_MONTH, Me.colYEAR, Me.colQTY, Me.colWT, Me.colPAY_MONTH, Me.colPAY_YEAR, Me.colACTUAL_AMT})
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.Name = "GridView1"
        '
        'colDELIVERY_MONTH
        '
        Me.colDELIVERY_MONTH.Caption = "DELIVERY MONTH"
        Me.colDELIVERY_MONTH.FieldName = "DELIVERY_MONTH"
        Me.colDELIVERY_MONTH.Visible = True
        Me.colDELIVERY_MONTH.VisibleIndex = 0
        Me.colDELIVERY_MONTH.ColumnEdit = Me.RepMONTH
        Me.colDELIVERY_MONTH.Width = 122
        Me.colDELIVERY_MONTH.Name = "colDELIVERY_MONTH"
        '
        'colYEAR
        '
        Me.colYEAR.Caption = "DELIVERY YEAR"
        Me.colYEAR.FieldName = "DELIVERY_YEAR"
        Me.colYEAR.Visible = True
        Me.colYEAR.VisibleIndex = 1
        Me.colYEAR.ColumnEdit = Me.RepYEAR
        Me.colYEAR.Width = 114
        Me.colYEAR.Name = "colYEAR"
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 2
        Me.colQTY.Width = 60
        Me.colQTY.Name = "colQTY"
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 3
        Me.colWT.ColumnEdit = Me.RepDECIMAL2
        Me.colWT.Width = 60
        Me.colWT.Name = "colWT"
        '
        'colPAY_MONTH
        '
        Me.colPAY_MONTH.Caption = "PAY MONTH"
        Me.colPAY_MONTH.FieldName = "PAY_MONTH"
        Me.colPAY_MONTH.Visible = True
        Me.colPAY_MONTH.VisibleIndex = 4
        Me.colPAY_MONTH.ColumnEdit = Me.RepMonth2
        Me.colPAY_MONTH.Width = 82
        Me.colPAY_MONTH.Name = "colPAY_MONTH"
        '
        'colPAY_YEAR
        '
        Me.colPAY_YEAR.Caption = "PAY YEAR"
        Me.colPAY_YEAR.FieldName = "PAY_YEAR"
        Me.colPAY_YEAR.Visible = True
        Me.colPAY_YEAR.VisibleIndex = 5
        Me.colPAY_YEAR.ColumnEdit = Me.RepYear2
        Me.colPAY_YEAR.Width = 74
        Me.colPAY_YEAR.Name = "colPAY_YEAR"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GridControl4)
        Me.GroupControl3.Controls.Add(Me.BtnSaveInvoice)
        Me.GroupControl3.Location = New System.Drawing.Point(4, 282)
        Me.GroupControl3.Size = New System.Drawing.Size(966, 220)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "BOOKING INVOICE"
        Me.GroupControl3.Name = "GroupControl3"
        '
        'GridControl4
        '
        Me.GridControl4.Location = New System.Drawing.Point(4, 24)
        Me.GridControl4.Size = New System.Drawing.Size(958, 156)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.DataSource = Me.DataSet1
        Me.GridControl4.DataMember = "DataTable4"
        Me.GridControl4.MainView = Me.GridView3
        Me.GridControl4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepDATE1, Me.RepMONTH4, Me.RepYEAR4, Me.RepDeci5})
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridControl4.Name = "GridControl4"
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControl4
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBOOK_NO1, Me.colINVOICE_NO, Me.colBOOK_DATE1, Me.colBOOK_AMT1, Me.colPAYMENT_MONTH1, Me.colPAYMENT_YEAR1, Me.colEXC_RATE1})
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.Name = "GridView3"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GridControl3)
        Me.GroupControl2.Controls.Add(Me.BtnSaveBookingRate)
        Me.GroupControl2.Location = New System.Drawing.Point(490, 76)
        Me.GroupControl2.Size = New System.Drawing.Size(480, 200)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "BOOKING PO"
        Me.GroupControl2.Name = "GroupControl2"
        '
        'GridControl3
        '
        Me.GridControl3.Location = New System.Drawing.Point(4, 24)
        Me.GridControl3.Size = New System.Drawing.Size(472, 136)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.DataSource = Me.DataSet1
        Me.GridControl3.DataMember = "DataTable3"
        Me.GridControl3.MainView = Me.GridView2
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepDATE, Me.RepDec5, Me.RepDec2})
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl3.Name = "GridControl3"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl3
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBOOK_NO, Me.colBOOK_DATE, Me.colEXC_RATE, Me.colBOOK_AMT, Me.colPAYMENT_MONTH, Me.colPAYMENT_YEAR})
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.Name = "GridView2"
        '
        'colBOOK_NO
        '
        Me.colBOOK_NO.Caption = "BOOK NO"
        Me.colBOOK_NO.FieldName = "BOOK_NO"
        Me.colBOOK_NO.Visible = True
        Me.colBOOK_NO.VisibleIndex = 0
        Me.colBOOK_NO.Width = 66
        Me.colBOOK_NO.Name = "colBOOK_NO"
        '
        'colBOOK_DATE
        '
        Me.colBOOK_DATE.Caption = "BOOK DATE"
        Me.colBOOK_DATE.FieldName = "BOOK_DATE"
        Me.colBOOK_DATE.Visible = True
        Me.colBOOK_DATE.VisibleIndex = 1
        Me.colBOOK_DATE.ColumnEdit = Me.RepDATE
        Me.colBOOK_DATE.Width = 82
        Me.colBOOK_DATE.Name = "colBOOK_DATE"
        '
        'colEXC_RATE
        '
        Me.colEXC_RATE.Caption = "EXC RATE"
        Me.colEXC_RATE.FieldName = "EXC_RATE"
        Me.colEXC_RATE.Visible = True
        Me.colEXC_RATE.VisibleIndex = 2
        Me.colEXC_RATE.ColumnEdit = Me.RepDec5
        Me.colEXC_RATE.Width = 74
        Me.colEXC_RATE.Name = "colEXC_RATE"
        '
        'colBOOK_AMT
        '
        Me.colBOOK_AMT.Caption = "BOOK AMOUNT"
        Me.colBOOK_AMT.FieldName = "BOOK_AMOUNT"
        Me.colBOOK_AMT.Visible = True
        Me.colBOOK_AMT.VisibleIndex = 3
        Me.colBOOK_AMT.ColumnEdit = Me.RepDec2
        Me.colBOOK_AMT.Width = 98
        Me.colBOOK_AMT.Name = "colBOOK_AMT"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridControl2)
        Me.GroupControl1.Controls.Add(Me.BtnSaveDelivery)
        Me.GroupControl1.Location = New System.Drawing.Point(4, 76)
        Me.GroupControl1.Size = New System.Drawing.Size(480, 200)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "DELIVERY"
        Me.GroupControl1.Name = "GroupControl1"
        '
        'BtnSaveDelivery
        '
        Me.BtnSaveDelivery.Location = New System.Drawing.Point(4, 166)
        Me.BtnSaveDelivery.Size = New System.Drawing.Size(140, 26)
        Me.BtnSaveDelivery.TabIndex = 1
        Me.BtnSaveDelivery.Text = "SAVE DELIVERY"
        Me.BtnSaveDelivery.Name = "BtnSaveDelivery"
        '
        'BtnSaveInvoice
        '
        Me.BtnSaveInvoice.Location = New System.Drawing.Point(4, 186)
        Me.BtnSaveInvoice.Size = New System.Drawing.Size(160, 26)
        Me.BtnSaveInvoice.TabIndex = 1
        Me.BtnSaveInvoice.Text = "SAVE BOOKING INVOICE"
        Me.BtnSaveInvoice.Name = "BtnSaveInvoice"
        '
        'colBOOK_NO1
        '
        Me.colBOOK_NO1.Caption = "BOOK NO"
        Me.colBOOK_NO1.FieldName = "BOOK_NO"
        Me.colBOOK_NO1.Visible = True
        Me.colBOOK_NO1.VisibleIndex = 0
        Me.colBOOK_NO1.Width = 66
        Me.colBOOK_NO1.Name = "colBOOK_NO1"
        '
        'colINVOICE_NO
        '
        Me.colINVOICE_NO.Caption = "INVOICE NO"
        Me.colINVOICE_NO.FieldName = "INVOICE_NO"
        Me.colINVOICE_NO.Visible = True
        Me.colINVOICE_NO.VisibleIndex = 1
        Me.colINVOICE_NO.Width = 90
        Me.colINVOICE_NO.Name = "colINVOICE_NO"
        '
        'colBOOK_DATE1
        '
        Me.colBOOK_DATE1.Caption = "BOOK DATE"
        Me.colBOOK_DATE1.FieldName = "BOOK_DATE"
        Me.colBOOK_DATE1.Visible = True
        Me.colBOOK_DATE1.VisibleIndex = 2
        Me.colBOOK_DATE1.ColumnEdit = Me.RepDATE1
        Me.colBOOK_DATE1.Width = 82
        Me.colBOOK_DATE1.Name = "colBOOK_DATE1"
        '
        'colBOOK_AMT1
        '
        Me.colBOOK_AMT1.Caption = "BOOK AMOUNT"
        Me.colBOOK_AMT1.FieldName = "BOOK_AMOUNT"
        Me.colBOOK_AMT1.Visible = True
        Me.colBOOK_AMT1.VisibleIndex = 3
        Me.colBOOK_AMT1.Width = 98
        Me.colBOOK_AMT1.Name = "colBOOK_AMT1"
        '
        'BtnSaveBookingRate
        '
        Me.BtnSaveBookingRate.Location = New System.Drawing.Point(4, 166)
        Me.BtnSaveBookingRate.Size = New System.Drawing.Size(140, 26)
        Me.BtnSaveBookingRate.TabIndex = 1
        Me.BtnSaveBookingRate.Text = "SAVE BOOKING PO"
        Me.BtnSaveBookingRate.Name = "BtnSaveBookingRate"
        '
        'RepDATE
        '
        Me.RepDATE.AutoHeight = False
        Me.RepDATE.Name = "RepDATE"
        '
        'RepDATE1
        '
        Me.RepDATE1.AutoHeight = False
        Me.RepDATE1.Name = "RepDATE1"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "PAYMENT_MONTH"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "PAYMENT_YEAR"
        '
        'colPAYMENT_MONTH
        '
        Me.colPAYMENT_MONTH.Caption = "PAYMENT MONTH"
        Me.colPAYMENT_MONTH.FieldName = "PAYMENT_MONTH"
        Me.colPAYMENT_MONTH.Visible = True
        Me.colPAYMENT_MONTH.VisibleIndex = 4
        Me.colPAYMENT_MONTH.Width = 114
        Me.colPAYMENT_MONTH.Name = "colPAYMENT_MONTH"
        '
        'colPAYMENT_YEAR
        '
        Me.colPAYMENT_YEAR.Caption = "PAYMENT YEAR"
        Me.colPAYMENT_YEAR.FieldName = "PAYMENT_YEAR"
        Me.colPAYMENT_YEAR.Visible = True
        Me.colPAYMENT_YEAR.VisibleIndex = 5
        Me.colPAYMENT_YEAR.Width = 106
        Me.colPAYMENT_YEAR.Name = "colPAYMENT_YEAR"
        '
        'TbxTOTAL
        '
        Me.TbxTOTAL.Location = New System.Drawing.Point(478, 38)
        Me.TbxTOTAL.Size = New System.Drawing.Size(100, 20)
        Me.TbxTOTAL.TabIndex = 11
        Me.TbxTOTAL.Properties.ReadOnly = True
        Me.TbxTOTAL.Name = "TbxTOTAL"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(402, 40)
        Me.Label14.Size = New System.Drawing.Size(70, 20)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "TOTAL"
        Me.Label14.Name = "Label14"
        '
        'RepMONTH
        '
        Me.RepMONTH.AutoHeight = False
        Me.RepMONTH.Name = "RepMONTH"
        '
        'RepYEAR
        '
        Me.RepYEAR.AutoHeight = False
        Me.RepYEAR.Name = "RepYEAR"
        '
        'RepDECIMAL2
        '
        Me.RepDECIMAL2.AutoHeight = False
        Me.RepDECIMAL2.Name = "RepDECIMAL2"
        '
        'RepDec5
        '
        Me.RepDec5.AutoHeight = False
        Me.RepDec5.Name = "RepDec5"
        '
        'RepDec2
        '
        Me.RepDec2.AutoHeight = False
        Me.RepDec2.Name = "RepDec2"
        '
        'RepMonth2
        '
        Me.RepMonth2.AutoHeight = False
        Me.RepMonth2.Name = "RepMonth2"
        '
        'RepYear2
        '
        Me.RepYear2.AutoHeight = False
        Me.RepYear2.Name = "RepYear2"
        '
        'RepDeci2
        '
        Me.RepDeci2.AutoHeight = False
        Me.RepDeci2.Name = "RepDeci2"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "PAYMENT_MONTH"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PAYMENT_YEAR"
        '
        'colPAYMENT_MONTH1
        '
        Me.colPAYMENT_MONTH1.Caption = "PAYMENT MONTH"
        Me.colPAYMENT_MONTH1.FieldName = "PAYMENT_MONTH"
        Me.colPAYMENT_MONTH1.Visible = True
        Me.colPAYMENT_MONTH1.VisibleIndex = 4
        Me.colPAYMENT_MONTH1.ColumnEdit = Me.RepMONTH4
        Me.colPAYMENT_MONTH1.Width = 114
        Me.colPAYMENT_MONTH1.Name = "colPAYMENT_MONTH1"
        '
        'RepMONTH4
        '
        Me.RepMONTH4.AutoHeight = False
        Me.RepMONTH4.Name = "RepMONTH4"
        '
        'colPAYMENT_YEAR1
        '
        Me.colPAYMENT_YEAR1.Caption = "PAYMENT YEAR"
        Me.colPAYMENT_YEAR1.FieldName = "PAYMENT_YEAR"
        Me.colPAYMENT_YEAR1.Visible = True
        Me.colPAYMENT_YEAR1.VisibleIndex = 5
        Me.colPAYMENT_YEAR1.ColumnEdit = Me.RepYEAR4
        Me.colPAYMENT_YEAR1.Width = 106
        Me.colPAYMENT_YEAR1.Name = "colPAYMENT_YEAR1"
        '
        'RepYEAR4
        '
        Me.RepYEAR4.AutoHeight = False
        Me.RepYEAR4.Name = "RepYEAR4"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "EXC_RATE"
        '
        'colEXC_RATE1
        '
        Me.colEXC_RATE1.Caption = "EXC RATE"
        Me.colEXC_RATE1.FieldName = "EXC_RATE"
        Me.colEXC_RATE1.Visible = True
        Me.colEXC_RATE1.VisibleIndex = 6
        Me.colEXC_RATE1.ColumnEdit = Me.RepDeci5
        Me.colEXC_RATE1.Width = 74
        Me.colEXC_RATE1.Name = "colEXC_RATE1"
        '
        'RepDeci5
        '
        Me.RepDeci5.AutoHeight = False
        Me.RepDeci5.Name = "RepDeci5"
        '
        'DataTable5
        '
        Me.DataTable5.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn28, Me.DataColumn29, Me.DataColumn30})
        Me.DataTable5.TableName = "DataTable5"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "Column1"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "Column2"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "Column3"
        '
        'DataTable6
        '
        Me.DataTable6.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn31, Me.DataColumn32})
        Me.DataTable6.TableName = "DataTable6"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "Column1"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "Column2"
        '
        'DataTable7
        '
        Me.DataTable7.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn33, Me.DataColumn34, Me.DataColumn35})
        Me.DataTable7.TableName = "DataTable7"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "Column1"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "Column2"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "Column3"
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(306, 8)
        Me.BtnClear.Size = New System.Drawing.Size(80, 26)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "CLEAR"
        Me.BtnClear.Name = "BtnClear"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ACTUAL_AMT"
        '
        'colACTUAL_AMT
        '
        Me.colACTUAL_AMT.Caption = "ACTUAL AMT"
        Me.colACTUAL_AMT.FieldName = "ACTUAL_AMT"
        Me.colACTUAL_AMT.Visible = True
        Me.colACTUAL_AMT.VisibleIndex = 6
        Me.colACTUAL_AMT.ColumnEdit = Me.RepDeci2
        Me.colACTUAL_AMT.Width = 90
        Me.colACTUAL_AMT.Name = "colACTUAL_AMT"
        '
        'CSBR01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSBR01"
        Me.Text = "[CSBR01] PO BOOKING MANAGEMENT"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
#End Region

End Class
