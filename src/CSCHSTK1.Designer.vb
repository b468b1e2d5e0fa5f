<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSCHSTK1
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClearDB = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DT_CheckStock = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DT_CheckStockXML = New System.Data.DataTable
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSCAN_DATA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxCheckSTcount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.TbxTotalMCFG = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFGBOIcount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMCBOIcount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.TbxFGcount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.TbxMCcount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.BtnRefresh = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.BtnManAdd = New DevExpress.XtraEditors.SimpleButton
        Me.CboManSTArea = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxManWt = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.TbxManQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxManMCFGNo = New DevExpress.XtraEditors.TextEdit
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSCAN_DATA1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTAG1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnImport = New DevExpress.XtraEditors.SimpleButton
        Me.BtnViewXML = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.TbeBrowse = New DevExpress.XtraEditors.ButtonEdit
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.BtnGenerateSTAreaXML = New DevExpress.XtraEditors.SimpleButton
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.BtnProcess = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.BtnUpdate = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_CheckStock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT_CheckStockXML, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxCheckSTcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalMCFG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFGBOIcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCBOIcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFGcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMCcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.CboManSTArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxManWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxManQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxManMCFGNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbeBrowse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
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
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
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
        Me.LabelControl1.Text = "(CSCHSTK1)   CLEAR CHECK STOCK DATA / IMPORT CHECK STOCK DATA"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.BtnClearDB)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 56)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(194, 93)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Clear Check Stock Data"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(23, 21)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(145, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Clear Data just ONLY once"
        '
        'BtnClearDB
        '
        Me.BtnClearDB.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearDB.Appearance.Options.UseFont = True
        Me.BtnClearDB.Location = New System.Drawing.Point(35, 58)
        Me.BtnClearDB.Name = "BtnClearDB"
        Me.BtnClearDB.Size = New System.Drawing.Size(101, 30)
        Me.BtnClearDB.TabIndex = 0
        Me.BtnClearDB.Text = "CLEAR"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.SplitContainerControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 150)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(992, 555)
        Me.GroupControl2.TabIndex = 4
        Me.GroupControl2.Text = "Import Check Stock Data"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(5, 23)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl4)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(982, 527)
        Me.SplitContainerControl1.SplitterPosition = 489
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GridControl1)
        Me.GroupControl3.Controls.Add(Me.PanelControl3)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(485, 523)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Check Stock Data in Database"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "CS_CHECKSTOCK_DB"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 85)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(481, 436)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DT_CheckStock, Me.DT_CheckStockXML})
        '
        'DT_CheckStock
        '
        Me.DT_CheckStock.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4})
        Me.DT_CheckStock.TableName = "CS_CHECKSTOCK_DB"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "SCAN_DATA"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MAT_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "ST_AREA"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "TAG"
        '
        'DT_CheckStockXML
        '
        Me.DT_CheckStockXML.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8})
        Me.DT_CheckStockXML.TableName = "CS_CHECKSTOCK"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "SCAN_DATA"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MAT_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ST_AREA"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "TAG"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSCAN_DATA, Me.colMAT_NO, Me.colST_AREA, Me.colTAG})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsPrint.PrintPreview = True
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colSCAN_DATA
        '
        Me.colSCAN_DATA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSCAN_DATA.AppearanceHeader.Options.UseFont = True
        Me.colSCAN_DATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colSCAN_DATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSCAN_DATA.Caption = "SCAN_DATA"
        Me.colSCAN_DATA.FieldName = "SCAN_DATA"
        Me.colSCAN_DATA.Name = "colSCAN_DATA"
        Me.colSCAN_DATA.Visible = True
        Me.colSCAN_DATA.VisibleIndex = 0
        '
        'colMAT_NO
        '
        Me.colMAT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_NO.AppearanceHeader.Options.UseFont = True
        Me.colMAT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_NO.Caption = "MC/FG No."
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 1
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 2
        '
        'colTAG
        '
        Me.colTAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTAG.AppearanceHeader.Options.UseFont = True
        Me.colTAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colTAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTAG.Caption = "TAG"
        Me.colTAG.FieldName = "TAG"
        Me.colTAG.Name = "colTAG"
        Me.colTAG.Visible = True
        Me.colTAG.VisibleIndex = 3
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.TbxCheckSTcount)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.TbxTotalMCFG)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.TbxFGBOIcount)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.TbxMCBOIcount)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.TbxFGcount)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.TbxMCcount)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.BtnRefresh)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(481, 65)
        Me.PanelControl3.TabIndex = 1
        Me.PanelControl3.Text = "PanelControl3"
        '
        'TbxCheckSTcount
        '
        Me.TbxCheckSTcount.Location = New System.Drawing.Point(344, 6)
        Me.TbxCheckSTcount.Name = "TbxCheckSTcount"
        Me.TbxCheckSTcount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxCheckSTcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxCheckSTcount.Properties.ReadOnly = True
        Me.TbxCheckSTcount.Size = New System.Drawing.Size(58, 20)
        Me.TbxCheckSTcount.TabIndex = 1
        Me.TbxCheckSTcount.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(217, 9)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(121, 13)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "Check Stock Data count :"
        '
        'TbxTotalMCFG
        '
        Me.TbxTotalMCFG.EditValue = ""
        Me.TbxTotalMCFG.Location = New System.Drawing.Point(344, 31)
        Me.TbxTotalMCFG.Name = "TbxTotalMCFG"
        Me.TbxTotalMCFG.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalMCFG.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalMCFG.Properties.ReadOnly = True
        Me.TbxTotalMCFG.Size = New System.Drawing.Size(58, 20)
        Me.TbxTotalMCFG.TabIndex = 0
        Me.TbxTotalMCFG.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(225, 35)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(113, 13)
        Me.LabelControl9.TabIndex = 3
        Me.LabelControl9.Text = "All MC/FG in Database :"
        '
        'TbxFGBOIcount
        '
        Me.TbxFGBOIcount.EditValue = ""
        Me.TbxFGBOIcount.Location = New System.Drawing.Point(166, 31)
        Me.TbxFGBOIcount.Name = "TbxFGBOIcount"
        Me.TbxFGBOIcount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFGBOIcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFGBOIcount.Properties.ReadOnly = True
        Me.TbxFGBOIcount.Size = New System.Drawing.Size(45, 20)
        Me.TbxFGBOIcount.TabIndex = 0
        Me.TbxFGBOIcount.TabStop = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(118, 35)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "FG(BOI) :"
        '
        'TbxMCBOIcount
        '
        Me.TbxMCBOIcount.EditValue = ""
        Me.TbxMCBOIcount.Location = New System.Drawing.Point(64, 31)
        Me.TbxMCBOIcount.Name = "TbxMCBOIcount"
        Me.TbxMCBOIcount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMCBOIcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMCBOIcount.Properties.ReadOnly = True
        Me.TbxMCBOIcount.Size = New System.Drawing.Size(45, 20)
        Me.TbxMCBOIcount.TabIndex = 0
        Me.TbxMCBOIcount.TabStop = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(14, 35)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "MC(BOI) :"
        '
        'TbxFGcount
        '
        Me.TbxFGcount.Location = New System.Drawing.Point(167, 5)
        Me.TbxFGcount.Name = "TbxFGcount"
        Me.TbxFGcount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFGcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFGcount.Properties.ReadOnly = True
        Me.TbxFGcount.Size = New System.Drawing.Size(44, 20)
        Me.TbxFGcount.TabIndex = 0
        Me.TbxFGcount.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(144, 9)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "FG :"
        '
        'TbxMCcount
        '
        Me.TbxMCcount.Location = New System.Drawing.Point(64, 5)
        Me.TbxMCcount.Name = "TbxMCcount"
        Me.TbxMCcount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMCcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMCcount.Properties.ReadOnly = True
        Me.TbxMCcount.Size = New System.Drawing.Size(45, 20)
        Me.TbxMCcount.TabIndex = 0
        Me.TbxMCcount.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(40, 9)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "MC :"
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.Appearance.Options.UseFont = True
        Me.BtnRefresh.Location = New System.Drawing.Point(408, 5)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(68, 46)
        Me.BtnRefresh.TabIndex = 2
        Me.BtnRefresh.Text = "Refresh"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.GroupControl6)
        Me.GroupControl4.Controls.Add(Me.GridControl2)
        Me.GroupControl4.Controls.Add(Me.PanelControl2)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl4.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(483, 523)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Import XML Check Stock Data From Mobile Device"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.BtnManAdd)
        Me.GroupControl6.Controls.Add(Me.CboManSTArea)
        Me.GroupControl6.Controls.Add(Me.TbxManWt)
        Me.GroupControl6.Controls.Add(Me.LabelControl14)
        Me.GroupControl6.Controls.Add(Me.LabelControl13)
        Me.GroupControl6.Controls.Add(Me.LabelControl12)
        Me.GroupControl6.Controls.Add(Me.LabelControl11)
        Me.GroupControl6.Controls.Add(Me.TbxManQty)
        Me.GroupControl6.Controls.Add(Me.TbxManMCFGNo)
        Me.GroupControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControl6.Location = New System.Drawing.Point(2, 455)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(479, 66)
        Me.GroupControl6.TabIndex = 2
        Me.GroupControl6.Text = "Manual Add"
        '
        'BtnManAdd
        '
        Me.BtnManAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnManAdd.Location = New System.Drawing.Point(399, 32)
        Me.BtnManAdd.Name = "BtnManAdd"
        Me.BtnManAdd.Size = New System.Drawing.Size(75, 26)
        Me.BtnManAdd.TabIndex = 4
        Me.BtnManAdd.Text = "Add"
        '
        'CboManSTArea
        '
        Me.CboManSTArea.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CboManSTArea.Location = New System.Drawing.Point(325, 38)
        Me.CboManSTArea.Name = "CboManSTArea"
        Me.CboManSTArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboManSTArea.Size = New System.Drawing.Size(68, 20)
        Me.CboManSTArea.TabIndex = 3
        '
        'TbxManWt
        '
        Me.TbxManWt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxManWt.Location = New System.Drawing.Point(256, 38)
        Me.TbxManWt.Name = "TbxManWt"
        Me.TbxManWt.Properties.Mask.EditMask = "f3"
        Me.TbxManWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxManWt.Size = New System.Drawing.Size(63, 20)
        Me.TbxManWt.TabIndex = 2
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Location = New System.Drawing.Point(325, 23)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "ST Area"
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Location = New System.Drawing.Point(256, 23)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(14, 13)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "Wt"
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Location = New System.Drawing.Point(187, 23)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "Qty"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl11.TabIndex = 1
        Me.LabelControl11.Text = "MC/FG No."
        '
        'TbxManQty
        '
        Me.TbxManQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxManQty.Location = New System.Drawing.Point(187, 38)
        Me.TbxManQty.Name = "TbxManQty"
        Me.TbxManQty.Properties.Mask.EditMask = "d"
        Me.TbxManQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxManQty.Size = New System.Drawing.Size(63, 20)
        Me.TbxManQty.TabIndex = 1
        '
        'TbxManMCFGNo
        '
        Me.TbxManMCFGNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbxManMCFGNo.Location = New System.Drawing.Point(5, 38)
        Me.TbxManMCFGNo.Name = "TbxManMCFGNo"
        Me.TbxManMCFGNo.Size = New System.Drawing.Size(176, 20)
        Me.TbxManMCFGNo.TabIndex = 0
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "CS_CHECKSTOCK"
        Me.GridControl2.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl2.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl2.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(2, 85)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(479, 364)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.UseEmbeddedNavigator = True
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSCAN_DATA1, Me.colMAT_NO1, Me.colST_AREA1, Me.colTAG1})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsPrint.PrintPreview = True
        Me.GridView2.OptionsView.ShowDetailButtons = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'colSCAN_DATA1
        '
        Me.colSCAN_DATA1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSCAN_DATA1.AppearanceHeader.Options.UseFont = True
        Me.colSCAN_DATA1.AppearanceHeader.Options.UseTextOptions = True
        Me.colSCAN_DATA1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSCAN_DATA1.Caption = "SCAN_DATA"
        Me.colSCAN_DATA1.FieldName = "SCAN_DATA"
        Me.colSCAN_DATA1.Name = "colSCAN_DATA1"
        Me.colSCAN_DATA1.Visible = True
        Me.colSCAN_DATA1.VisibleIndex = 0
        '
        'colMAT_NO1
        '
        Me.colMAT_NO1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_NO1.AppearanceHeader.Options.UseFont = True
        Me.colMAT_NO1.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_NO1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_NO1.Caption = "MC/FG No."
        Me.colMAT_NO1.FieldName = "MAT_NO"
        Me.colMAT_NO1.Name = "colMAT_NO1"
        Me.colMAT_NO1.Visible = True
        Me.colMAT_NO1.VisibleIndex = 1
        '
        'colST_AREA1
        '
        Me.colST_AREA1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colST_AREA1.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA1.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA1.Caption = "ST Area"
        Me.colST_AREA1.FieldName = "ST_AREA"
        Me.colST_AREA1.Name = "colST_AREA1"
        Me.colST_AREA1.Visible = True
        Me.colST_AREA1.VisibleIndex = 2
        '
        'colTAG1
        '
        Me.colTAG1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTAG1.AppearanceHeader.Options.UseFont = True
        Me.colTAG1.AppearanceHeader.Options.UseTextOptions = True
        Me.colTAG1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTAG1.Caption = "TAG"
        Me.colTAG1.FieldName = "TAG"
        Me.colTAG1.Name = "colTAG1"
        Me.colTAG1.Visible = True
        Me.colTAG1.VisibleIndex = 3
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.BtnImport)
        Me.PanelControl2.Controls.Add(Me.BtnViewXML)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.TbeBrowse)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(2, 20)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(479, 65)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnImport
        '
        Me.BtnImport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImport.Appearance.Options.UseFont = True
        Me.BtnImport.Location = New System.Drawing.Point(180, 28)
        Me.BtnImport.Name = "BtnImport"
        Me.BtnImport.Size = New System.Drawing.Size(118, 31)
        Me.BtnImport.TabIndex = 2
        Me.BtnImport.Text = "Import Data"
        '
        'BtnViewXML
        '
        Me.BtnViewXML.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewXML.Appearance.Options.UseFont = True
        Me.BtnViewXML.Location = New System.Drawing.Point(56, 28)
        Me.BtnViewXML.Name = "BtnViewXML"
        Me.BtnViewXML.Size = New System.Drawing.Size(118, 31)
        Me.BtnViewXML.TabIndex = 1
        Me.BtnViewXML.Text = "View XML Data"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(5, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "XML File :"
        '
        'TbeBrowse
        '
        Me.TbeBrowse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbeBrowse.Location = New System.Drawing.Point(56, 5)
        Me.TbeBrowse.Name = "TbeBrowse"
        Me.TbeBrowse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Browse", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing)})
        Me.TbeBrowse.Size = New System.Drawing.Size(422, 20)
        Me.TbeBrowse.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "XML File|*.xml"
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.LabelControl16)
        Me.GroupControl5.Controls.Add(Me.LabelControl10)
        Me.GroupControl5.Controls.Add(Me.BtnGenerateSTAreaXML)
        Me.GroupControl5.Location = New System.Drawing.Point(685, 56)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(319, 93)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Generate ST Area XML Data for LORROZA CheckStockMobile"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(5, 38)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(306, 13)
        Me.LabelControl16.TabIndex = 2
        Me.LabelControl16.Text = "LORROZA CheckStockMobile Offline Program Folder on Mobile Device."
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(5, 23)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(265, 13)
        Me.LabelControl10.TabIndex = 1
        Me.LabelControl10.Text = "After Generated XML File, place ""STAREA.XML"" File into"
        '
        'BtnGenerateSTAreaXML
        '
        Me.BtnGenerateSTAreaXML.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGenerateSTAreaXML.Appearance.Options.UseFont = True
        Me.BtnGenerateSTAreaXML.Location = New System.Drawing.Point(38, 58)
        Me.BtnGenerateSTAreaXML.Name = "BtnGenerateSTAreaXML"
        Me.BtnGenerateSTAreaXML.Size = New System.Drawing.Size(242, 30)
        Me.BtnGenerateSTAreaXML.TabIndex = 0
        Me.BtnGenerateSTAreaXML.Text = "GENERATE ST Area XML"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.LabelControl18)
        Me.GroupControl7.Controls.Add(Me.LabelControl15)
        Me.GroupControl7.Controls.Add(Me.BtnProcess)
        Me.GroupControl7.Location = New System.Drawing.Point(210, 56)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(234, 93)
        Me.GroupControl7.TabIndex = 2
        Me.GroupControl7.Text = "Prepare MC/FG Data for Stock Checking"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(37, 24)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl15.TabIndex = 1
        Me.LabelControl15.Text = "Process Data just ONLY once"
        '
        'BtnProcess
        '
        Me.BtnProcess.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcess.Appearance.Options.UseFont = True
        Me.BtnProcess.Location = New System.Drawing.Point(67, 58)
        Me.BtnProcess.Name = "BtnProcess"
        Me.BtnProcess.Size = New System.Drawing.Size(101, 30)
        Me.BtnProcess.TabIndex = 0
        Me.BtnProcess.Text = "PROCESS"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(17, 38)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(161, 13)
        Me.LabelControl17.TabIndex = 2
        Me.LabelControl17.Text = "before Start Stock Checking."
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(37, 40)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(161, 13)
        Me.LabelControl18.TabIndex = 2
        Me.LabelControl18.Text = "before Start Stock Checking."
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.Controls.Add(Me.LabelControl20)
        Me.GroupControl8.Controls.Add(Me.BtnUpdate)
        Me.GroupControl8.Location = New System.Drawing.Point(448, 56)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(234, 93)
        Me.GroupControl8.TabIndex = 5
        Me.GroupControl8.Text = "Update Stock Area after Stock Checking"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(51, 24)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(132, 13)
        Me.LabelControl20.TabIndex = 1
        Me.LabelControl20.Text = "Update New Stock Area"
        '
        'BtnUpdate
        '
        Me.BtnUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdate.Appearance.Options.UseFont = True
        Me.BtnUpdate.Location = New System.Drawing.Point(67, 58)
        Me.BtnUpdate.Name = "BtnUpdate"
        Me.BtnUpdate.Size = New System.Drawing.Size(101, 30)
        Me.BtnUpdate.TabIndex = 0
        Me.BtnUpdate.Text = "UPDATE"
        '
        'CSCHSTK1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSCHSTK1"
        Me.Text = "CSCHSTK1"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_CheckStock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT_CheckStockXML, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.TbxCheckSTcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalMCFG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFGBOIcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCBOIcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFGcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMCcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.CboManSTArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxManWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxManQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxManMCFGNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbeBrowse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnClearDB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnViewXML As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbeBrowse As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DT_CheckStock As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DT_CheckStockXML As System.Data.DataTable
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSCAN_DATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colST_AREA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCAN_DATA1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_NO1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colST_AREA1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAG1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TbxCheckSTcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMCcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMCBOIcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFGcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTotalMCFG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxFGBOIcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnGenerateSTAreaXML As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CboManSTArea As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxManWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxManQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxManMCFGNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnManAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnUpdate As DevExpress.XtraEditors.SimpleButton
End Class
