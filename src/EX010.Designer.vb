<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EX010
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
        Me.BtnToExcel = New DevExpress.XtraEditors.SimpleButton
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.btnView = New DevExpress.XtraEditors.SimpleButton
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCUT_MACHINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colW = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTRACT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Columns.GridColumn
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TbxEDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.tbxBDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TbxEDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxBDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.TabIndex = 5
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
        Me.LabelControl1.Text = "[EX010] Export Productivity Data"
        '
        'BtnToExcel
        '
        Me.BtnToExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnToExcel.Appearance.Options.UseFont = True
        Me.BtnToExcel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnToExcel.Location = New System.Drawing.Point(797, 16)
        Me.BtnToExcel.Name = "BtnToExcel"
        Me.BtnToExcel.Size = New System.Drawing.Size(100, 30)
        Me.BtnToExcel.TabIndex = 10
        Me.BtnToExcel.Text = "To Excel"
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
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.BtnClear.Location = New System.Drawing.Point(903, 16)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(65, 30)
        Me.BtnClear.TabIndex = 11
        Me.BtnClear.Text = "Clear"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "excel|*.xls"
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
        'btnView
        '
        Me.btnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.Appearance.Options.UseFont = True
        Me.btnView.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnView.Location = New System.Drawing.Point(691, 16)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(100, 30)
        Me.btnView.TabIndex = 9
        Me.btnView.Text = "View Report"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCUT_MACHINE, Me.colPROCESS_DATE, Me.colPALLETE_NO, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colSIZE, Me.colT, Me.colW, Me.colL, Me.colMAKER_CODE, Me.colCONTRACT_NO, Me.colPROCESS_QTY, Me.colPROCESS_WT, Me.colUSER_ID})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1147, 557, 216, 199)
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
        'colCUT_MACHINE
        '
        Me.colCUT_MACHINE.Caption = "CUT MACHINE"
        Me.colCUT_MACHINE.FieldName = "CUT_MACHINE"
        Me.colCUT_MACHINE.Name = "colCUT_MACHINE"
        Me.colCUT_MACHINE.Visible = True
        Me.colCUT_MACHINE.VisibleIndex = 0
        Me.colCUT_MACHINE.Width = 98
        '
        'colPROCESS_DATE
        '
        Me.colPROCESS_DATE.Caption = "PROCESS DATE"
        Me.colPROCESS_DATE.FieldName = "PROCESS_DATE"
        Me.colPROCESS_DATE.Name = "colPROCESS_DATE"
        Me.colPROCESS_DATE.Visible = True
        Me.colPROCESS_DATE.VisibleIndex = 1
        Me.colPROCESS_DATE.Width = 108
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.Caption = "PALLETE NO"
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 2
        Me.colPALLETE_NO.Width = 90
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 3
        Me.colORDER_SHEET_NO.Width = 120
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 4
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 5
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 6
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 7
        '
        'colT
        '
        Me.colT.Caption = "T"
        Me.colT.FieldName = "T"
        Me.colT.Name = "colT"
        Me.colT.Visible = True
        Me.colT.VisibleIndex = 8
        '
        'colW
        '
        Me.colW.Caption = "W"
        Me.colW.FieldName = "W"
        Me.colW.Name = "colW"
        Me.colW.Visible = True
        Me.colW.VisibleIndex = 9
        '
        'colL
        '
        Me.colL.Caption = "L"
        Me.colL.FieldName = "L"
        Me.colL.Name = "colL"
        Me.colL.Visible = True
        Me.colL.VisibleIndex = 10
        '
        'colMAKER_CODE
        '
        Me.colMAKER_CODE.Caption = "MAKER CODE"
        Me.colMAKER_CODE.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE.Name = "colMAKER_CODE"
        Me.colMAKER_CODE.Visible = True
        Me.colMAKER_CODE.VisibleIndex = 11
        Me.colMAKER_CODE.Width = 91
        '
        'colCONTRACT_NO
        '
        Me.colCONTRACT_NO.Caption = "CONTRACT NO"
        Me.colCONTRACT_NO.FieldName = "CONTRACT_NO"
        Me.colCONTRACT_NO.Name = "colCONTRACT_NO"
        Me.colCONTRACT_NO.Visible = True
        Me.colCONTRACT_NO.VisibleIndex = 12
        Me.colCONTRACT_NO.Width = 108
        '
        'colPROCESS_QTY
        '
        Me.colPROCESS_QTY.Caption = "PROCESS QTY"
        Me.colPROCESS_QTY.FieldName = "PROCESS_QTY"
        Me.colPROCESS_QTY.Name = "colPROCESS_QTY"
        Me.colPROCESS_QTY.Visible = True
        Me.colPROCESS_QTY.VisibleIndex = 13
        Me.colPROCESS_QTY.Width = 105
        '
        'colPROCESS_WT
        '
        Me.colPROCESS_WT.Caption = "PROCESS WT"
        Me.colPROCESS_WT.FieldName = "PROCESS_WT"
        Me.colPROCESS_WT.Name = "colPROCESS_WT"
        Me.colPROCESS_WT.Visible = True
        Me.colPROCESS_WT.VisibleIndex = 14
        Me.colPROCESS_WT.Width = 97
        '
        'colUSER_ID
        '
        Me.colUSER_ID.Caption = "USER ID"
        Me.colUSER_ID.FieldName = "USER_ID"
        Me.colUSER_ID.Name = "colUSER_ID"
        Me.colUSER_ID.Visible = True
        Me.colUSER_ID.VisibleIndex = 15
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(10, 126)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN2, Me.ResN})
        Me.GridControl1.Size = New System.Drawing.Size(994, 543)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "CUT_MACHINE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PROCESS_DATE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PALLETE_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "JOB_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MAT_CODE"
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
        Me.DataColumn9.ColumnName = "T"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "W"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "L"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "MAKER_CODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CONTRACT_NO"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PROCESS_QTY"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PROCESS_WT"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "USER_ID"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TbxEDate)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.tbxBDate)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.BtnToExcel)
        Me.GroupBox1.Controls.Add(Me.BtnClear)
        Me.GroupBox1.Controls.Add(Me.btnView)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(994, 55)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search"
        '
        'TbxEDate
        '
        Me.TbxEDate.EnterMoveNextControl = True
        Me.TbxEDate.Location = New System.Drawing.Point(431, 19)
        Me.TbxEDate.Name = "TbxEDate"
        Me.TbxEDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.TbxEDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxEDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEDate.Size = New System.Drawing.Size(79, 22)
        Me.TbxEDate.TabIndex = 15
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.Location = New System.Drawing.Point(358, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "End Date :"
        '
        'tbxBDate
        '
        Me.tbxBDate.EnterMoveNextControl = True
        Me.tbxBDate.Location = New System.Drawing.Point(263, 20)
        Me.tbxBDate.Name = "tbxBDate"
        Me.tbxBDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.tbxBDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.tbxBDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxBDate.Size = New System.Drawing.Size(79, 22)
        Me.tbxBDate.TabIndex = 13
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(169, 23)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Begin Date :"
        '
        'EX010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 679)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "EX010"
        Me.Text = "EX010"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TbxEDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxBDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnToExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TbxEDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxBDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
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
    Friend WithEvents colCUT_MACHINE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPALLETE_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colW As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAKER_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTRACT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPROCESS_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Columns.GridColumn
End Class
