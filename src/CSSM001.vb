Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class CSSM001
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.ST_AREA = New System.Data.DataColumn
        Me.DataColumn37 = New System.Data.DataColumn
        Me.DataColumn38 = New System.Data.DataColumn
        Me.DataColumn39 = New System.Data.DataColumn
        Me.DataColumn40 = New System.Data.DataColumn
        Me.DataColumn41 = New System.Data.DataColumn
        Me.DataColumn42 = New System.Data.DataColumn
        Me.DataColumn43 = New System.Data.DataColumn
        Me.DataColumn44 = New System.Data.DataColumn
        Me.DataColumn45 = New System.Data.DataColumn
        Me.DataColumn46 = New System.Data.DataColumn
        Me.DataColumn47 = New System.Data.DataColumn
        Me.DataColumn48 = New System.Data.DataColumn
        Me.DataColumn49 = New System.Data.DataColumn
        Me.DataColumn50 = New System.Data.DataColumn
        Me.DataColumn51 = New System.Data.DataColumn
        Me.DataColumn52 = New System.Data.DataColumn
        Me.DataColumn53 = New System.Data.DataColumn
        Me.DataColumn54 = New System.Data.DataColumn
        Me.DataColumn55 = New System.Data.DataColumn
        Me.DataColumn56 = New System.Data.DataColumn
        Me.DataColumn57 = New System.Data.DataColumn
        Me.DataColumn58 = New System.Data.DataColumn
        Me.DataColumn59 = New System.Data.DataColumn
        Me.DataColumn60 = New System.Data.DataColumn
        Me.DataColumn61 = New System.Data.DataColumn
        Me.DataColumn62 = New System.Data.DataColumn
        Me.DataColumn63 = New System.Data.DataColumn
        Me.DataColumn64 = New System.Data.DataColumn
        Me.DataColumn65 = New System.Data.DataColumn
        Me.DataColumn66 = New System.Data.DataColumn
        Me.DataColumn67 = New System.Data.DataColumn
        Me.DataColumn68 = New System.Data.DataColumn
        Me.DataColumn69 = New System.Data.DataColumn
        Me.DataColumn70 = New System.Data.DataColumn
        Me.DataColumn71 = New System.Data.DataColumn
        Me.DataColumn72 = New System.Data.DataColumn
        Me.DataColumn73 = New System.Data.DataColumn
        Me.DataColumn74 = New System.Data.DataColumn
        Me.DataColumn75 = New System.Data.DataColumn
        Me.DataColumn76 = New System.Data.DataColumn
        Me.DataColumn77 = New System.Data.DataColumn
        Me.DataColumn78 = New System.Data.DataColumn
        Me.DataColumn79 = New System.Data.DataColumn
        Me.DataColumn80 = New System.Data.DataColumn
        Me.DataColumn81 = New System.Data.DataColumn
        Me.DataColumn82 = New System.Data.DataColumn
        Me.DataColumn83 = New System.Data.DataColumn
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.BtnClearClosePO = New DevExpress.XtraEditors.SimpleButton
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxCommodity = New FenvoRix.TextBoxSearchPFRF
        Me.TbxCustCode = New FenvoRix.TextBoxSearchPFRF
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxConsignment = New DevExpress.XtraEditors.TextEdit
        Me.TbxSUPPLIER_PO = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New FenvoRix.TextBoxWithSearch
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxEndDate = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxBDate = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONSIGN_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUPPLIER_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_YEAR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_MONTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOMMODITY_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMAIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMAIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE_THB = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_IN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_IN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_IN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOUT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTO_CUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINV_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRAW_PROFIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_COST_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_COST_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_SALE_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCIF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEXC_RATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMILL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOS_DELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_REF_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_MINUTE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_PER_MINUTE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_COST1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_MINUTE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_PER_MINUTE2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_COST2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_MINUTE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_PER_MINUTE3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_COST3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_MINUTE4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_PER_MINUTE4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_COST4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_CODE5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_MINUTE5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOST_PER_MINUTE5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_COST5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_PROCESS_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_DELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_DAYS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUTTING_ISSUE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOUTSOURCE_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPLATING_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_T = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_W = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_L = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DataColumn84 = New System.Data.DataColumn
        Me.colPRODUCT_TO_SALE_DAYS = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxConsignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSUPPLIER_PO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.ST_AREA, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "TYPE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "CONSIGN_FLAG"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "SUPPLIER_PO_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "IN_YEAR"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "IN_MONTH"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "IN_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAKER_CODE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "COMMODITY_CODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "CUST_CODE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MAT_NO"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "IN_DATE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "MAT_SPEC"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "SIZE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "IN_QTY"
        Me.DataColumn14.DataType = GetType(Integer)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "IN_WT"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "REMAIN_QTY"
        Me.DataColumn16.DataType = GetType(Integer)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "REMAIN_WT"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "UNIT_PRICE_THB"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PACK_NO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "FG_IN_DATE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "FG_SIZE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "FG_IN_QTY"
        Me.DataColumn22.DataType = GetType(Integer)
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "FG_IN_WT"
        Me.DataColumn23.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "OUT_NO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "TO_CUST_CODE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "INV_DATE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "COST_AMT"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "PRICE"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "INV_AMT"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "RAW_PROFIT"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "SCRAP_WT"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "SCRAP_COST_AMT"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "SCRAP_COST_RATE"
        Me.DataColumn33.DataType = GetType(Decimal)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "SCRAP_SALE_AMT"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn35
        '
        Me.DataColumn35.Caption = "CIF"
        Me.DataColumn35.ColumnName = "CIF"
        '
        'DataColumn36
        '
        Me.DataColumn36.Caption = "EXC_RATE"
        Me.DataColumn36.ColumnName = "EXC_RATE"
        '
        'ST_AREA
        '
        Me.ST_AREA.Caption = "ST AREA"
        Me.ST_AREA.ColumnName = "ST_AREA"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "CONTRACT_NO"
        '
        'DataColumn38
        '
        Me.DataColumn38.Caption = "MILL_NO"
        Me.DataColumn38.ColumnName = "MILL_NO"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "OS_DELIVERY_DATE"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "CUST_PO_NO"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "CUST_REF_NO"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "MC_CODE1"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "ORDER_SHEET_NO1"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "JOB_NO1"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "FG_MINUTE1"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "COST_PER_MINUTE1"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "FG_COST1"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "MC_CODE2"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "ORDER_SHEET_NO2"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "JOB_NO2"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "FG_MINUTE2"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "COST_PER_MINUTE2"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "FG_COST2"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "MC_CODE3"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "ORDER_SHEET_NO3"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "JOB_NO3"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "FG_MINUTE3"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "COST_PER_MINUTE3"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "FG_COST3"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "MC_CODE4"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "ORDER_SHEET_NO4"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "JOB_NO4"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "FG_MINUTE4"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "COST_PER_MINUTE4"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "FG_COST4"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "MC_CODE5"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "ORDER_SHEET_NO5"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "JOB_NO5"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "FG_MINUTE5"
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "COST_PER_MINUTE5"
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "FG_COST5"
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "TOTAL_FG_COST"
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "DELIVERY_DATE"
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "DELIVERY_DAYS"
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "CUTTING_ISSUE_DATE"
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "OUTSOURCE_COST"
        Me.DataColumn76.DataType = GetType(Decimal)
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "T"
        Me.DataColumn77.DataType = GetType(Decimal)
        '
        'DataColumn78
        '
        Me.DataColumn78.ColumnName = "W"
        Me.DataColumn78.DataType = GetType(Decimal)
        '
        'DataColumn79
        '
        Me.DataColumn79.ColumnName = "L"
        '
        'DataColumn80
        '
        Me.DataColumn80.ColumnName = "PLATING_SPEC"
        '
        'DataColumn81
        '
        Me.DataColumn81.ColumnName = "MC_T"
        Me.DataColumn81.DataType = GetType(Decimal)
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "MC_W"
        Me.DataColumn82.DataType = GetType(Decimal)
        '
        'DataColumn83
        '
        Me.DataColumn83.ColumnName = "MC_L"
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.Appearance.Options.UseFont = True
        Me.BtnExcel.Location = New System.Drawing.Point(874, 31)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(128, 25)
        Me.BtnExcel.TabIndex = 18
        Me.BtnExcel.Text = "EXCEL"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        '
        'BtnClearClosePO
        '
        Me.BtnClearClosePO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClearClosePO.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearClosePO.Appearance.Options.UseFont = True
        Me.BtnClearClosePO.Location = New System.Drawing.Point(874, 58)
        Me.BtnClearClosePO.Name = "BtnClearClosePO"
        Me.BtnClearClosePO.Size = New System.Drawing.Size(128, 25)
        Me.BtnClearClosePO.TabIndex = 19
        Me.BtnClearClosePO.Text = "CLEAR"
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(874, 5)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(128, 25)
        Me.BtnView.TabIndex = 17
        Me.BtnView.Text = "VIEW"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.TbxMatSize)
        Me.PanelControl5.Controls.Add(Me.TbxCommodity)
        Me.PanelControl5.Controls.Add(Me.TbxCustCode)
        Me.PanelControl5.Controls.Add(Me.Label8)
        Me.PanelControl5.Controls.Add(Me.TbxConsignment)
        Me.PanelControl5.Controls.Add(Me.TbxSUPPLIER_PO)
        Me.PanelControl5.Controls.Add(Me.Label6)
        Me.PanelControl5.Controls.Add(Me.Label7)
        Me.PanelControl5.Controls.Add(Me.Label5)
        Me.PanelControl5.Controls.Add(Me.Label4)
        Me.PanelControl5.Controls.Add(Me.Label3)
        Me.PanelControl5.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl5.Controls.Add(Me.Label2)
        Me.PanelControl5.Controls.Add(Me.TbxEndDate)
        Me.PanelControl5.Controls.Add(Me.Label1)
        Me.PanelControl5.Controls.Add(Me.TbxBDate)
        Me.PanelControl5.Controls.Add(Me.Label13)
        Me.PanelControl5.Controls.Add(Me.BtnExcel)
        Me.PanelControl5.Controls.Add(Me.BtnClearClosePO)
        Me.PanelControl5.Controls.Add(Me.BtnView)
        Me.PanelControl5.Location = New System.Drawing.Point(2, 56)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1012, 88)
        Me.PanelControl5.TabIndex = 1
        Me.PanelControl5.Text = "PanelControl5"
        '
        'TbxMatSize
        '
        Me.TbxMatSize.EnterMoveNextControl = True
        Me.TbxMatSize.Location = New System.Drawing.Point(672, 33)
        Me.TbxMatSize.Name = "TbxMatSize"
        Me.TbxMatSize.Size = New System.Drawing.Size(189, 20)
        Me.TbxMatSize.TabIndex = 9
        '
        'TbxCommodity
        '
        Me.TbxCommodity.Location = New System.Drawing.Point(99, 54)
        Me.TbxCommodity.Margin = New System.Windows.Forms.Padding(4)
        Me.TbxCommodity.Name = "TbxCommodity"
        Me.TbxCommodity.size = New System.Drawing.Size(190, 23)
        Me.TbxCommodity.TabIndex = 11
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(99, 28)
        Me.TbxCustCode.Margin = New System.Windows.Forms.Padding(4)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.size = New System.Drawing.Size(190, 23)
        Me.TbxCustCode.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(722, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(146, 17)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "0=All,1=Own,2=Consign"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TbxConsignment
        '
        Me.TbxConsignment.EnterMoveNextControl = True
        Me.TbxConsignment.Location = New System.Drawing.Point(672, 58)
        Me.TbxConsignment.Name = "TbxConsignment"
        Me.TbxConsignment.Properties.Mask.EditMask = "[012]"
        Me.TbxConsignment.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxConsignment.Size = New System.Drawing.Size(44, 20)
        Me.TbxConsignment.TabIndex = 15
        '
        'TbxSUPPLIER_PO
        '
        Me.TbxSUPPLIER_PO.EnterMoveNextControl = True
        Me.TbxSUPPLIER_PO.Location = New System.Drawing.Point(387, 55)
        Me.TbxSUPPLIER_PO.Name = "TbxSUPPLIER_PO"
        Me.TbxSUPPLIER_PO.Size = New System.Drawing.Size(189, 20)
        Me.TbxSUPPLIER_PO.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(581, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Consignment :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(296, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Supplier P/O :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "COMMODITY :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(594, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Mat Size :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(309, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Mat Spec :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(387, 31)
        Me.TbxMatSpec.Margin = New System.Windows.Forms.Padding(4)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.size = New System.Drawing.Size(189, 20)
        Me.TbxMatSpec.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Cust Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TbxEndDate
        '
        Me.TbxEndDate.EnterMoveNextControl = True
        Me.TbxEndDate.Location = New System.Drawing.Point(387, 5)
        Me.TbxEndDate.Name = "TbxEndDate"
        Me.TbxEndDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEndDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEndDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEndDate.Size = New System.Drawing.Size(190, 20)
        Me.TbxEndDate.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(309, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "End Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TbxBDate
        '
        Me.TbxBDate.EnterMoveNextControl = True
        Me.TbxBDate.Location = New System.Drawing.Point(99, 5)
        Me.TbxBDate.Name = "TbxBDate"
        Me.TbxBDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDate.Size = New System.Drawing.Size(189, 20)
        Me.TbxBDate.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Begin Date :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.LabelControl1.Text = "(CSSM001) SALE REPORT (EXCEL)"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 150)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1016, 564)
        Me.PanelControl2.TabIndex = 18
        Me.PanelControl2.Text = "PanelControl2"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1012, 560)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTYPE, Me.colCONSIGN_FLAG, Me.colSUPPLIER_PO_NO, Me.colIN_YEAR, Me.colIN_MONTH, Me.colIN_NO, Me.colMAKER_CODE, Me.colCOMMODITY_CODE, Me.colCUST_CODE, Me.colMAT_NO, Me.colIN_DATE, Me.colMAT_SPEC, Me.colSIZE, Me.colIN_QTY, Me.colIN_WT, Me.colREMAIN_QTY, Me.colREMAIN_WT, Me.colUNIT_PRICE_THB, Me.colPACK_NO, Me.colFG_IN_DATE, Me.colFG_SIZE, Me.colFG_IN_QTY, Me.colFG_IN_WT, Me.colOUT_NO, Me.colST_AREA, Me.colTO_CUST_CODE, Me.colINV_DATE, Me.colCOST_AMT, Me.colPRICE, Me.colINV_AMT, Me.colRAW_PROFIT, Me.colSCRAP_WT, Me.colSCRAP_COST_AMT, Me.colSCRAP_COST_RATE, Me.colSCRAP_SALE_AMT, Me.colCIF, Me.colEXC_RATE, Me.colCONTRACT_NO, Me.colMILL_NO, Me.colOS_DELIVERY_DATE, Me.colCUST_PO_NO, Me.colCUST_REF_NO, Me.colMC_CODE1, Me.colORDER_SHEET_NO1, Me.colJOB_NO1, Me.colFG_MINUTE1, Me.colCOST_PER_MINUTE1, Me.colFG_COST1, Me.colMC_CODE2, Me.colORDER_SHEET_NO2, Me.colJOB_NO2, Me.colFG_MINUTE2, Me.colCOST_PER_MINUTE2, Me.colFG_COST2, Me.colMC_CODE3, Me.colORDER_SHEET_NO3, Me.colJOB_NO3, Me.colFG_MINUTE3, Me.colCOST_PER_MINUTE3, Me.colFG_COST3, Me.colMC_CODE4, Me.colORDER_SHEET_NO4, Me.colJOB_NO4, Me.colFG_MINUTE4, Me.colCOST_PER_MINUTE4, Me.colFG_COST4, Me.colMC_CODE5, Me.colORDER_SHEET_NO5, Me.colJOB_NO5, Me.colFG_MINUTE5, Me.colCOST_PER_MINUTE5, Me.colFG_COST5, Me.colTOTAL_PROCESS_COST, Me.colPO_DELIVERY_DATE, Me.colDELIVERY_DAYS, Me.colCUTTING_ISSUE_DATE, Me.colOUTSOURCE_COST, Me.colT, Me.colW, Me.colL, Me.colPLATING_SPEC, Me.colMC_T, Me.colMC_W, Me.colMC_L, Me.colPRODUCT_TO_SALE_DAYS})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colTYPE
        '
        Me.colTYPE.Caption = "TYPE"
        Me.colTYPE.FieldName = "TYPE"
        Me.colTYPE.Name = "colTYPE"
        Me.colTYPE.Visible = True
        Me.colTYPE.VisibleIndex = 0
        Me.colTYPE.Width = 46
        '
        'colCONSIGN_FLAG
        '
        Me.colCONSIGN_FLAG.Caption = "CONSIGN_FLAG"
        Me.colCONSIGN_FLAG.FieldName = "CONSIGN_FLAG"
        Me.colCONSIGN_FLAG.Name = "colCONSIGN_FLAG"
        Me.colCONSIGN_FLAG.Visible = True
        Me.colCONSIGN_FLAG.VisibleIndex = 1
        Me.colCONSIGN_FLAG.Width = 99
        '
        'colSUPPLIER_PO_NO
        '
        Me.colSUPPLIER_PO_NO.Caption = "SUPPLIER_PO_NO"
        Me.colSUPPLIER_PO_NO.FieldName = "SUPPLIER_PO_NO"
        Me.colSUPPLIER_PO_NO.Name = "colSUPPLIER_PO_NO"
        Me.colSUPPLIER_PO_NO.Visible = True
        Me.colSUPPLIER_PO_NO.VisibleIndex = 2
        Me.colSUPPLIER_PO_NO.Width = 110
        '
        'colIN_YEAR
        '
        Me.colIN_YEAR.Caption = "IN_YEAR"
        Me.colIN_YEAR.FieldName = "IN_YEAR"
        Me.colIN_YEAR.Name = "colIN_YEAR"
        Me.colIN_YEAR.Visible = True
        Me.colIN_YEAR.VisibleIndex = 5
        Me.colIN_YEAR.Width = 65
        '
        'colIN_MONTH
        '
        Me.colIN_MONTH.Caption = "IN_MONTH"
        Me.colIN_MONTH.FieldName = "IN_MONTH"
        Me.colIN_MONTH.Name = "colIN_MONTH"
        Me.colIN_MONTH.Visible = True
        Me.colIN_MONTH.VisibleIndex = 6
        '
        'colIN_NO
        '
        Me.colIN_NO.Caption = "IN_NO"
        Me.colIN_NO.FieldName = "IN_NO"
        Me.colIN_NO.Name = "colIN_NO"
        Me.colIN_NO.Visible = True
        Me.colIN_NO.VisibleIndex = 7
        Me.colIN_NO.Width = 54
        '
        'colMAKER_CODE
        '
        Me.colMAKER_CODE.Caption = "MAKER_CODE"
        Me.colMAKER_CODE.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE.Name = "colMAKER_CODE"
        Me.colMAKER_CODE.Visible = True
        Me.colMAKER_CODE.VisibleIndex = 8
        Me.colMAKER_CODE.Width = 90
        '
        'colCOMMODITY_CODE
        '
        Me.colCOMMODITY_CODE.Caption = "COMMODITY_CODE"
        Me.colCOMMODITY_CODE.FieldName = "COMMODITY_CODE"
        Me.colCOMMODITY_CODE.Name = "colCOMMODITY_CODE"
        Me.colCOMMODITY_CODE.Visible = True
        Me.colCOMMODITY_CODE.VisibleIndex = 9
        Me.colCOMMODITY_CODE.Width = 118
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST_CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 10
        Me.colCUST_CODE.Width = 82
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT_NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 11
        Me.colMAT_NO.Width = 64
        '
        'colIN_DATE
        '
        Me.colIN_DATE.Caption = "IN_DATE"
        Me.colIN_DATE.FieldName = "IN_DATE"
        Me.colIN_DATE.Name = "colIN_DATE"
        Me.colIN_DATE.Visible = True
        Me.colIN_DATE.VisibleIndex = 12
        Me.colIN_DATE.Width = 65
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT_SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 13
        Me.colMAT_SPEC.Width = 74
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 15
        Me.colSIZE.Width = 100
        '
        'colIN_QTY
        '
        Me.colIN_QTY.Caption = "IN_QTY"
        Me.colIN_QTY.FieldName = "IN_QTY"
        Me.colIN_QTY.Name = "colIN_QTY"
        Me.colIN_QTY.Visible = True
        Me.colIN_QTY.VisibleIndex = 19
        Me.colIN_QTY.Width = 59
        '
        'colIN_WT
        '
        Me.colIN_WT.Caption = "IN_WT"
        Me.colIN_WT.FieldName = "IN_WT"
        Me.colIN_WT.Name = "colIN_WT"
        Me.colIN_WT.Visible = True
        Me.colIN_WT.VisibleIndex = 20
        Me.colIN_WT.Width = 55
        '
        'colREMAIN_QTY
        '
        Me.colREMAIN_QTY.Caption = "REMAIN_QTY"
        Me.colREMAIN_QTY.FieldName = "REMAIN_QTY"
        Me.colREMAIN_QTY.Name = "colREMAIN_QTY"
        Me.colREMAIN_QTY.Visible = True
        Me.colREMAIN_QTY.VisibleIndex = 21
        Me.colREMAIN_QTY.Width = 87
        '
        'colREMAIN_WT
        '
        Me.colREMAIN_WT.Caption = "REMAIN_WT"
        Me.colREMAIN_WT.FieldName = "REMAIN_WT"
        Me.colREMAIN_WT.Name = "colREMAIN_WT"
        Me.colREMAIN_WT.Visible = True
        Me.colREMAIN_WT.VisibleIndex = 22
        Me.colREMAIN_WT.Width = 83
        '
        'colUNIT_PRICE_THB
        '
        Me.colUNIT_PRICE_THB.Caption = "UNIT_PRICE_THB"
        Me.colUNIT_PRICE_THB.FieldName = "UNIT_PRICE_THB"
        Me.colUNIT_PRICE_THB.Name = "colUNIT_PRICE_THB"
        Me.colUNIT_PRICE_THB.Visible = True
        Me.colUNIT_PRICE_THB.VisibleIndex = 23
        Me.colUNIT_PRICE_THB.Width = 107
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PACK_NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 24
        Me.colPACK_NO.Width = 69
        '
        'colFG_IN_DATE
        '
        Me.colFG_IN_DATE.Caption = "FG_IN_DATE"
        Me.colFG_IN_DATE.FieldName = "FG_IN_DATE"
        Me.colFG_IN_DATE.Name = "colFG_IN_DATE"
        Me.colFG_IN_DATE.Visible = True
        Me.colFG_IN_DATE.VisibleIndex = 25
        Me.colFG_IN_DATE.Width = 97
        '
        'colFG_SIZE
        '
        Me.colFG_SIZE.Caption = "FG_SIZE"
        Me.colFG_SIZE.FieldName = "FG_SIZE"
        Me.colFG_SIZE.Name = "colFG_SIZE"
        Me.colFG_SIZE.Visible = True
        Me.colFG_SIZE.VisibleIndex = 26
        Me.colFG_SIZE.Width = 63
        '
        'colFG_IN_QTY
        '
        Me.colFG_IN_QTY.Caption = "FG_IN_QTY"
        Me.colFG_IN_QTY.FieldName = "FG_IN_QTY"
        Me.colFG_IN_QTY.Name = "colFG_IN_QTY"
        Me.colFG_IN_QTY.Visible = True
        Me.colFG_IN_QTY.VisibleIndex = 30
        Me.colFG_IN_QTY.Width = 78
        '
        'colFG_IN_WT
        '
        Me.colFG_IN_WT.Caption = "FG_IN_WT"
        Me.colFG_IN_WT.FieldName = "FG_IN_WT"
        Me.colFG_IN_WT.Name = "colFG_IN_WT"
        Me.colFG_IN_WT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colFG_IN_WT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colFG_IN_WT.Visible = True
        Me.colFG_IN_WT.VisibleIndex = 31
        Me.colFG_IN_WT.Width = 74
        '
        'colOUT_NO
        '
        Me.colOUT_NO.Caption = "OUT_NO"
        Me.colOUT_NO.FieldName = "OUT_NO"
        Me.colOUT_NO.Name = "colOUT_NO"
        Me.colOUT_NO.Visible = True
        Me.colOUT_NO.VisibleIndex = 32
        Me.colOUT_NO.Width = 77
        '
        'colST_AREA
        '
        Me.colST_AREA.Caption = "ST AREA"
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 33
        '
        'colTO_CUST_CODE
        '
        Me.colTO_CUST_CODE.Caption = "TO_CUST_CODE"
        Me.colTO_CUST_CODE.FieldName = "TO_CUST_CODE"
        Me.colTO_CUST_CODE.Name = "colTO_CUST_CODE"
        Me.colTO_CUST_CODE.Visible = True
        Me.colTO_CUST_CODE.VisibleIndex = 34
        Me.colTO_CUST_CODE.Width = 102
        '
        'colINV_DATE
        '
        Me.colINV_DATE.Caption = "INV_DATE"
        Me.colINV_DATE.FieldName = "INV_DATE"
        Me.colINV_DATE.Name = "colINV_DATE"
        Me.colINV_DATE.Visible = True
        Me.colINV_DATE.VisibleIndex = 39
        Me.colINV_DATE.Width = 71
        '
        'colCOST_AMT
        '
        Me.colCOST_AMT.Caption = "COST_AMT"
        Me.colCOST_AMT.FieldName = "COST_AMT"
        Me.colCOST_AMT.Name = "colCOST_AMT"
        Me.colCOST_AMT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colCOST_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colCOST_AMT.Visible = True
        Me.colCOST_AMT.VisibleIndex = 41
        Me.colCOST_AMT.Width = 89
        '
        'colPRICE
        '
        Me.colPRICE.Caption = "PRICE"
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 42
        Me.colPRICE.Width = 52
        '
        'colINV_AMT
        '
        Me.colINV_AMT.Caption = "INV_AMT"
        Me.colINV_AMT.FieldName = "INV_AMT"
        Me.colINV_AMT.Name = "colINV_AMT"
        Me.colINV_AMT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colINV_AMT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colINV_AMT.Visible = True
        Me.colINV_AMT.VisibleIndex = 43
        Me.colINV_AMT.Width = 66
        '
        'colRAW_PROFIT
        '
        Me.colRAW_PROFIT.Caption = "RAW_PROFIT"
        Me.colRAW_PROFIT.FieldName = "RAW_PROFIT"
        Me.colRAW_PROFIT.Name = "colRAW_PROFIT"
        Me.colRAW_PROFIT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colRAW_PROFIT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colRAW_PROFIT.Visible = True
        Me.colRAW_PROFIT.VisibleIndex = 44
        Me.colRAW_PROFIT.Width = 102
        '
        'colSCRAP_WT
        '
        Me.colSCRAP_WT.Caption = "SCRAP WT"
        Me.colSCRAP_WT.FieldName = "SCRAP_WT"
        Me.colSCRAP_WT.Name = "colSCRAP_WT"
        Me.colSCRAP_WT.OptionsColumn.AllowEdit = False
        Me.colSCRAP_WT.Visible = True
        Me.colSCRAP_WT.VisibleIndex = 45
        Me.colSCRAP_WT.Width = 77
        '
        'colSCRAP_COST_AMT
        '
        Me.colSCRAP_COST_AMT.Caption = "SCRAP COST AMT"
        Me.colSCRAP_COST_AMT.FieldName = "SCRAP_COST_AMT"
        Me.colSCRAP_COST_AMT.Name = "colSCRAP_COST_AMT"
        Me.colSCRAP_COST_AMT.OptionsColumn.AllowEdit = False
        Me.colSCRAP_COST_AMT.Visible = True
        Me.colSCRAP_COST_AMT.VisibleIndex = 46
        Me.colSCRAP_COST_AMT.Width = 124
        '
        'colSCRAP_COST_RATE
        '
        Me.colSCRAP_COST_RATE.Caption = "SCRAP COST RATE"
        Me.colSCRAP_COST_RATE.FieldName = "SCRAP_COST_RATE"
        Me.colSCRAP_COST_RATE.Name = "colSCRAP_COST_RATE"
        Me.colSCRAP_COST_RATE.OptionsColumn.AllowEdit = False
        Me.colSCRAP_COST_RATE.Visible = True
        Me.colSCRAP_COST_RATE.VisibleIndex = 47
        Me.colSCRAP_COST_RATE.Width = 124
        '
        'colSCRAP_SALE_AMT
        '
        Me.colSCRAP_SALE_AMT.Caption = "SCRAP SALE AMT"
        Me.colSCRAP_SALE_AMT.FieldName = "SCRAP_SALE_AMT"
        Me.colSCRAP_SALE_AMT.Name = "colSCRAP_SALE_AMT"
        Me.colSCRAP_SALE_AMT.OptionsColumn.AllowEdit = False
        Me.colSCRAP_SALE_AMT.Visible = True
        Me.colSCRAP_SALE_AMT.VisibleIndex = 48
        Me.colSCRAP_SALE_AMT.Width = 126
        '
        'colCIF
        '
        Me.colCIF.Caption = "CIF"
        Me.colCIF.FieldName = "CIF"
        Me.colCIF.Name = "colCIF"
        Me.colCIF.Visible = True
        Me.colCIF.VisibleIndex = 49
        '
        'colEXC_RATE
        '
        Me.colEXC_RATE.Caption = "EXC RATE"
        Me.colEXC_RATE.FieldName = "EXC_RATE"
        Me.colEXC_RATE.Name = "colEXC_RATE"
        Me.colEXC_RATE.Visible = True
        Me.colEXC_RATE.VisibleIndex = 50
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "CONTRACT NO"
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.Visible = True
        Me.colCONTRACT_NO.VisibleIndex = 3
        Me.colCONTRACT_NO.Width = 104
        '
        'colMILL_NO
        '
        Me.colMILL_NO.Caption = "MILL NO"
        Me.colMILL_NO.FieldName = "MILL_NO"
        Me.colMILL_NO.Name = "colMILL_NO"
        Me.colMILL_NO.Visible = True
        Me.colMILL_NO.VisibleIndex = 4
        Me.colMILL_NO.Width = 97
        '
        'colOS_DELIVERY_DATE
        '
        Me.colOS_DELIVERY_DATE.Caption = "OS DELIVERY DATE"
        Me.colOS_DELIVERY_DATE.FieldName = "OS_DELIVERY_DATE"
        Me.colOS_DELIVERY_DATE.Name = "colOS_DELIVERY_DATE"
        Me.colOS_DELIVERY_DATE.Visible = True
        Me.colOS_DELIVERY_DATE.VisibleIndex = 35
        Me.colOS_DELIVERY_DATE.Width = 116
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.Caption = "CUST PO NO"
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 51
        '
        'colCUST_REF_NO
        '
        Me.colCUST_REF_NO.Caption = "CUST REF NO"
        Me.colCUST_REF_NO.FieldName = "CUST_REF_NO"
        Me.colCUST_REF_NO.Name = "colCUST_REF_NO"
        Me.colCUST_REF_NO.Visible = True
        Me.colCUST_REF_NO.VisibleIndex = 52
        '
        'colMC_CODE1
        '
        Me.colMC_CODE1.Caption = "MC CODE1"
        Me.colMC_CODE1.FieldName = "MC_CODE1"
        Me.colMC_CODE1.Name = "colMC_CODE1"
        Me.colMC_CODE1.Visible = True
        Me.colMC_CODE1.VisibleIndex = 53
        '
        'colORDER_SHEET_NO1
        '
        Me.colORDER_SHEET_NO1.Caption = "ORDER SHEET NO1"
        Me.colORDER_SHEET_NO1.FieldName = "ORDER_SHEET_NO1"
        Me.colORDER_SHEET_NO1.Name = "colORDER_SHEET_NO1"
        Me.colORDER_SHEET_NO1.Visible = True
        Me.colORDER_SHEET_NO1.VisibleIndex = 54
        '
        'colJOB_NO1
        '
        Me.colJOB_NO1.Caption = "JOB NO1"
        Me.colJOB_NO1.FieldName = "JOB_NO1"
        Me.colJOB_NO1.Name = "colJOB_NO1"
        Me.colJOB_NO1.Visible = True
        Me.colJOB_NO1.VisibleIndex = 55
        '
        'colFG_MINUTE1
        '
        Me.colFG_MINUTE1.Caption = "FG MINUTE1"
        Me.colFG_MINUTE1.FieldName = "FG_MINUTE1"
        Me.colFG_MINUTE1.Name = "colFG_MINUTE1"
        Me.colFG_MINUTE1.Visible = True
        Me.colFG_MINUTE1.VisibleIndex = 56
        '
        'colCOST_PER_MINUTE1
        '
        Me.colCOST_PER_MINUTE1.Caption = "COST PER MINUTE1"
        Me.colCOST_PER_MINUTE1.FieldName = "COST_PER_MINUTE1"
        Me.colCOST_PER_MINUTE1.Name = "colCOST_PER_MINUTE1"
        Me.colCOST_PER_MINUTE1.Visible = True
        Me.colCOST_PER_MINUTE1.VisibleIndex = 57
        '
        'colFG_COST1
        '
        Me.colFG_COST1.Caption = "FG COST1"
        Me.colFG_COST1.FieldName = "FG_COST1"
        Me.colFG_COST1.Name = "colFG_COST1"
        Me.colFG_COST1.Visible = True
        Me.colFG_COST1.VisibleIndex = 58
        '
        'colMC_CODE2
        '
        Me.colMC_CODE2.Caption = "MC CODE2"
        Me.colMC_CODE2.FieldName = "MC_CODE2"
        Me.colMC_CODE2.Name = "colMC_CODE2"
        Me.colMC_CODE2.Visible = True
        Me.colMC_CODE2.VisibleIndex = 59
        '
        'colORDER_SHEET_NO2
        '
        Me.colORDER_SHEET_NO2.Caption = "ORDER SHEET NO2"
        Me.colORDER_SHEET_NO2.FieldName = "ORDER_SHEET_NO2"
        Me.colORDER_SHEET_NO2.Name = "colORDER_SHEET_NO2"
        Me.colORDER_SHEET_NO2.Visible = True
        Me.colORDER_SHEET_NO2.VisibleIndex = 60
        '
        'colJOB_NO2
        '
        Me.colJOB_NO2.Caption = "JOB NO2"
        Me.colJOB_NO2.FieldName = "JOB_NO2"
        Me.colJOB_NO2.Name = "colJOB_NO2"
        Me.colJOB_NO2.Visible = True
        Me.colJOB_NO2.VisibleIndex = 61
        '
        'colFG_MINUTE2
        '
        Me.colFG_MINUTE2.Caption = "FG MINUTE2"
        Me.colFG_MINUTE2.FieldName = "FG_MINUTE2"
        Me.colFG_MINUTE2.Name = "colFG_MINUTE2"
        Me.colFG_MINUTE2.Visible = True
        Me.colFG_MINUTE2.VisibleIndex = 62
        '
        'colCOST_PER_MINUTE2
        '
        Me.colCOST_PER_MINUTE2.Caption = "COST PER MINUTE2"
        Me.colCOST_PER_MINUTE2.FieldName = "COST_PER_MINUTE2"
        Me.colCOST_PER_MINUTE2.Name = "colCOST_PER_MINUTE2"
        Me.colCOST_PER_MINUTE2.Visible = True
        Me.colCOST_PER_MINUTE2.VisibleIndex = 63
        '
        'colFG_COST2
        '
        Me.colFG_COST2.Caption = "FG COST2"
        Me.colFG_COST2.FieldName = "FG_COST2"
        Me.colFG_COST2.Name = "colFG_COST2"
        Me.colFG_COST2.Visible = True
        Me.colFG_COST2.VisibleIndex = 64
        '
        'colMC_CODE3
        '
        Me.colMC_CODE3.Caption = "MC CODE3"
        Me.colMC_CODE3.FieldName = "MC_CODE3"
        Me.colMC_CODE3.Name = "colMC_CODE3"
        Me.colMC_CODE3.Visible = True
        Me.colMC_CODE3.VisibleIndex = 65
        '
        'colORDER_SHEET_NO3
        '
        Me.colORDER_SHEET_NO3.Caption = "ORDER SHEET NO3"
        Me.colORDER_SHEET_NO3.FieldName = "ORDER_SHEET_NO3"
        Me.colORDER_SHEET_NO3.Name = "colORDER_SHEET_NO3"
        Me.colORDER_SHEET_NO3.Visible = True
        Me.colORDER_SHEET_NO3.VisibleIndex = 66
        '
        'colJOB_NO3
        '
        Me.colJOB_NO3.Caption = "JOB NO3"
        Me.colJOB_NO3.FieldName = "JOB_NO3"
        Me.colJOB_NO3.Name = "colJOB_NO3"
        Me.colJOB_NO3.Visible = True
        Me.colJOB_NO3.VisibleIndex = 67
        '
        'colFG_MINUTE3
        '
        Me.colFG_MINUTE3.Caption = "FG MINUTE3"
        Me.colFG_MINUTE3.FieldName = "FG_MINUTE3"
        Me.colFG_MINUTE3.Name = "colFG_MINUTE3"
        Me.colFG_MINUTE3.Visible = True
        Me.colFG_MINUTE3.VisibleIndex = 68
        '
        'colCOST_PER_MINUTE3
        '
        Me.colCOST_PER_MINUTE3.Caption = "COST PER MINUTE3"
        Me.colCOST_PER_MINUTE3.FieldName = "COST_PER_MINUTE3"
        Me.colCOST_PER_MINUTE3.Name = "colCOST_PER_MINUTE3"
        Me.colCOST_PER_MINUTE3.Visible = True
        Me.colCOST_PER_MINUTE3.VisibleIndex = 69
        '
        'colFG_COST3
        '
        Me.colFG_COST3.Caption = "FG COST3"
        Me.colFG_COST3.FieldName = "FG_COST3"
        Me.colFG_COST3.Name = "colFG_COST3"
        Me.colFG_COST3.Visible = True
        Me.colFG_COST3.VisibleIndex = 70
        '
        'colMC_CODE4
        '
        Me.colMC_CODE4.Caption = "MC CODE4"
        Me.colMC_CODE4.FieldName = "MC_CODE4"
        Me.colMC_CODE4.Name = "colMC_CODE4"
        Me.colMC_CODE4.Visible = True
        Me.colMC_CODE4.VisibleIndex = 71
        '
        'colORDER_SHEET_NO4
        '
        Me.colORDER_SHEET_NO4.Caption = "ORDER SHEET NO4"
        Me.colORDER_SHEET_NO4.FieldName = "ORDER_SHEET_NO4"
        Me.colORDER_SHEET_NO4.Name = "colORDER_SHEET_NO4"
        Me.colORDER_SHEET_NO4.Visible = True
        Me.colORDER_SHEET_NO4.VisibleIndex = 72
        '
        'colJOB_NO4
        '
        Me.colJOB_NO4.Caption = "JOB NO4"
        Me.colJOB_NO4.FieldName = "JOB_NO4"
        Me.colJOB_NO4.Name = "colJOB_NO4"
        Me.colJOB_NO4.Visible = True
        Me.colJOB_NO4.VisibleIndex = 73
        '
        'colFG_MINUTE4
        '
        Me.colFG_MINUTE4.Caption = "FG MINUTE4"
        Me.colFG_MINUTE4.FieldName = "FG_MINUTE4"
        Me.colFG_MINUTE4.Name = "colFG_MINUTE4"
        Me.colFG_MINUTE4.Visible = True
        Me.colFG_MINUTE4.VisibleIndex = 74
        '
        'colCOST_PER_MINUTE4
        '
        Me.colCOST_PER_MINUTE4.Caption = "COST PER MINUTE4"
        Me.colCOST_PER_MINUTE4.FieldName = "COST_PER_MINUTE4"
        Me.colCOST_PER_MINUTE4.Name = "colCOST_PER_MINUTE4"
        Me.colCOST_PER_MINUTE4.Visible = True
        Me.colCOST_PER_MINUTE4.VisibleIndex = 75
        '
        'colFG_COST4
        '
        Me.colFG_COST4.Caption = "FG COST4"
        Me.colFG_COST4.FieldName = "FG_COST4"
        Me.colFG_COST4.Name = "colFG_COST4"
        Me.colFG_COST4.Visible = True
        Me.colFG_COST4.VisibleIndex = 76
        '
        'colMC_CODE5
        '
        Me.colMC_CODE5.Caption = "MC CODE5"
        Me.colMC_CODE5.FieldName = "MC_CODE5"
        Me.colMC_CODE5.Name = "colMC_CODE5"
        Me.colMC_CODE5.Visible = True
        Me.colMC_CODE5.VisibleIndex = 77
        '
        'colORDER_SHEET_NO5
        '
        Me.colORDER_SHEET_NO5.Caption = "ORDER SHEET NO5"
        Me.colORDER_SHEET_NO5.FieldName = "ORDER_SHEET_NO5"
        Me.colORDER_SHEET_NO5.Name = "colORDER_SHEET_NO5"
        Me.colORDER_SHEET_NO5.Visible = True
        Me.colORDER_SHEET_NO5.VisibleIndex = 78
        '
        'colJOB_NO5
        '
        Me.colJOB_NO5.Caption = "JOB NO5"
        Me.colJOB_NO5.FieldName = "JOB_NO5"
        Me.colJOB_NO5.Name = "colJOB_NO5"
        Me.colJOB_NO5.Visible = True
        Me.colJOB_NO5.VisibleIndex = 79
        '
        'colFG_MINUTE5
        '
        Me.colFG_MINUTE5.Caption = "FG MINUTE5"
        Me.colFG_MINUTE5.FieldName = "FG_MINUTE5"
        Me.colFG_MINUTE5.Name = "colFG_MINUTE5"
        Me.colFG_MINUTE5.Visible = True
        Me.colFG_MINUTE5.VisibleIndex = 80
        '
        'colCOST_PER_MINUTE5
        '
        Me.colCOST_PER_MINUTE5.Caption = "COST PER MINUTE5"
        Me.colCOST_PER_MINUTE5.FieldName = "COST_PER_MINUTE5"
        Me.colCOST_PER_MINUTE5.Name = "colCOST_PER_MINUTE5"
        Me.colCOST_PER_MINUTE5.Visible = True
        Me.colCOST_PER_MINUTE5.VisibleIndex = 81
        '
        'colFG_COST5
        '
        Me.colFG_COST5.Caption = "FG COST5"
        Me.colFG_COST5.FieldName = "FG_COST5"
        Me.colFG_COST5.Name = "colFG_COST5"
        Me.colFG_COST5.Visible = True
        Me.colFG_COST5.VisibleIndex = 82
        '
        'colTOTAL_PROCESS_COST
        '
        Me.colTOTAL_PROCESS_COST.Caption = "TOTAL PROCESS COST"
        Me.colTOTAL_PROCESS_COST.FieldName = "TOTAL_FG_COST"
        Me.colTOTAL_PROCESS_COST.Name = "colTOTAL_PROCESS_COST"
        Me.colTOTAL_PROCESS_COST.Visible = True
        Me.colTOTAL_PROCESS_COST.VisibleIndex = 83
        '
        'colPO_DELIVERY_DATE
        '
        Me.colPO_DELIVERY_DATE.Caption = "PO DELIVERY DATE"
        Me.colPO_DELIVERY_DATE.FieldName = "DELIVERY_DATE"
        Me.colPO_DELIVERY_DATE.Name = "colPO_DELIVERY_DATE"
        Me.colPO_DELIVERY_DATE.Visible = True
        Me.colPO_DELIVERY_DATE.VisibleIndex = 37
        Me.colPO_DELIVERY_DATE.Width = 95
        '
        'colDELIVERY_DAYS
        '
        Me.colDELIVERY_DAYS.Caption = "DELIVERY DAYS"
        Me.colDELIVERY_DAYS.FieldName = "DELIVERY_DAYS"
        Me.colDELIVERY_DAYS.Name = "colDELIVERY_DAYS"
        Me.colDELIVERY_DAYS.Visible = True
        Me.colDELIVERY_DAYS.VisibleIndex = 38
        '
        'colCUTTING_ISSUE_DATE
        '
        Me.colCUTTING_ISSUE_DATE.Caption = "CUTTING ISSUE DATE"
        Me.colCUTTING_ISSUE_DATE.FieldName = "CUTTING_ISSUE_DATE"
        Me.colCUTTING_ISSUE_DATE.Name = "colCUTTING_ISSUE_DATE"
        Me.colCUTTING_ISSUE_DATE.Visible = True
        Me.colCUTTING_ISSUE_DATE.VisibleIndex = 36
        Me.colCUTTING_ISSUE_DATE.Width = 107
        '
        'colOUTSOURCE_COST
        '
        Me.colOUTSOURCE_COST.Caption = "OUTSOURCE COST"
        Me.colOUTSOURCE_COST.FieldName = "OUTSOURCE_COST"
        Me.colOUTSOURCE_COST.Name = "colOUTSOURCE_COST"
        Me.colOUTSOURCE_COST.Visible = True
        Me.colOUTSOURCE_COST.VisibleIndex = 40
        Me.colOUTSOURCE_COST.Width = 138
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 27
        Me.colT.Width = 33
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 28
        Me.colW.Width = 38
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 29
        Me.colL.Width = 43
        '
        'colPLATING_SPEC
        '
        Me.colPLATING_SPEC.Caption = "PLATING_SPEC"
        Me.colPLATING_SPEC.FieldName = "PLATING_SPEC"
        Me.colPLATING_SPEC.Name = "colPLATING_SPEC"
        Me.colPLATING_SPEC.Visible = True
        Me.colPLATING_SPEC.VisibleIndex = 14
        Me.colPLATING_SPEC.Width = 95
        '
        'colMC_T
        '
        Me.colMC_T.Caption = "T"
        Me.colMC_T.FieldName = "MC_T"
        Me.colMC_T.Name = "colMC_T"
        Me.colMC_T.Visible = True
        Me.colMC_T.VisibleIndex = 16
        Me.colMC_T.Width = 41
        '
        'colMC_W
        '
        Me.colMC_W.Caption = "W"
        Me.colMC_W.FieldName = "MC_W"
        Me.colMC_W.Name = "colMC_W"
        Me.colMC_W.Visible = True
        Me.colMC_W.VisibleIndex = 17
        Me.colMC_W.Width = 48
        '
        'colMC_L
        '
        Me.colMC_L.Caption = "L"
        Me.colMC_L.FieldName = "MC_L"
        Me.colMC_L.Name = "colMC_L"
        Me.colMC_L.Visible = True
        Me.colMC_L.VisibleIndex = 18
        Me.colMC_L.Width = 48
        '
        'DataColumn84
        '
        Me.DataColumn84.ColumnName = "PRODUCT_TO_SALE_DAYS"
        Me.DataColumn84.DataType = GetType(Integer)
        '
        'colPRODUCT_TO_SALE_DAYS
        '
        Me.colPRODUCT_TO_SALE_DAYS.Caption = "PRODUCT TO SALE_DAYS"
        Me.colPRODUCT_TO_SALE_DAYS.FieldName = "PRODUCT_TO_SALE_DAYS"
        Me.colPRODUCT_TO_SALE_DAYS.Name = "colPRODUCT_TO_SALE_DAYS"
        Me.colPRODUCT_TO_SALE_DAYS.Visible = True
        Me.colPRODUCT_TO_SALE_DAYS.VisibleIndex = 84
        Me.colPRODUCT_TO_SALE_DAYS.Width = 107
        '
        'CSSM001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSSM001"
        Me.Text = "CSSM001"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxConsignment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSUPPLIER_PO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
