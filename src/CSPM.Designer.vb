Partial Public Class CSPM
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_NO = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxWeight = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxMatWT = New DevExpress.XtraEditors.TextEdit
        Me.Label72 = New System.Windows.Forms.Label
        Me.TbxMaker = New DevExpress.XtraEditors.TextEdit
        Me.Label71 = New System.Windows.Forms.Label
        Me.TbxCoilWt = New DevExpress.XtraEditors.TextEdit
        Me.Label64 = New System.Windows.Forms.Label
        Me.tbxScrapWeight = New DevExpress.XtraEditors.TextEdit
        Me.Label63 = New System.Windows.Forms.Label
        Me.TbxTotalWeight = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxDefectWeight = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet2 = New System.Data.DataSet
        Me.DataTable_Packing = New System.Data.DataTable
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
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRESULT_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_PO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPC_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEYE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWH_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_DETAIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.CboCutMachine = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.CbbShift = New DevExpress.XtraEditors.ComboBoxEdit
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.TbxPackingTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxPF1 = New DevExpress.XtraEditors.TextEdit
        Me.Label68 = New System.Windows.Forms.Label
        Me.TbxPS1 = New DevExpress.XtraEditors.TextEdit
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TbxRunningTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxRF1 = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxRS1 = New DevExpress.XtraEditors.TextEdit
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TbxSettingTime = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxOther = New DevExpress.XtraEditors.TextEdit
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TbxBF9 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBF8 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBF7 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBF6 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS9 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS8 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS7 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS6 = New DevExpress.XtraEditors.TextEdit
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TbxBF5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBF4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBF3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBF2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBF1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBS1 = New DevExpress.XtraEditors.TextEdit
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxBreakDown9 = New DevExpress.XtraEditors.TextEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TbxBreakDown8 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBreakDown7 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBreakDown6 = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.TbxBreakDown5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBreakDown4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBreakDown3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBreakDown2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBreakDown1 = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxActualTime = New DevExpress.XtraEditors.TextEdit
        Me.CbbType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxUser = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxBreakDownTime = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxTargetTime = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit
        Me.TbxSlitDate = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TbxSF5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSF4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSF3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSF2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSF1 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSS5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSS4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSS3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSS2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSS1 = New DevExpress.XtraEditors.TextEdit
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TbxSetting5 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSetting4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSetting3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSetting2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSetting1 = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxMatWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxScrapWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDefectWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.CboCutMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbbShift.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.TbxPackingTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.TbxRunningTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSettingTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDown1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxActualTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBreakDownTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTargetTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSlitDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxSF5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSF4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSF3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSF2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSS5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSS4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSetting5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSetting4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSetting3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSetting2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSetting1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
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
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_SPEC"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "OD"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "ID"
        Me.DataColumn6.ColumnName = "ID"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PACK_NO"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "REMARK"
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "MAT_SIZE"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl1.Location = New System.Drawing.Point(12, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSPM) PRODUCTIVITY"
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT_CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(1139, 78)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 39
        Me.BtnSave.Text = "SAVE"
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
        Me.PanelControl1.Size = New System.Drawing.Size(1280, 50)
        Me.PanelControl1.TabIndex = 69
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(1139, 172)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 40
        Me.BtnClear.Text = "CLEAR"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Options.UseTextOptions = True
        Me.SimpleButton3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.SimpleButton3.Image = My.Resources.Resources.edit_add20
        Me.SimpleButton3.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButton3.Location = New System.Drawing.Point(1172, 91)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton3.TabIndex = 44
        Me.SimpleButton3.Text = "Add"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.SimpleButton2.Image = My.Resources.Resources.button_ok20
        Me.SimpleButton2.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SimpleButton2.Location = New System.Drawing.Point(1172, 45)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton2.TabIndex = 43
        Me.SimpleButton2.Text = "Add"
        Me.SimpleButton2.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Image = My.Resources.Resources.edit_remove20
        Me.SimpleButton1.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.SimpleButton1.Location = New System.Drawing.Point(1172, 137)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(40, 40)
        Me.SimpleButton1.TabIndex = 45
        Me.SimpleButton1.Text = "Del."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(46, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 16)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Order Sheet No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(283, 13)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "(OSYYMM999)"
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(149, 9)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(131, 20)
        Me.TbxOrderSheetNo.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(58, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "Customer :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(213, 35)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(587, 20)
        Me.TbxCustName.TabIndex = 86
        Me.TbxCustName.TabStop = False
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(149, 35)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 85
        Me.TbxCustCode.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(267, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 15)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Alloy :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAlloy
        '
        Me.TbxAlloy.Location = New System.Drawing.Point(319, 62)
        Me.TbxAlloy.Name = "TbxAlloy"
        Me.TbxAlloy.Properties.ReadOnly = True
        Me.TbxAlloy.Size = New System.Drawing.Size(108, 20)
        Me.TbxAlloy.TabIndex = 88
        Me.TbxAlloy.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(86, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 16)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "Coil No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCoilNo
        '
        Me.TbxCoilNo.Location = New System.Drawing.Point(149, 62)
        Me.TbxCoilNo.Name = "TbxCoilNo"
        Me.TbxCoilNo.Properties.ReadOnly = True
        Me.TbxCoilNo.Size = New System.Drawing.Size(113, 20)
        Me.TbxCoilNo.TabIndex = 90
        Me.TbxCoilNo.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(69, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 16)
        Me.Label8.TabIndex = 93
        Me.Label8.Text = "Good Weight :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxWeight
        '
        Me.TbxWeight.EditValue = "0.00"
        Me.TbxWeight.Location = New System.Drawing.Point(149, 88)
        Me.TbxWeight.Name = "TbxWeight"
        Me.TbxWeight.Properties.ReadOnly = True
        Me.TbxWeight.Size = New System.Drawing.Size(58, 20)
        Me.TbxWeight.TabIndex = 92
        Me.TbxWeight.TabStop = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxMatWT)
        Me.PanelControl2.Controls.Add(Me.Label72)
        Me.PanelControl2.Controls.Add(Me.TbxMaker)
        Me.PanelControl2.Controls.Add(Me.Label71)
        Me.PanelControl2.Controls.Add(Me.TbxCoilWt)
        Me.PanelControl2.Controls.Add(Me.Label64)
        Me.PanelControl2.Controls.Add(Me.tbxScrapWeight)
        Me.PanelControl2.Controls.Add(Me.Label63)
        Me.PanelControl2.Controls.Add(Me.TbxTotalWeight)
        Me.PanelControl2.Controls.Add(Me.Label20)
        Me.PanelControl2.Controls.Add(Me.TbxDefectWeight)
        Me.PanelControl2.Controls.Add(Me.Label18)
        Me.PanelControl2.Controls.Add(Me.TbxSize)
        Me.PanelControl2.Controls.Add(Me.Label17)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Controls.Add(Me.CboJobNo)
        Me.PanelControl2.Controls.Add(Me.Label15)
        Me.PanelControl2.Controls.Add(Me.TbxWeight)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.TbxCoilNo)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxAlloy)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton1)
        Me.PanelControl2.Controls.Add(Me.SimpleButton2)
        Me.PanelControl2.Controls.Add(Me.SimpleButton3)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1104, 288)
        Me.PanelControl2.TabIndex = 70
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxMatWT
        '
        Me.TbxMatWT.EditValue = "0.00"
        Me.TbxMatWT.Location = New System.Drawing.Point(860, 88)
        Me.TbxMatWT.Name = "TbxMatWT"
        Me.TbxMatWT.Properties.ReadOnly = True
        Me.TbxMatWT.Size = New System.Drawing.Size(70, 20)
        Me.TbxMatWT.TabIndex = 124
        Me.TbxMatWT.TabStop = False
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(757, 92)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(98, 16)
        Me.Label72.TabIndex = 125
        Me.Label72.Text = "MAT Weight :"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMaker
        '
        Me.TbxMaker.Location = New System.Drawing.Point(859, 61)
        Me.TbxMaker.Name = "TbxMaker"
        Me.TbxMaker.Properties.ReadOnly = True
        Me.TbxMaker.Size = New System.Drawing.Size(71, 20)
        Me.TbxMaker.TabIndex = 122
        Me.TbxMaker.TabStop = False
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(807, 65)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(46, 19)
        Me.Label71.TabIndex = 123
        Me.Label71.Text = "Maker :"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCoilWt
        '
        Me.TbxCoilWt.EditValue = "0.00"
        Me.TbxCoilWt.Location = New System.Drawing.Point(726, 62)
        Me.TbxCoilWt.Name = "TbxCoilWt"
        Me.TbxCoilWt.Properties.ReadOnly = True
        Me.TbxCoilWt.Size = New System.Drawing.Size(58, 20)
        Me.TbxCoilWt.TabIndex = 120
        Me.TbxCoilWt.TabStop = False
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(622, 66)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(98, 16)
        Me.Label64.TabIndex = 121
        Me.Label64.Text = "Master Coil Weight :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxScrapWeight
        '
        Me.tbxScrapWeight.EditValue = "0.00"
        Me.tbxScrapWeight.Location = New System.Drawing.Point(496, 88)
        Me.tbxScrapWeight.Name = "tbxScrapWeight"
        Me.tbxScrapWeight.Properties.ReadOnly = True
        Me.tbxScrapWeight.Size = New System.Drawing.Size(58, 20)
        Me.tbxScrapWeight.TabIndex = 118
        Me.tbxScrapWeight.TabStop = False
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(392, 92)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(98, 16)
        Me.Label63.TabIndex = 119
        Me.Label63.Text = "Scrap Weight :"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTotalWeight
        '
        Me.TbxTotalWeight.EditValue = "0.00"
        Me.TbxTotalWeight.Location = New System.Drawing.Point(674, 88)
        Me.TbxTotalWeight.Name = "TbxTotalWeight"
        Me.TbxTotalWeight.Properties.ReadOnly = True
        Me.TbxTotalWeight.Size = New System.Drawing.Size(58, 20)
        Me.TbxTotalWeight.TabIndex = 116
        Me.TbxTotalWeight.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(570, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(98, 16)
        Me.Label20.TabIndex = 117
        Me.Label20.Text = "Total Use Weight :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDefectWeight
        '
        Me.TbxDefectWeight.EditValue = "0.00"
        Me.TbxDefectWeight.Location = New System.Drawing.Point(317, 89)
        Me.TbxDefectWeight.Name = "TbxDefectWeight"
        Me.TbxDefectWeight.Properties.ReadOnly = True
        Me.TbxDefectWeight.Size = New System.Drawing.Size(58, 20)
        Me.TbxDefectWeight.TabIndex = 114
        Me.TbxDefectWeight.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(213, 93)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(98, 16)
        Me.Label18.TabIndex = 115
        Me.Label18.Text = "Defect Weight :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(485, 62)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Size = New System.Drawing.Size(114, 20)
        Me.TbxSize.TabIndex = 112
        Me.TbxSize.TabStop = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(433, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 19)
        Me.Label17.TabIndex = 113
        Me.Label17.Text = "Size :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "PACKING"
        Me.GridControl1.DataSource = Me.DataSet2
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(3, 126)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1101, 157)
        Me.GridControl1.TabIndex = 110
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "NewDataSet"
        Me.DataSet2.Tables.AddRange(New System.Data.DataTable() {Me.DataTable_Packing})
        '
        'DataTable_Packing
        '
        Me.DataTable_Packing.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13})
        Me.DataTable_Packing.TableName = "PACKING"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "ITEM"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PACK_NO"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "RESULT_TYPE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "CUST_PO_NO"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "SIZE"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "QTY"
        Me.DataColumn30.DataType = GetType(Integer)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "PC_WT"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "REMARK"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "WT"
        Me.DataColumn33.DataType = GetType(Decimal)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "PART_CODE"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "EYE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "ACTUAL_PC"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "ACTUAL_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "ST_AREA"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "WH_CODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "COIL_DETAIL"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM1, Me.colPACK_NO, Me.colRESULT_TYPE, Me.colCUST_PO_NO, Me.colSIZE, Me.colQTY, Me.colPC_WT, Me.colREMARK, Me.colWT, Me.colPART_CODE, Me.colEYE, Me.colST_AREA, Me.colWH_CODE, Me.colCOIL_DETAIL})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM1
        '
        Me.colITEM1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colITEM1.AppearanceHeader.Options.UseFont = True
        Me.colITEM1.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM1.Caption = "ITEM"
        Me.colITEM1.FieldName = "ITEM"
        Me.colITEM1.Name = "colITEM1"
        Me.colITEM1.Visible = True
        Me.colITEM1.VisibleIndex = 0
        '
        'colPACK_NO
        '
        Me.colPACK_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPACK_NO.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO.Caption = "PACK_NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 1
        Me.colPACK_NO.Width = 120
        '
        'colRESULT_TYPE
        '
        Me.colRESULT_TYPE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colRESULT_TYPE.AppearanceHeader.Options.UseFont = True
        Me.colRESULT_TYPE.AppearanceHeader.Options.UseTextOptions = True
        Me.colRESULT_TYPE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRESULT_TYPE.Caption = "RESULT_TYPE"
        Me.colRESULT_TYPE.FieldName = "RESULT_TYPE"
        Me.colRESULT_TYPE.Name = "colRESULT_TYPE"
        Me.colRESULT_TYPE.Visible = True
        Me.colRESULT_TYPE.VisibleIndex = 2
        Me.colRESULT_TYPE.Width = 103
        '
        'colCUST_PO_NO
        '
        Me.colCUST_PO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCUST_PO_NO.AppearanceHeader.Options.UseFont = True
        Me.colCUST_PO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_PO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_PO_NO.Caption = "CUST_PO_NO"
        Me.colCUST_PO_NO.FieldName = "CUST_PO_NO"
        Me.colCUST_PO_NO.Name = "colCUST_PO_NO"
        Me.colCUST_PO_NO.Visible = True
        Me.colCUST_PO_NO.VisibleIndex = 3
        '
        'colSIZE
        '
        Me.colSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSIZE.AppearanceHeader.Options.UseFont = True
        Me.colSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 4
        Me.colSIZE.Width = 126
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 63
        '
        'colPC_WT
        '
        Me.colPC_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPC_WT.AppearanceHeader.Options.UseFont = True
        Me.colPC_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colPC_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPC_WT.Caption = "PC_WT"
        Me.colPC_WT.FieldName = "PC_WT"
        Me.colPC_WT.Name = "colPC_WT"
        Me.colPC_WT.Visible = True
        Me.colPC_WT.VisibleIndex = 6
        Me.colPC_WT.Width = 63
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 8
        Me.colREMARK.Width = 82
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 7
        '
        'colPART_CODE
        '
        Me.colPART_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPART_CODE.AppearanceHeader.Options.UseFont = True
        Me.colPART_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPART_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPART_CODE.Caption = "PART_CODE"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 9
        Me.colPART_CODE.Width = 93
        '
        'colEYE
        '
        Me.colEYE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colEYE.AppearanceHeader.Options.UseFont = True
        Me.colEYE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEYE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEYE.Caption = "EYE"
        Me.colEYE.FieldName = "EYE"
        Me.colEYE.Name = "colEYE"
        Me.colEYE.Visible = True
        Me.colEYE.VisibleIndex = 10
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST_AREA"
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 11
        '
        'colWH_CODE
        '
        Me.colWH_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWH_CODE.AppearanceHeader.Options.UseFont = True
        Me.colWH_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colWH_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWH_CODE.Caption = "WH_CODE"
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 12
        '
        'colCOIL_DETAIL
        '
        Me.colCOIL_DETAIL.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCOIL_DETAIL.AppearanceHeader.Options.UseFont = True
        Me.colCOIL_DETAIL.AppearanceHeader.Options.UseTextOptions = True
        Me.colCOIL_DETAIL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCOIL_DETAIL.Caption = "COIL_DETAIL"
        Me.colCOIL_DETAIL.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL.Name = "colCOIL_DETAIL"
        Me.colCOIL_DETAIL.Visible = True
        Me.colCOIL_DETAIL.VisibleIndex = 13
        Me.colCOIL_DETAIL.Width = 130
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(443, 9)
        Me.CboJobNo.Name = "CboJobNo"
        Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboJobNo.Size = New System.Drawing.Size(58, 20)
        Me.CboJobNo.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(388, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 16)
        Me.Label15.TabIndex = 109
        Me.Label15.Text = "Job No. :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(1139, 125)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 78
        Me.BtnCancel.Text = "CANCEL"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.CboCutMachine)
        Me.PanelControl5.Controls.Add(Me.Label65)
        Me.PanelControl5.Controls.Add(Me.Label22)
        Me.PanelControl5.Controls.Add(Me.CbbShift)
        Me.PanelControl5.Controls.Add(Me.PanelControl7)
        Me.PanelControl5.Controls.Add(Me.Label62)
        Me.PanelControl5.Controls.Add(Me.PanelControl6)
        Me.PanelControl5.Controls.Add(Me.Label29)
        Me.PanelControl5.Controls.Add(Me.TbxSettingTime)
        Me.PanelControl5.Controls.Add(Me.Label12)
        Me.PanelControl5.Controls.Add(Me.PanelControl3)
        Me.PanelControl5.Controls.Add(Me.Label4)
        Me.PanelControl5.Controls.Add(Me.TbxActualTime)
        Me.PanelControl5.Controls.Add(Me.CbbType)
        Me.PanelControl5.Controls.Add(Me.Label19)
        Me.PanelControl5.Controls.Add(Me.Label14)
        Me.PanelControl5.Controls.Add(Me.Label11)
        Me.PanelControl5.Controls.Add(Me.TbxUser)
        Me.PanelControl5.Controls.Add(Me.Label9)
        Me.PanelControl5.Controls.Add(Me.TbxBreakDownTime)
        Me.PanelControl5.Controls.Add(Me.Label16)
        Me.PanelControl5.Controls.Add(Me.TbxTargetTime)
        Me.PanelControl5.Controls.Add(Me.TbxRemark)
        Me.PanelControl5.Controls.Add(Me.TbxSlitDate)
        Me.PanelControl5.Controls.Add(Me.Label10)
        Me.PanelControl5.Controls.Add(Me.PanelControl4)
        Me.PanelControl5.Controls.Add(Me.Label3)
        Me.PanelControl5.Controls.Add(Me.Label2)
        Me.PanelControl5.Location = New System.Drawing.Point(14, 363)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(962, 342)
        Me.PanelControl5.TabIndex = 79
        Me.PanelControl5.Text = "PanelControl5"
        '
        'CboCutMachine
        '
        Me.CboCutMachine.EnterMoveNextControl = True
        Me.CboCutMachine.Location = New System.Drawing.Point(172, 9)
        Me.CboCutMachine.Name = "CboCutMachine"
        Me.CboCutMachine.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.CboCutMachine.Properties.Appearance.Options.UseBackColor = True
        Me.CboCutMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCutMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCutMachine.Size = New System.Drawing.Size(131, 20)
        Me.CboCutMachine.TabIndex = 5
        Me.CboCutMachine.TabStop = False
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label65.Location = New System.Drawing.Point(356, 152)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(75, 16)
        Me.Label65.TabIndex = 215
        Me.Label65.Text = "Packing Time"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(678, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(94, 17)
        Me.Label22.TabIndex = 205
        Me.Label22.Text = "Operator :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CbbShift
        '
        Me.CbbShift.EnterMoveNextControl = True
        Me.CbbShift.Location = New System.Drawing.Point(447, 9)
        Me.CbbShift.Name = "CbbShift"
        Me.CbbShift.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CbbShift.Properties.Items.AddRange(New Object() {"A", "B"})
        Me.CbbShift.Size = New System.Drawing.Size(100, 20)
        Me.CbbShift.TabIndex = 5
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.Label66)
        Me.PanelControl7.Controls.Add(Me.Label67)
        Me.PanelControl7.Controls.Add(Me.TbxPackingTime)
        Me.PanelControl7.Controls.Add(Me.TbxPF1)
        Me.PanelControl7.Controls.Add(Me.Label68)
        Me.PanelControl7.Controls.Add(Me.TbxPS1)
        Me.PanelControl7.Controls.Add(Me.Label69)
        Me.PanelControl7.Controls.Add(Me.Label70)
        Me.PanelControl7.Location = New System.Drawing.Point(347, 159)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(274, 74)
        Me.PanelControl7.TabIndex = 12
        Me.PanelControl7.Text = "PanelControl7"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label66.Location = New System.Drawing.Point(149, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(46, 17)
        Me.Label66.TabIndex = 209
        Me.Label66.Text = "Finished"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label67.Location = New System.Drawing.Point(141, 31)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(10, 19)
        Me.Label67.TabIndex = 211
        Me.Label67.Text = "-"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPackingTime
        '
        Me.TbxPackingTime.EditValue = "00:00"
        Me.TbxPackingTime.EnterMoveNextControl = True
        Me.TbxPackingTime.Location = New System.Drawing.Point(195, 29)
        Me.TbxPackingTime.Name = "TbxPackingTime"
        Me.TbxPackingTime.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxPackingTime.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxPackingTime.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxPackingTime.Properties.Mask.BeepOnError = True
        Me.TbxPackingTime.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxPackingTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPackingTime.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxPackingTime.Properties.ReadOnly = True
        Me.TbxPackingTime.Size = New System.Drawing.Size(49, 20)
        Me.TbxPackingTime.TabIndex = 137
        '
        'TbxPF1
        '
        Me.TbxPF1.EditValue = "00:00"
        Me.TbxPF1.EnterMoveNextControl = True
        Me.TbxPF1.Location = New System.Drawing.Point(154, 29)
        Me.TbxPF1.Name = "TbxPF1"
        Me.TbxPF1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxPF1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxPF1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxPF1.Properties.Mask.BeepOnError = True
        Me.TbxPF1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxPF1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPF1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxPF1.Size = New System.Drawing.Size(35, 20)
        Me.TbxPF1.TabIndex = 14
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label68.Location = New System.Drawing.Point(13, 31)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(85, 16)
        Me.Label68.TabIndex = 103
        Me.Label68.Text = "Packing Time :"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPS1
        '
        Me.TbxPS1.EditValue = "00:00"
        Me.TbxPS1.EnterMoveNextControl = True
        Me.TbxPS1.Location = New System.Drawing.Point(104, 29)
        Me.TbxPS1.Name = "TbxPS1"
        Me.TbxPS1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxPS1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxPS1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxPS1.Properties.Mask.BeepOnError = True
        Me.TbxPS1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxPS1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPS1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxPS1.Size = New System.Drawing.Size(35, 20)
        Me.TbxPS1.TabIndex = 13
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label69.Location = New System.Drawing.Point(101, 5)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(33, 19)
        Me.Label69.TabIndex = 208
        Me.Label69.Text = "Start"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label70.Location = New System.Drawing.Point(192, 5)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(43, 17)
        Me.Label70.TabIndex = 210
        Me.Label70.Text = "Time"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label62.Location = New System.Drawing.Point(356, 65)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(75, 16)
        Me.Label62.TabIndex = 213
        Me.Label62.Text = "Cutting Time"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.Label60)
        Me.PanelControl6.Controls.Add(Me.Label58)
        Me.PanelControl6.Controls.Add(Me.TbxRunningTime)
        Me.PanelControl6.Controls.Add(Me.TbxRF1)
        Me.PanelControl6.Controls.Add(Me.Label13)
        Me.PanelControl6.Controls.Add(Me.TbxRS1)
        Me.PanelControl6.Controls.Add(Me.Label61)
        Me.PanelControl6.Controls.Add(Me.Label59)
        Me.PanelControl6.Location = New System.Drawing.Point(347, 72)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(274, 74)
        Me.PanelControl6.TabIndex = 11
        Me.PanelControl6.Text = "PanelControl6"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label60.Location = New System.Drawing.Point(149, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(46, 17)
        Me.Label60.TabIndex = 209
        Me.Label60.Text = "Finished"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label58.Location = New System.Drawing.Point(141, 31)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(10, 19)
        Me.Label58.TabIndex = 211
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRunningTime
        '
        Me.TbxRunningTime.EditValue = "00:00"
        Me.TbxRunningTime.EnterMoveNextControl = True
        Me.TbxRunningTime.Location = New System.Drawing.Point(195, 29)
        Me.TbxRunningTime.Name = "TbxRunningTime"
        Me.TbxRunningTime.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxRunningTime.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxRunningTime.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxRunningTime.Properties.Mask.BeepOnError = True
        Me.TbxRunningTime.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxRunningTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRunningTime.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxRunningTime.Properties.ReadOnly = True
        Me.TbxRunningTime.Size = New System.Drawing.Size(49, 20)
        Me.TbxRunningTime.TabIndex = 137
        '
        'TbxRF1
        '
        Me.TbxRF1.EditValue = "00:00"
        Me.TbxRF1.EnterMoveNextControl = True
        Me.TbxRF1.Location = New System.Drawing.Point(154, 29)
        Me.TbxRF1.Name = "TbxRF1"
        Me.TbxRF1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxRF1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxRF1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxRF1.Properties.Mask.BeepOnError = True
        Me.TbxRF1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxRF1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRF1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxRF1.Size = New System.Drawing.Size(35, 20)
        Me.TbxRF1.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 103
        Me.Label13.Text = "Cutting Time :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRS1
        '
        Me.TbxRS1.EditValue = "00:00"
        Me.TbxRS1.EnterMoveNextControl = True
        Me.TbxRS1.Location = New System.Drawing.Point(104, 29)
        Me.TbxRS1.Name = "TbxRS1"
        Me.TbxRS1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxRS1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxRS1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxRS1.Properties.Mask.BeepOnError = True
        Me.TbxRS1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxRS1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxRS1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxRS1.Size = New System.Drawing.Size(35, 20)
        Me.TbxRS1.TabIndex = 11
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label61.Location = New System.Drawing.Point(101, 5)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(33, 19)
        Me.Label61.TabIndex = 208
        Me.Label61.Text = "Start"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label59.Location = New System.Drawing.Point(192, 5)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(43, 17)
        Me.Label59.TabIndex = 210
        Me.Label59.Text = "Time"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label29.Location = New System.Drawing.Point(650, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 16)
        Me.Label29.TabIndex = 112
        Me.Label29.Text = "Break down Time"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSettingTime
        '
        Me.TbxSettingTime.EditValue = "00:00"
        Me.TbxSettingTime.EnterMoveNextControl = True
        Me.TbxSettingTime.Location = New System.Drawing.Point(242, 140)
        Me.TbxSettingTime.Name = "TbxSettingTime"
        Me.TbxSettingTime.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSettingTime.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSettingTime.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSettingTime.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSettingTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSettingTime.Properties.ReadOnly = True
        Me.TbxSettingTime.Size = New System.Drawing.Size(57, 20)
        Me.TbxSettingTime.TabIndex = 105
        Me.TbxSettingTime.TabStop = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(152, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "Setting Time :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxOther)
        Me.PanelControl3.Controls.Add(Me.Label54)
        Me.PanelControl3.Controls.Add(Me.Label55)
        Me.PanelControl3.Controls.Add(Me.Label56)
        Me.PanelControl3.Controls.Add(Me.Label57)
        Me.PanelControl3.Controls.Add(Me.TbxBF9)
        Me.PanelControl3.Controls.Add(Me.TbxBF8)
        Me.PanelControl3.Controls.Add(Me.TbxBF7)
        Me.PanelControl3.Controls.Add(Me.TbxBF6)
        Me.PanelControl3.Controls.Add(Me.TbxBS9)
        Me.PanelControl3.Controls.Add(Me.TbxBS8)
        Me.PanelControl3.Controls.Add(Me.TbxBS7)
        Me.PanelControl3.Controls.Add(Me.TbxBS6)
        Me.PanelControl3.Controls.Add(Me.Label49)
        Me.PanelControl3.Controls.Add(Me.Label50)
        Me.PanelControl3.Controls.Add(Me.Label51)
        Me.PanelControl3.Controls.Add(Me.Label52)
        Me.PanelControl3.Controls.Add(Me.Label53)
        Me.PanelControl3.Controls.Add(Me.TbxBF5)
        Me.PanelControl3.Controls.Add(Me.TbxBF4)
        Me.PanelControl3.Controls.Add(Me.TbxBF3)
        Me.PanelControl3.Controls.Add(Me.TbxBF2)
        Me.PanelControl3.Controls.Add(Me.TbxBF1)
        Me.PanelControl3.Controls.Add(Me.TbxBS5)
        Me.PanelControl3.Controls.Add(Me.TbxBS4)
        Me.PanelControl3.Controls.Add(Me.TbxBS3)
        Me.PanelControl3.Controls.Add(Me.TbxBS2)
        Me.PanelControl3.Controls.Add(Me.TbxBS1)
        Me.PanelControl3.Controls.Add(Me.Label46)
        Me.PanelControl3.Controls.Add(Me.Label47)
        Me.PanelControl3.Controls.Add(Me.Label48)
        Me.PanelControl3.Controls.Add(Me.Label21)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown9)
        Me.PanelControl3.Controls.Add(Me.Label35)
        Me.PanelControl3.Controls.Add(Me.Label36)
        Me.PanelControl3.Controls.Add(Me.Label37)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown8)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown7)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown6)
        Me.PanelControl3.Controls.Add(Me.Label30)
        Me.PanelControl3.Controls.Add(Me.Label31)
        Me.PanelControl3.Controls.Add(Me.Label32)
        Me.PanelControl3.Controls.Add(Me.Label33)
        Me.PanelControl3.Controls.Add(Me.Label34)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown5)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown4)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown3)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown2)
        Me.PanelControl3.Controls.Add(Me.TbxBreakDown1)
        Me.PanelControl3.Location = New System.Drawing.Point(640, 73)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(311, 236)
        Me.PanelControl3.TabIndex = 13
        Me.PanelControl3.Text = "Detail"
        '
        'TbxOther
        '
        Me.TbxOther.EnterMoveNextControl = True
        Me.TbxOther.Location = New System.Drawing.Point(47, 211)
        Me.TbxOther.Name = "TbxOther"
        Me.TbxOther.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxOther.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOther.Size = New System.Drawing.Size(84, 20)
        Me.TbxOther.TabIndex = 35
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label54.Location = New System.Drawing.Point(178, 212)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(10, 19)
        Me.Label54.TabIndex = 156
        Me.Label54.Text = "-"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label55.Location = New System.Drawing.Point(178, 188)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(10, 19)
        Me.Label55.TabIndex = 155
        Me.Label55.Text = "-"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label56.Location = New System.Drawing.Point(178, 166)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(10, 19)
        Me.Label56.TabIndex = 154
        Me.Label56.Text = "-"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label57.Location = New System.Drawing.Point(178, 143)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(10, 19)
        Me.Label57.TabIndex = 153
        Me.Label57.Text = "-"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBF9
        '
        Me.TbxBF9.EditValue = "00:00"
        Me.TbxBF9.EnterMoveNextControl = True
        Me.TbxBF9.Location = New System.Drawing.Point(191, 211)
        Me.TbxBF9.Name = "TbxBF9"
        Me.TbxBF9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF9.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF9.Properties.Mask.BeepOnError = True
        Me.TbxBF9.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF9.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF9.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF9.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF9.TabIndex = 37
        '
        'TbxBF8
        '
        Me.TbxBF8.EditValue = "00:00"
        Me.TbxBF8.EnterMoveNextControl = True
        Me.TbxBF8.Location = New System.Drawing.Point(191, 188)
        Me.TbxBF8.Name = "TbxBF8"
        Me.TbxBF8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF8.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF8.Properties.Mask.BeepOnError = True
        Me.TbxBF8.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF8.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF8.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF8.TabIndex = 34
        '
        'TbxBF7
        '
        Me.TbxBF7.EditValue = "00:00"
        Me.TbxBF7.EnterMoveNextControl = True
        Me.TbxBF7.Location = New System.Drawing.Point(191, 165)
        Me.TbxBF7.Name = "TbxBF7"
        Me.TbxBF7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF7.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF7.Properties.Mask.BeepOnError = True
        Me.TbxBF7.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF7.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF7.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF7.TabIndex = 32
        '
        'TbxBF6
        '
        Me.TbxBF6.EditValue = "00:00"
        Me.TbxBF6.EnterMoveNextControl = True
        Me.TbxBF6.Location = New System.Drawing.Point(191, 142)
        Me.TbxBF6.Name = "TbxBF6"
        Me.TbxBF6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF6.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF6.Properties.Mask.BeepOnError = True
        Me.TbxBF6.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF6.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF6.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF6.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF6.TabIndex = 30
        '
        'TbxBS9
        '
        Me.TbxBS9.EditValue = "00:00"
        Me.TbxBS9.EnterMoveNextControl = True
        Me.TbxBS9.Location = New System.Drawing.Point(138, 211)
        Me.TbxBS9.Name = "TbxBS9"
        Me.TbxBS9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS9.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS9.Properties.Mask.BeepOnError = True
        Me.TbxBS9.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS9.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS9.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS9.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS9.TabIndex = 36
        '
        'TbxBS8
        '
        Me.TbxBS8.EditValue = "00:00"
        Me.TbxBS8.EnterMoveNextControl = True
        Me.TbxBS8.Location = New System.Drawing.Point(138, 188)
        Me.TbxBS8.Name = "TbxBS8"
        Me.TbxBS8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS8.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS8.Properties.Mask.BeepOnError = True
        Me.TbxBS8.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS8.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS8.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS8.TabIndex = 33
        '
        'TbxBS7
        '
        Me.TbxBS7.EditValue = "00:00"
        Me.TbxBS7.EnterMoveNextControl = True
        Me.TbxBS7.Location = New System.Drawing.Point(138, 165)
        Me.TbxBS7.Name = "TbxBS7"
        Me.TbxBS7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS7.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS7.Properties.Mask.BeepOnError = True
        Me.TbxBS7.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS7.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS7.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS7.TabIndex = 31
        '
        'TbxBS6
        '
        Me.TbxBS6.EditValue = "00:00"
        Me.TbxBS6.EnterMoveNextControl = True
        Me.TbxBS6.Location = New System.Drawing.Point(138, 142)
        Me.TbxBS6.Name = "TbxBS6"
        Me.TbxBS6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS6.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS6.Properties.Mask.BeepOnError = True
        Me.TbxBS6.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS6.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS6.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS6.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS6.TabIndex = 29
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label49.Location = New System.Drawing.Point(178, 119)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(10, 19)
        Me.Label49.TabIndex = 144
        Me.Label49.Text = "-"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label50.Location = New System.Drawing.Point(178, 95)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(10, 19)
        Me.Label50.TabIndex = 143
        Me.Label50.Text = "-"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label51.Location = New System.Drawing.Point(178, 73)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 19)
        Me.Label51.TabIndex = 142
        Me.Label51.Text = "-"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label52.Location = New System.Drawing.Point(178, 50)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(10, 19)
        Me.Label52.TabIndex = 141
        Me.Label52.Text = "-"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label53.Location = New System.Drawing.Point(178, 28)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(10, 19)
        Me.Label53.TabIndex = 140
        Me.Label53.Text = "-"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBF5
        '
        Me.TbxBF5.EditValue = "00:00"
        Me.TbxBF5.EnterMoveNextControl = True
        Me.TbxBF5.Location = New System.Drawing.Point(191, 118)
        Me.TbxBF5.Name = "TbxBF5"
        Me.TbxBF5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF5.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF5.Properties.Mask.BeepOnError = True
        Me.TbxBF5.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF5.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF5.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF5.TabIndex = 28
        '
        'TbxBF4
        '
        Me.TbxBF4.EditValue = "00:00"
        Me.TbxBF4.EnterMoveNextControl = True
        Me.TbxBF4.Location = New System.Drawing.Point(191, 95)
        Me.TbxBF4.Name = "TbxBF4"
        Me.TbxBF4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF4.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF4.Properties.Mask.BeepOnError = True
        Me.TbxBF4.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF4.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF4.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF4.TabIndex = 26
        '
        'TbxBF3
        '
        Me.TbxBF3.EditValue = "00:00"
        Me.TbxBF3.EnterMoveNextControl = True
        Me.TbxBF3.Location = New System.Drawing.Point(191, 72)
        Me.TbxBF3.Name = "TbxBF3"
        Me.TbxBF3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF3.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF3.Properties.Mask.BeepOnError = True
        Me.TbxBF3.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF3.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF3.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF3.TabIndex = 24
        '
        'TbxBF2
        '
        Me.TbxBF2.EditValue = "00:00"
        Me.TbxBF2.EnterMoveNextControl = True
        Me.TbxBF2.Location = New System.Drawing.Point(191, 49)
        Me.TbxBF2.Name = "TbxBF2"
        Me.TbxBF2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF2.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF2.Properties.Mask.BeepOnError = True
        Me.TbxBF2.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF2.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF2.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF2.TabIndex = 22
        '
        'TbxBF1
        '
        Me.TbxBF1.EditValue = "00:00"
        Me.TbxBF1.EnterMoveNextControl = True
        Me.TbxBF1.Location = New System.Drawing.Point(191, 26)
        Me.TbxBF1.Name = "TbxBF1"
        Me.TbxBF1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBF1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBF1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBF1.Properties.Mask.BeepOnError = True
        Me.TbxBF1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBF1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBF1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBF1.Size = New System.Drawing.Size(35, 20)
        Me.TbxBF1.TabIndex = 19
        '
        'TbxBS5
        '
        Me.TbxBS5.EditValue = "00:00"
        Me.TbxBS5.EnterMoveNextControl = True
        Me.TbxBS5.Location = New System.Drawing.Point(138, 118)
        Me.TbxBS5.Name = "TbxBS5"
        Me.TbxBS5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS5.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS5.Properties.Mask.BeepOnError = True
        Me.TbxBS5.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS5.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS5.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS5.TabIndex = 27
        '
        'TbxBS4
        '
        Me.TbxBS4.EditValue = "00:00"
        Me.TbxBS4.EnterMoveNextControl = True
        Me.TbxBS4.Location = New System.Drawing.Point(138, 95)
        Me.TbxBS4.Name = "TbxBS4"
        Me.TbxBS4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS4.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS4.Properties.Mask.BeepOnError = True
        Me.TbxBS4.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS4.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS4.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS4.TabIndex = 25
        '
        'TbxBS3
        '
        Me.TbxBS3.EditValue = "00:00"
        Me.TbxBS3.EnterMoveNextControl = True
        Me.TbxBS3.Location = New System.Drawing.Point(138, 72)
        Me.TbxBS3.Name = "TbxBS3"
        Me.TbxBS3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS3.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS3.Properties.Mask.BeepOnError = True
        Me.TbxBS3.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS3.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS3.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS3.TabIndex = 23
        '
        'TbxBS2
        '
        Me.TbxBS2.EditValue = "00:00"
        Me.TbxBS2.EnterMoveNextControl = True
        Me.TbxBS2.Location = New System.Drawing.Point(138, 49)
        Me.TbxBS2.Name = "TbxBS2"
        Me.TbxBS2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS2.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS2.Properties.Mask.BeepOnError = True
        Me.TbxBS2.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS2.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS2.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS2.TabIndex = 20
        '
        'TbxBS1
        '
        Me.TbxBS1.EditValue = "00:00"
        Me.TbxBS1.EnterMoveNextControl = True
        Me.TbxBS1.Location = New System.Drawing.Point(138, 26)
        Me.TbxBS1.Name = "TbxBS1"
        Me.TbxBS1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBS1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBS1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBS1.Properties.Mask.BeepOnError = True
        Me.TbxBS1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBS1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBS1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBS1.Size = New System.Drawing.Size(35, 20)
        Me.TbxBS1.TabIndex = 18
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label46.Location = New System.Drawing.Point(240, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 17)
        Me.Label46.TabIndex = 129
        Me.Label46.Text = "Time"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label47.Location = New System.Drawing.Point(185, 3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(46, 17)
        Me.Label47.TabIndex = 128
        Me.Label47.Text = "Finished"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label48.Location = New System.Drawing.Point(137, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 19)
        Me.Label48.TabIndex = 127
        Me.Label48.Text = "Start"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(9, 213)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 20)
        Me.Label21.TabIndex = 116
        Me.Label21.Text = "อื่นๆ"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBreakDown9
        '
        Me.TbxBreakDown9.EditValue = "00:00"
        Me.TbxBreakDown9.EnterMoveNextControl = True
        Me.TbxBreakDown9.Location = New System.Drawing.Point(237, 211)
        Me.TbxBreakDown9.Name = "TbxBreakDown9"
        Me.TbxBreakDown9.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown9.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown9.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown9.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown9.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown9.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown9.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown9.Properties.ReadOnly = True
        Me.TbxBreakDown9.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown9.TabIndex = 114
        Me.TbxBreakDown9.TabStop = False
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label35.Location = New System.Drawing.Point(8, 189)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(123, 17)
        Me.Label35.TabIndex = 114
        Me.Label35.Text = "หยุดเครื่องฉุกเฉิน"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 143)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(123, 17)
        Me.Label36.TabIndex = 113
        Me.Label36.Text = "ประชุม , อบรม"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label37.Location = New System.Drawing.Point(8, 166)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(123, 17)
        Me.Label37.TabIndex = 112
        Me.Label37.Text = "รออุปกรณ์ , รอพาเลต"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBreakDown8
        '
        Me.TbxBreakDown8.EditValue = "00:00"
        Me.TbxBreakDown8.EnterMoveNextControl = True
        Me.TbxBreakDown8.Location = New System.Drawing.Point(237, 188)
        Me.TbxBreakDown8.Name = "TbxBreakDown8"
        Me.TbxBreakDown8.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown8.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown8.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown8.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown8.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown8.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown8.Properties.ReadOnly = True
        Me.TbxBreakDown8.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown8.TabIndex = 113
        Me.TbxBreakDown8.TabStop = False
        '
        'TbxBreakDown7
        '
        Me.TbxBreakDown7.EditValue = "00:00"
        Me.TbxBreakDown7.EnterMoveNextControl = True
        Me.TbxBreakDown7.Location = New System.Drawing.Point(237, 165)
        Me.TbxBreakDown7.Name = "TbxBreakDown7"
        Me.TbxBreakDown7.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown7.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown7.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown7.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown7.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown7.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown7.Properties.ReadOnly = True
        Me.TbxBreakDown7.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown7.TabIndex = 112
        Me.TbxBreakDown7.TabStop = False
        '
        'TbxBreakDown6
        '
        Me.TbxBreakDown6.EditValue = "00:00"
        Me.TbxBreakDown6.EnterMoveNextControl = True
        Me.TbxBreakDown6.Location = New System.Drawing.Point(237, 142)
        Me.TbxBreakDown6.Name = "TbxBreakDown6"
        Me.TbxBreakDown6.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown6.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown6.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown6.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown6.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown6.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown6.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown6.Properties.ReadOnly = True
        Me.TbxBreakDown6.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown6.TabIndex = 111
        Me.TbxBreakDown6.TabStop = False
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 119)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(123, 17)
        Me.Label30.TabIndex = 108
        Me.Label30.Text = "รอพิจารณาปัญหาคุณภาพ"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label31.Location = New System.Drawing.Point(-3, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(134, 19)
        Me.Label31.TabIndex = 107
        Me.Label31.Text = "ซ่อมเครื่องจักร"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label32.Location = New System.Drawing.Point(8, 50)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(123, 17)
        Me.Label32.TabIndex = 106
        Me.Label32.Text = "รอใบมีด"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 73)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(123, 17)
        Me.Label33.TabIndex = 105
        Me.Label33.Text = "รอเครน ,โฟร์คลิฟท์"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label34.Location = New System.Drawing.Point(8, 96)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(123, 17)
        Me.Label34.TabIndex = 104
        Me.Label34.Text = "รอวัตถุดิบ"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBreakDown5
        '
        Me.TbxBreakDown5.EditValue = "00:00"
        Me.TbxBreakDown5.EnterMoveNextControl = True
        Me.TbxBreakDown5.Location = New System.Drawing.Point(237, 118)
        Me.TbxBreakDown5.Name = "TbxBreakDown5"
        Me.TbxBreakDown5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown5.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown5.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown5.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown5.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown5.Properties.ReadOnly = True
        Me.TbxBreakDown5.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown5.TabIndex = 110
        Me.TbxBreakDown5.TabStop = False
        '
        'TbxBreakDown4
        '
        Me.TbxBreakDown4.EditValue = "00:00"
        Me.TbxBreakDown4.EnterMoveNextControl = True
        Me.TbxBreakDown4.Location = New System.Drawing.Point(237, 95)
        Me.TbxBreakDown4.Name = "TbxBreakDown4"
        Me.TbxBreakDown4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown4.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown4.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown4.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown4.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown4.Properties.ReadOnly = True
        Me.TbxBreakDown4.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown4.TabIndex = 109
        Me.TbxBreakDown4.TabStop = False
        '
        'TbxBreakDown3
        '
        Me.TbxBreakDown3.EditValue = "00:00"
        Me.TbxBreakDown3.EnterMoveNextControl = True
        Me.TbxBreakDown3.Location = New System.Drawing.Point(237, 72)
        Me.TbxBreakDown3.Name = "TbxBreakDown3"
        Me.TbxBreakDown3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown3.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown3.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown3.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown3.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown3.Properties.ReadOnly = True
        Me.TbxBreakDown3.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown3.TabIndex = 108
        Me.TbxBreakDown3.TabStop = False
        '
        'TbxBreakDown2
        '
        Me.TbxBreakDown2.EditValue = "00:00"
        Me.TbxBreakDown2.EnterMoveNextControl = True
        Me.TbxBreakDown2.Location = New System.Drawing.Point(237, 49)
        Me.TbxBreakDown2.Name = "TbxBreakDown2"
        Me.TbxBreakDown2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown2.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown2.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown2.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown2.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown2.Properties.ReadOnly = True
        Me.TbxBreakDown2.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown2.TabIndex = 107
        Me.TbxBreakDown2.TabStop = False
        '
        'TbxBreakDown1
        '
        Me.TbxBreakDown1.EditValue = "00:00"
        Me.TbxBreakDown1.EnterMoveNextControl = True
        Me.TbxBreakDown1.Location = New System.Drawing.Point(237, 26)
        Me.TbxBreakDown1.Name = "TbxBreakDown1"
        Me.TbxBreakDown1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDown1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDown1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDown1.Properties.Mask.BeepOnError = True
        Me.TbxBreakDown1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDown1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDown1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDown1.Properties.ReadOnly = True
        Me.TbxBreakDown1.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDown1.TabIndex = 106
        Me.TbxBreakDown1.TabStop = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(717, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 17)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Type :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualTime
        '
        Me.TbxActualTime.EditValue = "00:00"
        Me.TbxActualTime.EnterMoveNextControl = True
        Me.TbxActualTime.Location = New System.Drawing.Point(450, 250)
        Me.TbxActualTime.Name = "TbxActualTime"
        Me.TbxActualTime.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxActualTime.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxActualTime.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxActualTime.Properties.Mask.BeepOnError = True
        Me.TbxActualTime.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxActualTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxActualTime.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxActualTime.Properties.ReadOnly = True
        Me.TbxActualTime.Size = New System.Drawing.Size(170, 20)
        Me.TbxActualTime.TabIndex = 116
        Me.TbxActualTime.TabStop = False
        '
        'CbbType
        '
        Me.CbbType.EnterMoveNextControl = True
        Me.CbbType.Location = New System.Drawing.Point(778, 12)
        Me.CbbType.Name = "CbbType"
        Me.CbbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CbbType.Properties.Items.AddRange(New Object() {"Normal", "Next Process", "Next Process + FG", "Reroll"})
        Me.CbbType.Size = New System.Drawing.Size(100, 20)
        Me.CbbType.TabIndex = 6
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(13, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 21)
        Me.Label19.TabIndex = 108
        Me.Label19.Text = "Machine Setting"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label14.Location = New System.Drawing.Point(762, 318)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(111, 17)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Break down Time :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label11.Location = New System.Drawing.Point(359, 253)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Actual Time :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUser
        '
        Me.TbxUser.EnterMoveNextControl = True
        Me.TbxUser.Location = New System.Drawing.Point(778, 38)
        Me.TbxUser.Name = "TbxUser"
        Me.TbxUser.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxUser.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxUser.Properties.Mask.EditMask = "d"
        Me.TbxUser.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUser.Size = New System.Drawing.Size(100, 20)
        Me.TbxUser.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(73, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 16)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Slit Date :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBreakDownTime
        '
        Me.TbxBreakDownTime.EditValue = "00:00"
        Me.TbxBreakDownTime.EnterMoveNextControl = True
        Me.TbxBreakDownTime.Location = New System.Drawing.Point(877, 315)
        Me.TbxBreakDownTime.Name = "TbxBreakDownTime"
        Me.TbxBreakDownTime.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxBreakDownTime.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBreakDownTime.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxBreakDownTime.Properties.Mask.BeepOnError = True
        Me.TbxBreakDownTime.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxBreakDownTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBreakDownTime.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxBreakDownTime.Properties.ReadOnly = True
        Me.TbxBreakDownTime.Size = New System.Drawing.Size(56, 20)
        Me.TbxBreakDownTime.TabIndex = 115
        Me.TbxBreakDownTime.TabStop = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(359, 278)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 110
        Me.Label16.Text = "Remark  :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTargetTime
        '
        Me.TbxTargetTime.EditValue = "00:00"
        Me.TbxTargetTime.EnterMoveNextControl = True
        Me.TbxTargetTime.Location = New System.Drawing.Point(447, 35)
        Me.TbxTargetTime.Name = "TbxTargetTime"
        Me.TbxTargetTime.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxTargetTime.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTargetTime.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxTargetTime.Properties.Mask.BeepOnError = True
        Me.TbxTargetTime.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxTargetTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxTargetTime.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxTargetTime.Size = New System.Drawing.Size(131, 20)
        Me.TbxTargetTime.TabIndex = 8
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(450, 276)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TbxRemark.Size = New System.Drawing.Size(170, 47)
        Me.TbxRemark.TabIndex = 15
        Me.TbxRemark.TabStop = False
        '
        'TbxSlitDate
        '
        Me.TbxSlitDate.EnterMoveNextControl = True
        Me.TbxSlitDate.Location = New System.Drawing.Point(172, 36)
        Me.TbxSlitDate.Name = "TbxSlitDate"
        Me.TbxSlitDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxSlitDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSlitDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSlitDate.Size = New System.Drawing.Size(131, 20)
        Me.TbxSlitDate.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(356, 38)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Target Time :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.Label45)
        Me.PanelControl4.Controls.Add(Me.Label44)
        Me.PanelControl4.Controls.Add(Me.Label43)
        Me.PanelControl4.Controls.Add(Me.Label42)
        Me.PanelControl4.Controls.Add(Me.Label41)
        Me.PanelControl4.Controls.Add(Me.Label40)
        Me.PanelControl4.Controls.Add(Me.TbxSF5)
        Me.PanelControl4.Controls.Add(Me.TbxSF4)
        Me.PanelControl4.Controls.Add(Me.TbxSF3)
        Me.PanelControl4.Controls.Add(Me.TbxSF2)
        Me.PanelControl4.Controls.Add(Me.TbxSF1)
        Me.PanelControl4.Controls.Add(Me.TbxSS5)
        Me.PanelControl4.Controls.Add(Me.TbxSS4)
        Me.PanelControl4.Controls.Add(Me.TbxSS3)
        Me.PanelControl4.Controls.Add(Me.TbxSS2)
        Me.PanelControl4.Controls.Add(Me.TbxSS1)
        Me.PanelControl4.Controls.Add(Me.Label39)
        Me.PanelControl4.Controls.Add(Me.Label38)
        Me.PanelControl4.Controls.Add(Me.Label28)
        Me.PanelControl4.Controls.Add(Me.Label27)
        Me.PanelControl4.Controls.Add(Me.Label26)
        Me.PanelControl4.Controls.Add(Me.Label25)
        Me.PanelControl4.Controls.Add(Me.Label24)
        Me.PanelControl4.Controls.Add(Me.TbxSetting5)
        Me.PanelControl4.Controls.Add(Me.TbxSetting4)
        Me.PanelControl4.Controls.Add(Me.TbxSetting3)
        Me.PanelControl4.Controls.Add(Me.TbxSetting2)
        Me.PanelControl4.Controls.Add(Me.TbxSetting1)
        Me.PanelControl4.Location = New System.Drawing.Point(5, 72)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(315, 62)
        Me.PanelControl4.TabIndex = 10
        Me.PanelControl4.Text = "Detail"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label45.Location = New System.Drawing.Point(238, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(43, 17)
        Me.Label45.TabIndex = 126
        Me.Label45.Text = "TIme"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label44.Location = New System.Drawing.Point(178, 26)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(10, 19)
        Me.Label44.TabIndex = 125
        Me.Label44.Text = "-"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label43.Location = New System.Drawing.Point(174, 133)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 19)
        Me.Label43.TabIndex = 124
        Me.Label43.Text = "-"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label43.Visible = False
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label42.Location = New System.Drawing.Point(174, 111)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(10, 19)
        Me.Label42.TabIndex = 123
        Me.Label42.Text = "-"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label42.Visible = False
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label41.Location = New System.Drawing.Point(174, 88)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(10, 19)
        Me.Label41.TabIndex = 122
        Me.Label41.Text = "-"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label41.Visible = False
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(174, 66)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 19)
        Me.Label40.TabIndex = 121
        Me.Label40.Text = "-"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label40.Visible = False
        '
        'TbxSF5
        '
        Me.TbxSF5.EditValue = "00:00"
        Me.TbxSF5.EnterMoveNextControl = True
        Me.TbxSF5.Location = New System.Drawing.Point(191, 25)
        Me.TbxSF5.Name = "TbxSF5"
        Me.TbxSF5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSF5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSF5.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSF5.Properties.Mask.BeepOnError = True
        Me.TbxSF5.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSF5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSF5.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSF5.Size = New System.Drawing.Size(35, 20)
        Me.TbxSF5.TabIndex = 8
        '
        'TbxSF4
        '
        Me.TbxSF4.EditValue = "00:00"
        Me.TbxSF4.EnterMoveNextControl = True
        Me.TbxSF4.Location = New System.Drawing.Point(187, 133)
        Me.TbxSF4.Name = "TbxSF4"
        Me.TbxSF4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSF4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSF4.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSF4.Properties.Mask.BeepOnError = True
        Me.TbxSF4.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSF4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSF4.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSF4.Size = New System.Drawing.Size(35, 20)
        Me.TbxSF4.TabIndex = 16
        Me.TbxSF4.Visible = False
        '
        'TbxSF3
        '
        Me.TbxSF3.EditValue = "00:00"
        Me.TbxSF3.EnterMoveNextControl = True
        Me.TbxSF3.Location = New System.Drawing.Point(187, 110)
        Me.TbxSF3.Name = "TbxSF3"
        Me.TbxSF3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSF3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSF3.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSF3.Properties.Mask.BeepOnError = True
        Me.TbxSF3.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSF3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSF3.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSF3.Size = New System.Drawing.Size(35, 20)
        Me.TbxSF3.TabIndex = 14
        Me.TbxSF3.Visible = False
        '
        'TbxSF2
        '
        Me.TbxSF2.EditValue = "00:00"
        Me.TbxSF2.EnterMoveNextControl = True
        Me.TbxSF2.Location = New System.Drawing.Point(187, 87)
        Me.TbxSF2.Name = "TbxSF2"
        Me.TbxSF2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSF2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSF2.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSF2.Properties.Mask.BeepOnError = True
        Me.TbxSF2.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSF2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSF2.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSF2.Size = New System.Drawing.Size(35, 20)
        Me.TbxSF2.TabIndex = 12
        Me.TbxSF2.Visible = False
        '
        'TbxSF1
        '
        Me.TbxSF1.EditValue = "00:00"
        Me.TbxSF1.EnterMoveNextControl = True
        Me.TbxSF1.Location = New System.Drawing.Point(187, 64)
        Me.TbxSF1.Name = "TbxSF1"
        Me.TbxSF1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSF1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSF1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSF1.Properties.Mask.BeepOnError = True
        Me.TbxSF1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSF1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSF1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSF1.Size = New System.Drawing.Size(35, 20)
        Me.TbxSF1.TabIndex = 10
        Me.TbxSF1.Visible = False
        '
        'TbxSS5
        '
        Me.TbxSS5.EditValue = "00:00"
        Me.TbxSS5.EnterMoveNextControl = True
        Me.TbxSS5.Location = New System.Drawing.Point(138, 25)
        Me.TbxSS5.Name = "TbxSS5"
        Me.TbxSS5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSS5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSS5.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSS5.Properties.Mask.BeepOnError = True
        Me.TbxSS5.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSS5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSS5.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSS5.Size = New System.Drawing.Size(35, 20)
        Me.TbxSS5.TabIndex = 7
        '
        'TbxSS4
        '
        Me.TbxSS4.EditValue = "00:00"
        Me.TbxSS4.EnterMoveNextControl = True
        Me.TbxSS4.Location = New System.Drawing.Point(134, 133)
        Me.TbxSS4.Name = "TbxSS4"
        Me.TbxSS4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSS4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSS4.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSS4.Properties.Mask.BeepOnError = True
        Me.TbxSS4.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSS4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSS4.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSS4.Size = New System.Drawing.Size(35, 20)
        Me.TbxSS4.TabIndex = 15
        Me.TbxSS4.Visible = False
        '
        'TbxSS3
        '
        Me.TbxSS3.EditValue = "00:00"
        Me.TbxSS3.EnterMoveNextControl = True
        Me.TbxSS3.Location = New System.Drawing.Point(134, 110)
        Me.TbxSS3.Name = "TbxSS3"
        Me.TbxSS3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSS3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSS3.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSS3.Properties.Mask.BeepOnError = True
        Me.TbxSS3.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSS3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSS3.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSS3.Size = New System.Drawing.Size(35, 20)
        Me.TbxSS3.TabIndex = 13
        Me.TbxSS3.Visible = False
        '
        'TbxSS2
        '
        Me.TbxSS2.EditValue = "00:00"
        Me.TbxSS2.EnterMoveNextControl = True
        Me.TbxSS2.Location = New System.Drawing.Point(134, 87)
        Me.TbxSS2.Name = "TbxSS2"
        Me.TbxSS2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSS2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSS2.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSS2.Properties.Mask.BeepOnError = True
        Me.TbxSS2.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSS2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSS2.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSS2.Size = New System.Drawing.Size(35, 20)
        Me.TbxSS2.TabIndex = 11
        Me.TbxSS2.Visible = False
        '
        'TbxSS1
        '
        Me.TbxSS1.EditValue = "00:00"
        Me.TbxSS1.EnterMoveNextControl = True
        Me.TbxSS1.Location = New System.Drawing.Point(134, 64)
        Me.TbxSS1.Name = "TbxSS1"
        Me.TbxSS1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSS1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSS1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSS1.Properties.Mask.BeepOnError = True
        Me.TbxSS1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSS1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSS1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSS1.Size = New System.Drawing.Size(35, 20)
        Me.TbxSS1.TabIndex = 9
        Me.TbxSS1.Visible = False
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label39.Location = New System.Drawing.Point(182, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 17)
        Me.Label39.TabIndex = 110
        Me.Label39.Text = "Finished"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label38.Location = New System.Drawing.Point(134, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(33, 19)
        Me.Label38.TabIndex = 109
        Me.Label38.Text = "Start"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.Location = New System.Drawing.Point(-15, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(147, 17)
        Me.Label28.TabIndex = 108
        Me.Label28.Text = "เซ็ทเครื่องจักรและอุปกรณ์"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 67)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(123, 17)
        Me.Label27.TabIndex = 107
        Me.Label27.Text = "ประกอบใบมีด"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label27.Visible = False
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 90)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(123, 17)
        Me.Label26.TabIndex = 106
        Me.Label26.Text = "เซ็ทใบมีด"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label26.Visible = False
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.Location = New System.Drawing.Point(5, 113)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(123, 17)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "ประกอบ SEPERATOR"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label25.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(123, 17)
        Me.Label24.TabIndex = 104
        Me.Label24.Text = "ทำความสะอาดเครื่องจักร"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label24.Visible = False
        '
        'TbxSetting5
        '
        Me.TbxSetting5.EditValue = "00:00"
        Me.TbxSetting5.EnterMoveNextControl = True
        Me.TbxSetting5.Location = New System.Drawing.Point(237, 25)
        Me.TbxSetting5.Name = "TbxSetting5"
        Me.TbxSetting5.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSetting5.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSetting5.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSetting5.Properties.Mask.BeepOnError = True
        Me.TbxSetting5.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSetting5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSetting5.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSetting5.Properties.ReadOnly = True
        Me.TbxSetting5.Size = New System.Drawing.Size(57, 20)
        Me.TbxSetting5.TabIndex = 104
        Me.TbxSetting5.TabStop = False
        '
        'TbxSetting4
        '
        Me.TbxSetting4.EditValue = "00:00"
        Me.TbxSetting4.EnterMoveNextControl = True
        Me.TbxSetting4.Location = New System.Drawing.Point(233, 133)
        Me.TbxSetting4.Name = "TbxSetting4"
        Me.TbxSetting4.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSetting4.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSetting4.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSetting4.Properties.Mask.BeepOnError = True
        Me.TbxSetting4.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSetting4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSetting4.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSetting4.Properties.ReadOnly = True
        Me.TbxSetting4.Size = New System.Drawing.Size(57, 20)
        Me.TbxSetting4.TabIndex = 103
        Me.TbxSetting4.TabStop = False
        Me.TbxSetting4.Visible = False
        '
        'TbxSetting3
        '
        Me.TbxSetting3.EditValue = "00:00"
        Me.TbxSetting3.EnterMoveNextControl = True
        Me.TbxSetting3.Location = New System.Drawing.Point(233, 110)
        Me.TbxSetting3.Name = "TbxSetting3"
        Me.TbxSetting3.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSetting3.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSetting3.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSetting3.Properties.Mask.BeepOnError = True
        Me.TbxSetting3.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSetting3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSetting3.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSetting3.Properties.ReadOnly = True
        Me.TbxSetting3.Size = New System.Drawing.Size(57, 20)
        Me.TbxSetting3.TabIndex = 102
        Me.TbxSetting3.TabStop = False
        Me.TbxSetting3.Visible = False
        '
        'TbxSetting2
        '
        Me.TbxSetting2.EditValue = "00:00"
        Me.TbxSetting2.EnterMoveNextControl = True
        Me.TbxSetting2.Location = New System.Drawing.Point(233, 87)
        Me.TbxSetting2.Name = "TbxSetting2"
        Me.TbxSetting2.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSetting2.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSetting2.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSetting2.Properties.Mask.BeepOnError = True
        Me.TbxSetting2.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSetting2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSetting2.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSetting2.Properties.ReadOnly = True
        Me.TbxSetting2.Size = New System.Drawing.Size(57, 20)
        Me.TbxSetting2.TabIndex = 101
        Me.TbxSetting2.TabStop = False
        Me.TbxSetting2.Visible = False
        '
        'TbxSetting1
        '
        Me.TbxSetting1.EditValue = "00:00"
        Me.TbxSetting1.EnterMoveNextControl = True
        Me.TbxSetting1.Location = New System.Drawing.Point(233, 64)
        Me.TbxSetting1.Name = "TbxSetting1"
        Me.TbxSetting1.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.TbxSetting1.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSetting1.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Optimistic
        Me.TbxSetting1.Properties.Mask.BeepOnError = True
        Me.TbxSetting1.Properties.Mask.EditMask = "(0?\d|1\d|2[0-3])\:[0-5]\d"
        Me.TbxSetting1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxSetting1.Properties.Mask.PlaceHolder = Global.Microsoft.VisualBasic.ChrW(48)
        Me.TbxSetting1.Properties.ReadOnly = True
        Me.TbxSetting1.Size = New System.Drawing.Size(57, 20)
        Me.TbxSetting1.TabIndex = 100
        Me.TbxSetting1.TabStop = False
        Me.TbxSetting1.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(386, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 17)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Shift :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(81, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Machine :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CSPM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1280, 717)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSPM"
        Me.Text = "CSPM"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxMatWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxScrapWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDefectWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.CboCutMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbbShift.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.TbxPackingTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.TbxRunningTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSettingTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDown1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBreakDownTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTargetTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSlitDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxSF5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSF4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSF3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSF2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSS5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSS4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSetting5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSetting4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSetting3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSetting2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSetting1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
