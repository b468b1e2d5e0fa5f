Partial Class CSNCP1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.TextEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit2.Size = New System.Drawing.Size(56, 22)
        Me.TextEdit2.TabIndex = 19
        Me.TextEdit2.TabStop = False
        '
        'GLueJobNo
        '
        Me.GLueJobNo.EditValue = ""
        Me.GLueJobNo.EnterMoveNextControl = True
        Me.GLueJobNo.Location = New System.Drawing.Point(144, 151)
        Me.GLueJobNo.Name = "GLueJobNo"
        Me.GLueJobNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GLueJobNo.Properties.Appearance.Options.UseFont = True
        Me.GLueJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLueJobNo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("JOB_NO", "JOB NO", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.GLueJobNo.Properties.NullText = ""
        Me.GLueJobNo.Size = New System.Drawing.Size(56, 22)
        Me.GLueJobNo.TabIndex = 30
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.tbxUPDATE_TIME)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.tbxUSER_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Location = New System.Drawing.Point(131, 561)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(385, 40)
        Me.GroupControl1.TabIndex = 55
        Me.GroupControl1.Text = "GroupControl1"
        '
        'tbxUPDATE_TIME
        '
        Me.tbxUPDATE_TIME.Enabled = False
        Me.tbxUPDATE_TIME.Location = New System.Drawing.Point(253, 10)
        Me.tbxUPDATE_TIME.Name = "tbxUPDATE_TIME"
        Me.tbxUPDATE_TIME.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_TIME.Properties.Appearance.Options.UseFont = True
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUPDATE_TIME.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUPDATE_TIME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUPDATE_TIME.Size = New System.Drawing.Size(107, 24)
        Me.tbxUPDATE_TIME.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.Location = New System.Drawing.Point(166, 13)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Updated at :"
        '
        'tbxUSER_ID
        '
        Me.tbxUSER_ID.Enabled = False
        Me.tbxUSER_ID.Location = New System.Drawing.Point(80, 10)
        Me.tbxUSER_ID.Name = "tbxUSER_ID"
        Me.tbxUSER_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.Appearance.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxUSER_ID.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxUSER_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.tbxUSER_ID.Size = New System.Drawing.Size(71, 24)
        Me.tbxUSER_ID.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.Location = New System.Drawing.Point(18, 13)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "User ID :"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 229)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepJOBNO, Me.RepPACKNO, Me.RepDecimal3})
        Me.GridControl1.Size = New System.Drawing.Size(971, 331)
        Me.GridControl1.TabIndex = 54
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23})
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
        Me.DataColumn18.ColumnName = "STATUS"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PROBLEM"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "CAUSE_BY"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "CLOSE_DATE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "DETAIL_CLOSE_FLAG"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "DETAIL_CLOSE_DATE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colPACK_NO, Me.colCOIL_NO, Me.colMAT_NO, Me.colORDER_NO, Me.colHEAT_NO, Me.colMAKER_CODE, Me.colMAT_SPEC, Me.colSIZE, Me.colQTY, Me.colWT, Me.colDETAIL, Me.colSTATUS, Me.colPROBLEM, Me.colCAUSED_BY, Me.colCLOSE_DATE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colITEM
        '
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.AllowEdit = False
        Me.colITEM.OptionsColumn.AllowFocus = False
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 47
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "OS NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.OptionsColumn.AllowEdit = False
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 1
        Me.colORDER_SHEET_NO.Width = 78
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.OptionsColumn.AllowEdit = False
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 2
        Me.colJOB_NO.Width = 56
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PALLET NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.OptionsColumn.AllowEdit = False
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 3
        Me.colPACK_NO.Width = 107
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "COIL NO"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.OptionsColumn.AllowEdit = False
        Me.colCOIL_NO.OptionsColumn.AllowFocus = False
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 4
        Me.colCOIL_NO.Width = 72
        '
        'colMAT_NO
        '
        Me.colMAT_NO.Caption = "MAT NO"
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 5
        Me.colMAT_NO.Width = 95
        '
        'colORDER_NO
        '
        Me.colORDER_NO.Caption = "SUPPLIER P/O NO"
        Me.colORDER_NO.FieldName = "ORDER_NO"
        Me.colORDER_NO.Name = "colORDER_NO"
        Me.colORDER_NO.OptionsColumn.AllowEdit = False
        Me.colORDER_NO.OptionsColumn.AllowFocus = False
        Me.colORDER_NO.Visible = True
        Me.colORDER_NO.VisibleIndex = 6
        Me.colORDER_NO.Width = 91
        '
        'colHEAT_NO
        '
        Me.colHEAT_NO.Caption = "HEAT NO"
        Me.colHEAT_NO.FieldName = "HEAT_NO"
        Me.colHEAT_NO.Name = "colHEAT_NO"
        Me.colHEAT_NO.OptionsColumn.AllowEdit = False
        Me.colHEAT_NO.OptionsColumn.AllowFocus = False
        Me.colHEAT_NO.Visible = True
        Me.colHEAT_NO.VisibleIndex = 7
        Me.colHEAT_NO.Width = 107
        '
        'colMAKER_CODE
        '
        Me.colMAKER_CODE.Caption = "MAKER"
        Me.colMAKER_CODE.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE.Name = "colMAKER_CODE"
        Me.colMAKER_CODE.OptionsColumn.AllowEdit = False
        Me.colMAKER_CODE.OptionsColumn.AllowFocus = False
        Me.colMAKER_CODE.Visible = True
        Me.colMAKER_CODE.VisibleIndex = 8
        Me.colMAKER_CODE.Width = 53
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.OptionsColumn.AllowEdit = False
        Me.colMAT_SPEC.OptionsColumn.AllowFocus = False
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 9
        Me.colMAT_SPEC.Width = 79
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.OptionsColumn.AllowEdit = False
        Me.colSIZE.OptionsColumn.AllowFocus = False
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 10
        Me.colSIZE.Width = 84
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.SummaryItem.DisplayFormat = "{0:n}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 11
        Me.colQTY.Width = 42
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.ColumnEdit = Me.RepDecimal3
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.OptionsColumn.AllowEdit = False
        Me.colWT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 12
        Me.colWT.Width = 69
        '
        'RepDecimal3
        '
        Me.RepDecimal3.AutoHeight = False
        Me.RepDecimal3.DisplayFormat.FormatString = "n3"
        Me.RepDecimal3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepDecimal3.EditFormat.FormatString = "n3"
        Me.RepDecimal3.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepDecimal3.Mask.EditMask = "n3"
        Me.RepDecimal3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepDecimal3.Mask.ShowPlaceHolders = False
        Me.RepDecimal3.Name = "RepDecimal3"
        '
        'colDETAIL
        '
        Me.colDETAIL.Caption = "DETAIL"
        Me.colDETAIL.FieldName = "DETAIL"
        Me.colDETAIL.Name = "colDETAIL"
        Me.colDETAIL.OptionsColumn.AllowEdit = False
        Me.colDETAIL.Visible = True
        Me.colDETAIL.VisibleIndex = 14
        Me.colDETAIL.Width = 85
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "STATUS"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.Visible = True
        Me.colSTATUS.VisibleIndex = 15
        '
        'colPROBLEM
        '
        Me.colPROBLEM.Caption = "PROBLEM"
        Me.colPROBLEM.FieldName = "PROBLEM"
        Me.colPROBLEM.Name = "colPROBLEM"
        Me.colPROBLEM.Visible = True
        Me.colPROBLEM.VisibleIndex = 13
        Me.colPROBLEM.Width = 92
        '
        'colCAUSED_BY
        '
        Me.colCAUSED_BY.Caption = "CAUSED BY"
        Me.colCAUSED_BY.FieldName = "CAUSE_BY"
        Me.colCAUSED_BY.Name = "colCAUSED_BY"
        Me.colCAUSED_BY.Visible = True
        Me.colCAUSED_BY.VisibleIndex = 16
        '
        'colCLOSE_DATE
        '
        Me.colCLOSE_DATE.Caption = "CLOSE DATE"
        Me.colCLOSE_DATE.FieldName = "DETAIL_CLOSE_DATE"
        Me.colCLOSE_DATE.Name = "colCLOSE_DATE"
        Me.colCLOSE_DATE.Visible = True
        Me.colCLOSE_DATE.VisibleIndex = 17
        Me.colCLOSE_DATE.Width = 94
        '
        'RepJOBNO
        '
        Me.RepJOBNO.AutoHeight = False
        Me.RepJOBNO.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepJOBNO.Name = "RepJOBNO"
        Me.RepJOBNO.NullText = ""
        '
        'RepPACKNO
        '
        Me.RepPACKNO.AutoHeight = False
        Me.RepPACKNO.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepPACKNO.Name = "RepPACKNO"
        Me.RepPACKNO.NullText = ""
        '
        'TbxIssueBy
        '
        Me.TbxIssueBy.EnterMoveNextControl = True
        Me.TbxIssueBy.Location = New System.Drawing.Point(131, 101)
        Me.TbxIssueBy.Name = "TbxIssueBy"
        Me.TbxIssueBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxIssueBy.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(44, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Issue By :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboPDIncharge
        '
        Me.CboPDIncharge.EnterMoveNextControl = True
        Me.CboPDIncharge.Location = New System.Drawing.Point(345, 74)
        Me.CboPDIncharge.Name = "CboPDIncharge"
        Me.CboPDIncharge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPDIncharge.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboPDIncharge.Size = New System.Drawing.Size(203, 20)
        Me.CboPDIncharge.TabIndex = 13
        '
        'CboCSIncharge
        '
        Me.CboCSIncharge.EnterMoveNextControl = True
        Me.CboCSIncharge.Location = New System.Drawing.Point(131, 75)
        Me.CboCSIncharge.Name = "CboCSIncharge"
        Me.CboCSIncharge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCSIncharge.Properties.Items.AddRange(New Object() {"MR.TARO YAMADA", "MR.JIRO TANAKA", "MR.JOHN", "MR.HIROSHI SUZUKI", "MS.HANAKO ITO", "MR.KENTA MORI", "MR.SATO KENJI"})
        Me.CboCSIncharge.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCSIncharge.Size = New System.Drawing.Size(116, 20)
        Me.CboCSIncharge.TabIndex = 11
        '
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Image = My.Resources.Resources.trash_can
        Me.BtnDelete.Location = New System.Drawing.Point(6, 566)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(119, 35)
        Me.BtnDelete.TabIndex = 59
        Me.BtnDelete.Text = "DELETE"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.Image = My.Resources.Resources.print
        Me.BtnPrint.Location = New System.Drawing.Point(863, 563)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(105, 38)
        Me.BtnPrint.TabIndex = 58
        Me.BtnPrint.Text = "PRINT"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = My.Resources.Resources.diskette
        Me.BtnSave.Location = New System.Drawing.Point(648, 563)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(97, 38)
        Me.BtnSave.TabIndex = 56
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.reload
        Me.BtnClear.Location = New System.Drawing.Point(754, 563)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(103, 38)
        Me.BtnClear.TabIndex = 57
        Me.BtnClear.Text = "CLEAR"
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(131, 51)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 8
        '
        'ImageBox1
        '
        Me.ImageBox1.Image = Nothing
        Me.ImageBox1.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
        Me.ImageBox1.LimitImageSize = New System.Drawing.Size(0, 0)
        Me.ImageBox1.Location = New System.Drawing.Point(779, 0)
        Me.ImageBox1.Name = "ImageBox1"
        Me.ImageBox1.Size = New System.Drawing.Size(121, 125)
        Me.ImageBox1.TabIndex = 16
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(254, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "PD. Incharge :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "CS. Incharge :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(253, 51)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(384, 20)
        Me.TbxCustName.TabIndex = 9
        Me.TbxCustName.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Customer :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCauseby
        '
        Me.CboCauseby.EnterMoveNextControl = True
        Me.CboCauseby.Location = New System.Drawing.Point(100, 202)
        Me.CboCauseby.Name = "CboCauseby"
        Me.CboCauseby.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboCauseby.Properties.Appearance.Options.UseFont = True
        Me.CboCauseby.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCauseby.Properties.Items.AddRange(New Object() {"LORROZA", "MAKER", "TRANSPORTATION", "OUTSOURCE"})
        Me.CboCauseby.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCauseby.Size = New System.Drawing.Size(144, 22)
        Me.CboCauseby.TabIndex = 50
        '
        'CboLINE
        '
        Me.CboLINE.EnterMoveNextControl = True
        Me.CboLINE.Location = New System.Drawing.Point(131, 28)
        Me.CboLINE.Name = "CboLINE"
        Me.CboLINE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboLINE.Properties.Items.AddRange(New Object() {"MN1", "MN2", "MN3", "WD1", "WD2", "SH", "L-SH", "L-SH2", "S-MN", "WH", "OT"})
        Me.CboLINE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboLINE.Size = New System.Drawing.Size(217, 20)
        Me.CboLINE.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(65, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "LINE :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(55, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "NCP Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNCPDATE
        '
        Me.TbxNCPDATE.EnterMoveNextControl = True
        Me.TbxNCPDATE.Location = New System.Drawing.Point(131, 5)
        Me.TbxNCPDATE.Name = "TbxNCPDATE"
        Me.TbxNCPDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxNCPDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxNCPDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxNCPDATE.Size = New System.Drawing.Size(116, 20)
        Me.TbxNCPDATE.TabIndex = 2
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(971, 601)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(971, 601)
        Me.ReportViewerMini1.TabIndex = 8
        '
        'TextEdit6
        '
        Me.TextEdit6.EnterMoveNextControl = True
        Me.TextEdit6.Location = New System.Drawing.Point(379, 141)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit6.TabIndex = 82
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "ORDER NO"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(379, 120)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit7.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit7.TabIndex = 83
        '
        'TextEdit9
        '
        Me.TextEdit9.EnterMoveNextControl = True
        Me.TextEdit9.Location = New System.Drawing.Point(306, 141)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit9.TabIndex = 80
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "COIL NO"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(306, 120)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit10.Size = New System.Drawing.Size(74, 22)
        Me.TextEdit10.TabIndex = 81
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "PALLET NO"
        Me.TextEdit11.Location = New System.Drawing.Point(199, 120)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit11.Size = New System.Drawing.Size(108, 22)
        Me.TextEdit11.TabIndex = 75
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.EnterMoveNextControl = True
        Me.LookUpEdit2.Location = New System.Drawing.Point(199, 141)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Size = New System.Drawing.Size(108, 20)
        Me.LookUpEdit2.TabIndex = 74
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "OS NO"
        Me.TextEdit12.Location = New System.Drawing.Point(66, 120)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit12.Size = New System.Drawing.Size(78, 22)
        Me.TextEdit12.TabIndex = 72
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "JOB NO"
        Me.TextEdit13.Location = New System.Drawing.Point(144, 120)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.SteelBlue
    End Sub

End Class
