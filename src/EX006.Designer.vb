<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EX006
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLAST_PROCESS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLAST_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLAST_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_WIDTH = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_HIGHT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_THICK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPOOL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOMMODITY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAX_OD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAX_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMIN_OD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMIN_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUPPER_LOWER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSLIT_UL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAX_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAX_NO_PALLETE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVALDERIA_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVALDERIA_MAT_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCAMBER = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnView = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnToExcel = New DevExpress.XtraEditors.SimpleButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.colLIMIT_CAMBER_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBURR = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIMIT_BURR_MAX = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(849, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "[EX006] Export Part Code"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "PART_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "MAT_CODE"
        Me.DataColumn2.ColumnName = "MAT_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "LAST_PROCESS"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "LAST_SIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "LAST_ID"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PACK_TYPE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PART_NO"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PART_NAME"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "LIMIT_WIDTH"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "LIMIT_HIGHT"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "LIMIT_THICK"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "SPOOL"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "COMMODITY"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MAX_OD"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "MAX_ID"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "MIN_OD"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "MIN_ID"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "UPPER_LOWER"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "SLIT_UL"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "MAX_WT"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "MIN_WT"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "MAX_NO_PALLETE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "VALDERIA_SPEC"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "VALDERIA_MAT_NAME"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "CAMBER"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "CUST_CODE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "MAT_SPEC"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(10, 117)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN2, Me.ResN})
        Me.GridControl1.Size = New System.Drawing.Size(994, 543)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPART_CODE, Me.colCUST_CODE, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colLAST_PROCESS, Me.colLAST_SIZE, Me.colLAST_ID, Me.colPACK_TYPE, Me.colPART_NO, Me.colPART_NAME, Me.colLIMIT_WIDTH, Me.colLIMIT_HIGHT, Me.colLIMIT_THICK, Me.colSPOOL, Me.colCOMMODITY, Me.colMAX_OD, Me.colMAX_ID, Me.colMIN_OD, Me.colMIN_ID, Me.colUPPER_LOWER, Me.colSLIT_UL, Me.colMAX_WT, Me.colMIN_WT, Me.colMAX_NO_PALLETE, Me.colVALDERIA_SPEC, Me.colVALDERIA_MAT_NAME, Me.colCAMBER, Me.colLIMIT_CAMBER_MAX, Me.colBURR, Me.colLIMIT_BURR_MAX})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1064, 557, 216, 199)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPART_CODE
        '
        Me.colPART_CODE.Caption = "PART CODE"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 0
        Me.colPART_CODE.Width = 87
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST_CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 1
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 2
        Me.colMAT_CODE.Width = 81
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT_SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 3
        '
        'colLAST_PROCESS
        '
        Me.colLAST_PROCESS.Caption = "LAST PROCESS"
        Me.colLAST_PROCESS.FieldName = "LAST_PROCESS"
        Me.colLAST_PROCESS.Name = "colLAST_PROCESS"
        Me.colLAST_PROCESS.Visible = True
        Me.colLAST_PROCESS.VisibleIndex = 4
        Me.colLAST_PROCESS.Width = 104
        '
        'colLAST_SIZE
        '
        Me.colLAST_SIZE.Caption = "LAST SIZE"
        Me.colLAST_SIZE.FieldName = "LAST_SIZE"
        Me.colLAST_SIZE.Name = "colLAST_SIZE"
        Me.colLAST_SIZE.Visible = True
        Me.colLAST_SIZE.VisibleIndex = 5
        Me.colLAST_SIZE.Width = 85
        '
        'colLAST_ID
        '
        Me.colLAST_ID.Caption = "LAST ID"
        Me.colLAST_ID.FieldName = "LAST_ID"
        Me.colLAST_ID.Name = "colLAST_ID"
        Me.colLAST_ID.Visible = True
        Me.colLAST_ID.VisibleIndex = 6
        '
        'colPACK_TYPE
        '
        Me.colPACK_TYPE.Caption = "PACK TYPE"
        Me.colPACK_TYPE.FieldName = "PACK_TYPE"
        Me.colPACK_TYPE.Name = "colPACK_TYPE"
        Me.colPACK_TYPE.Visible = True
        Me.colPACK_TYPE.VisibleIndex = 7
        Me.colPACK_TYPE.Width = 90
        '
        'colPART_NO
        '
        Me.colPART_NO.Caption = "PART NO"
        Me.colPART_NO.FieldName = "PART_NO"
        Me.colPART_NO.Name = "colPART_NO"
        Me.colPART_NO.Visible = True
        Me.colPART_NO.VisibleIndex = 8
        '
        'colPART_NAME
        '
        Me.colPART_NAME.Caption = "PART NAME"
        Me.colPART_NAME.FieldName = "PART_NAME"
        Me.colPART_NAME.Name = "colPART_NAME"
        Me.colPART_NAME.Visible = True
        Me.colPART_NAME.VisibleIndex = 9
        Me.colPART_NAME.Width = 95
        '
        'colLIMIT_WIDTH
        '
        Me.colLIMIT_WIDTH.Caption = "LIMIT WIDTH"
        Me.colLIMIT_WIDTH.FieldName = "LIMIT_WIDTH"
        Me.colLIMIT_WIDTH.Name = "colLIMIT_WIDTH"
        Me.colLIMIT_WIDTH.Visible = True
        Me.colLIMIT_WIDTH.VisibleIndex = 10
        Me.colLIMIT_WIDTH.Width = 87
        '
        'colLIMIT_HIGHT
        '
        Me.colLIMIT_HIGHT.Caption = "LIMIT HIGHT"
        Me.colLIMIT_HIGHT.FieldName = "LIMIT_HIGHT"
        Me.colLIMIT_HIGHT.Name = "colLIMIT_HIGHT"
        Me.colLIMIT_HIGHT.Visible = True
        Me.colLIMIT_HIGHT.VisibleIndex = 11
        Me.colLIMIT_HIGHT.Width = 88
        '
        'colLIMIT_THICK
        '
        Me.colLIMIT_THICK.Caption = "LIMIT THICK"
        Me.colLIMIT_THICK.FieldName = "LIMIT_THICK"
        Me.colLIMIT_THICK.Name = "colLIMIT_THICK"
        Me.colLIMIT_THICK.Visible = True
        Me.colLIMIT_THICK.VisibleIndex = 12
        Me.colLIMIT_THICK.Width = 85
        '
        'colSPOOL
        '
        Me.colSPOOL.Caption = "SPOOL"
        Me.colSPOOL.FieldName = "SPOOL"
        Me.colSPOOL.Name = "colSPOOL"
        Me.colSPOOL.Visible = True
        Me.colSPOOL.VisibleIndex = 13
        '
        'colCOMMODITY
        '
        Me.colCOMMODITY.Caption = "COMMODITY"
        Me.colCOMMODITY.FieldName = "COMMODITY"
        Me.colCOMMODITY.Name = "colCOMMODITY"
        Me.colCOMMODITY.Visible = True
        Me.colCOMMODITY.VisibleIndex = 14
        '
        'colMAX_OD
        '
        Me.colMAX_OD.Caption = "MAX OD"
        Me.colMAX_OD.FieldName = "MAX_OD"
        Me.colMAX_OD.Name = "colMAX_OD"
        Me.colMAX_OD.Visible = True
        Me.colMAX_OD.VisibleIndex = 15
        '
        'colMAX_ID
        '
        Me.colMAX_ID.Caption = "MAX ID"
        Me.colMAX_ID.FieldName = "MAX_ID"
        Me.colMAX_ID.Name = "colMAX_ID"
        Me.colMAX_ID.Visible = True
        Me.colMAX_ID.VisibleIndex = 16
        '
        'colMIN_OD
        '
        Me.colMIN_OD.Caption = "MIN OD"
        Me.colMIN_OD.FieldName = "MIN_OD"
        Me.colMIN_OD.Name = "colMIN_OD"
        Me.colMIN_OD.Visible = True
        Me.colMIN_OD.VisibleIndex = 17
        '
        'colMIN_ID
        '
        Me.colMIN_ID.Caption = "MIN ID"
        Me.colMIN_ID.FieldName = "MIN_ID"
        Me.colMIN_ID.Name = "colMIN_ID"
        Me.colMIN_ID.Visible = True
        Me.colMIN_ID.VisibleIndex = 18
        '
        'colUPPER_LOWER
        '
        Me.colUPPER_LOWER.Caption = "UPPER LOWER"
        Me.colUPPER_LOWER.FieldName = "UPPER_LOWER"
        Me.colUPPER_LOWER.Name = "colUPPER_LOWER"
        Me.colUPPER_LOWER.Visible = True
        Me.colUPPER_LOWER.VisibleIndex = 19
        '
        'colSLIT_UL
        '
        Me.colSLIT_UL.Caption = "SLIT UL"
        Me.colSLIT_UL.FieldName = "SLIT_UL"
        Me.colSLIT_UL.Name = "colSLIT_UL"
        Me.colSLIT_UL.Visible = True
        Me.colSLIT_UL.VisibleIndex = 20
        '
        'colMAX_WT
        '
        Me.colMAX_WT.Caption = "MAX WT"
        Me.colMAX_WT.FieldName = "MAX_WT"
        Me.colMAX_WT.Name = "colMAX_WT"
        Me.colMAX_WT.Visible = True
        Me.colMAX_WT.VisibleIndex = 21
        '
        'colMIN_WT
        '
        Me.colMIN_WT.Caption = "MIN WT"
        Me.colMIN_WT.FieldName = "MIN_WT"
        Me.colMIN_WT.Name = "colMIN_WT"
        Me.colMIN_WT.Visible = True
        Me.colMIN_WT.VisibleIndex = 22
        '
        'colMAX_NO_PALLETE
        '
        Me.colMAX_NO_PALLETE.Caption = "MAX NO PALLETE"
        Me.colMAX_NO_PALLETE.FieldName = "MAX_NO_PALLETE"
        Me.colMAX_NO_PALLETE.Name = "colMAX_NO_PALLETE"
        Me.colMAX_NO_PALLETE.Visible = True
        Me.colMAX_NO_PALLETE.VisibleIndex = 23
        '
        'colVALDERIA_SPEC
        '
        Me.colVALDERIA_SPEC.Caption = "VALDERIA SPEC"
        Me.colVALDERIA_SPEC.FieldName = "VALDERIA_SPEC"
        Me.colVALDERIA_SPEC.Name = "colVALDERIA_SPEC"
        Me.colVALDERIA_SPEC.Visible = True
        Me.colVALDERIA_SPEC.VisibleIndex = 24
        '
        'colVALDERIA_MAT_NAME
        '
        Me.colVALDERIA_MAT_NAME.Caption = "VALDERIA MAT NAME"
        Me.colVALDERIA_MAT_NAME.FieldName = "VALDERIA_MAT_NAME"
        Me.colVALDERIA_MAT_NAME.Name = "colVALDERIA_MAT_NAME"
        Me.colVALDERIA_MAT_NAME.Visible = True
        Me.colVALDERIA_MAT_NAME.VisibleIndex = 25
        '
        'colCAMBER
        '
        Me.colCAMBER.Caption = "CAMBER"
        Me.colCAMBER.FieldName = "CAMBER"
        Me.colCAMBER.Name = "colCAMBER"
        Me.colCAMBER.Visible = True
        Me.colCAMBER.VisibleIndex = 26
        '
        'ResN2
        '
        Me.ResN2.AutoHeight = False
        Me.ResN2.DisplayFormat.FormatString = "n2"
        Me.ResN2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.EditFormat.FormatString = "n2"
        Me.ResN2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.Mask.EditMask = "n2"
        Me.ResN2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN2.Name = "ResN2"
        '
        'ResN
        '
        Me.ResN.AutoHeight = False
        Me.ResN.DisplayFormat.FormatString = "n0"
        Me.ResN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.EditFormat.FormatString = "n0"
        Me.ResN.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.Mask.EditMask = "n0"
        Me.ResN.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN.Name = "ResN"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "excel|*.xls"
        '
        'btnView
        '
        Me.btnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.Appearance.Options.UseFont = True
        Me.btnView.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnView.Location = New System.Drawing.Point(62, 15)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(100, 30)
        Me.btnView.TabIndex = 9
        Me.btnView.Text = "View Report"
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(274, 15)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(65, 30)
        Me.BtnClear.TabIndex = 11
        Me.BtnClear.Text = "Clear"
        '
        'BtnToExcel
        '
        Me.BtnToExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnToExcel.Appearance.Options.UseFont = True
        Me.BtnToExcel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnToExcel.Location = New System.Drawing.Point(168, 15)
        Me.BtnToExcel.Name = "BtnToExcel"
        Me.BtnToExcel.Size = New System.Drawing.Size(100, 30)
        Me.BtnToExcel.TabIndex = 10
        Me.BtnToExcel.Text = "To Excel"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.BtnToExcel)
        Me.GroupBox1.Controls.Add(Me.BtnClear)
        Me.GroupBox1.Controls.Add(Me.btnView)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(613, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(391, 55)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "LIMIT_BURR_MAX"
        Me.DataColumn28.DataType = GetType(Decimal)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "LIMIT_CAMBER_MAX"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "BURR"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'colLIMIT_CAMBER_MAX
        '
        Me.colLIMIT_CAMBER_MAX.Caption = "CAMBER MAX"
        Me.colLIMIT_CAMBER_MAX.FieldName = "LIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX.Name = "colLIMIT_CAMBER_MAX"
        Me.colLIMIT_CAMBER_MAX.Visible = True
        Me.colLIMIT_CAMBER_MAX.VisibleIndex = 27
        Me.colLIMIT_CAMBER_MAX.Width = 100
        '
        'colBURR
        '
        Me.colBURR.Caption = "BURR"
        Me.colBURR.FieldName = "BURR"
        Me.colBURR.Name = "colBURR"
        Me.colBURR.Visible = True
        Me.colBURR.VisibleIndex = 28
        '
        'colLIMIT_BURR_MAX
        '
        Me.colLIMIT_BURR_MAX.Caption = "BURR MAX"
        Me.colLIMIT_BURR_MAX.FieldName = "LIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX.Name = "colLIMIT_BURR_MAX"
        Me.colLIMIT_BURR_MAX.Visible = True
        Me.colLIMIT_BURR_MAX.VisibleIndex = 29
        Me.colLIMIT_BURR_MAX.Width = 86
        '
        'EX006
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 679)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "EX006"
        Me.Text = "EX006"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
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
    Friend WithEvents btnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnToExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents colPART_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLAST_PROCESS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLAST_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLAST_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPACK_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_WIDTH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_HIGHT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_THICK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSPOOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOMMODITY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAX_OD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAX_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMIN_OD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMIN_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPPER_LOWER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSLIT_UL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAX_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAX_NO_PALLETE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVALDERIA_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVALDERIA_MAT_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCAMBER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents colLIMIT_CAMBER_MAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBURR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIMIT_BURR_MAX As DevExpress.XtraGrid.Columns.GridColumn
End Class
