Partial Class CSPAO
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEYE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResEYE = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colDELI_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResDeliDate = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnPrintCoilLabel2D = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview1A4 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview2A4 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview3 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview2 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LuePackStyle = New DevExpress.XtraEditors.LookUpEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.TbxDeliWT = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxDeliPC = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.BtnSetPack = New DevExpress.XtraEditors.SimpleButton
        Me.SpnPack = New DevExpress.XtraEditors.SpinEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.TbxItem = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxCustPoNo = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxHeatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxOD = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.TbxID = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxRemainAfter = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxMatForm = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxIssuedDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResEYE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResDeliDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.LuePackStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliWT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpnPack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxItem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainAfter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatForm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 298)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 415)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 384)
        Me.XtraTabPage1.Text = "Packing Detail"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl3.MinimumSize = New System.Drawing.Size(992, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 387)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(6, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResEYE, Me.ResDeliDate})
        Me.GridControl1.Size = New System.Drawing.Size(981, 377)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.DataColumn2.ColumnName = "PACK_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "QTY"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "WT"
        Me.DataColumn4.DataType = GetType(Decimal)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "EYE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "REMARK"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PACK_TYPE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "DELI_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPACK_NO, Me.colQTY, Me.colWT, Me.colEYE, Me.colDELI_DATE, Me.colREMARK, Me.colPACK_TYPE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "No."
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 35
        '
        'colPACK_NO
        '
        Me.colPACK_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPACK_NO.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO.Caption = "Pack No."
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.OptionsColumn.AllowEdit = False
        Me.colPACK_NO.OptionsColumn.AllowFocus = False
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 1
        Me.colPACK_NO.Width = 129
        '
        'colQTY
        '
        Me.colQTY.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colQTY.AppearanceCell.Options.UseBackColor = True
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 2
        Me.colQTY.Width = 80
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.OptionsColumn.AllowEdit = False
        Me.colWT.OptionsColumn.AllowFocus = False
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 3
        Me.colWT.Width = 80
        '
        'colEYE
        '
        Me.colEYE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colEYE.AppearanceCell.Options.UseBackColor = True
        Me.colEYE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colEYE.AppearanceHeader.Options.UseFont = True
        Me.colEYE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEYE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEYE.Caption = "EYE"
        Me.colEYE.ColumnEdit = Me.ResEYE
        Me.colEYE.FieldName = "EYE"
        Me.colEYE.Name = "colEYE"
        Me.colEYE.Visible = True
        Me.colEYE.VisibleIndex = 4
        Me.colEYE.Width = 74
        '
        'ResEYE
        '
        Me.ResEYE.AutoHeight = False
        Me.ResEYE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResEYE.Items.AddRange(New Object() {"WALL", "SKY"})
        Me.ResEYE.Name = "ResEYE"
        Me.ResEYE.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colDELI_DATE
        '
        Me.colDELI_DATE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colDELI_DATE.AppearanceCell.Options.UseBackColor = True
        Me.colDELI_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDELI_DATE.AppearanceHeader.Options.UseFont = True
        Me.colDELI_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELI_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELI_DATE.Caption = "Delivery Date"
        Me.colDELI_DATE.ColumnEdit = Me.ResDeliDate
        Me.colDELI_DATE.FieldName = "DELI_DATE"
        Me.colDELI_DATE.Name = "colDELI_DATE"
        Me.colDELI_DATE.Visible = True
        Me.colDELI_DATE.VisibleIndex = 5
        Me.colDELI_DATE.Width = 100
        '
        'ResDeliDate
        '
        Me.ResDeliDate.AutoHeight = False
        Me.ResDeliDate.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.ResDeliDate.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.ResDeliDate.Mask.ShowPlaceHolders = False
        Me.ResDeliDate.Name = "ResDeliDate"
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colREMARK.AppearanceCell.Options.UseBackColor = True
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 6
        Me.colREMARK.Width = 350
        '
        'colPACK_TYPE
        '
        Me.colPACK_TYPE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPACK_TYPE.AppearanceHeader.Options.UseFont = True
        Me.colPACK_TYPE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_TYPE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_TYPE.Caption = "Pack Style"
        Me.colPACK_TYPE.FieldName = "PACK_TYPE"
        Me.colPACK_TYPE.Name = "colPACK_TYPE"
        Me.colPACK_TYPE.OptionsColumn.AllowEdit = False
        Me.colPACK_TYPE.OptionsColumn.AllowFocus = False
        Me.colPACK_TYPE.Visible = True
        Me.colPACK_TYPE.VisibleIndex = 7
        Me.colPACK_TYPE.Width = 129
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(997, 384)
        Me.XtraTabPage2.Text = "Print Packing Order"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 384)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(887, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(107, 41)
        Me.BtnView.TabIndex = 6
        Me.BtnView.Text = "VIEW REPORT"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.BtnPrintCoilLabel2D)
        Me.XtraTabPage3.Controls.Add(Me.BtnPreview1A4)
        Me.XtraTabPage3.Controls.Add(Me.BtnPreview2A4)
        Me.XtraTabPage3.Controls.Add(Me.BtnPreview3)
        Me.XtraTabPage3.Controls.Add(Me.BtnPreview2)
        Me.XtraTabPage3.Controls.Add(Me.BtnPreview1)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(997, 384)
        Me.XtraTabPage3.Text = "Print Label"
        '
        'BtnPrintCoilLabel2D
        '
        Me.BtnPrintCoilLabel2D.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintCoilLabel2D.Appearance.Options.UseFont = True
        Me.BtnPrintCoilLabel2D.Location = New System.Drawing.Point(408, 119)
        Me.BtnPrintCoilLabel2D.Name = "BtnPrintCoilLabel2D"
        Me.BtnPrintCoilLabel2D.Size = New System.Drawing.Size(250, 41)
        Me.BtnPrintCoilLabel2D.TabIndex = 10
        Me.BtnPrintCoilLabel2D.Text = "PREVIEW COIL LABEL 2D"
        '
        'BtnPreview1A4
        '
        Me.BtnPreview1A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1A4.Appearance.Options.UseFont = True
        Me.BtnPreview1A4.Location = New System.Drawing.Point(408, 25)
        Me.BtnPreview1A4.Name = "BtnPreview1A4"
        Me.BtnPreview1A4.Size = New System.Drawing.Size(83, 41)
        Me.BtnPreview1A4.TabIndex = 9
        Me.BtnPreview1A4.Text = "A4 SIZE"
        '
        'BtnPreview2A4
        '
        Me.BtnPreview2A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2A4.Appearance.Options.UseFont = True
        Me.BtnPreview2A4.Location = New System.Drawing.Point(408, 72)
        Me.BtnPreview2A4.Name = "BtnPreview2A4"
        Me.BtnPreview2A4.Size = New System.Drawing.Size(83, 41)
        Me.BtnPreview2A4.TabIndex = 8
        Me.BtnPreview2A4.Text = "A4 SIZE"
        '
        'BtnPreview3
        '
        Me.BtnPreview3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview3.Appearance.Options.UseFont = True
        Me.BtnPreview3.Location = New System.Drawing.Point(143, 119)
        Me.BtnPreview3.Name = "BtnPreview3"
        Me.BtnPreview3.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview3.TabIndex = 7
        Me.BtnPreview3.Text = "PREVIEW COIL LABEL"
        '
        'BtnPreview2
        '
        Me.BtnPreview2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview2.Appearance.Options.UseFont = True
        Me.BtnPreview2.Location = New System.Drawing.Point(143, 72)
        Me.BtnPreview2.Name = "BtnPreview2"
        Me.BtnPreview2.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview2.TabIndex = 6
        Me.BtnPreview2.Text = "PREVIEW TEMP F/G LABEL"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(143, 25)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(250, 41)
        Me.BtnPreview1.TabIndex = 5
        Me.BtnPreview1.Text = "PREVIEW TEMP MATERIAL LABEL"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 157)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "SAVE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LuePackStyle)
        Me.PanelControl2.Controls.Add(Me.Label25)
        Me.PanelControl2.Controls.Add(Me.TbxDeliWT)
        Me.PanelControl2.Controls.Add(Me.Label30)
        Me.PanelControl2.Controls.Add(Me.TbxDeliPC)
        Me.PanelControl2.Controls.Add(Me.Label26)
        Me.PanelControl2.Controls.Add(Me.BtnSetPack)
        Me.PanelControl2.Controls.Add(Me.SpnPack)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.TbxItem)
        Me.PanelControl2.Controls.Add(Me.Label17)
        Me.PanelControl2.Controls.Add(Me.TbxCustPoNo)
        Me.PanelControl2.Controls.Add(Me.Label16)
        Me.PanelControl2.Controls.Add(Me.TbxHeatNo)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxOD)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.TbxID)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.TbxRemainWt)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.Label15)
        Me.PanelControl2.Controls.Add(Me.TbxRemainAfter)
        Me.PanelControl2.Controls.Add(Me.Label18)
        Me.PanelControl2.Controls.Add(Me.TbxRemainQty)
        Me.PanelControl2.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.TbxSize)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.TbxPONo)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.TbxMatNo)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxMatForm)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxIssuedDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.CboJobNo)
        Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 236)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LuePackStyle
        '
        Me.LuePackStyle.EnterMoveNextControl = True
        Me.LuePackStyle.Location = New System.Drawing.Point(675, 180)
        Me.LuePackStyle.Name = "LuePackStyle"
        Me.LuePackStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LuePackStyle.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PACK_TYPE", "Pack Style", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DETAIL", "Name", 40)})
        Me.LuePackStyle.Properties.DisplayMember = "PACK_TYPE"
        Me.LuePackStyle.Properties.NullText = ""
        Me.LuePackStyle.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LuePackStyle.Properties.ValueMember = "PACK_TYPE"
        Me.LuePackStyle.Size = New System.Drawing.Size(116, 20)
        Me.LuePackStyle.TabIndex = 22
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.Location = New System.Drawing.Point(584, 183)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 16)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "Packing Style :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliWT
        '
        Me.TbxDeliWT.Location = New System.Drawing.Point(418, 180)
        Me.TbxDeliWT.Name = "TbxDeliWT"
        Me.TbxDeliWT.Properties.ReadOnly = True
        Me.TbxDeliWT.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliWT.TabIndex = 17
        Me.TbxDeliWT.TabStop = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(333, 184)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 16)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "DELI Wt :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliPC
        '
        Me.TbxDeliPC.Location = New System.Drawing.Point(140, 180)
        Me.TbxDeliPC.Name = "TbxDeliPC"
        Me.TbxDeliPC.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.TbxDeliPC.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDeliPC.Properties.ReadOnly = True
        Me.TbxDeliPC.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliPC.TabIndex = 16
        Me.TbxDeliPC.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(55, 184)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 16)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "DELI PC :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnSetPack
        '
        Me.BtnSetPack.Location = New System.Drawing.Point(751, 205)
        Me.BtnSetPack.Name = "BtnSetPack"
        Me.BtnSetPack.Size = New System.Drawing.Size(40, 23)
        Me.BtnSetPack.TabIndex = 19
        Me.BtnSetPack.Text = "Set"
        '
        'SpnPack
        '
        Me.SpnPack.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnPack.EnterMoveNextControl = True
        Me.SpnPack.Location = New System.Drawing.Point(675, 206)
        Me.SpnPack.Name = "SpnPack"
        Me.SpnPack.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnPack.Properties.DisplayFormat.FormatString = "d"
        Me.SpnPack.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpnPack.Properties.EditFormat.FormatString = "d"
        Me.SpnPack.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpnPack.Properties.Mask.EditMask = "d"
        Me.SpnPack.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.SpnPack.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnPack.Size = New System.Drawing.Size(70, 20)
        Me.SpnPack.TabIndex = 18
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(140, 67)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 6
        Me.TbxCustCode.TabStop = False
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(204, 67)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(587, 20)
        Me.TbxCustName.TabIndex = 7
        Me.TbxCustName.TabStop = False
        '
        'TbxItem
        '
        Me.TbxItem.Location = New System.Drawing.Point(418, 206)
        Me.TbxItem.Name = "TbxItem"
        Me.TbxItem.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.TbxItem.Properties.Appearance.Options.UseBackColor = True
        Me.TbxItem.Properties.ReadOnly = True
        Me.TbxItem.Size = New System.Drawing.Size(116, 20)
        Me.TbxItem.TabIndex = 13
        Me.TbxItem.TabStop = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(327, 210)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Item :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustPoNo
        '
        Me.TbxCustPoNo.Location = New System.Drawing.Point(140, 206)
        Me.TbxCustPoNo.Name = "TbxCustPoNo"
        Me.TbxCustPoNo.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.TbxCustPoNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCustPoNo.Properties.ReadOnly = True
        Me.TbxCustPoNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustPoNo.TabIndex = 13
        Me.TbxCustPoNo.TabStop = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(49, 210)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Cust P/O No. :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxHeatNo
        '
        Me.TbxHeatNo.Location = New System.Drawing.Point(675, 128)
        Me.TbxHeatNo.Name = "TbxHeatNo"
        Me.TbxHeatNo.Properties.ReadOnly = True
        Me.TbxHeatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxHeatNo.TabIndex = 13
        Me.TbxHeatNo.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(584, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "MILL No. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(49, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Customer :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOD
        '
        Me.TbxOD.Location = New System.Drawing.Point(675, 154)
        Me.TbxOD.Name = "TbxOD"
        Me.TbxOD.Properties.ReadOnly = True
        Me.TbxOD.Size = New System.Drawing.Size(116, 20)
        Me.TbxOD.TabIndex = 15
        Me.TbxOD.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(584, 158)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "OD :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxID
        '
        Me.TbxID.Location = New System.Drawing.Point(418, 154)
        Me.TbxID.Name = "TbxID"
        Me.TbxID.Properties.ReadOnly = True
        Me.TbxID.Size = New System.Drawing.Size(116, 20)
        Me.TbxID.TabIndex = 14
        Me.TbxID.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(327, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "ID :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainWt
        '
        Me.TbxRemainWt.Location = New System.Drawing.Point(418, 128)
        Me.TbxRemainWt.Name = "TbxRemainWt"
        Me.TbxRemainWt.Properties.ReadOnly = True
        Me.TbxRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainWt.TabIndex = 12
        Me.TbxRemainWt.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(327, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Remain Wt :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(584, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Split Pack :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainAfter
        '
        Me.TbxRemainAfter.Location = New System.Drawing.Point(140, 154)
        Me.TbxRemainAfter.Name = "TbxRemainAfter"
        Me.TbxRemainAfter.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.TbxRemainAfter.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainAfter.Properties.ReadOnly = True
        Me.TbxRemainAfter.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainAfter.TabIndex = 11
        Me.TbxRemainAfter.TabStop = False
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(0, 151)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(134, 26)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Remain Qty of Pallet After Packed :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainQty
        '
        Me.TbxRemainQty.Location = New System.Drawing.Point(140, 128)
        Me.TbxRemainQty.Name = "TbxRemainQty"
        Me.TbxRemainQty.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.TbxRemainQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainQty.Properties.ReadOnly = True
        Me.TbxRemainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainQty.TabIndex = 11
        Me.TbxRemainQty.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(49, 132)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Remain Qty :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(675, 102)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.TbxSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 10
        Me.TbxSize.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(584, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Size :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPONo
        '
        Me.TbxPONo.Location = New System.Drawing.Point(418, 102)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.ReadOnly = True
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 9
        Me.TbxPONo.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(327, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "P/O No. :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatNo
        '
        Me.TbxMatNo.Location = New System.Drawing.Point(140, 102)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.TbxMatNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatNo.Properties.ReadOnly = True
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 8
        Me.TbxMatNo.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(49, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Pallet No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatForm
        '
        Me.TbxMatForm.Location = New System.Drawing.Point(418, 41)
        Me.TbxMatForm.Name = "TbxMatForm"
        Me.TbxMatForm.Properties.ReadOnly = True
        Me.TbxMatForm.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatForm.TabIndex = 5
        Me.TbxMatForm.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(327, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "MAT. FORM :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(140, 41)
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDeliveryDate.Properties.ReadOnly = True
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 4
        Me.TbxDeliveryDate.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(27, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Delively Date :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxIssuedDate
        '
        Me.TbxIssuedDate.Location = New System.Drawing.Point(675, 16)
        Me.TbxIssuedDate.Name = "TbxIssuedDate"
        Me.TbxIssuedDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxIssuedDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxIssuedDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxIssuedDate.Properties.ReadOnly = True
        Me.TbxIssuedDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxIssuedDate.TabIndex = 3
        Me.TbxIssuedDate.TabStop = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(562, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Issued Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(418, 15)
        Me.CboJobNo.Name = "CboJobNo"
        Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboJobNo.Size = New System.Drawing.Size(70, 20)
        Me.CboJobNo.TabIndex = 2
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(140, 15)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS|ES)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(363, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Job No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(259, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "(OSYYMM999)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(37, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Order Sheet No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.LabelControl1.Text = "(CSPAO)   PACKING ORDER SHEET"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 251)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "CLEAR"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(897, 204)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 4
        Me.BtnCancel.Text = "CANCEL"
        '
        'CSPAO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSPAO"
        Me.Text = "CSPAO"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResEYE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResDeliDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.LuePackStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliWT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpnPack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxItem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainAfter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatForm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
