<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSPM_EXCEL2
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colACTUAL_CUT_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_MACHINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOP_END_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSHIFT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSLIT_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTARGET_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_SETTING1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_SETTING1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSETTING1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_SETTING2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_SETTING2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSETTING2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_SETTING3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_SETTING3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSETTING3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_SETTING4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_SETTING4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSETTING4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_SETTING5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_SETTING5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSETTING5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSETTING_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_RUNNING1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_RUNNING1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRUNNING_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_BREAK9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_BREAK9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBREAKDOWN_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWEIGHT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNUSER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_MINUTE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTART_PACKING1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINISH_PACKING1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACKING_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOTHER_REASON = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFG_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRUNNING_MINUTE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSETTING_MINUTE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOY_ABV = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxEDATE = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.DataColumn83 = New System.Data.DataColumn
        Me.colPACKING_MINUTE = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.GridControl1)
        Me.PanelControl4.Location = New System.Drawing.Point(0, 104)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1062, 506)
        Me.PanelControl4.TabIndex = 8
        Me.PanelControl4.Text = "PanelControl4"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ACTUAL_CUT_DATE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "JOB_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "CUT_MACHINE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MAKER_CODE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_SPEC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "FG_QTY"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "FG_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "SCRAP_QTY"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "SCRAP_WT"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "TOP_END_WT"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "TYPE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "SHIFT"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "REMARK"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "SLIT_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "TARGET_TIME"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "START_SETTING1"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "FINISH_SETTING1"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "SETTING1"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "START_SETTING2"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "FINISH_SETTING2"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "SETTING2"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "START_SETTING3"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "FINISH_SETTING3"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "SETTING3"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "START_SETTING4"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "FINISH_SETTING4"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "SETTING4"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "START_SETTING5"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "FINISH_SETTING5"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "SETTING5"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "SETTING_TIME"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "START_RUNNING1"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "FINISH_RUNNING1"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "RUNNING_TIME"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "START_BREAK1"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "FINISH_BREAK1"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "BREAKDOWN1"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "FINISH_BREAK2"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "BREAKDOWN2"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "START_BREAK3"
        '
        'DataColumn44
        '
        Me.DataColumn44.ColumnName = "FINISH_BREAK3"
        '
        'DataColumn45
        '
        Me.DataColumn45.ColumnName = "BREAKDOWN3"
        '
        'DataColumn46
        '
        Me.DataColumn46.ColumnName = "START_BREAK4"
        '
        'DataColumn47
        '
        Me.DataColumn47.ColumnName = "FINISH_BREAK4"
        '
        'DataColumn48
        '
        Me.DataColumn48.ColumnName = "BREAKDOWN4"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "START_BREAK5"
        '
        'DataColumn50
        '
        Me.DataColumn50.ColumnName = "FINISH_BREAK5"
        '
        'DataColumn51
        '
        Me.DataColumn51.ColumnName = "BREAKDOWN5"
        '
        'DataColumn52
        '
        Me.DataColumn52.ColumnName = "START_BREAK6"
        '
        'DataColumn53
        '
        Me.DataColumn53.ColumnName = "FINISH_BREAK6"
        '
        'DataColumn54
        '
        Me.DataColumn54.ColumnName = "BREAKDOWN6"
        '
        'DataColumn55
        '
        Me.DataColumn55.ColumnName = "START_BREAK7"
        '
        'DataColumn56
        '
        Me.DataColumn56.ColumnName = "FINISH_BREAK7"
        '
        'DataColumn57
        '
        Me.DataColumn57.ColumnName = "BREAKDOWN7"
        '
        'DataColumn58
        '
        Me.DataColumn58.ColumnName = "START_BREAK8"
        '
        'DataColumn59
        '
        Me.DataColumn59.ColumnName = "FINISH_BREAK8"
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "BREAKDOWN8"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "START_BREAK9"
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "FINISH_BREAK9"
        '
        'DataColumn63
        '
        Me.DataColumn63.ColumnName = "BREAKDOWN9"
        '
        'DataColumn64
        '
        Me.DataColumn64.ColumnName = "BREAKDOWN_TIME"
        '
        'DataColumn65
        '
        Me.DataColumn65.ColumnName = "ACTUAL_TIME"
        '
        'DataColumn66
        '
        Me.DataColumn66.ColumnName = "CUST_CODE"
        '
        'DataColumn67
        '
        Me.DataColumn67.ColumnName = "COIL_NO"
        '
        'DataColumn68
        '
        Me.DataColumn68.ColumnName = "WEIGHT"
        '
        'DataColumn69
        '
        Me.DataColumn69.ColumnName = "MAT_SIZE"
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "ALLOY"
        '
        'DataColumn71
        '
        Me.DataColumn71.ColumnName = "NUSER"
        '
        'DataColumn72
        '
        Me.DataColumn72.ColumnName = "QTY"
        '
        'DataColumn73
        '
        Me.DataColumn73.ColumnName = "ACTUAL_MINUTE"
        Me.DataColumn73.DataType = GetType(Integer)
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "START_PACKING1"
        '
        'DataColumn75
        '
        Me.DataColumn75.ColumnName = "FINISH_PACKING1"
        '
        'DataColumn76
        '
        Me.DataColumn76.ColumnName = "PACKING_TIME"
        '
        'DataColumn77
        '
        Me.DataColumn77.ColumnName = "OTHER_REASON"
        '
        'DataColumn78
        '
        Me.DataColumn78.ColumnName = "FG_SIZE"
        '
        'DataColumn79
        '
        Me.DataColumn79.ColumnName = "MAT_WT"
        '
        'DataColumn80
        '
        Me.DataColumn80.ColumnName = "ALLOY_ABV"
        '
        'DataColumn81
        '
        Me.DataColumn81.ColumnName = "SETTING_MINUTE"
        Me.DataColumn81.DataType = GetType(Integer)
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "RUNNING_MINUTE"
        Me.DataColumn82.DataType = GetType(Integer)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colACTUAL_CUT_DATE, Me.colMAT_NO, Me.colMAT_WT, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colCUT_MACHINE, Me.colMAKER_CODE, Me.colMAT_SPEC, Me.colSIZE, Me.colFG_QTY, Me.colFG_WT, Me.colSCRAP_QTY, Me.colSCRAP_WT, Me.colTOP_END_WT, Me.colTYPE, Me.colSHIFT, Me.colREMARK, Me.colSLIT_DATE, Me.colTARGET_TIME, Me.colSTART_SETTING1, Me.colFINISH_SETTING1, Me.colSETTING1, Me.colSTART_SETTING2, Me.colFINISH_SETTING2, Me.colSETTING2, Me.colSTART_SETTING3, Me.colFINISH_SETTING3, Me.colSETTING3, Me.colSTART_SETTING4, Me.colFINISH_SETTING4, Me.colSETTING4, Me.colSTART_SETTING5, Me.colFINISH_SETTING5, Me.colSETTING5, Me.colSETTING_TIME, Me.colSTART_RUNNING1, Me.colFINISH_RUNNING1, Me.colRUNNING_TIME, Me.colSTART_BREAK1, Me.colFINISH_BREAK1, Me.colBREAKDOWN1, Me.colFINISH_BREAK2, Me.colBREAKDOWN2, Me.colSTART_BREAK3, Me.colFINISH_BREAK3, Me.colBREAKDOWN3, Me.colSTART_BREAK4, Me.colFINISH_BREAK4, Me.colBREAKDOWN4, Me.colSTART_BREAK5, Me.colFINISH_BREAK5, Me.colBREAKDOWN5, Me.colSTART_BREAK6, Me.colFINISH_BREAK6, Me.colBREAKDOWN6, Me.colSTART_BREAK7, Me.colFINISH_BREAK7, Me.colBREAKDOWN7, Me.colSTART_BREAK8, Me.colFINISH_BREAK8, Me.colBREAKDOWN8, Me.colSTART_BREAK9, Me.colFINISH_BREAK9, Me.colBREAKDOWN9, Me.colBREAKDOWN_TIME, Me.colACTUAL_TIME, Me.colCUST_CODE, Me.colCOIL_NO, Me.colWEIGHT, Me.colMAT_SIZE, Me.colALLOY, Me.colNUSER, Me.colQTY, Me.colACTUAL_MINUTE, Me.colSTART_PACKING1, Me.colFINISH_PACKING1, Me.colPACKING_TIME, Me.colOTHER_REASON, Me.colFG_SIZE, Me.colRUNNING_MINUTE, Me.colSETTING_MINUTE, Me.colPACKING_MINUTE, Me.colALLOY_ABV})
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
        'colACTUAL_CUT_DATE
        '
        Me.colACTUAL_CUT_DATE.Caption = "ACTUAL CUT DATE"
        Me.colACTUAL_CUT_DATE.FieldName = "ACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.Name = "colACTUAL_CUT_DATE"
        Me.colACTUAL_CUT_DATE.Visible = True
        Me.colACTUAL_CUT_DATE.VisibleIndex = 0
        Me.colACTUAL_CUT_DATE.Width = 114
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 1
        Me.colMAT_NO.Width = 102
        '
        'colMAT_WT
        '
        Me.colMAT_WT.Caption = "MAT WT"
        Me.colMAT_WT.FieldName = "MAT_WT"
        Me.colMAT_WT.Name = "colMAT_WT"
        Me.colMAT_WT.Visible = True
        Me.colMAT_WT.VisibleIndex = 3
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 4
        Me.colORDER_SHEET_NO.Width = 120
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 5
        Me.colJOB_NO.Width = 61
        '
        'colCUT_MACHINE
        '
        Me.colCUT_MACHINE.Caption = "CUT MACHINE"
        Me.colCUT_MACHINE.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE.Name = "colCUT_MACHINE"
        Me.colCUT_MACHINE.Visible = True
        Me.colCUT_MACHINE.VisibleIndex = 6
        Me.colCUT_MACHINE.Width = 93
        '
        'colMAKER_CODE
        '
        Me.colMAKER_CODE.Caption = "MAKER CODE"
        Me.colMAKER_CODE.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE.Name = "colMAKER_CODE"
        Me.colMAKER_CODE.Visible = True
        Me.colMAKER_CODE.VisibleIndex = 7
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 8
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 9
        '
        'colFG_QTY
        '
        Me.colFG_QTY.Caption = "FG QTY"
        Me.colFG_QTY.FieldName = "FG_QTY"
        Me.colFG_QTY.Name = "colFG_QTY"
        Me.colFG_QTY.Visible = True
        Me.colFG_QTY.VisibleIndex = 11
        '
        'colFG_WT
        '
        Me.colFG_WT.Caption = "FG WT"
        Me.colFG_WT.FieldName = "FG_WT"
        Me.colFG_WT.Name = "colFG_WT"
        Me.colFG_WT.Visible = True
        Me.colFG_WT.VisibleIndex = 12
        '
        'colSCRAP_QTY
        '
        Me.colSCRAP_QTY.Caption = "SCRAP QTY"
        Me.colSCRAP_QTY.FieldName = "SCRAP_QTY"
        Me.colSCRAP_QTY.Name = "colSCRAP_QTY"
        Me.colSCRAP_QTY.Visible = True
        Me.colSCRAP_QTY.VisibleIndex = 13
        '
        'colSCRAP_WT
        '
        Me.colSCRAP_WT.Caption = "SCRAP WT"
        Me.colSCRAP_WT.FieldName = "SCRAP_WT"
        Me.colSCRAP_WT.Name = "colSCRAP_WT"
        Me.colSCRAP_WT.Visible = True
        Me.colSCRAP_WT.VisibleIndex = 14
        '
        'colTOP_END_WT
        '
        Me.colTOP_END_WT.Caption = "TOP END WT"
        Me.colTOP_END_WT.FieldName = "TOP_END_WT"
        Me.colTOP_END_WT.Name = "colTOP_END_WT"
        Me.colTOP_END_WT.Visible = True
        Me.colTOP_END_WT.VisibleIndex = 15
        '
        'colTYPE
        '
        Me.colTYPE.Caption = "TYPE"
        Me.colTYPE.FieldName = "TYPE"
        Me.colTYPE.Name = "colTYPE"
        Me.colTYPE.Visible = True
        Me.colTYPE.VisibleIndex = 16
        '
        'colSHIFT
        '
        Me.colSHIFT.Caption = "SHIFT"
        Me.colSHIFT.FieldName = "SHIFT"
        Me.colSHIFT.Name = "colSHIFT"
        Me.colSHIFT.Visible = True
        Me.colSHIFT.VisibleIndex = 17
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 18
        '
        'colSLIT_DATE
        '
        Me.colSLIT_DATE.Caption = "SLIT DATE"
        Me.colSLIT_DATE.FieldName = "SLIT_DATE"
        Me.colSLIT_DATE.Name = "colSLIT_DATE"
        Me.colSLIT_DATE.Visible = True
        Me.colSLIT_DATE.VisibleIndex = 19
        '
        'colTARGET_TIME
        '
        Me.colTARGET_TIME.Caption = "TARGET TIME"
        Me.colTARGET_TIME.FieldName = "TARGET_TIME"
        Me.colTARGET_TIME.Name = "colTARGET_TIME"
        Me.colTARGET_TIME.Visible = True
        Me.colTARGET_TIME.VisibleIndex = 20
        '
        'colSTART_SETTING1
        '
        Me.colSTART_SETTING1.Caption = "START SETTING1"
        Me.colSTART_SETTING1.FieldName = "START_SETTING1"
        Me.colSTART_SETTING1.Name = "colSTART_SETTING1"
        Me.colSTART_SETTING1.Visible = True
        Me.colSTART_SETTING1.VisibleIndex = 21
        '
        'colFINISH_SETTING1
        '
        Me.colFINISH_SETTING1.Caption = "FINISH SETTING1"
        Me.colFINISH_SETTING1.FieldName = "FINISH_SETTING1"
        Me.colFINISH_SETTING1.Name = "colFINISH_SETTING1"
        Me.colFINISH_SETTING1.Visible = True
        Me.colFINISH_SETTING1.VisibleIndex = 22
        '
        'colSETTING1
        '
        Me.colSETTING1.Caption = "SETTING1"
        Me.colSETTING1.FieldName = "SETTING1"
        Me.colSETTING1.Name = "colSETTING1"
        Me.colSETTING1.Visible = True
        Me.colSETTING1.VisibleIndex = 23
        '
        'colSTART_SETTING2
        '
        Me.colSTART_SETTING2.Caption = "START SETTING2"
        Me.colSTART_SETTING2.FieldName = "START_SETTING2"
        Me.colSTART_SETTING2.Name = "colSTART_SETTING2"
        Me.colSTART_SETTING2.Visible = True
        Me.colSTART_SETTING2.VisibleIndex = 24
        '
        'colFINISH_SETTING2
        '
        Me.colFINISH_SETTING2.Caption = "FINISH SETTING2"
        Me.colFINISH_SETTING2.FieldName = "FINISH_SETTING2"
        Me.colFINISH_SETTING2.Name = "colFINISH_SETTING2"
        Me.colFINISH_SETTING2.Visible = True
        Me.colFINISH_SETTING2.VisibleIndex = 25
        '
        'colSETTING2
        '
        Me.colSETTING2.Caption = "SETTING2"
        Me.colSETTING2.FieldName = "SETTING2"
        Me.colSETTING2.Name = "colSETTING2"
        Me.colSETTING2.Visible = True
        Me.colSETTING2.VisibleIndex = 26
        '
        'colSTART_SETTING3
        '
        Me.colSTART_SETTING3.Caption = "START SETTING3"
        Me.colSTART_SETTING3.FieldName = "START_SETTING3"
        Me.colSTART_SETTING3.Name = "colSTART_SETTING3"
        Me.colSTART_SETTING3.Visible = True
        Me.colSTART_SETTING3.VisibleIndex = 27
        '
        'colFINISH_SETTING3
        '
        Me.colFINISH_SETTING3.Caption = "FINISH SETTING3"
        Me.colFINISH_SETTING3.FieldName = "FINISH_SETTING3"
        Me.colFINISH_SETTING3.Name = "colFINISH_SETTING3"
        Me.colFINISH_SETTING3.Visible = True
        Me.colFINISH_SETTING3.VisibleIndex = 28
        '
        'colSETTING3
        '
        Me.colSETTING3.Caption = "SETTING3"
        Me.colSETTING3.FieldName = "SETTING3"
        Me.colSETTING3.Name = "colSETTING3"
        Me.colSETTING3.Visible = True
        Me.colSETTING3.VisibleIndex = 29
        '
        'colSTART_SETTING4
        '
        Me.colSTART_SETTING4.Caption = "START SETTING4"
        Me.colSTART_SETTING4.FieldName = "START_SETTING4"
        Me.colSTART_SETTING4.Name = "colSTART_SETTING4"
        Me.colSTART_SETTING4.Visible = True
        Me.colSTART_SETTING4.VisibleIndex = 30
        '
        'colFINISH_SETTING4
        '
        Me.colFINISH_SETTING4.Caption = "FINISH SETTING4"
        Me.colFINISH_SETTING4.FieldName = "FINISH_SETTING4"
        Me.colFINISH_SETTING4.Name = "colFINISH_SETTING4"
        Me.colFINISH_SETTING4.Visible = True
        Me.colFINISH_SETTING4.VisibleIndex = 31
        '
        'colSETTING4
        '
        Me.colSETTING4.Caption = "SETTING4"
        Me.colSETTING4.FieldName = "SETTING4"
        Me.colSETTING4.Name = "colSETTING4"
        Me.colSETTING4.Visible = True
        Me.colSETTING4.VisibleIndex = 32
        '
        'colSTART_SETTING5
        '
        Me.colSTART_SETTING5.Caption = "START SETTING5"
        Me.colSTART_SETTING5.FieldName = "START_SETTING5"
        Me.colSTART_SETTING5.Name = "colSTART_SETTING5"
        Me.colSTART_SETTING5.Visible = True
        Me.colSTART_SETTING5.VisibleIndex = 33
        '
        'colFINISH_SETTING5
        '
        Me.colFINISH_SETTING5.Caption = "FINISH SETTING5"
        Me.colFINISH_SETTING5.FieldName = "FINISH_SETTING5"
        Me.colFINISH_SETTING5.Name = "colFINISH_SETTING5"
        Me.colFINISH_SETTING5.Visible = True
        Me.colFINISH_SETTING5.VisibleIndex = 34
        '
        'colSETTING5
        '
        Me.colSETTING5.Caption = "SETTING5"
        Me.colSETTING5.FieldName = "SETTING5"
        Me.colSETTING5.Name = "colSETTING5"
        Me.colSETTING5.Visible = True
        Me.colSETTING5.VisibleIndex = 35
        '
        'colSETTING_TIME
        '
        Me.colSETTING_TIME.Caption = "SETTING TIME"
        Me.colSETTING_TIME.FieldName = "SETTING_TIME"
        Me.colSETTING_TIME.Name = "colSETTING_TIME"
        Me.colSETTING_TIME.Visible = True
        Me.colSETTING_TIME.VisibleIndex = 36
        '
        'colSTART_RUNNING1
        '
        Me.colSTART_RUNNING1.Caption = "START RUNNING1"
        Me.colSTART_RUNNING1.FieldName = "START_RUNNING1"
        Me.colSTART_RUNNING1.Name = "colSTART_RUNNING1"
        Me.colSTART_RUNNING1.Visible = True
        Me.colSTART_RUNNING1.VisibleIndex = 37
        '
        'colFINISH_RUNNING1
        '
        Me.colFINISH_RUNNING1.Caption = "FINISH RUNNING1"
        Me.colFINISH_RUNNING1.FieldName = "FINISH_RUNNING1"
        Me.colFINISH_RUNNING1.Name = "colFINISH_RUNNING1"
        Me.colFINISH_RUNNING1.Visible = True
        Me.colFINISH_RUNNING1.VisibleIndex = 38
        '
        'colRUNNING_TIME
        '
        Me.colRUNNING_TIME.Caption = "RUNNING TIME"
        Me.colRUNNING_TIME.FieldName = "RUNNING_TIME"
        Me.colRUNNING_TIME.Name = "colRUNNING_TIME"
        Me.colRUNNING_TIME.Visible = True
        Me.colRUNNING_TIME.VisibleIndex = 39
        '
        'colSTART_BREAK1
        '
        Me.colSTART_BREAK1.Caption = "START BREAK1"
        Me.colSTART_BREAK1.FieldName = "START_BREAK1"
        Me.colSTART_BREAK1.Name = "colSTART_BREAK1"
        Me.colSTART_BREAK1.Visible = True
        Me.colSTART_BREAK1.VisibleIndex = 40
        '
        'colFINISH_BREAK1
        '
        Me.colFINISH_BREAK1.Caption = "FINISH BREAK1"
        Me.colFINISH_BREAK1.FieldName = "FINISH_BREAK1"
        Me.colFINISH_BREAK1.Name = "colFINISH_BREAK1"
        Me.colFINISH_BREAK1.Visible = True
        Me.colFINISH_BREAK1.VisibleIndex = 41
        '
        'colBREAKDOWN1
        '
        Me.colBREAKDOWN1.Caption = "BREAKDOWN1"
        Me.colBREAKDOWN1.FieldName = "BREAKDOWN1"
        Me.colBREAKDOWN1.Name = "colBREAKDOWN1"
        Me.colBREAKDOWN1.Visible = True
        Me.colBREAKDOWN1.VisibleIndex = 42
        '
        'colFINISH_BREAK2
        '
        Me.colFINISH_BREAK2.Caption = "FINISH BREAK2"
        Me.colFINISH_BREAK2.FieldName = "FINISH_BREAK2"
        Me.colFINISH_BREAK2.Name = "colFINISH_BREAK2"
        Me.colFINISH_BREAK2.Visible = True
        Me.colFINISH_BREAK2.VisibleIndex = 43
        '
        'colBREAKDOWN2
        '
        Me.colBREAKDOWN2.Caption = "BREAKDOWN2"
        Me.colBREAKDOWN2.FieldName = "BREAKDOWN2"
        Me.colBREAKDOWN2.Name = "colBREAKDOWN2"
        Me.colBREAKDOWN2.Visible = True
        Me.colBREAKDOWN2.VisibleIndex = 44
        '
        'colSTART_BREAK3
        '
        Me.colSTART_BREAK3.Caption = "START BREAK3"
        Me.colSTART_BREAK3.FieldName = "START_BREAK3"
        Me.colSTART_BREAK3.Name = "colSTART_BREAK3"
        Me.colSTART_BREAK3.Visible = True
        Me.colSTART_BREAK3.VisibleIndex = 45
        '
        'colFINISH_BREAK3
        '
        Me.colFINISH_BREAK3.Caption = "FINISH BREAK3"
        Me.colFINISH_BREAK3.FieldName = "FINISH_BREAK3"
        Me.colFINISH_BREAK3.Name = "colFINISH_BREAK3"
        Me.colFINISH_BREAK3.Visible = True
        Me.colFINISH_BREAK3.VisibleIndex = 46
        '
        'colBREAKDOWN3
        '
        Me.colBREAKDOWN3.Caption = "BREAKDOWN3"
        Me.colBREAKDOWN3.FieldName = "BREAKDOWN3"
        Me.colBREAKDOWN3.Name = "colBREAKDOWN3"
        Me.colBREAKDOWN3.Visible = True
        Me.colBREAKDOWN3.VisibleIndex = 47
        '
        'colSTART_BREAK4
        '
        Me.colSTART_BREAK4.Caption = "START BREAK4"
        Me.colSTART_BREAK4.FieldName = "START_BREAK4"
        Me.colSTART_BREAK4.Name = "colSTART_BREAK4"
        Me.colSTART_BREAK4.Visible = True
        Me.colSTART_BREAK4.VisibleIndex = 48
        '
        'colFINISH_BREAK4
        '
        Me.colFINISH_BREAK4.Caption = "FINISH BREAK4"
        Me.colFINISH_BREAK4.FieldName = "FINISH_BREAK4"
        Me.colFINISH_BREAK4.Name = "colFINISH_BREAK4"
        Me.colFINISH_BREAK4.Visible = True
        Me.colFINISH_BREAK4.VisibleIndex = 49
        '
        'colBREAKDOWN4
        '
        Me.colBREAKDOWN4.Caption = "BREAKDOWN4"
        Me.colBREAKDOWN4.FieldName = "BREAKDOWN4"
        Me.colBREAKDOWN4.Name = "colBREAKDOWN4"
        Me.colBREAKDOWN4.Visible = True
        Me.colBREAKDOWN4.VisibleIndex = 50
        '
        'colSTART_BREAK5
        '
        Me.colSTART_BREAK5.Caption = "START BREAK5"
        Me.colSTART_BREAK5.FieldName = "START_BREAK5"
        Me.colSTART_BREAK5.Name = "colSTART_BREAK5"
        Me.colSTART_BREAK5.Visible = True
        Me.colSTART_BREAK5.VisibleIndex = 51
        '
        'colFINISH_BREAK5
        '
        Me.colFINISH_BREAK5.Caption = "FINISH BREAK5"
        Me.colFINISH_BREAK5.FieldName = "FINISH_BREAK5"
        Me.colFINISH_BREAK5.Name = "colFINISH_BREAK5"
        Me.colFINISH_BREAK5.Visible = True
        Me.colFINISH_BREAK5.VisibleIndex = 52
        '
        'colBREAKDOWN5
        '
        Me.colBREAKDOWN5.Caption = "BREAKDOWN5"
        Me.colBREAKDOWN5.FieldName = "BREAKDOWN5"
        Me.colBREAKDOWN5.Name = "colBREAKDOWN5"
        Me.colBREAKDOWN5.Visible = True
        Me.colBREAKDOWN5.VisibleIndex = 53
        '
        'colSTART_BREAK6
        '
        Me.colSTART_BREAK6.Caption = "START BREAK6"
        Me.colSTART_BREAK6.FieldName = "START_BREAK6"
        Me.colSTART_BREAK6.Name = "colSTART_BREAK6"
        Me.colSTART_BREAK6.Visible = True
        Me.colSTART_BREAK6.VisibleIndex = 54
        '
        'colFINISH_BREAK6
        '
        Me.colFINISH_BREAK6.Caption = "FINISH BREAK6"
        Me.colFINISH_BREAK6.FieldName = "FINISH_BREAK6"
        Me.colFINISH_BREAK6.Name = "colFINISH_BREAK6"
        Me.colFINISH_BREAK6.Visible = True
        Me.colFINISH_BREAK6.VisibleIndex = 55
        '
        'colBREAKDOWN6
        '
        Me.colBREAKDOWN6.Caption = "BREAKDOWN6"
        Me.colBREAKDOWN6.FieldName = "BREAKDOWN6"
        Me.colBREAKDOWN6.Name = "colBREAKDOWN6"
        Me.colBREAKDOWN6.Visible = True
        Me.colBREAKDOWN6.VisibleIndex = 56
        '
        'colSTART_BREAK7
        '
        Me.colSTART_BREAK7.Caption = "START BREAK7"
        Me.colSTART_BREAK7.FieldName = "START_BREAK7"
        Me.colSTART_BREAK7.Name = "colSTART_BREAK7"
        Me.colSTART_BREAK7.Visible = True
        Me.colSTART_BREAK7.VisibleIndex = 57
        '
        'colFINISH_BREAK7
        '
        Me.colFINISH_BREAK7.Caption = "FINISH BREAK7"
        Me.colFINISH_BREAK7.FieldName = "FINISH_BREAK7"
        Me.colFINISH_BREAK7.Name = "colFINISH_BREAK7"
        Me.colFINISH_BREAK7.Visible = True
        Me.colFINISH_BREAK7.VisibleIndex = 58
        '
        'colBREAKDOWN7
        '
        Me.colBREAKDOWN7.Caption = "BREAKDOWN7"
        Me.colBREAKDOWN7.FieldName = "BREAKDOWN7"
        Me.colBREAKDOWN7.Name = "colBREAKDOWN7"
        Me.colBREAKDOWN7.Visible = True
        Me.colBREAKDOWN7.VisibleIndex = 59
        '
        'colSTART_BREAK8
        '
        Me.colSTART_BREAK8.Caption = "START BREAK8"
        Me.colSTART_BREAK8.FieldName = "START_BREAK8"
        Me.colSTART_BREAK8.Name = "colSTART_BREAK8"
        Me.colSTART_BREAK8.Visible = True
        Me.colSTART_BREAK8.VisibleIndex = 60
        '
        'colFINISH_BREAK8
        '
        Me.colFINISH_BREAK8.Caption = "FINISH BREAK8"
        Me.colFINISH_BREAK8.FieldName = "FINISH_BREAK8"
        Me.colFINISH_BREAK8.Name = "colFINISH_BREAK8"
        Me.colFINISH_BREAK8.Visible = True
        Me.colFINISH_BREAK8.VisibleIndex = 61
        '
        'colBREAKDOWN8
        '
        Me.colBREAKDOWN8.Caption = "BREAKDOWN8"
        Me.colBREAKDOWN8.FieldName = "BREAKDOWN8"
        Me.colBREAKDOWN8.Name = "colBREAKDOWN8"
        Me.colBREAKDOWN8.Visible = True
        Me.colBREAKDOWN8.VisibleIndex = 62
        '
        'colSTART_BREAK9
        '
        Me.colSTART_BREAK9.Caption = "START BREAK9"
        Me.colSTART_BREAK9.FieldName = "START_BREAK9"
        Me.colSTART_BREAK9.Name = "colSTART_BREAK9"
        Me.colSTART_BREAK9.Visible = True
        Me.colSTART_BREAK9.VisibleIndex = 63
        '
        'colFINISH_BREAK9
        '
        Me.colFINISH_BREAK9.Caption = "FINISH BREAK9"
        Me.colFINISH_BREAK9.FieldName = "FINISH_BREAK9"
        Me.colFINISH_BREAK9.Name = "colFINISH_BREAK9"
        Me.colFINISH_BREAK9.Visible = True
        Me.colFINISH_BREAK9.VisibleIndex = 64
        '
        'colBREAKDOWN9
        '
        Me.colBREAKDOWN9.Caption = "BREAKDOWN9"
        Me.colBREAKDOWN9.FieldName = "BREAKDOWN9"
        Me.colBREAKDOWN9.Name = "colBREAKDOWN9"
        Me.colBREAKDOWN9.Visible = True
        Me.colBREAKDOWN9.VisibleIndex = 65
        '
        'colBREAKDOWN_TIME
        '
        Me.colBREAKDOWN_TIME.Caption = "BREAKDOWN TIME"
        Me.colBREAKDOWN_TIME.FieldName = "BREAKDOWN_TIME"
        Me.colBREAKDOWN_TIME.Name = "colBREAKDOWN_TIME"
        Me.colBREAKDOWN_TIME.Visible = True
        Me.colBREAKDOWN_TIME.VisibleIndex = 66
        '
        'colACTUAL_TIME
        '
        Me.colACTUAL_TIME.Caption = "ACTUAL TIME"
        Me.colACTUAL_TIME.FieldName = "ACTUAL_TIME"
        Me.colACTUAL_TIME.Name = "colACTUAL_TIME"
        Me.colACTUAL_TIME.Visible = True
        Me.colACTUAL_TIME.VisibleIndex = 67
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 68
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "COIL NO"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 2
        Me.colCOIL_NO.Width = 86
        '
        'colWEIGHT
        '
        Me.colWEIGHT.Caption = "WEIGHT"
        Me.colWEIGHT.FieldName = "WEIGHT"
        Me.colWEIGHT.Name = "colWEIGHT"
        Me.colWEIGHT.Visible = True
        Me.colWEIGHT.VisibleIndex = 69
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "MAT SIZE"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        Me.colMAT_SIZE.Visible = True
        Me.colMAT_SIZE.VisibleIndex = 70
        '
        'colALLOY
        '
        Me.colALLOY.Caption = "ALLOY"
        Me.colALLOY.FieldName = "ALLOY"
        Me.colALLOY.Name = "colALLOY"
        Me.colALLOY.Visible = True
        Me.colALLOY.VisibleIndex = 71
        '
        'colNUSER
        '
        Me.colNUSER.Caption = "NUSER"
        Me.colNUSER.FieldName = "NUSER"
        Me.colNUSER.Name = "colNUSER"
        Me.colNUSER.Visible = True
        Me.colNUSER.VisibleIndex = 73
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 74
        '
        'colACTUAL_MINUTE
        '
        Me.colACTUAL_MINUTE.Caption = "ACTUAL MINUTE"
        Me.colACTUAL_MINUTE.FieldName = "ACTUAL_MINUTE"
        Me.colACTUAL_MINUTE.Name = "colACTUAL_MINUTE"
        Me.colACTUAL_MINUTE.Visible = True
        Me.colACTUAL_MINUTE.VisibleIndex = 75
        Me.colACTUAL_MINUTE.Width = 109
        '
        'colSTART_PACKING1
        '
        Me.colSTART_PACKING1.Caption = "START PACKING1"
        Me.colSTART_PACKING1.FieldName = "START_PACKING1"
        Me.colSTART_PACKING1.Name = "colSTART_PACKING1"
        Me.colSTART_PACKING1.Visible = True
        Me.colSTART_PACKING1.VisibleIndex = 79
        '
        'colFINISH_PACKING1
        '
        Me.colFINISH_PACKING1.Caption = "FINISH PACKING1"
        Me.colFINISH_PACKING1.FieldName = "FINISH_PACKING1"
        Me.colFINISH_PACKING1.Name = "colFINISH_PACKING1"
        Me.colFINISH_PACKING1.Visible = True
        Me.colFINISH_PACKING1.VisibleIndex = 80
        '
        'colPACKING_TIME
        '
        Me.colPACKING_TIME.Caption = "PACKING TIME"
        Me.colPACKING_TIME.FieldName = "PACKING_TIME"
        Me.colPACKING_TIME.Name = "colPACKING_TIME"
        Me.colPACKING_TIME.Visible = True
        Me.colPACKING_TIME.VisibleIndex = 81
        '
        'colOTHER_REASON
        '
        Me.colOTHER_REASON.Caption = "OTHER REASON"
        Me.colOTHER_REASON.FieldName = "OTHER_REASON"
        Me.colOTHER_REASON.Name = "colOTHER_REASON"
        Me.colOTHER_REASON.Visible = True
        Me.colOTHER_REASON.VisibleIndex = 82
        '
        'colFG_SIZE
        '
        Me.colFG_SIZE.Caption = "FG SIZE"
        Me.colFG_SIZE.FieldName = "FG_SIZE"
        Me.colFG_SIZE.Name = "colFG_SIZE"
        Me.colFG_SIZE.Visible = True
        Me.colFG_SIZE.VisibleIndex = 10
        '
        'colRUNNING_MINUTE
        '
        Me.colRUNNING_MINUTE.Caption = "RUNNING MINUTE"
        Me.colRUNNING_MINUTE.FieldName = "RUNNING_MINUTE"
        Me.colRUNNING_MINUTE.Name = "colRUNNING_MINUTE"
        Me.colRUNNING_MINUTE.Visible = True
        Me.colRUNNING_MINUTE.VisibleIndex = 77
        Me.colRUNNING_MINUTE.Width = 97
        '
        'colSETTING_MINUTE
        '
        Me.colSETTING_MINUTE.Caption = "SETTING MINUTE"
        Me.colSETTING_MINUTE.FieldName = "SETTING_MINUTE"
        Me.colSETTING_MINUTE.Name = "colSETTING_MINUTE"
        Me.colSETTING_MINUTE.Visible = True
        Me.colSETTING_MINUTE.VisibleIndex = 76
        Me.colSETTING_MINUTE.Width = 105
        '
        'colALLOY_ABV
        '
        Me.colALLOY_ABV.Caption = "ALLOY ABV"
        Me.colALLOY_ABV.FieldName = "ALLOY_ABV"
        Me.colALLOY_ABV.Name = "colALLOY_ABV"
        Me.colALLOY_ABV.Visible = True
        Me.colALLOY_ABV.VisibleIndex = 72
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
        Me.PanelControl1.TabIndex = 6
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(1058, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "[CSPM Excel2] EXPORT PRODUCTIVITY TIME DATA"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxEDATE)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxBDATE)
        Me.PanelControl3.Location = New System.Drawing.Point(5, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(537, 41)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'TbxEDATE
        '
        Me.TbxEDATE.EnterMoveNextControl = True
        Me.TbxEDATE.Location = New System.Drawing.Point(308, 10)
        Me.TbxEDATE.Name = "TbxEDATE"
        Me.TbxEDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxEDATE.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(128, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBDATE
        '
        Me.TbxBDATE.EnterMoveNextControl = True
        Me.TbxBDATE.Location = New System.Drawing.Point(200, 10)
        Me.TbxBDATE.Name = "TbxBDATE"
        Me.TbxBDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxBDATE.TabIndex = 2
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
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
        Me.PanelControl2.TabIndex = 7
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(930, 12)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(96, 30)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "Clear"
        '
        'BtnExport
        '
        Me.BtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnExport.Location = New System.Drawing.Point(811, 12)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(113, 30)
        Me.BtnExport.TabIndex = 2
        Me.BtnExport.Text = "Export (Excel)"
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnSearch.Location = New System.Drawing.Point(715, 12)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(90, 30)
        Me.BtnSearch.TabIndex = 1
        Me.BtnSearch.Text = "Search"
        '
        'DataColumn83
        '
        Me.DataColumn83.ColumnName = "PACKING_MINUTE"
        Me.DataColumn83.DataType = GetType(Integer)
        '
        'colPACKING_MINUTE
        '
        Me.colPACKING_MINUTE.Caption = "PACKING MINUTE"
        Me.colPACKING_MINUTE.FieldName = "PACKING_MINUTE"
        Me.colPACKING_MINUTE.Name = "colPACKING_MINUTE"
        Me.colPACKING_MINUTE.Visible = True
        Me.colPACKING_MINUTE.VisibleIndex = 78
        Me.colPACKING_MINUTE.Width = 96
        '
        'CSPM_EXCEL2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 610)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "CSPM_EXCEL2"
        Me.Text = "CSPM_EXCEL2"
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colACTUAL_CUT_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUT_MACHINE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxEDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxBDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents DataColumn53 As System.Data.DataColumn
    Friend WithEvents DataColumn54 As System.Data.DataColumn
    Friend WithEvents DataColumn55 As System.Data.DataColumn
    Friend WithEvents DataColumn56 As System.Data.DataColumn
    Friend WithEvents DataColumn57 As System.Data.DataColumn
    Friend WithEvents DataColumn58 As System.Data.DataColumn
    Friend WithEvents DataColumn59 As System.Data.DataColumn
    Friend WithEvents DataColumn60 As System.Data.DataColumn
    Friend WithEvents DataColumn61 As System.Data.DataColumn
    Friend WithEvents DataColumn62 As System.Data.DataColumn
    Friend WithEvents DataColumn63 As System.Data.DataColumn
    Friend WithEvents DataColumn64 As System.Data.DataColumn
    Friend WithEvents DataColumn65 As System.Data.DataColumn
    Friend WithEvents DataColumn66 As System.Data.DataColumn
    Friend WithEvents DataColumn67 As System.Data.DataColumn
    Friend WithEvents DataColumn68 As System.Data.DataColumn
    Friend WithEvents DataColumn69 As System.Data.DataColumn
    Friend WithEvents DataColumn70 As System.Data.DataColumn
    Friend WithEvents DataColumn71 As System.Data.DataColumn
    Friend WithEvents DataColumn72 As System.Data.DataColumn
    Friend WithEvents DataColumn73 As System.Data.DataColumn
    Friend WithEvents DataColumn74 As System.Data.DataColumn
    Friend WithEvents DataColumn75 As System.Data.DataColumn
    Friend WithEvents DataColumn76 As System.Data.DataColumn
    Friend WithEvents DataColumn77 As System.Data.DataColumn
    Friend WithEvents colMAKER_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFG_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCRAP_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOP_END_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSHIFT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSLIT_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTARGET_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_SETTING1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_SETTING1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSETTING1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_SETTING2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_SETTING2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSETTING2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_SETTING3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_SETTING3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSETTING3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_SETTING4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_SETTING4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSETTING4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_SETTING5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_SETTING5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSETTING5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSETTING_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_RUNNING1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_RUNNING1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRUNNING_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_BREAK9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_BREAK9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBREAKDOWN_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACTUAL_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWEIGHT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLOY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNUSER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACTUAL_MINUTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTART_PACKING1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINISH_PACKING1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACKING_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOTHER_REASON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn78 As System.Data.DataColumn
    Friend WithEvents colFG_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn79 As System.Data.DataColumn
    Friend WithEvents colMAT_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn80 As System.Data.DataColumn
    Friend WithEvents colALLOY_ABV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn81 As System.Data.DataColumn
    Friend WithEvents DataColumn82 As System.Data.DataColumn
    Friend WithEvents colRUNNING_MINUTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSETTING_MINUTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn83 As System.Data.DataColumn
    Friend WithEvents colPACKING_MINUTE As DevExpress.XtraGrid.Columns.GridColumn
End Class
