<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSRM48_EXCEL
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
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
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboProblem = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TbxCustCode = New FenvoRix.TextBoxSearchPFRF()
        Me.RdoCloseFlag = New DevExpress.XtraEditors.RadioGroup()
        Me.TbxEDATE = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TbxBDATE = New DevExpress.XtraEditors.TextEdit()
        Me.RdoBOI = New DevExpress.XtraEditors.RadioGroup()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBOI = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCP_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colITEM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJOB_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCP_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCLOSE_FLAG = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colJOB_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPACK_NO1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMAT_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMAT_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colCUST_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCUST_NAME = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCAUSE_BY = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCS_INCHARGE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPD_INCHARGE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPACK_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCOIL_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHEAT_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMAKER_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSIZE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ResN0 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colWT = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colDETAIL = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colISSUE_BY = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPROBLEM_DESC = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLINE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colINPUT_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCLOSE_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOUT_ORDER_SHEET_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOUT_JOB_NO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOUT_DATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSTATUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNCP_TYPE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colPHOTO = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ResPicture = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.colPROBLEM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.cboProblem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoCloseFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoBOI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResPicture, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Size = New System.Drawing.Size(849, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "[CSRM48_EXCEL] NON - CONFORMING PRODUCT EXCEL"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41})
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
        Me.DataColumn3.ColumnName = "PACK_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "COIL_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ORDER_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "HEAT_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAKER_CODE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "MAT_SPEC"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "SIZE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "QTY"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "WT"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "ITEM"
        Me.DataColumn12.DataType = GetType(Integer)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "JOB_NO1"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PACK_NO1"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "MAT_CODE"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "DETAIL"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "MAT_NO"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "BOI"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "NCP_NO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "NCP_TYPE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "INPUT_DATE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "NCP_DATE"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "LINE"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "CAUSE_BY"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "CUST_CODE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "CUST_NAME"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "CS_INCHARGE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "PD_INCHARGE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "ISSUE_BY"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "PROBLEM_DESC"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "PHOTO"
        Me.DataColumn31.DataType = GetType(Byte())
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "CLOSE_FLAG"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "PROBLEM"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "CLOSE_DATE"
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "OUT_ORDER_SHEET_NO"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "OUT_JOB_NO"
        '
        'DataColumn38
        '
        Me.DataColumn38.ColumnName = "OUT_DATE"
        '
        'DataColumn39
        '
        Me.DataColumn39.ColumnName = "STATUS"
        '
        'DataColumn40
        '
        Me.DataColumn40.ColumnName = "DETAIL_CLOSE_FLAG"
        '
        'DataColumn41
        '
        Me.DataColumn41.ColumnName = "DETAIL_CLOSE_DATE"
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
        Me.PanelControl2.Size = New System.Drawing.Size(1004, 68)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.cboProblem)
        Me.PanelControl3.Controls.Add(Me.Label1)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.RdoCloseFlag)
        Me.PanelControl3.Controls.Add(Me.TbxEDATE)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxBDATE)
        Me.PanelControl3.Controls.Add(Me.RdoBOI)
        Me.PanelControl3.Location = New System.Drawing.Point(5, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(686, 58)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(510, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Problem :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboProblem
        '
        Me.cboProblem.EditValue = "ALL"
        Me.cboProblem.Location = New System.Drawing.Point(582, 34)
        Me.cboProblem.Name = "cboProblem"
        Me.cboProblem.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProblem.Properties.Appearance.Options.UseFont = True
        Me.cboProblem.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProblem.Properties.Items.AddRange(New Object() {"ALL", "BLACK SPOT", "BURR", "CAMBER", "DEFORM", "DELIVERY", "DENT", "DIFFERENT COLOR", "FLATNESS", "MECHA PRO", "PEEL OFF", "PIT", "SCRATCH", "SIZE", "STAIN", "OTHER"})
        Me.cboProblem.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboProblem.Size = New System.Drawing.Size(100, 22)
        Me.cboProblem.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(312, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Cust Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(376, 34)
        Me.TbxCustCode.Margin = New System.Windows.Forms.Padding(4)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(125, 23)
        Me.TbxCustCode.TabIndex = 6
        '
        'RdoCloseFlag
        '
        Me.RdoCloseFlag.EditValue = "0"
        Me.RdoCloseFlag.Location = New System.Drawing.Point(5, 29)
        Me.RdoCloseFlag.Name = "RdoCloseFlag"
        Me.RdoCloseFlag.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("0", "All"), New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "CLOSED"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "NOT CLOSE"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "FINAL CLOSE")})
        Me.RdoCloseFlag.Size = New System.Drawing.Size(301, 24)
        Me.RdoCloseFlag.TabIndex = 4
        '
        'TbxEDATE
        '
        Me.TbxEDATE.EnterMoveNextControl = True
        Me.TbxEDATE.Location = New System.Drawing.Point(484, 9)
        Me.TbxEDATE.Name = "TbxEDATE"
        Me.TbxEDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxEDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxEDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxEDATE.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(304, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "NCP Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBDATE
        '
        Me.TbxBDATE.EnterMoveNextControl = True
        Me.TbxBDATE.Location = New System.Drawing.Point(376, 9)
        Me.TbxBDATE.Name = "TbxBDATE"
        Me.TbxBDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBDATE.Size = New System.Drawing.Size(102, 20)
        Me.TbxBDATE.TabIndex = 2
        '
        'RdoBOI
        '
        Me.RdoBOI.EditValue = "ALL"
        Me.RdoBOI.Location = New System.Drawing.Point(5, 5)
        Me.RdoBOI.Name = "RdoBOI"
        Me.RdoBOI.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("ALL", "All"), New DevExpress.XtraEditors.Controls.RadioGroupItem("NON-BOI", "NON-BOI"), New DevExpress.XtraEditors.Controls.RadioGroupItem("BOI", "BOI")})
        Me.RdoBOI.Size = New System.Drawing.Size(229, 24)
        Me.RdoBOI.TabIndex = 0
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(906, 9)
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
        Me.BtnExport.Location = New System.Drawing.Point(787, 9)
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
        Me.BtnSearch.Location = New System.Drawing.Point(691, 9)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(90, 30)
        Me.BtnSearch.TabIndex = 1
        Me.BtnSearch.Text = "Search"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(1, 126)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResPicture, Me.ResN0, Me.ResN2})
        Me.GridControl1.Size = New System.Drawing.Size(1014, 591)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.GridBand3})
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colPACK_NO, Me.colCOIL_NO, Me.colHEAT_NO, Me.colMAKER_CODE, Me.colMAT_SPEC, Me.colSIZE, Me.colQTY, Me.colWT, Me.colITEM, Me.colJOB_NO1, Me.colPACK_NO1, Me.colMAT_CODE, Me.colDETAIL, Me.colMAT_NO, Me.colBOI, Me.colNCP_NO, Me.colNCP_TYPE, Me.colINPUT_DATE, Me.colNCP_DATE, Me.colLINE, Me.colCAUSE_BY, Me.colCUST_CODE, Me.colCUST_NAME, Me.colCS_INCHARGE, Me.colPD_INCHARGE, Me.colISSUE_BY, Me.colPROBLEM_DESC, Me.colPHOTO, Me.colCLOSE_FLAG, Me.colPROBLEM, Me.colCLOSE_DATE, Me.colOUT_ORDER_SHEET_NO, Me.colOUT_JOB_NO, Me.colOUT_DATE, Me.colSTATUS})
        Me.AdvBandedGridView1.CustomizationFormBounds = New System.Drawing.Rectangle(943, 357, 208, 191)
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsView.ShowFooter = True
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        Me.AdvBandedGridView1.RowHeight = 60
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "NCP"
        Me.GridBand1.Columns.Add(Me.colBOI)
        Me.GridBand1.Columns.Add(Me.colNCP_NO)
        Me.GridBand1.Columns.Add(Me.colITEM)
        Me.GridBand1.Columns.Add(Me.colORDER_SHEET_NO)
        Me.GridBand1.Columns.Add(Me.colJOB_NO)
        Me.GridBand1.Columns.Add(Me.colNCP_DATE)
        Me.GridBand1.Columns.Add(Me.colCLOSE_FLAG)
        Me.GridBand1.Columns.Add(Me.colJOB_NO1)
        Me.GridBand1.Columns.Add(Me.colPACK_NO1)
        Me.GridBand1.Columns.Add(Me.colMAT_CODE)
        Me.GridBand1.Columns.Add(Me.colMAT_NO)
        Me.GridBand1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridBand1.MinWidth = 20
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 313
        '
        'colBOI
        '
        Me.colBOI.Caption = "BOI"
        Me.colBOI.FieldName = "BOI"
        Me.colBOI.Name = "colBOI"
        Me.colBOI.Visible = True
        Me.colBOI.Width = 46
        '
        'colNCP_NO
        '
        Me.colNCP_NO.Caption = "NCP NO"
        Me.colNCP_NO.FieldName = "NCP_NO"
        Me.colNCP_NO.Name = "colNCP_NO"
        Me.colNCP_NO.Visible = True
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.Visible = True
        Me.colITEM.Width = 42
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        '
        'colNCP_DATE
        '
        Me.colNCP_DATE.Caption = "NCP DATE"
        Me.colNCP_DATE.FieldName = "NCP_DATE"
        Me.colNCP_DATE.Name = "colNCP_DATE"
        Me.colNCP_DATE.Visible = True
        '
        'colCLOSE_FLAG
        '
        Me.colCLOSE_FLAG.Caption = "CLOSE_FLAG"
        Me.colCLOSE_FLAG.FieldName = "CLOSE_FLAG"
        Me.colCLOSE_FLAG.Name = "colCLOSE_FLAG"
        Me.colCLOSE_FLAG.Visible = True
        '
        'colJOB_NO1
        '
        Me.colJOB_NO1.Caption = "JOB NO1"
        Me.colJOB_NO1.FieldName = "JOB_NO1"
        Me.colJOB_NO1.Name = "colJOB_NO1"
        '
        'colPACK_NO1
        '
        Me.colPACK_NO1.Caption = "PACK NO1"
        Me.colPACK_NO1.FieldName = "PACK_NO1"
        Me.colPACK_NO1.Name = "colPACK_NO1"
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "Detail"
        Me.GridBand2.Columns.Add(Me.colCUST_CODE)
        Me.GridBand2.Columns.Add(Me.colCUST_NAME)
        Me.GridBand2.Columns.Add(Me.colCAUSE_BY)
        Me.GridBand2.Columns.Add(Me.colCS_INCHARGE)
        Me.GridBand2.Columns.Add(Me.colPD_INCHARGE)
        Me.GridBand2.Columns.Add(Me.colPACK_NO)
        Me.GridBand2.Columns.Add(Me.colCOIL_NO)
        Me.GridBand2.Columns.Add(Me.colHEAT_NO)
        Me.GridBand2.Columns.Add(Me.colMAKER_CODE)
        Me.GridBand2.Columns.Add(Me.colMAT_SPEC)
        Me.GridBand2.Columns.Add(Me.colSIZE)
        Me.GridBand2.Columns.Add(Me.colQTY)
        Me.GridBand2.Columns.Add(Me.colWT)
        Me.GridBand2.Columns.Add(Me.colDETAIL)
        Me.GridBand2.Columns.Add(Me.colISSUE_BY)
        Me.GridBand2.Columns.Add(Me.colPROBLEM_DESC)
        Me.GridBand2.Columns.Add(Me.colLINE)
        Me.GridBand2.Columns.Add(Me.colINPUT_DATE)
        Me.GridBand2.Columns.Add(Me.colCLOSE_DATE)
        Me.GridBand2.Columns.Add(Me.colOUT_ORDER_SHEET_NO)
        Me.GridBand2.Columns.Add(Me.colOUT_JOB_NO)
        Me.GridBand2.Columns.Add(Me.colOUT_DATE)
        Me.GridBand2.Columns.Add(Me.colSTATUS)
        Me.GridBand2.Columns.Add(Me.colNCP_TYPE)
        Me.GridBand2.MinWidth = 20
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 1745
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        '
        'colCUST_NAME
        '
        Me.colCUST_NAME.Caption = "CUST NAME"
        Me.colCUST_NAME.FieldName = "CUST_NAME"
        Me.colCUST_NAME.Name = "colCUST_NAME"
        Me.colCUST_NAME.Visible = True
        '
        'colCAUSE_BY
        '
        Me.colCAUSE_BY.Caption = "CAUSE BY"
        Me.colCAUSE_BY.FieldName = "CAUSE_BY"
        Me.colCAUSE_BY.Name = "colCAUSE_BY"
        Me.colCAUSE_BY.Visible = True
        '
        'colCS_INCHARGE
        '
        Me.colCS_INCHARGE.Caption = "CS INCHARGE"
        Me.colCS_INCHARGE.FieldName = "CS_INCHARGE"
        Me.colCS_INCHARGE.Name = "colCS_INCHARGE"
        Me.colCS_INCHARGE.Visible = True
        '
        'colPD_INCHARGE
        '
        Me.colPD_INCHARGE.Caption = "PD INCHARGE"
        Me.colPD_INCHARGE.FieldName = "PD_INCHARGE"
        Me.colPD_INCHARGE.Name = "colPD_INCHARGE"
        Me.colPD_INCHARGE.Visible = True
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PACK NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.Visible = True
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "COIL NO"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.Visible = True
        '
        'colHEAT_NO
        '
        Me.colHEAT_NO.Caption = "HEAT NO"
        Me.colHEAT_NO.FieldName = "HEAT_NO"
        Me.colHEAT_NO.Name = "colHEAT_NO"
        Me.colHEAT_NO.Visible = True
        '
        'colMAKER_CODE
        '
        Me.colMAKER_CODE.Caption = "MAKER CODE"
        Me.colMAKER_CODE.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE.Name = "colMAKER_CODE"
        Me.colMAKER_CODE.Visible = True
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.ColumnEdit = Me.ResN0
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:N0}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        '
        'ResN0
        '
        Me.ResN0.AutoHeight = False
        Me.ResN0.DisplayFormat.FormatString = "n0"
        Me.ResN0.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN0.EditFormat.FormatString = "n0"
        Me.ResN0.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN0.Mask.EditMask = "n0"
        Me.ResN0.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN0.Name = "ResN0"
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.ColumnEdit = Me.ResN2
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:N3}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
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
        'colDETAIL
        '
        Me.colDETAIL.Caption = "DETAIL"
        Me.colDETAIL.FieldName = "DETAIL"
        Me.colDETAIL.Name = "colDETAIL"
        Me.colDETAIL.Visible = True
        '
        'colISSUE_BY
        '
        Me.colISSUE_BY.Caption = "ISSUE BY"
        Me.colISSUE_BY.FieldName = "ISSUE_BY"
        Me.colISSUE_BY.Name = "colISSUE_BY"
        Me.colISSUE_BY.Visible = True
        '
        'colPROBLEM_DESC
        '
        Me.colPROBLEM_DESC.Caption = "PROBLEM DESC"
        Me.colPROBLEM_DESC.FieldName = "PROBLEM_DESC"
        Me.colPROBLEM_DESC.Name = "colPROBLEM_DESC"
        Me.colPROBLEM_DESC.Visible = True
        Me.colPROBLEM_DESC.Width = 95
        '
        'colLINE
        '
        Me.colLINE.Caption = "LINE"
        Me.colLINE.FieldName = "LINE"
        Me.colLINE.Name = "colLINE"
        Me.colLINE.Visible = True
        '
        'colINPUT_DATE
        '
        Me.colINPUT_DATE.Caption = "INPUT DATE"
        Me.colINPUT_DATE.FieldName = "INPUT_DATE"
        Me.colINPUT_DATE.Name = "colINPUT_DATE"
        Me.colINPUT_DATE.Visible = True
        '
        'colCLOSE_DATE
        '
        Me.colCLOSE_DATE.Caption = "CLOSE DATE"
        Me.colCLOSE_DATE.FieldName = "CLOSE_DATE"
        Me.colCLOSE_DATE.Name = "colCLOSE_DATE"
        Me.colCLOSE_DATE.Visible = True
        '
        'colOUT_ORDER_SHEET_NO
        '
        Me.colOUT_ORDER_SHEET_NO.Caption = "OUT ORDER SHEET NO"
        Me.colOUT_ORDER_SHEET_NO.FieldName = "OUT_ORDER_SHEET_NO"
        Me.colOUT_ORDER_SHEET_NO.Name = "colOUT_ORDER_SHEET_NO"
        Me.colOUT_ORDER_SHEET_NO.Visible = True
        '
        'colOUT_JOB_NO
        '
        Me.colOUT_JOB_NO.Caption = "OUT JOB NO"
        Me.colOUT_JOB_NO.FieldName = "OUT_JOB_NO"
        Me.colOUT_JOB_NO.Name = "colOUT_JOB_NO"
        Me.colOUT_JOB_NO.Visible = True
        '
        'colOUT_DATE
        '
        Me.colOUT_DATE.Caption = "FINAL CLOSE DATE"
        Me.colOUT_DATE.FieldName = "OUT_DATE"
        Me.colOUT_DATE.Name = "colOUT_DATE"
        Me.colOUT_DATE.Visible = True
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "STATUS"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.Visible = True
        '
        'colNCP_TYPE
        '
        Me.colNCP_TYPE.Caption = "NCP TYPE"
        Me.colNCP_TYPE.FieldName = "NCP_TYPE"
        Me.colNCP_TYPE.Name = "colNCP_TYPE"
        Me.colNCP_TYPE.RowIndex = 1
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "Photo"
        Me.GridBand3.Columns.Add(Me.colPHOTO)
        Me.GridBand3.MinWidth = 20
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 110
        '
        'colPHOTO
        '
        Me.colPHOTO.Caption = "PHOTO"
        Me.colPHOTO.ColumnEdit = Me.ResPicture
        Me.colPHOTO.FieldName = "PHOTO"
        Me.colPHOTO.Name = "colPHOTO"
        Me.colPHOTO.Visible = True
        Me.colPHOTO.Width = 110
        '
        'ResPicture
        '
        Me.ResPicture.CustomHeight = 300
        Me.ResPicture.Name = "ResPicture"
        Me.ResPicture.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        '
        'colPROBLEM
        '
        Me.colPROBLEM.Caption = "PROBLEM"
        Me.colPROBLEM.FieldName = "PROBLEM"
        Me.colPROBLEM.Name = "colPROBLEM"
        '
        'CSRM48_EXCEL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSRM48_EXCEL"
        Me.Text = "CSRM48_EXCEL"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.cboProblem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoCloseFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoBOI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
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
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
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
    Friend WithEvents RdoBOI As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ResPicture As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCOIL_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHEAT_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMAKER_CODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colJOB_NO1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPACK_NO1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDETAIL As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colBOI As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCP_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCP_TYPE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colINPUT_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNCP_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLINE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCAUSE_BY As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCUST_NAME As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCS_INCHARGE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPD_INCHARGE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colISSUE_BY As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPROBLEM_DESC As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPHOTO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCLOSE_FLAG As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents TbxEDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxBDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ResN0 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RdoCloseFlag As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents colPROBLEM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents colCLOSE_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents colOUT_ORDER_SHEET_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colOUT_JOB_NO As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents colOUT_DATE As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxCustCode As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboProblem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
End Class
