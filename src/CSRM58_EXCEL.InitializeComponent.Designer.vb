Partial Class CSRM58_EXCEL
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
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
        Me.DataColumn84 = New System.Data.DataColumn
        Me.DataColumn85 = New System.Data.DataColumn
        Me.DataColumn86 = New System.Data.DataColumn
        Me.DataColumn87 = New System.Data.DataColumn
        Me.DataColumn88 = New System.Data.DataColumn
        Me.DataColumn89 = New System.Data.DataColumn
        Me.DataColumn90 = New System.Data.DataColumn
        Me.DataColumn91 = New System.Data.DataColumn
        Me.DataColumn92 = New System.Data.DataColumn
        Me.DataColumn93 = New System.Data.DataColumn
        Me.DataColumn94 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMC_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_MACHINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_MAT_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colROHS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMILL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colITEM1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPAKC_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_REF_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRESULT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUB_COIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWIDTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_TO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colI_DELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONSIGNEE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUP_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUBCON_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_COIL_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK_MIN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK_MINUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK_PLUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH_PLUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH_MINUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH_MIN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_LENGTH_PLUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_LENGTH_MINUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_LENGTH_MIN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_LENGTH_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_CROSS_PLUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_CROSS_MINUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_CROSS_MIN = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_CROSS_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_BURR_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_CAMBER_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WAVE_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWAVE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_FLATNESS_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFLATNESS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINSPECTION_REMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMICROMETER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVERNIER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDIAL_GAUGE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOTHER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINSPECTION_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_MAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINSPECTION_USER_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCHECK_MC_USER_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKNIFE_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKNIFE_PLUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKNIFE_MINUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCLEARANCE_CENTER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINGER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colKNIFE_USER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCLEARANCE_SIDE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxEDATE = New DevExpress.XtraEditors.TextEdit
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GTbxPartCode = New FenvoRix.TextBoxWithSearch
        Me.GTbxCustomer = New FenvoRix.TextBoxWithSearch
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.DataColumn95 = New System.Data.DataColumn
        Me.colKNIFE_SET = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(1058, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSRM58)  CUTTING MEASUREMENT DATA EXCEL"
        '
        'BtnExport
        '
        Me.BtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnExport.Location = New System.Drawing.Point(825, 7)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(113, 30)
        Me.BtnExport.TabIndex = 2
        Me.BtnExport.Text = "Export (Excel)"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.GridControl1)
        Me.PanelControl4.Location = New System.Drawing.Point(0, 104)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1062, 506)
        Me.PanelControl4.TabIndex = 11
        Me.PanelControl4.Text = "PanelControl4"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1058, 502)
        Me.GridControl1.TabIndex = 14
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84, Me.DataColumn85, Me.DataColumn86, Me.DataColumn87, Me.DataColumn88, Me.DataColumn89, Me.DataColumn90, Me.DataColumn91, Me.DataColumn92, Me.DataColumn93, Me.DataColumn94, Me.DataColumn95})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "JOB_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ITEM"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "PAKC_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "CUST_PO_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "CUST_REF_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "SIZE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "QTY"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "WT"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "EYE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "RESULT_TYPE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "REMARK"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "MAT_NO"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "SUB_COIL_NO"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "CUT_L"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "CUT_W"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "WIDTH"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "COIL_WT"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "DELIVERY_TO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "I_DELIVERY_DATE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "CONSIGNEE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "SUP_NAME"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "SUBCON_FLAG"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "RUN_NO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "PART_CODE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "ACTUAL_COIL_WT"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "RUN_ORDER"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "CUT_ORDER"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "LIMIT_THICK_PLUS"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "LIMIT_THICK_MINUS"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "LIMIT_THICK_MIN"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "LIMIT_THICK_MAX"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "LIMIT_WIDTH_PLUS"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "LIMIT_WIDTH_MINUS"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "LIMIT_WIDTH_MIN"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "LIMIT_WIDTH_MAX"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "LIMIT_LENGTH_PLUS"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "LIMIT_LENGTH_MINUS"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "LIMIT_LENGTH_MIN"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "LIMIT_LENGTH_MAX"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "LIMIT_CROSS_PLUS"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "LIMIT_CROSS_MINUS"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "LIMIT_CROSS_MIN"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "LIMIT_CROSS_MAX"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "LIMIT_BURR_MAX"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "LIMIT_CAMBER_MAX"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "LIMIT_WAVE_MAX"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "LIMIT_FLATNESS_MAX"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "W1"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "W2"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "T1"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "T2"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "B1"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "B2"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "L1"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "L2"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "P1"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "P2"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "OD"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "ID"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "C1"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "C2"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "BURR"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "WAVE"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "FLATNESS"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "OK"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "NG"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "SP"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "INSPECTION_REMARK"
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "MICROMETER"
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "VERNIER"
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "DIAL_GAUGE"
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "OTHER"
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "MC_SIZE"
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "CUT_MACHINE"
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "CUST_CODE"
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "PALLETE_NO"
        '
        'DataColumn78
        '
        Me.DataColumn78.ColumnName = "COIL_NO"
        '
        'DataColumn79
        '
        Me.DataColumn79.ColumnName = "MAT_SPEC"
        '
        'DataColumn80
        '
        Me.DataColumn80.ColumnName = "ACTUAL_MAT_WT"
        '
        'DataColumn81
        '
        Me.DataColumn81.ColumnName = "ROHS"
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "MILL_NO"
        '
        'DataColumn83
        '
        Me.DataColumn83.ColumnName = "INSPECTION_DATE"
        '
        'DataColumn84
        '
        Me.DataColumn84.ColumnName = "ACTUAL_MAT_SIZE"
        '
        'DataColumn85
        '
        Me.DataColumn85.ColumnName = "CHECK_MC_USER_ID"
        '
        'DataColumn86
        '
        Me.DataColumn86.ColumnName = "INSPECTION_USER_ID"
        '
        'DataColumn87
        '
        Me.DataColumn87.ColumnName = "KNIFE_SIZE"
        '
        'DataColumn88
        '
        Me.DataColumn88.ColumnName = "KNIFE_PLUS"
        '
        'DataColumn89
        '
        Me.DataColumn89.ColumnName = "KNIFE_MINUS"
        '
        'DataColumn90
        '
        Me.DataColumn90.ColumnName = "CLEARANCE_CENTER"
        '
        'DataColumn91
        '
        Me.DataColumn91.ColumnName = "CLEARANCE_SIDE"
        '
        'DataColumn92
        '
        Me.DataColumn92.ColumnName = "FINGER"
        '
        'DataColumn93
        '
        Me.DataColumn93.ColumnName = "PROCESS"
        '
        'DataColumn94
        '
        Me.DataColumn94.ColumnName = "KNIFE_USER"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colCUST_CODE, Me.colMAT_NO, Me.colPALLETE_NO, Me.colMC_SIZE, Me.colCUT_MACHINE, Me.colACTUAL_MAT_WT, Me.colMAT_SPEC, Me.colROHS, Me.colMILL_NO, Me.colCOIL_NO, Me.colITEM1, Me.colPAKC_NO, Me.colCUST_PO_NO, Me.colCUST_REF_NO, Me.colSIZE, Me.colQTY, Me.colWT, Me.colRESULT_TYPE, Me.colSUB_COIL_NO, Me.colWIDTH, Me.colDELIVERY_TO, Me.colI_DELIVERY_DATE, Me.colCONSIGNEE, Me.colSUP_NAME, Me.colSUBCON_FLAG, Me.colPART_CODE, Me.colACTUAL_COIL_WT, Me.colLIMIT_THICK_MAX, Me.colLIMIT_THICK_MIN, Me.colLIMIT_THICK_MINUS, Me.colLIMIT_THICK_PLUS, Me.colT1, Me.colT2, Me.colLIMIT_WIDTH_PLUS, Me.colLIMIT_WIDTH_MINUS, Me.colLIMIT_WIDTH_MIN, Me.colLIMIT_WIDTH_MAX, Me.colW1, Me.colW2, Me.colLIMIT_LENGTH_PLUS, Me.colLIMIT_LENGTH_MINUS, Me.colLIMIT_LENGTH_MIN, Me.colLIMIT_LENGTH_MAX, Me.colL1, Me.colL2, Me.colLIMIT_CROSS_PLUS, Me.colLIMIT_CROSS_MINUS, Me.colLIMIT_CROSS_MIN, Me.colLIMIT_CROSS_MAX, Me.colP1, Me.colP2, Me.colLIMIT_BURR_MAX, Me.colB1, Me.colB2, Me.colLIMIT_CAMBER_MAX, Me.colC1, Me.colC2, Me.colLIMIT_WAVE_MAX, Me.colWAVE, Me.colLIMIT_FLATNESS_MAX, Me.colFLATNESS, Me.colOK, Me.colNG, Me.colSP, Me.colINSPECTION_REMARK, Me.colMICROMETER, Me.colVERNIER, Me.colDIAL_GAUGE, Me.colOTHER, Me.colINSPECTION_DATE, Me.colACTUAL_MAT_SIZE, Me.colINSPECTION_USER_ID, Me.colCHECK_MC_USER_ID, Me.colKNIFE_SIZE, Me.colKNIFE_PLUS, Me.colKNIFE_MINUS, Me.colCLEARANCE_CENTER, Me.colFINGER, Me.colPROCESS, Me.colKNIFE_USER, Me.colCLEARANCE_SIDE, Me.colKNIFE_SET})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 0
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB_NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 1
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST_CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 2
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT_NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 3
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.Caption = "PALLETE_NO"
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 4
        '
        'colMC_SIZE
        '
        Me.colMC_SIZE.Caption = "MC_SIZE"
        Me.colMC_SIZE.FieldName = "MC_SIZE"
        Me.colMC_SIZE.Name = "colMC_SIZE"
        Me.colMC_SIZE.Visible = True
        Me.colMC_SIZE.VisibleIndex = 5
        '
        'colCUT_MACHINE
        '
        Me.colCUT_MACHINE.Caption = "CUT_MACHINE"
        Me.colCUT_MACHINE.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE.Name = "colCUT_MACHINE"
        Me.colCUT_MACHINE.Visible = True
        Me.colCUT_MACHINE.VisibleIndex = 6
        '
        'colACTUAL_MAT_WT
        '
        Me.colACTUAL_MAT_WT.Caption = "ACTUAL_MAT_WT"
        Me.colACTUAL_MAT_WT.FieldName = "ACTUAL_MAT_WT"
        Me.colACTUAL_MAT_WT.Name = "colACTUAL_MAT_WT"
        Me.colACTUAL_MAT_WT.Visible = True
        Me.colACTUAL_MAT_WT.VisibleIndex = 7
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT_SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 8
        '
        'colROHS
        '
        Me.colROHS.Caption = "ROHS"
        Me.colROHS.FieldName = "ROHS"
        Me.colROHS.Name = "colROHS"
        Me.colROHS.Visible = True
        Me.colROHS.VisibleIndex = 9
        '
        'colMILL_NO
        '
        Me.colMILL_NO.Caption = "MILL_NO"
        Me.colMILL_NO.FieldName = "MILL_NO"
        Me.colMILL_NO.Name = "colMILL_NO"
        Me.colMILL_NO.Visible = True
        Me.colMILL_NO.VisibleIndex = 10
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "COIL_NO"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 11
        '
        'colITEM1
        '
        Me.colITEM1.Caption = "ITEM"
        Me.colITEM1.FieldName = "ITEM"
        Me.colITEM1.Name = "colITEM1"
        Me.colITEM1.Visible = True
        Me.colITEM1.VisibleIndex = 12
        '
        'colPAKC_NO
        '
        Me.colPAKC_NO.Caption = "PAKC_NO"
        Me.colPAKC_NO.FieldName = "PAKC_NO"
        Me.colPAKC_NO.Name = "colPAKC_NO"
        Me.colPAKC_NO.Visible = True
        Me.colPAKC_NO.VisibleIndex = 13
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.Caption = "CUST_PO_NO"
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 14
        '
        'colCUST_REF_NO
        '
        Me.colCUST_REF_NO.Caption = "CUST_REF_NO"
        Me.colCUST_REF_NO.FieldName = "CUST_REF_NO"
        Me.colCUST_REF_NO.Name = "colCUST_REF_NO"
        Me.colCUST_REF_NO.Visible = True
        Me.colCUST_REF_NO.VisibleIndex = 15
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 16
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 17
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 18
        '
        'colRESULT_TYPE
        '
        Me.colRESULT_TYPE.Caption = "RESULT_TYPE"
        Me.colRESULT_TYPE.FieldName = "RESULT_TYPE"
        Me.colRESULT_TYPE.Name = "colRESULT_TYPE"
        Me.colRESULT_TYPE.Visible = True
        Me.colRESULT_TYPE.VisibleIndex = 19
        '
        'colSUB_COIL_NO
        '
        Me.colSUB_COIL_NO.Caption = "SUB_COIL_NO"
        Me.colSUB_COIL_NO.FieldName = "SUB_COIL_NO"
        Me.colSUB_COIL_NO.Name = "colSUB_COIL_NO"
        Me.colSUB_COIL_NO.Visible = True
        Me.colSUB_COIL_NO.VisibleIndex = 20
        '
        'colWIDTH
        '
        Me.colWIDTH.Caption = "WIDTH"
        Me.colWIDTH.FieldName = "WIDTH"
        Me.colWIDTH.Name = "colWIDTH"
        Me.colWIDTH.Visible = True
        Me.colWIDTH.VisibleIndex = 21
        '
        'colDELIVERY_TO
        '
        Me.colDELIVERY_TO.Caption = "DELIVERY_TO"
        Me.colDELIVERY_TO.FieldName = "DELIVERY_TO"
        Me.colDELIVERY_TO.Name = "colDELIVERY_TO"
        Me.colDELIVERY_TO.Visible = True
        Me.colDELIVERY_TO.VisibleIndex = 22
        '
        'colI_DELIVERY_DATE
        '
        Me.colI_DELIVERY_DATE.Caption = "I_DELIVERY_DATE"
        Me.colI_DELIVERY_DATE.FieldName = "I_DELIVERY_DATE"
        Me.colI_DELIVERY_DATE.Name = "colI_DELIVERY_DATE"
        Me.colI_DELIVERY_DATE.Visible = True
        Me.colI_DELIVERY_DATE.VisibleIndex = 23
        '
        'colCONSIGNEE
        '
        Me.colCONSIGNEE.Caption = "CONSIGNEE"
        Me.colCONSIGNEE.FieldName = "CONSIGNEE"
        Me.colCONSIGNEE.Name = "colCONSIGNEE"
        Me.colCONSIGNEE.Visible = True
        Me.colCONSIGNEE.VisibleIndex = 24
        '
        'colSUP_NAME
        '
        Me.colSUP_NAME.Caption = "SUP_NAME"
        Me.colSUP_NAME.FieldName = "SUP_NAME"
        Me.colSUP_NAME.Name = "colSUP_NAME"
        Me.colSUP_NAME.Visible = True
        Me.colSUP_NAME.VisibleIndex = 25
        '
        'colSUBCON_FLAG
        '
        Me.colSUBCON_FLAG.Caption = "SUBCON_FLAG"
        Me.colSUBCON_FLAG.FieldName = "SUBCON_FLAG"
        Me.colSUBCON_FLAG.Name = "colSUBCON_FLAG"
        Me.colSUBCON_FLAG.Visible = True
        Me.colSUBCON_FLAG.VisibleIndex = 26
        '
        'colPART_CODE
        '
        Me.colPART_CODE.Caption = "PART_CODE"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 27
        '
        'colACTUAL_COIL_WT
        '
        Me.colACTUAL_COIL_WT.Caption = "ACTUAL_COIL_WT"
        Me.colACTUAL_COIL_WT.FieldName = "ACTUAL_COIL_WT"
        Me.colACTUAL_COIL_WT.Name = "colACTUAL_COIL_WT"
        Me.colACTUAL_COIL_WT.Visible = True
        Me.colACTUAL_COIL_WT.VisibleIndex = 28
        '
        'colLIMIT_THICK_MAX
        '
        Me.colLIMIT_THICK_MAX.Caption = "LIMIT_THICK_MAX"
        Me.colLIMIT_THICK_MAX.FieldName = "LIMIT_THICK_MAX"
        Me.colLIMIT_THICK_MAX.Name = "colLIMIT_THICK_MAX"
        Me.colLIMIT_THICK_MAX.Visible = True
        Me.colLIMIT_THICK_MAX.VisibleIndex = 33
        '
        'colLIMIT_THICK_MIN
        '
        Me.colLIMIT_THICK_MIN.Caption = "LIMIT_THICK_MIN"
        Me.colLIMIT_THICK_MIN.FieldName = "LIMIT_THICK_MIN"
        Me.colLIMIT_THICK_MIN.Name = "colLIMIT_THICK_MIN"
        Me.colLIMIT_THICK_MIN.Visible = True
        Me.colLIMIT_THICK_MIN.VisibleIndex = 34
        '
        'colLIMIT_THICK_MINUS
        '
        Me.colLIMIT_THICK_MINUS.Caption = "LIMIT_THICK_MINUS"
        Me.colLIMIT_THICK_MINUS.FieldName = "LIMIT_THICK_MINUS"
        Me.colLIMIT_THICK_MINUS.Name = "colLIMIT_THICK_MINUS"
        Me.colLIMIT_THICK_MINUS.Visible = True
        Me.colLIMIT_THICK_MINUS.VisibleIndex = 35
        '
        'colLIMIT_THICK_PLUS
        '
        Me.colLIMIT_THICK_PLUS.Caption = "LIMIT_THICK_PLUS"
        Me.colLIMIT_THICK_PLUS.FieldName = "LIMIT_THICK_PLUS"
        Me.colLIMIT_THICK_PLUS.Name = "colLIMIT_THICK_PLUS"
        Me.colLIMIT_THICK_PLUS.Visible = True
        Me.colLIMIT_THICK_PLUS.VisibleIndex = 29
        '
        'colT1
        '
        Me.colT1.Caption = "T1"
        Me.colT1.FieldName = "T1"
        Me.colT1.Name = "colT1"
        Me.colT1.Visible = True
        Me.colT1.VisibleIndex = 32
        '
        'colT2
        '
        Me.colT2.Caption = "T2"
        Me.colT2.FieldName = "T2"
        Me.colT2.Name = "colT2"
        Me.colT2.Visible = True
        Me.colT2.VisibleIndex = 31
        '
        'colLIMIT_WIDTH_PLUS
        '
        Me.colLIMIT_WIDTH_PLUS.Caption = "LIMIT_WIDTH_PLUS"
        Me.colLIMIT_WIDTH_PLUS.FieldName = "LIMIT_WIDTH_PLUS"
        Me.colLIMIT_WIDTH_PLUS.Name = "colLIMIT_WIDTH_PLUS"
        Me.colLIMIT_WIDTH_PLUS.Visible = True
        Me.colLIMIT_WIDTH_PLUS.VisibleIndex = 30
        '
        'colLIMIT_WIDTH_MINUS
        '
        Me.colLIMIT_WIDTH_MINUS.Caption = "LIMIT_WIDTH_MINUS"
        Me.colLIMIT_WIDTH_MINUS.FieldName = "LIMIT_WIDTH_MINUS"
        Me.colLIMIT_WIDTH_MINUS.Name = "colLIMIT_WIDTH_MINUS"
        Me.colLIMIT_WIDTH_MINUS.Visible = True
        Me.colLIMIT_WIDTH_MINUS.VisibleIndex = 36
        '
        'colLIMIT_WIDTH_MIN
        '
        Me.colLIMIT_WIDTH_MIN.Caption = "LIMIT_WIDTH_MIN"
        Me.colLIMIT_WIDTH_MIN.FieldName = "LIMIT_WIDTH_MIN"
        Me.colLIMIT_WIDTH_MIN.Name = "colLIMIT_WIDTH_MIN"
        Me.colLIMIT_WIDTH_MIN.Visible = True
        Me.colLIMIT_WIDTH_MIN.VisibleIndex = 37
        '
        'colLIMIT_WIDTH_MAX
        '
        Me.colLIMIT_WIDTH_MAX.Caption = "LIMIT_WIDTH_MAX"
        Me.colLIMIT_WIDTH_MAX.FieldName = "LIMIT_WIDTH_MAX"
        Me.colLIMIT_WIDTH_MAX.Name = "colLIMIT_WIDTH_MAX"
        Me.colLIMIT_WIDTH_MAX.Visible = True
        Me.colLIMIT_WIDTH_MAX.VisibleIndex = 41
        '
        'colW1
        '
        Me.colW1.Caption = "W1"
        Me.colW1.FieldName = "W1"
        Me.colW1.Name = "colW1"
        Me.colW1.Visible = True
        Me.colW1.VisibleIndex = 38
        '
        'colW2
        '
        Me.colW2.Caption = "W2"
        Me.colW2.FieldName = "W2"
        Me.colW2.Name = "colW2"
        Me.colW2.Visible = True
        Me.colW2.VisibleIndex = 39
        '
        'colLIMIT_LENGTH_PLUS
        '
        Me.colLIMIT_LENGTH_PLUS.Caption = "LIMIT_LENGTH_PLUS"
        Me.colLIMIT_LENGTH_PLUS.FieldName = "LIMIT_LENGTH_PLUS"
        Me.colLIMIT_LENGTH_PLUS.Name = "colLIMIT_LENGTH_PLUS"
        Me.colLIMIT_LENGTH_PLUS.Visible = True
        Me.colLIMIT_LENGTH_PLUS.VisibleIndex = 40
        '
        'colLIMIT_LENGTH_MINUS
        '
        Me.colLIMIT_LENGTH_MINUS.Caption = "LIMIT_LENGTH_MINUS"
        Me.colLIMIT_LENGTH_MINUS.FieldName = "LIMIT_LENGTH_MINUS"
        Me.colLIMIT_LENGTH_MINUS.Name = "colLIMIT_LENGTH_MINUS"
        Me.colLIMIT_LENGTH_MINUS.Visible = True
        Me.colLIMIT_LENGTH_MINUS.VisibleIndex = 42
        '
        'colLIMIT_LENGTH_MIN
        '
        Me.colLIMIT_LENGTH_MIN.Caption = "LIMIT_LENGTH_MIN"
        Me.colLIMIT_LENGTH_MIN.FieldName = "LIMIT_LENGTH_MIN"
        Me.colLIMIT_LENGTH_MIN.Name = "colLIMIT_LENGTH_MIN"
        Me.colLIMIT_LENGTH_MIN.Visible = True
        Me.colLIMIT_LENGTH_MIN.VisibleIndex = 43
        '
        'colLIMIT_LENGTH_MAX
        '
        Me.colLIMIT_LENGTH_MAX.Caption = "LIMIT_LENGTH_MAX"
        Me.colLIMIT_LENGTH_MAX.FieldName = "LIMIT_LENGTH_MAX"
        Me.colLIMIT_LENGTH_MAX.Name = "colLIMIT_LENGTH_MAX"
        Me.colLIMIT_LENGTH_MAX.Visible = True
        Me.colLIMIT_LENGTH_MAX.VisibleIndex = 45
        '
        'colL1
        '
        Me.colL1.Caption = "L1"
        Me.colL1.FieldName = "L1"
        Me.colL1.Name = "colL1"
        Me.colL1.Visible = True
        Me.colL1.VisibleIndex = 44
        '
        'colL2
        '
        Me.colL2.Caption = "L2"
        Me.colL2.FieldName = "L2"
        Me.colL2.Name = "colL2"
        Me.colL2.Visible = True
        Me.colL2.VisibleIndex = 46
        '
        'colLIMIT_CROSS_PLUS
        '
        Me.colLIMIT_CROSS_PLUS.Caption = "LIMIT_CROSS_PLUS"
        Me.colLIMIT_CROSS_PLUS.FieldName = "LIMIT_CROSS_PLUS"
        Me.colLIMIT_CROSS_PLUS.Name = "colLIMIT_CROSS_PLUS"
        Me.colLIMIT_CROSS_PLUS.Visible = True
        Me.colLIMIT_CROSS_PLUS.VisibleIndex = 50
        '
        'colLIMIT_CROSS_MINUS
        '
        Me.colLIMIT_CROSS_MINUS.Caption = "LIMIT_CROSS_MINUS"
        Me.colLIMIT_CROSS_MINUS.FieldName = "LIMIT_CROSS_MINUS"
        Me.colLIMIT_CROSS_MINUS.Name = "colLIMIT_CROSS_MINUS"
        Me.colLIMIT_CROSS_MINUS.Visible = True
        Me.colLIMIT_CROSS_MINUS.VisibleIndex = 47
        '
        'colLIMIT_CROSS_MIN
        '
        Me.colLIMIT_CROSS_MIN.Caption = "LIMIT_CROSS_MIN"
        Me.colLIMIT_CROSS_MIN.FieldName = "LIMIT_CROSS_MIN"
        Me.colLIMIT_CROSS_MIN.Name = "colLIMIT_CROSS_MIN"
        Me.colLIMIT_CROSS_MIN.Visible = True
        Me.colLIMIT_CROSS_MIN.VisibleIndex = 48
        '
        'colLIMIT_CROSS_MAX
        '
        Me.colLIMIT_CROSS_MAX.Caption = "LIMIT_CROSS_MAX"
        Me.colLIMIT_CROSS_MAX.FieldName = "LIMIT_CROSS_MAX"
        Me.colLIMIT_CROSS_MAX.Name = "colLIMIT_CROSS_MAX"
        Me.colLIMIT_CROSS_MAX.Visible = True
        Me.colLIMIT_CROSS_MAX.VisibleIndex = 49
        '
        'colP1
        '
        Me.colP1.Caption = "P1"
        Me.colP1.FieldName = "P1"
        Me.colP1.Name = "colP1"
        Me.colP1.Visible = True
        Me.colP1.VisibleIndex = 53
        '
        'colP2
        '
        Me.colP2.Caption = "P2"
        Me.colP2.FieldName = "P2"
        Me.colP2.Name = "colP2"
        Me.colP2.Visible = True
        Me.colP2.VisibleIndex = 51
        '
        'colLIMIT_BURR_MAX
        '
        Me.colLIMIT_BURR_MAX.Caption = "LIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX.FieldName = "LIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX.Name = "colLIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX.Visible = True
        Me.colLIMIT_BURR_MAX.VisibleIndex = 52
        '
        'colB1
        '
        Me.colB1.Caption = "B1"
        Me.colB1.FieldName = "B1"
        Me.colB1.Name = "colB1"
        Me.colB1.Visible = True
        Me.colB1.VisibleIndex = 54
        '
        'colB2
        '
        Me.colB2.Caption = "B2"
        Me.colB2.FieldName = "B2"
        Me.colB2.Name = "colB2"
        Me.colB2.Visible = True
        Me.colB2.VisibleIndex = 56
        '
        'colLIMIT_CAMBER_MAX
        '
        Me.colLIMIT_CAMBER_MAX.Caption = "LIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX.FieldName = "LIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX.Name = "colLIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX.Visible = True
        Me.colLIMIT_CAMBER_MAX.VisibleIndex = 55
        '
        'colC1
        '
        Me.colC1.Caption = "C1"
        Me.colC1.FieldName = "C1"
        Me.colC1.Name = "colC1"
        Me.colC1.Visible = True
        Me.colC1.VisibleIndex = 57
        '
        'colC2
        '
        Me.colC2.Caption = "C2"
        Me.colC2.FieldName = "C2"
        Me.colC2.Name = "colC2"
        Me.colC2.Visible = True
        Me.colC2.VisibleIndex = 58
        '
        'colLIMIT_WAVE_MAX
        '
        Me.colLIMIT_WAVE_MAX.Caption = "LIMIT_WAVE_MAX"
        Me.colLIMIT_WAVE_MAX.FieldName = "LIMIT_WAVE_MAX"
        Me.colLIMIT_WAVE_MAX.Name = "colLIMIT_WAVE_MAX"
        Me.colLIMIT_WAVE_MAX.Visible = True
        Me.colLIMIT_WAVE_MAX.VisibleIndex = 59
        '
        'colWAVE
        '
        Me.colWAVE.Caption = "WAVE"
        Me.colWAVE.FieldName = "WAVE"
        Me.colWAVE.Name = "colWAVE"
        Me.colWAVE.Visible = True
        Me.colWAVE.VisibleIndex = 60
        '
        'colLIMIT_FLATNESS_MAX
        '
        Me.colLIMIT_FLATNESS_MAX.Caption = "LIMIT_FLATNESS_MAX"
        Me.colLIMIT_FLATNESS_MAX.FieldName = "LIMIT_FLATNESS_MAX"
        Me.colLIMIT_FLATNESS_MAX.Name = "colLIMIT_FLATNESS_MAX"
        Me.colLIMIT_FLATNESS_MAX.Visible = True
        Me.colLIMIT_FLATNESS_MAX.VisibleIndex = 61
        '
        'colFLATNESS
        '
        Me.colFLATNESS.Caption = "FLATNESS"
        Me.colFLATNESS.FieldName = "FLATNESS"
        Me.colFLATNESS.Name = "colFLATNESS"
        Me.colFLATNESS.Visible = True
        Me.colFLATNESS.VisibleIndex = 62
        '
        'colOK
        '
        Me.colOK.Caption = "OK"
        Me.colOK.FieldName = "OK"
        Me.colOK.Name = "colOK"
        Me.colOK.Visible = True
        Me.colOK.VisibleIndex = 64
        '
        'colNG
        '
        Me.colNG.Caption = "NG"
        Me.colNG.FieldName = "NG"
        Me.colNG.Name = "colNG"
        Me.colNG.Visible = True
        Me.colNG.VisibleIndex = 63
        '
        'colSP
        '
        Me.colSP.Caption = "SP"
        Me.colSP.FieldName = "SP"
        Me.colSP.Name = "colSP"
        Me.colSP.Visible = True
        Me.colSP.VisibleIndex = 65
        '
        'colINSPECTION_REMARK
        '
        Me.colINSPECTION_REMARK.Caption = "INSPECTION_REMARK"
        Me.colINSPECTION_REMARK.FieldName = "INSPECTION_REMARK"
        Me.colINSPECTION_REMARK.Name = "colINSPECTION_REMARK"
        Me.colINSPECTION_REMARK.Visible = True
        Me.colINSPECTION_REMARK.VisibleIndex = 66
        '
        'colMICROMETER
        '
        Me.colMICROMETER.Caption = "MICROMETER"
        Me.colMICROMETER.FieldName = "MICROMETER"
        Me.colMICROMETER.Name = "colMICROMETER"
        Me.colMICROMETER.Visible = True
        Me.colMICROMETER.VisibleIndex = 67
        '
        'colVERNIER
        '
        Me.colVERNIER.Caption = "VERNIER"
        Me.colVERNIER.FieldName = "VERNIER"
        Me.colVERNIER.Name = "colVERNIER"
        Me.colVERNIER.Visible = True
        Me.colVERNIER.VisibleIndex = 68
        '
        'colDIAL_GAUGE
        '
        Me.colDIAL_GAUGE.Caption = "DIAL_GAUGE"
        Me.colDIAL_GAUGE.FieldName = "DIAL_GAUGE"
        Me.colDIAL_GAUGE.Name = "colDIAL_GAUGE"
        Me.colDIAL_GAUGE.Visible = True
        Me.colDIAL_GAUGE.VisibleIndex = 69
        '
        'colOTHER
        '
        Me.colOTHER.Caption = "OTHER"
        Me.colOTHER.FieldName = "OTHER"
        Me.colOTHER.Name = "colOTHER"
        Me.colOTHER.Visible = True
        Me.colOTHER.VisibleIndex = 70
        '
        'colINSPECTION_DATE
        '
        Me.colINSPECTION_DATE.Caption = "INSPECTION_DATE"
        Me.colINSPECTION_DATE.FieldName = "INSPECTION_DATE"
        Me.colINSPECTION_DATE.Name = "colINSPECTION_DATE"
        Me.colINSPECTION_DATE.Visible = True
        Me.colINSPECTION_DATE.VisibleIndex = 71
        '
        'colACTUAL_MAT_SIZE
        '
        Me.colACTUAL_MAT_SIZE.Caption = "ACTUAL_MAT_SIZE"
        Me.colACTUAL_MAT_SIZE.FieldName = "ACTUAL_MAT_SIZE"
        Me.colACTUAL_MAT_SIZE.Name = "colACTUAL_MAT_SIZE"
        Me.colACTUAL_MAT_SIZE.Visible = True
        Me.colACTUAL_MAT_SIZE.VisibleIndex = 72
        '
        'colINSPECTION_USER_ID
        '
        Me.colINSPECTION_USER_ID.Caption = "INSPECTION_USER_ID"
        Me.colINSPECTION_USER_ID.FieldName = "INSPECTION_USER_ID"
        Me.colINSPECTION_USER_ID.Name = "colINSPECTION_USER_ID"
        Me.colINSPECTION_USER_ID.Visible = True
        Me.colINSPECTION_USER_ID.VisibleIndex = 73
        '
        'colCHECK_MC_USER_ID
        '
        Me.colCHECK_MC_USER_ID.Caption = "CHECK_MC_USER_ID"
        Me.colCHECK_MC_USER_ID.FieldName = "CHECK_MC_USER_ID"
        Me.colCHECK_MC_USER_ID.Name = "colCHECK_MC_USER_ID"
        Me.colCHECK_MC_USER_ID.Visible = True
        Me.colCHECK_MC_USER_ID.VisibleIndex = 74
        '
        'colKNIFE_SIZE
        '
        Me.colKNIFE_SIZE.Caption = "Knife Size"
        Me.colKNIFE_SIZE.FieldName = "KNIFE_SIZE"
        Me.colKNIFE_SIZE.Name = "colKNIFE_SIZE"
        Me.colKNIFE_SIZE.Visible = True
        Me.colKNIFE_SIZE.VisibleIndex = 75
        '
        'colKNIFE_PLUS
        '
        Me.colKNIFE_PLUS.Caption = "Knife Plus"
        Me.colKNIFE_PLUS.FieldName = "KNIFE_PLUS"
        Me.colKNIFE_PLUS.Name = "colKNIFE_PLUS"
        Me.colKNIFE_PLUS.Visible = True
        Me.colKNIFE_PLUS.VisibleIndex = 76
        '
        'colKNIFE_MINUS
        '
        Me.colKNIFE_MINUS.Caption = "Knife Minus"
        Me.colKNIFE_MINUS.FieldName = "KNIFE_MINUS"
        Me.colKNIFE_MINUS.Name = "colKNIFE_MINUS"
        Me.colKNIFE_MINUS.Visible = True
        Me.colKNIFE_MINUS.VisibleIndex = 77
        '
        'colCLEARANCE_CENTER
        '
        Me.colCLEARANCE_CENTER.Caption = "Clearance Center"
        Me.colCLEARANCE_CENTER.FieldName = "CLEARANCE_CENTER"
        Me.colCLEARANCE_CENTER.Name = "colCLEARANCE_CENTER"
        Me.colCLEARANCE_CENTER.Visible = True
        Me.colCLEARANCE_CENTER.VisibleIndex = 78
        Me.colCLEARANCE_CENTER.Width = 110
        '
        'colFINGER
        '
        Me.colFINGER.Caption = "Finger"
        Me.colFINGER.FieldName = "FINGER"
        Me.colFINGER.Name = "colFINGER"
        Me.colFINGER.Visible = True
        Me.colFINGER.VisibleIndex = 80
        Me.colFINGER.Width = 90
        '
        'colPROCESS
        '
        Me.colPROCESS.Caption = "Process"
        Me.colPROCESS.FieldName = "PROCESS"
        Me.colPROCESS.Name = "colPROCESS"
        Me.colPROCESS.Visible = True
        Me.colPROCESS.VisibleIndex = 81
        '
        'colKNIFE_USER
        '
        Me.colKNIFE_USER.Caption = "Knife User"
        Me.colKNIFE_USER.FieldName = "KNIFE_USER"
        Me.colKNIFE_USER.Name = "colKNIFE_USER"
        Me.colKNIFE_USER.Visible = True
        Me.colKNIFE_USER.VisibleIndex = 82
        '
        'colCLEARANCE_SIDE
        '
        Me.colCLEARANCE_SIDE.Caption = "Clearance Side"
        Me.colCLEARANCE_SIDE.FieldName = "CLEARANCE_SIDE"
        Me.colCLEARANCE_SIDE.Name = "colCLEARANCE_SIDE"
        Me.colCLEARANCE_SIDE.Visible = True
        Me.colCLEARANCE_SIDE.VisibleIndex = 79
        Me.colCLEARANCE_SIDE.Width = 100
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(11, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 17)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxEDATE
        '
        Me.TbxEDATE.EnterMoveNextControl = True
        Me.TbxEDATE.Location = New System.Drawing.Point(165, 12)
        Me.TbxEDATE.Name = "TbxEDATE"
        Me.TbxEDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxEDATE.TabIndex = 3
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnSearch.Location = New System.Drawing.Point(729, 7)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(90, 30)
        Me.BtnSearch.TabIndex = 1
        Me.BtnSearch.Text = "Search"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(944, 7)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(96, 30)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "Clear"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.BtnExport)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1060, 50)
        Me.PanelControl2.TabIndex = 10
        Me.PanelControl2.Text = "PanelControl2"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GTbxPartCode)
        Me.PanelControl3.Controls.Add(Me.GTbxCustomer)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.TbxEDATE)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxBDATE)
        Me.PanelControl3.Location = New System.Drawing.Point(5, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(718, 41)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GTbxPartCode
        '
        Me.GTbxPartCode.Location = New System.Drawing.Point(377, 12)
        Me.GTbxPartCode.Name = "GTbxPartCode"
        Me.GTbxPartCode.Size = New System.Drawing.Size(100, 20)
        Me.GTbxPartCode.TabIndex = 8
        '
        'GTbxCustomer
        '
        Me.GTbxCustomer.Location = New System.Drawing.Point(591, 12)
        Me.GTbxCustomer.Name = "GTbxCustomer"
        Me.GTbxCustomer.Size = New System.Drawing.Size(100, 20)
        Me.GTbxCustomer.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(516, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Cust Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(302, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Part Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBDATE
        '
        Me.TbxBDATE.EnterMoveNextControl = True
        Me.TbxBDATE.Location = New System.Drawing.Point(57, 12)
        Me.TbxBDATE.Name = "TbxBDATE"
        Me.TbxBDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxBDATE.TabIndex = 2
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
        Me.PanelControl1.Size = New System.Drawing.Size(1062, 50)
        Me.PanelControl1.TabIndex = 9
        Me.PanelControl1.Text = "PanelControl1"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'DataColumn95
        '
        Me.DataColumn95.ColumnName = "KNIFE_SET"
        '
        'colKNIFE_SET
        '
        Me.colKNIFE_SET.Caption = "Knife Set"
        Me.colKNIFE_SET.FieldName = "KNIFE_SET"
        Me.colKNIFE_SET.Name = "colKNIFE_SET"
        Me.colKNIFE_SET.Visible = True
        Me.colKNIFE_SET.VisibleIndex = 83
        '
        'CSRM58_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 610)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSRM58_EXCEL"
        Me.Text = "CSRM58_EXCEL"
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
