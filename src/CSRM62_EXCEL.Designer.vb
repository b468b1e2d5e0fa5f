<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSRM62_EXCEL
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.RdoNeccessalry = New DevExpress.XtraEditors.RadioGroup
        Me.RdoBOI = New DevExpress.XtraEditors.RadioGroup
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxEDATE = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSCF_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCF_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSUPPLIER_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMANUFACTURER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colINVOICE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colALLOY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHEAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACKING_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOTHER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNCP_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNCP_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNCP_COIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNCP_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROBLEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPHOTO_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSAMPLE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colA_UNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colB_IMPORT_DUTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colC_OTHER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colD_SCRAP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colE_CLAIM_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTOTAL_CLAIM_AMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colANALYSIS_REPROT_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colANALYSIS_CORRECTIVE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFOLLOW_UP_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDECISION_BY_SUPPLIER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINAL_CLAIM_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINAL_CLAIM_AMT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFINAL_CLAIM_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colISSUE_BY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colISSUE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.RdoNeccessalry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoBOI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Size = New System.Drawing.Size(1062, 50)
        Me.PanelControl1.TabIndex = 7
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("EucrosiaUPC", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(2, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(1058, 50)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "[CSRM62] EXPORT SUPPLIER CLAIM DATA"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.RdoNeccessalry)
        Me.PanelControl2.Controls.Add(Me.RdoBOI)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.BtnExport)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 50)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1062, 102)
        Me.PanelControl2.TabIndex = 8
        Me.PanelControl2.Text = "PanelControl2"
        '
        'RdoNeccessalry
        '
        Me.RdoNeccessalry.EditValue = "ALL"
        Me.RdoNeccessalry.Location = New System.Drawing.Point(329, 52)
        Me.RdoNeccessalry.Name = "RdoNeccessalry"
        Me.RdoNeccessalry.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("ALL", "All"), New DevExpress.XtraEditors.Controls.RadioGroupItem("NECCESSARY", "Neccessary"), New DevExpress.XtraEditors.Controls.RadioGroupItem("UNNECCESSARY", "Unneccessary")})
        Me.RdoNeccessalry.Size = New System.Drawing.Size(268, 38)
        Me.RdoNeccessalry.TabIndex = 5
        '
        'RdoBOI
        '
        Me.RdoBOI.EditValue = "ALL"
        Me.RdoBOI.Location = New System.Drawing.Point(12, 52)
        Me.RdoBOI.Name = "RdoBOI"
        Me.RdoBOI.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("ALL", "All"), New DevExpress.XtraEditors.Controls.RadioGroupItem("NON-BOI", "NON-BOI"), New DevExpress.XtraEditors.Controls.RadioGroupItem("BOI", "BOI")})
        Me.RdoBOI.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.RdoBOI.Size = New System.Drawing.Size(296, 38)
        Me.RdoBOI.TabIndex = 4
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxEDATE)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxBDATE)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(699, 41)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'TbxEDATE
        '
        Me.TbxEDATE.EnterMoveNextControl = True
        Me.TbxEDATE.Location = New System.Drawing.Point(194, 11)
        Me.TbxEDATE.Name = "TbxEDATE"
        Me.TbxEDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxEDATE.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(14, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBDATE
        '
        Me.TbxBDATE.EnterMoveNextControl = True
        Me.TbxBDATE.Location = New System.Drawing.Point(86, 11)
        Me.TbxBDATE.Name = "TbxBDATE"
        Me.TbxBDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxBDATE.TabIndex = 2
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(932, 12)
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
        Me.BtnExport.Location = New System.Drawing.Point(813, 12)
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
        Me.BtnSearch.Location = New System.Drawing.Point(717, 12)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(90, 30)
        Me.BtnSearch.TabIndex = 1
        Me.BtnSearch.Text = "Search"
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
        Me.GridControl1.Location = New System.Drawing.Point(0, 152)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1062, 458)
        Me.GridControl1.TabIndex = 15
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "SCF_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "SCF_DATE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "SUPPLIER_NAME"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "MANUFACTURER"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PO_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "INVOICE_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "CONTRACT_QTY"
        Me.DataColumn7.DataType = GetType(Integer)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "CONTRACT_WT"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "ALLOY"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "SIZE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "COIL_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "HEAT_NO"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PACKING_NO"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "OTHER"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ITEM"
        Me.DataColumn15.DataType = GetType(Integer)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "NCP_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "NCP_DATE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "NCP_COIL_NO"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "NCP_SIZE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "T"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "W"
        Me.DataColumn21.DataType = GetType(Decimal)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "L"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "PROBLEM"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "REMARK"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "QTY"
        Me.DataColumn25.DataType = GetType(Integer)
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "WT"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "PHOTO_FLAG"
        Me.DataColumn27.DataType = GetType(Boolean)
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "SAMPLE_FLAG"
        Me.DataColumn28.DataType = GetType(Boolean)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "A_UNIT_PRICE"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "B_IMPORT_DUTY"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "C_OTHER"
        Me.DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "D_SCRAP"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "E_CLAIM_WT"
        Me.DataColumn33.DataType = GetType(Decimal)
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "TOTAL_CLAIM_AMOUNT"
        Me.DataColumn34.DataType = GetType(Decimal)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "ANALYSIS_REPROT_FLAG"
        Me.DataColumn35.DataType = GetType(Boolean)
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "ANALYSIS_CORRECTIVE"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "DECISION_BY_SUPPLIER"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "FOLLOW_UP_FLAG"
        Me.DataColumn38.DataType = GetType(Boolean)
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "FINAL_CLAIM_WT"
        Me.DataColumn39.DataType = GetType(Decimal)
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "FINAL_CLAIM_AMT"
        Me.DataColumn40.DataType = GetType(Decimal)
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "FINAL_CLAIM_DATE"
        '
        'DataColumn42
        '
        Me.DataColumn42.ColumnName = "ISSUE_BY"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "ISSUE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSCF_NO, Me.colSCF_DATE, Me.colSUPPLIER_NAME, Me.colMANUFACTURER, Me.colPO_NO, Me.colINVOICE_NO, Me.colCONTRACT_QTY, Me.colCONTRACT_WT, Me.colALLOY, Me.colSIZE, Me.colCOIL_NO, Me.colHEAT_NO, Me.colPACKING_NO, Me.colOTHER, Me.colITEM, Me.colNCP_NO, Me.colNCP_DATE, Me.colNCP_COIL_NO, Me.colNCP_SIZE, Me.colT, Me.colW, Me.colL, Me.colPROBLEM, Me.colREMARK, Me.colQTY, Me.colWT, Me.colPHOTO_FLAG, Me.colSAMPLE_FLAG, Me.colA_UNIT_PRICE, Me.colB_IMPORT_DUTY, Me.colC_OTHER, Me.colD_SCRAP, Me.colE_CLAIM_WT, Me.colTOTAL_CLAIM_AMOUNT, Me.colANALYSIS_REPROT_FLAG, Me.colANALYSIS_CORRECTIVE, Me.colFOLLOW_UP_FLAG, Me.colDECISION_BY_SUPPLIER, Me.colFINAL_CLAIM_WT, Me.colFINAL_CLAIM_AMT, Me.colFINAL_CLAIM_DATE, Me.colISSUE_BY, Me.colISSUE_DATE})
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
        'colSCF_NO
        '
        Me.colSCF_NO.Caption = "SCF No."
        Me.colSCF_NO.FieldName = "SCF_NO"
        Me.colSCF_NO.Name = "colSCF_NO"
        Me.colSCF_NO.Visible = True
        Me.colSCF_NO.VisibleIndex = 0
        Me.colSCF_NO.Width = 102
        '
        'colSCF_DATE
        '
        Me.colSCF_DATE.Caption = "SCF Date"
        Me.colSCF_DATE.FieldName = "SCF_DATE"
        Me.colSCF_DATE.Name = "colSCF_DATE"
        Me.colSCF_DATE.Visible = True
        Me.colSCF_DATE.VisibleIndex = 1
        '
        'colSUPPLIER_NAME
        '
        Me.colSUPPLIER_NAME.Caption = "Supplier Name"
        Me.colSUPPLIER_NAME.FieldName = "SUPPLIER_NAME"
        Me.colSUPPLIER_NAME.Name = "colSUPPLIER_NAME"
        Me.colSUPPLIER_NAME.Visible = True
        Me.colSUPPLIER_NAME.VisibleIndex = 2
        Me.colSUPPLIER_NAME.Width = 149
        '
        'colMANUFACTURER
        '
        Me.colMANUFACTURER.Caption = "Manufacturer"
        Me.colMANUFACTURER.FieldName = "MANUFACTURER"
        Me.colMANUFACTURER.Name = "colMANUFACTURER"
        Me.colMANUFACTURER.Visible = True
        Me.colMANUFACTURER.VisibleIndex = 3
        Me.colMANUFACTURER.Width = 148
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "PO No."
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 4
        Me.colPO_NO.Width = 126
        '
        'colINVOICE_NO
        '
        Me.colINVOICE_NO.Caption = "Invoice No"
        Me.colINVOICE_NO.FieldName = "INVOICE_NO"
        Me.colINVOICE_NO.Name = "colINVOICE_NO"
        Me.colINVOICE_NO.Visible = True
        Me.colINVOICE_NO.VisibleIndex = 5
        Me.colINVOICE_NO.Width = 126
        '
        'colCONTRACT_QTY
        '
        Me.colCONTRACT_QTY.Caption = "Contract Qty"
        Me.colCONTRACT_QTY.FieldName = "CONTRACT_QTY"
        Me.colCONTRACT_QTY.Name = "colCONTRACT_QTY"
        Me.colCONTRACT_QTY.Visible = True
        Me.colCONTRACT_QTY.VisibleIndex = 6
        Me.colCONTRACT_QTY.Width = 89
        '
        'colCONTRACT_WT
        '
        Me.colCONTRACT_WT.Caption = "Contract WT"
        Me.colCONTRACT_WT.FieldName = "CONTRACT_WT"
        Me.colCONTRACT_WT.Name = "colCONTRACT_WT"
        Me.colCONTRACT_WT.Visible = True
        Me.colCONTRACT_WT.VisibleIndex = 7
        Me.colCONTRACT_WT.Width = 90
        '
        'colALLOY
        '
        Me.colALLOY.Caption = "Alloy"
        Me.colALLOY.FieldName = "ALLOY"
        Me.colALLOY.Name = "colALLOY"
        Me.colALLOY.Visible = True
        Me.colALLOY.VisibleIndex = 8
        Me.colALLOY.Width = 129
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 9
        Me.colSIZE.Width = 122
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "Coil No"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 10
        Me.colCOIL_NO.Width = 127
        '
        'colHEAT_NO
        '
        Me.colHEAT_NO.Caption = "Heat No"
        Me.colHEAT_NO.FieldName = "HEAT_NO"
        Me.colHEAT_NO.Name = "colHEAT_NO"
        Me.colHEAT_NO.Visible = True
        Me.colHEAT_NO.VisibleIndex = 11
        Me.colHEAT_NO.Width = 125
        '
        'colPACKING_NO
        '
        Me.colPACKING_NO.Caption = "Packing No"
        Me.colPACKING_NO.FieldName = "PACKING_NO"
        Me.colPACKING_NO.Name = "colPACKING_NO"
        Me.colPACKING_NO.Visible = True
        Me.colPACKING_NO.VisibleIndex = 12
        Me.colPACKING_NO.Width = 162
        '
        'colOTHER
        '
        Me.colOTHER.Caption = "Other"
        Me.colOTHER.FieldName = "OTHER"
        Me.colOTHER.Name = "colOTHER"
        Me.colOTHER.Visible = True
        Me.colOTHER.VisibleIndex = 13
        Me.colOTHER.Width = 80
        '
        'colITEM
        '
        Me.colITEM.Caption = "Item"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 14
        '
        'colNCP_NO
        '
        Me.colNCP_NO.Caption = "NCP No"
        Me.colNCP_NO.FieldName = "NCP_NO"
        Me.colNCP_NO.Name = "colNCP_NO"
        Me.colNCP_NO.Visible = True
        Me.colNCP_NO.VisibleIndex = 15
        '
        'colNCP_DATE
        '
        Me.colNCP_DATE.Caption = "NCP Date"
        Me.colNCP_DATE.FieldName = "NCP_DATE"
        Me.colNCP_DATE.Name = "colNCP_DATE"
        Me.colNCP_DATE.Visible = True
        Me.colNCP_DATE.VisibleIndex = 16
        '
        'colNCP_COIL_NO
        '
        Me.colNCP_COIL_NO.Caption = "NCP Coil No"
        Me.colNCP_COIL_NO.FieldName = "NCP_COIL_NO"
        Me.colNCP_COIL_NO.Name = "colNCP_COIL_NO"
        Me.colNCP_COIL_NO.Visible = True
        Me.colNCP_COIL_NO.VisibleIndex = 17
        Me.colNCP_COIL_NO.Width = 108
        '
        'colNCP_SIZE
        '
        Me.colNCP_SIZE.Caption = "NCP Size"
        Me.colNCP_SIZE.FieldName = "NCP_SIZE"
        Me.colNCP_SIZE.Name = "colNCP_SIZE"
        Me.colNCP_SIZE.Visible = True
        Me.colNCP_SIZE.VisibleIndex = 18
        Me.colNCP_SIZE.Width = 131
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 19
        Me.colT.Width = 56
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 20
        Me.colW.Width = 54
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 21
        Me.colL.Width = 49
        '
        'colPROBLEM
        '
        Me.colPROBLEM.Caption = "Problem"
        Me.colPROBLEM.FieldName = "PROBLEM"
        Me.colPROBLEM.Name = "colPROBLEM"
        Me.colPROBLEM.Visible = True
        Me.colPROBLEM.VisibleIndex = 22
        Me.colPROBLEM.Width = 133
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 23
        Me.colREMARK.Width = 188
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 24
        Me.colQTY.Width = 63
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 25
        Me.colWT.Width = 54
        '
        'colPHOTO_FLAG
        '
        Me.colPHOTO_FLAG.Caption = "Photo"
        Me.colPHOTO_FLAG.FieldName = "PHOTO_FLAG"
        Me.colPHOTO_FLAG.Name = "colPHOTO_FLAG"
        Me.colPHOTO_FLAG.Visible = True
        Me.colPHOTO_FLAG.VisibleIndex = 26
        '
        'colSAMPLE_FLAG
        '
        Me.colSAMPLE_FLAG.Caption = "Sample"
        Me.colSAMPLE_FLAG.FieldName = "SAMPLE_FLAG"
        Me.colSAMPLE_FLAG.Name = "colSAMPLE_FLAG"
        Me.colSAMPLE_FLAG.Visible = True
        Me.colSAMPLE_FLAG.VisibleIndex = 27
        '
        'colA_UNIT_PRICE
        '
        Me.colA_UNIT_PRICE.Caption = "A.Unit Price"
        Me.colA_UNIT_PRICE.FieldName = "A_UNIT_PRICE"
        Me.colA_UNIT_PRICE.Name = "colA_UNIT_PRICE"
        Me.colA_UNIT_PRICE.Visible = True
        Me.colA_UNIT_PRICE.VisibleIndex = 28
        Me.colA_UNIT_PRICE.Width = 92
        '
        'colB_IMPORT_DUTY
        '
        Me.colB_IMPORT_DUTY.Caption = "B.Import Duty"
        Me.colB_IMPORT_DUTY.FieldName = "B_IMPORT_DUTY"
        Me.colB_IMPORT_DUTY.Name = "colB_IMPORT_DUTY"
        Me.colB_IMPORT_DUTY.Visible = True
        Me.colB_IMPORT_DUTY.VisibleIndex = 29
        Me.colB_IMPORT_DUTY.Width = 98
        '
        'colC_OTHER
        '
        Me.colC_OTHER.Caption = "C.Other"
        Me.colC_OTHER.FieldName = "C_OTHER"
        Me.colC_OTHER.Name = "colC_OTHER"
        Me.colC_OTHER.Visible = True
        Me.colC_OTHER.VisibleIndex = 30
        '
        'colD_SCRAP
        '
        Me.colD_SCRAP.Caption = "D.Scrap"
        Me.colD_SCRAP.FieldName = "D_SCRAP"
        Me.colD_SCRAP.Name = "colD_SCRAP"
        Me.colD_SCRAP.Visible = True
        Me.colD_SCRAP.VisibleIndex = 31
        Me.colD_SCRAP.Width = 76
        '
        'colE_CLAIM_WT
        '
        Me.colE_CLAIM_WT.Caption = "E.Claim WT"
        Me.colE_CLAIM_WT.FieldName = "E_CLAIM_WT"
        Me.colE_CLAIM_WT.Name = "colE_CLAIM_WT"
        Me.colE_CLAIM_WT.Visible = True
        Me.colE_CLAIM_WT.VisibleIndex = 32
        '
        'colTOTAL_CLAIM_AMOUNT
        '
        Me.colTOTAL_CLAIM_AMOUNT.Caption = "Total Claim Amount"
        Me.colTOTAL_CLAIM_AMOUNT.FieldName = "TOTAL_CLAIM_AMOUNT"
        Me.colTOTAL_CLAIM_AMOUNT.Name = "colTOTAL_CLAIM_AMOUNT"
        Me.colTOTAL_CLAIM_AMOUNT.Visible = True
        Me.colTOTAL_CLAIM_AMOUNT.VisibleIndex = 33
        Me.colTOTAL_CLAIM_AMOUNT.Width = 127
        '
        'colANALYSIS_REPROT_FLAG
        '
        Me.colANALYSIS_REPROT_FLAG.Caption = "Analysis Report"
        Me.colANALYSIS_REPROT_FLAG.FieldName = "ANALYSIS_REPROT_FLAG"
        Me.colANALYSIS_REPROT_FLAG.Name = "colANALYSIS_REPROT_FLAG"
        Me.colANALYSIS_REPROT_FLAG.Visible = True
        Me.colANALYSIS_REPROT_FLAG.VisibleIndex = 34
        Me.colANALYSIS_REPROT_FLAG.Width = 104
        '
        'colANALYSIS_CORRECTIVE
        '
        Me.colANALYSIS_CORRECTIVE.Caption = "Analysis Corrective"
        Me.colANALYSIS_CORRECTIVE.FieldName = "ANALYSIS_CORRECTIVE"
        Me.colANALYSIS_CORRECTIVE.Name = "colANALYSIS_CORRECTIVE"
        Me.colANALYSIS_CORRECTIVE.Visible = True
        Me.colANALYSIS_CORRECTIVE.VisibleIndex = 35
        Me.colANALYSIS_CORRECTIVE.Width = 298
        '
        'colFOLLOW_UP_FLAG
        '
        Me.colFOLLOW_UP_FLAG.Caption = "Follow Up"
        Me.colFOLLOW_UP_FLAG.FieldName = "FOLLOW_UP_FLAG"
        Me.colFOLLOW_UP_FLAG.Name = "colFOLLOW_UP_FLAG"
        Me.colFOLLOW_UP_FLAG.Visible = True
        Me.colFOLLOW_UP_FLAG.VisibleIndex = 36
        '
        'colDECISION_BY_SUPPLIER
        '
        Me.colDECISION_BY_SUPPLIER.Caption = "Decision By Supplier"
        Me.colDECISION_BY_SUPPLIER.FieldName = "DECISION_BY_SUPPLIER"
        Me.colDECISION_BY_SUPPLIER.Name = "colDECISION_BY_SUPPLIER"
        Me.colDECISION_BY_SUPPLIER.Visible = True
        Me.colDECISION_BY_SUPPLIER.VisibleIndex = 37
        Me.colDECISION_BY_SUPPLIER.Width = 134
        '
        'colFINAL_CLAIM_WT
        '
        Me.colFINAL_CLAIM_WT.Caption = "Final Claim Wt"
        Me.colFINAL_CLAIM_WT.FieldName = "FINAL_CLAIM_WT"
        Me.colFINAL_CLAIM_WT.Name = "colFINAL_CLAIM_WT"
        Me.colFINAL_CLAIM_WT.Visible = True
        Me.colFINAL_CLAIM_WT.VisibleIndex = 38
        Me.colFINAL_CLAIM_WT.Width = 105
        '
        'colFINAL_CLAIM_AMT
        '
        Me.colFINAL_CLAIM_AMT.Caption = "Final Claim Amt"
        Me.colFINAL_CLAIM_AMT.FieldName = "FINAL_CLAIM_AMT"
        Me.colFINAL_CLAIM_AMT.Name = "colFINAL_CLAIM_AMT"
        Me.colFINAL_CLAIM_AMT.Visible = True
        Me.colFINAL_CLAIM_AMT.VisibleIndex = 39
        Me.colFINAL_CLAIM_AMT.Width = 99
        '
        'colFINAL_CLAIM_DATE
        '
        Me.colFINAL_CLAIM_DATE.Caption = "Final Claim Date"
        Me.colFINAL_CLAIM_DATE.FieldName = "FINAL_CLAIM_DATE"
        Me.colFINAL_CLAIM_DATE.Name = "colFINAL_CLAIM_DATE"
        Me.colFINAL_CLAIM_DATE.Visible = True
        Me.colFINAL_CLAIM_DATE.VisibleIndex = 40
        Me.colFINAL_CLAIM_DATE.Width = 101
        '
        'colISSUE_BY
        '
        Me.colISSUE_BY.Caption = "Issue By"
        Me.colISSUE_BY.FieldName = "ISSUE_BY"
        Me.colISSUE_BY.Name = "colISSUE_BY"
        Me.colISSUE_BY.Visible = True
        Me.colISSUE_BY.VisibleIndex = 41
        '
        'colISSUE_DATE
        '
        Me.colISSUE_DATE.Caption = "Issue Date"
        Me.colISSUE_DATE.FieldName = "ISSUE_DATE"
        Me.colISSUE_DATE.Name = "colISSUE_DATE"
        Me.colISSUE_DATE.Visible = True
        Me.colISSUE_DATE.VisibleIndex = 42
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.xls"
        Me.SaveFileDialog1.Filter = "Excel File|*.xls"
        '
        'CSRM62_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1062, 610)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSRM62_EXCEL"
        Me.Text = "CSRM62_EXCEL"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.RdoNeccessalry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoBOI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxEDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxBDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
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
    Friend WithEvents colSCF_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCF_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSUPPLIER_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMANUFACTURER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINVOICE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTRACT_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTRACT_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colALLOY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHEAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACKING_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOTHER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNCP_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNCP_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNCP_COIL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNCP_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROBLEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPHOTO_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSAMPLE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA_UNIT_PRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colB_IMPORT_DUTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colC_OTHER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colD_SCRAP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colE_CLAIM_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTOTAL_CLAIM_AMOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colANALYSIS_REPROT_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colANALYSIS_CORRECTIVE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFOLLOW_UP_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDECISION_BY_SUPPLIER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINAL_CLAIM_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINAL_CLAIM_AMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFINAL_CLAIM_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISSUE_BY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISSUE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RdoNeccessalry As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RdoBOI As DevExpress.XtraEditors.RadioGroup
End Class
