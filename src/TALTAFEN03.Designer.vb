<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TALTAFEN03
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.txtOldFile = New System.Windows.Forms.TextBox()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearExl = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GridCDB = New DevExpress.XtraGrid.GridControl()
        Me.GridVDB = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumnMATNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.resQTY = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GridColumnWT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.resWT = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.GridColumnAREA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.resArea = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.resMATNO = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnOpen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCExcel = New DevExpress.XtraGrid.GridControl()
        Me.GridVExcel = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.txtFilename = New DevExpress.XtraEditors.TextEdit()
        Me.OpenExcelFile = New System.Windows.Forms.OpenFileDialog()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.Chkset = New System.Data.DataSet()
        Me.DBset = New System.Data.DataSet()
        Me.XLSds = New System.Data.DataSet()
        Me.xls = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GridCDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridVDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resQTY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resWT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resMATNO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridCExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridVExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chkset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DBset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XLSds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.txtValue)
        Me.Panel1.Controls.Add(Me.txtOldFile)
        Me.Panel1.Controls.Add(Me.btnClear)
        Me.Panel1.Controls.Add(Me.btnClearExl)
        Me.Panel1.Controls.Add(Me.btnAdd)
        Me.Panel1.Controls.Add(Me.btnUpdate)
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 717)
        Me.Panel1.TabIndex = 0
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(1010, 224)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(100, 20)
        Me.txtValue.TabIndex = 5
        Me.txtValue.Visible = False
        '
        'txtOldFile
        '
        Me.txtOldFile.Location = New System.Drawing.Point(1011, 198)
        Me.txtOldFile.Name = "txtOldFile"
        Me.txtOldFile.Size = New System.Drawing.Size(100, 20)
        Me.txtOldFile.TabIndex = 4
        Me.txtOldFile.Visible = False
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Location = New System.Drawing.Point(897, 667)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(107, 41)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear Data"
        '
        'btnClearExl
        '
        Me.btnClearExl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearExl.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnClearExl.Appearance.Options.UseFont = True
        Me.btnClearExl.Location = New System.Drawing.Point(897, 341)
        Me.btnClearExl.Name = "btnClearExl"
        Me.btnClearExl.Size = New System.Drawing.Size(107, 41)
        Me.btnClearExl.TabIndex = 3
        Me.btnClearExl.Text = "Clear Excel"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(897, 294)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(107, 41)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "Add"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Location = New System.Drawing.Point(897, 620)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(107, 41)
        Me.btnUpdate.TabIndex = 1
        Me.btnUpdate.Text = "Update"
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "[TALTAFEN03] IMPORT TEXT FILE "
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.GridCDB)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 381)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(879, 324)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Database"
        '
        'GridCDB
        '
        Me.GridCDB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'GridCDB.EmbeddedNavigator
        '
        Me.GridCDB.EmbeddedNavigator.Name = ""
        Me.GridCDB.Location = New System.Drawing.Point(6, 20)
        Me.GridCDB.MainView = Me.GridVDB
        Me.GridCDB.Name = "GridCDB"
        Me.GridCDB.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.resArea, Me.resQTY, Me.resWT, Me.resMATNO})
        Me.GridCDB.Size = New System.Drawing.Size(867, 298)
        Me.GridCDB.TabIndex = 2
        Me.GridCDB.UseEmbeddedNavigator = True
        Me.GridCDB.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridVDB})
        '
        'GridVDB
        '
        Me.GridVDB.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumnMATNO, Me.GridColumnQTY, Me.GridColumnWT, Me.GridColumnAREA})
        Me.GridVDB.GridControl = Me.GridCDB
        Me.GridVDB.Name = "GridVDB"
        Me.GridVDB.OptionsCustomization.AllowColumnMoving = False
        Me.GridVDB.OptionsView.ShowDetailButtons = False
        Me.GridVDB.OptionsView.ShowGroupPanel = False
        Me.GridVDB.OptionsView.ShowIndicator = False
        '
        'GridColumnMATNO
        '
        Me.GridColumnMATNO.Caption = "MAT_NO"
        Me.GridColumnMATNO.FieldName = "MAT_NO"
        Me.GridColumnMATNO.Name = "GridColumnMATNO"
        Me.GridColumnMATNO.Visible = True
        Me.GridColumnMATNO.VisibleIndex = 0
        '
        'GridColumnQTY
        '
        Me.GridColumnQTY.Caption = "REMAIN QTY"
        Me.GridColumnQTY.ColumnEdit = Me.resQTY
        Me.GridColumnQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnQTY.FieldName = "REMAIN_QTY"
        Me.GridColumnQTY.Name = "GridColumnQTY"
        Me.GridColumnQTY.Visible = True
        Me.GridColumnQTY.VisibleIndex = 1
        '
        'resQTY
        '
        Me.resQTY.AutoHeight = False
        Me.resQTY.DisplayFormat.FormatString = "#,##0_);#,##0"
        Me.resQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.resQTY.EditFormat.FormatString = "#,##0_);#,##0"
        Me.resQTY.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.resQTY.Name = "resQTY"
        '
        'GridColumnWT
        '
        Me.GridColumnWT.Caption = "REMAIN WT"
        Me.GridColumnWT.ColumnEdit = Me.resWT
        Me.GridColumnWT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnWT.FieldName = "REMAIN_WT"
        Me.GridColumnWT.Name = "GridColumnWT"
        Me.GridColumnWT.Visible = True
        Me.GridColumnWT.VisibleIndex = 2
        '
        'resWT
        '
        Me.resWT.AutoHeight = False
        Me.resWT.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.resWT.Name = "resWT"
        '
        'GridColumnAREA
        '
        Me.GridColumnAREA.Caption = "STOCK AREA"
        Me.GridColumnAREA.ColumnEdit = Me.resArea
        Me.GridColumnAREA.FieldName = "ST_AREA"
        Me.GridColumnAREA.Name = "GridColumnAREA"
        Me.GridColumnAREA.Visible = True
        Me.GridColumnAREA.VisibleIndex = 3
        '
        'resArea
        '
        Me.resArea.AutoHeight = False
        Me.resArea.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.resArea.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.resArea.Name = "resArea"
        Me.resArea.NullText = ""
        '
        'resMATNO
        '
        Me.resMATNO.AutoHeight = False
        Me.resMATNO.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.resMATNO.Name = "resMATNO"
        Me.resMATNO.NullText = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.btnOpen)
        Me.GroupBox1.Controls.Add(Me.btnBrowse)
        Me.GroupBox1.Controls.Add(Me.GridCExcel)
        Me.GroupBox1.Controls.Add(Me.txtFilename)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(879, 319)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Excel Files"
        '
        'btnOpen
        '
        Me.btnOpen.Appearance.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Bold)
        Me.btnOpen.Appearance.Options.UseFont = True
        Me.btnOpen.Location = New System.Drawing.Point(631, 20)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(75, 25)
        Me.btnOpen.TabIndex = 2
        Me.btnOpen.Text = "Open"
        '
        'btnBrowse
        '
        Me.btnBrowse.Appearance.Font = New System.Drawing.Font("Tahoma", 8.5!, System.Drawing.FontStyle.Bold)
        Me.btnBrowse.Appearance.Options.UseFont = True
        Me.btnBrowse.Location = New System.Drawing.Point(512, 20)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 25)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse"
        '
        'GridCExcel
        '
        Me.GridCExcel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        'GridCExcel.EmbeddedNavigator
        '
        Me.GridCExcel.EmbeddedNavigator.Name = ""
        Me.GridCExcel.Location = New System.Drawing.Point(6, 51)
        Me.GridCExcel.MainView = Me.GridVExcel
        Me.GridCExcel.Name = "GridCExcel"
        Me.GridCExcel.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridCExcel.Size = New System.Drawing.Size(867, 262)
        Me.GridCExcel.TabIndex = 0
        Me.GridCExcel.UseEmbeddedNavigator = True
        Me.GridCExcel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridVExcel})
        '
        'GridVExcel
        '
        Me.GridVExcel.GridControl = Me.GridCExcel
        Me.GridVExcel.Name = "GridVExcel"
        Me.GridVExcel.OptionsCustomization.AllowColumnMoving = False
        Me.GridVExcel.OptionsView.ShowDetailButtons = False
        Me.GridVExcel.OptionsView.ShowGroupPanel = False
        Me.GridVExcel.OptionsView.ShowIndicator = False
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatString = "#.000"
        Me.RepositoryItemCalcEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemCalcEdit1.EditFormat.FormatString = "#.000"
        Me.RepositoryItemCalcEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'txtFilename
        '
        Me.txtFilename.Location = New System.Drawing.Point(71, 20)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Properties.AutoHeight = False
        Me.txtFilename.Size = New System.Drawing.Size(440, 25)
        Me.txtFilename.TabIndex = 0
        '
        'OpenExcelFile
        '
        Me.OpenExcelFile.Filter = "Tetx files (*.txt)|*.txt"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'Chkset
        '
        Me.Chkset.DataSetName = "NewDataSet"
        '
        'DBset
        '
        Me.DBset.DataSetName = "NewDataSet"
        '
        'XLSds
        '
        Me.XLSds.DataSetName = "NewDataSet"
        Me.XLSds.Tables.AddRange(New System.Data.DataTable() {Me.xls})
        '
        'xls
        '
        Me.xls.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4})
        Me.xls.TableName = "xls"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "MAT NO"
        Me.DataColumn1.ColumnName = "MAT_NO"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "QTY"
        Me.DataColumn2.ColumnName = "REMAIN_QTY"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "WEIGHT"
        Me.DataColumn3.ColumnName = "REMAIN_WT"
        Me.DataColumn3.DataType = GetType(Decimal)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "ST AREA"
        Me.DataColumn4.ColumnName = "ST_AREA"
        '
        'TALTAFEN03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TALTAFEN03"
        Me.Text = "TALTAFEN03"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GridCDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridVDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resQTY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resWT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resMATNO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GridCExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridVExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chkset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DBset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XLSds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GridCExcel As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridVExcel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents OpenExcelFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFilename As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GridCDB As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridVDB As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClearExl As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents Chkset As System.Data.DataSet
    Friend WithEvents resArea As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DBset As System.Data.DataSet
    Friend WithEvents txtOldFile As System.Windows.Forms.TextBox
    Friend WithEvents GridColumnMATNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnAREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents resQTY As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents resWT As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents resMATNO As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents XLSds As System.Data.DataSet
    Friend WithEvents xls As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
End Class
