Partial Class CSSMOS2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        XtraTabControl10.Size = New System.Drawing.Size(983, 324)
        XtraTabControl10.TabIndex = 0
        XtraTabControl10.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        XtraTabControl10.Text = "XtraTabControl10"
        '
        'XtraTabPage1
        '
        XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtraTabPage1.Appearance.Header.Options.UseFont = True
        XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        XtraTabPage1.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        XtraTabPage1.Controls.Add(Me.GroupControl14)
        XtraTabPage1.Name = "XtraTabPage1"
        XtraTabPage1.Size = New System.Drawing.Size(952, 315)
        XtraTabPage1.Text = "Material Detail"

        GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupControl14.AppearanceCaption.Options.UseFont = True
        GroupControl14.Controls.Add(Me.DeliDate_CboCustPoNo)
        GroupControl14.Controls.Add(Me.DeliDate_LuePartCode)
        GroupControl14.Controls.Add(Me.Label81)
        GroupControl14.Controls.Add(Me.Label70)
        GroupControl14.Controls.Add(Me.Label69)
        GroupControl14.Controls.Add(Me.Label148)
        GroupControl14.Controls.Add(Me.Label147)
        GroupControl14.Controls.Add(Me.Label79)
        GroupControl14.Controls.Add(Me.Label68)
        GroupControl14.Controls.Add(Me.DeliDate_GainQty)
        GroupControl14.Controls.Add(Me.DeliDate_JobType)
        GroupControl14.Controls.Add(Me.DeliDate_Size)
        GroupControl14.Controls.Add(Me.DeliDate_ItemNo)
        GroupControl14.Controls.Add(Me.DeliDate_DeliQty)
        GroupControl14.Controls.Add(Me.DeliDate_JobNo)
        GroupControl14.Controls.Add(Me.DeliDate_DeliDate)
        GroupControl14.Controls.Add(Me.Label80)
        GroupControl14.Location = New System.Drawing.Point(1, 3)
        GroupControl14.Name = "GroupControl14"
        GroupControl14.Size = New System.Drawing.Size(949, 140)
        GroupControl14.TabIndex = 0
        GroupControl14.Text = "Material to Use"

        DeliDate_CboCustPoNo.EditValue = ""
        DeliDate_CboCustPoNo.EnterMoveNextControl = True
        DeliDate_CboCustPoNo.Location = New System.Drawing.Point(171, 103)
        DeliDate_CboCustPoNo.Name = "DeliDate_CboCustPoNo"
        DeliDate_CboCustPoNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DeliDate_CboCustPoNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        DeliDate_CboCustPoNo.Size = New System.Drawing.Size(133, 20)
        DeliDate_CboCustPoNo.TabIndex = 27

        DeliDate_LuePartCode.EnterMoveNextControl = True
        DeliDate_LuePartCode.Location = New System.Drawing.Point(464, 103)
        DeliDate_LuePartCode.Name = "DeliDate_LuePartCode"
        DeliDate_LuePartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DeliDate_LuePartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "ITEM", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_CODE", "Part Code", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MAT_SPEC", "Mat Spec", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 30), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LAST_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("PART_NO", "Part No", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPOOL", "Spool", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        DeliDate_LuePartCode.Properties.DisplayMember = "PART_CODE"
        DeliDate_LuePartCode.Properties.NullText = ""
        DeliDate_LuePartCode.Properties.PopupWidth = 400
        DeliDate_LuePartCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        DeliDate_LuePartCode.Properties.ValueMember = "PART_CODE"
        DeliDate_LuePartCode.Size = New System.Drawing.Size(133, 20)
        DeliDate_LuePartCode.TabIndex = 28
        '
        'Label81
        '
        Label81.Location = New System.Drawing.Point(385, 55)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(73, 17)
        Label81.TabIndex = 26
        Label81.Text = "Gain Qty :"
        Label81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label70
        '
        Label70.Location = New System.Drawing.Point(113, 55)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(52, 17)
        Label70.TabIndex = 26
        Label70.Text = "Size :"
        Label70.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label69
        '
        Label69.Location = New System.Drawing.Point(374, 29)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(84, 17)
        Label69.TabIndex = 26
        Label69.Text = "From Item No. :"
        Label69.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label148
        '
        Label148.Location = New System.Drawing.Point(374, 107)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(84, 17)
        Label148.TabIndex = 26
        Label148.Text = "Item :"
        Label148.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label147
        '
        Label147.Location = New System.Drawing.Point(81, 106)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(84, 17)
        Label147.TabIndex = 26
        Label147.Text = "Cust P/O No. :"
        Label147.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label79
        '
        Label79.Location = New System.Drawing.Point(81, 81)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(84, 17)
        Label79.TabIndex = 26
        Label79.Text = "Delivery Qty :"
        Label79.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label68
        '
        Label68.Location = New System.Drawing.Point(81, 29)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(84, 17)
        Label68.TabIndex = 26
        Label68.Text = "From Job No. :"
        Label68.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DeliDate_GainQty
        '
        DeliDate_GainQty.Location = New System.Drawing.Point(464, 51)
        DeliDate_GainQty.Name = "DeliDate_GainQty"
        DeliDate_GainQty.Properties.Mask.EditMask = "d"
        DeliDate_GainQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        DeliDate_GainQty.Properties.ReadOnly = True
        DeliDate_GainQty.Size = New System.Drawing.Size(133, 20)
        DeliDate_GainQty.TabIndex = 3
        DeliDate_GainQty.TabStop = False

        DeliDate_JobType.Location = New System.Drawing.Point(226, 25)
        DeliDate_JobType.Name = "DeliDate_JobType"
        DeliDate_JobType.Properties.Mask.EditMask = "d"
        DeliDate_JobType.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        DeliDate_JobType.Properties.ReadOnly = True
        DeliDate_JobType.Size = New System.Drawing.Size(139, 20)
        DeliDate_JobType.TabIndex = 2
        DeliDate_JobType.TabStop = False

        DeliDate_Size.Location = New System.Drawing.Point(171, 51)
        DeliDate_Size.Name = "DeliDate_Size"
        DeliDate_Size.Properties.Mask.EditMask = "d"
        DeliDate_Size.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        DeliDate_Size.Properties.ReadOnly = True
        DeliDate_Size.Size = New System.Drawing.Size(133, 20)
        DeliDate_Size.TabIndex = 2
        DeliDate_Size.TabStop = False

        DeliDate_ItemNo.EnterMoveNextControl = True
        DeliDate_ItemNo.Location = New System.Drawing.Point(464, 25)
        DeliDate_ItemNo.Name = "DeliDate_ItemNo"
        DeliDate_ItemNo.Properties.Mask.EditMask = "d"
        DeliDate_ItemNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        DeliDate_ItemNo.Size = New System.Drawing.Size(47, 20)
        DeliDate_ItemNo.TabIndex = 1

        DeliDate_DeliQty.EnterMoveNextControl = True
        DeliDate_DeliQty.Location = New System.Drawing.Point(171, 77)
        DeliDate_DeliQty.Name = "DeliDate_DeliQty"
        DeliDate_DeliQty.Properties.Mask.EditMask = "d"
        DeliDate_DeliQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        DeliDate_DeliQty.Size = New System.Drawing.Size(133, 20)
        DeliDate_DeliQty.TabIndex = 4

        DeliDate_JobNo.EnterMoveNextControl = True
        DeliDate_JobNo.Location = New System.Drawing.Point(171, 25)
        DeliDate_JobNo.Name = "DeliDate_JobNo"
        DeliDate_JobNo.Properties.Mask.EditMask = "d"
        DeliDate_JobNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        DeliDate_JobNo.Size = New System.Drawing.Size(49, 20)
        DeliDate_JobNo.TabIndex = 0

        DeliDate_DeliDate.EnterMoveNextControl = True
        DeliDate_DeliDate.Location = New System.Drawing.Point(464, 77)
        DeliDate_DeliDate.Name = "DeliDate_DeliDate"
        DeliDate_DeliDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        DeliDate_DeliDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        DeliDate_DeliDate.Properties.Mask.ShowPlaceHolders = False
        DeliDate_DeliDate.Size = New System.Drawing.Size(133, 20)
        DeliDate_DeliDate.TabIndex = 5

        Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Label80.Location = New System.Drawing.Point(376, 81)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(82, 16)
        Label80.TabIndex = 22
        Label80.Text = "Delivery Date :"
        Label80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XtraTabPage2.Appearance.Header.Options.UseFont = True
        XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        XtraTabPage2.Appearance.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        XtraTabPage2.Name = "XtraTabPage2"
        XtraTabPage2.Size = New System.Drawing.Size(952, 315)
        XtraTabPage2.Text = "Sale Detail"
        '
        'TabReport
        '
        TabReport.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabReport.Appearance.Header.ForeColor = System.Drawing.Color.LightBlue
        TabReport.Appearance.Header.Options.UseFont = True
        TabReport.Appearance.Header.Options.UseForeColor = True
        TabReport.Appearance.HeaderActive.ForeColor = System.Drawing.Color.RoyalBlue
        TabReport.Appearance.HeaderActive.Options.UseForeColor = True
        TabReport.Appearance.HeaderHotTracked.ForeColor = System.Drawing.Color.LightBlue
        TabReport.Appearance.HeaderHotTracked.Options.UseForeColor = True
        TabReport.Controls.Add(Me.BtnView)
        TabReport.Controls.Add(Me.ReportViewerMini1)
        TabReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        TabReport.Name = "TabReport"
        TabReport.Size = New System.Drawing.Size(983, 324)
        TabReport.Text = "Print Order Sheet"

        BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnView.Appearance.Options.UseFont = True
        BtnView.Location = New System.Drawing.Point(889, 3)
        BtnView.Name = "BtnView"
        BtnView.Size = New System.Drawing.Size(94, 35)
        BtnView.TabIndex = 11
        BtnView.Text = "VIEW REPORT"
        '
        'ReportViewerMini1
        '
        ReportViewerMini1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportViewerMini1.Location = New System.Drawing.Point(3, 3)
        ReportViewerMini1.Name = "ReportViewerMini1"
        ReportViewerMini1.Size = New System.Drawing.Size(880, 321)
        ReportViewerMini1.TabIndex = 10
        '
        'DataSet1
        '
        DataSet1.DataSetName = "NewDataSet"
        DataSet1.Tables.AddRange(New System.Data.DataTable() {DataTable_OrderJob, DataTable_CustPoNo, DataTableSlitItem, DataTableCutItem, DataTableDeliDateItem, DataTableRerollItem})
        '
        'DataTable_OrderJob
        '
        DataTable_OrderJob.Columns.AddRange(New System.Data.DataColumn() {DataColumn1, DataColumn2, DataColumn3, DataColumn4, DataColumn5, DataColumn6, DataColumn7, DataColumn8, DataColumn9, DataColumn10, DataColumn11, DataColumn12, DataColumn13, DataColumn14, DataColumn15, DataColumn18, DataColumn19, DataColumn20, DataColumn21, DataColumn22, DataColumn23, DataColumn24, DataColumn25, DataColumn26, DataColumn27, DataColumn28, DataColumn29, DataColumn30, DataColumn64, DataColumn31, DataColumn32, DataColumn34, DataColumn56, DataColumn16, DataColumn17, DataColumn33, DataColumn77, DataColumn107})
        DataTable_OrderJob.TableName = "ORDERJOB"
        '
        'DataColumn1
        '
        DataColumn1.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn2
        '
        DataColumn2.ColumnName = "JOB_NO"
        DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        DataColumn3.ColumnName = "CUST_CODE"
        '
        'DataColumn4
        '
        DataColumn4.ColumnName = "CUST_PO_NO"
        '
        'DataColumn5
        '
        DataColumn5.ColumnName = "PART_CODE"
        '
        'DataColumn6
        '
        DataColumn6.ColumnName = "CUST_NAME"
        '
        'DataColumn7
        '
        DataColumn7.ColumnName = "JOB_TYPE"
        '
        'DataColumn8
        '
        DataColumn8.ColumnName = "JOB_TYPE_NAME"
        '
        'DataColumn9
        '
        DataColumn9.ColumnName = "SALE_TYPE"
        '
        'DataColumn10
        '
        DataColumn10.ColumnName = "SALE_TYPE_NAME"
        '
        'DataColumn11
        '
        DataColumn11.ColumnName = "DELIVERY_TYPE"
        '
        'DataColumn12
        '
        DataColumn12.ColumnName = "DELIVERY_TYPE_NAME"
        '
        'DataColumn13
        '
        DataColumn13.ColumnName = "DELIVERY_TO"
        '
        'DataColumn14
        '
        DataColumn14.ColumnName = "DELIVERY_DATE"
        '
        'DataColumn15
        '
        DataColumn15.ColumnName = "DELIVERY_TIME"
        '
        'DataColumn18
        '
        DataColumn18.ColumnName = "TRUCK_PRICE"
        DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        DataColumn19.ColumnName = "REMARK"
        '
        'DataColumn20
        '
        DataColumn20.ColumnName = "PALLETE_NO"
        '
        'DataColumn21
        '
        DataColumn21.ColumnName = "USE_PC"
        DataColumn21.DataType = GetType(Integer)
        '
        'DataColumn22
        '
        DataColumn22.ColumnName = "USE_WT"
        DataColumn22.DataType = GetType(Decimal)
        '
        'DataColumn23
        '
        DataColumn23.ColumnName = "MAT_COST"
        DataColumn23.DataType = GetType(Decimal)
        '
        'DataColumn24
        '
        DataColumn24.ColumnName = "SCRAP_RATIO"
        DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        DataColumn25.ColumnName = "SELL_PRICE"
        DataColumn25.DataType = GetType(Decimal)
        '
        'DataColumn26
        '
        DataColumn26.ColumnName = "RAW_PROFIT"
        DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        DataColumn27.ColumnName = "APPROVE_FLAG"
        '
        'DataColumn28
        '
        DataColumn28.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn29
        '
        DataColumn29.ColumnName = "USER_ID"
        '
        'DataColumn30
        '
        DataColumn30.ColumnName = "UPDATE_TIME"
        '
        'DataColumn64
        '
        DataColumn64.ColumnName = "EYE"
        '
        'DataColumn31
        '
        DataColumn31.ColumnName = "CUT_L"
        DataColumn31.DataType = GetType(Decimal)
        '
        'DataColumn32
        '
        DataColumn32.ColumnName = "SCRAP_TO"
        '
        'DataColumn34
        '
        DataColumn34.ColumnName = "ORDERED_FLAG"
        '
        'DataColumn56
        '
        DataColumn56.ColumnName = "USE_L"
        DataColumn56.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        DataColumn16.ColumnName = "ORDER_REF_NO"
        '
        'DataColumn17
        '
        DataColumn17.ColumnName = "HAND_TO"
        '
        'DataColumn33
        '
        DataColumn33.ColumnName = "DEBIT_TO"
        '
        'DataColumn77
        '
        DataColumn77.ColumnName = "CREDIT"
        '
        'DataColumn107
        '
        DataColumn107.ColumnName = "KEEP_STOCK"
        '
        'DataTable_CustPoNo
        '
        DataTable_CustPoNo.Columns.AddRange(New System.Data.DataColumn() {DataColumn65, DataColumn66, DataColumn67, DataColumn68, DataColumn69})
        DataTable_CustPoNo.TableName = "CustPoNo"
        '
        'DataColumn65
        '
        DataColumn65.ColumnName = "CUST_PO_NO"
        '
        'DataColumn66
        '
        DataColumn66.ColumnName = "CUST_CODE"
        '
        'DataColumn67
        '
        DataColumn67.ColumnName = "ORDER_DATE"
        '
        'DataColumn68
        '
        DataColumn68.ColumnName = "DUE_DATE"
        '
        'DataColumn69
        '
        DataColumn69.ColumnName = "PLACE_DELIVERY"
        '
        'DataTableSlitItem
        '
        DataTableSlitItem.Columns.AddRange(New System.Data.DataColumn() {DataColumn35, DataColumn36, DataColumn37, DataColumn38, DataColumn39, DataColumn40, DataColumn41, DataColumn42, DataColumn43, DataColumn44, DataColumn45, DataColumn46, DataColumn47, DataColumn48, DataColumn49, DataColumn50, DataColumn51, DataColumn52, DataColumn53, DataColumn87})
        DataTableSlitItem.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ORDER_SHEET_NO", "JOB_NO", "ITEM"}, True)})
        DataTableSlitItem.PrimaryKey = New System.Data.DataColumn() {DataColumn35, DataColumn36, DataColumn37}
        DataTableSlitItem.TableName = "SLIT_ITEM"
        '
        'DataColumn35
        '
        DataColumn35.AllowDBNull = False
        DataColumn35.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn36
        '
        DataColumn36.AllowDBNull = False
        DataColumn36.ColumnName = "JOB_NO"
        '
        'DataColumn37
        '
        DataColumn37.AllowDBNull = False
        DataColumn37.ColumnName = "ITEM"
        DataColumn37.DataType = GetType(Integer)
        '
        'DataColumn38
        '
        DataColumn38.ColumnName = "RESULT_TYPE"
        '
        'DataColumn39
        '
        DataColumn39.ColumnName = "CUST_PO_NO"
        '
        'DataColumn40
        '
        DataColumn40.ColumnName = "PART_CODE"
        '
        'DataColumn41
        '
        DataColumn41.ColumnName = "TEMP_MAT_NO"
        '
        'DataColumn42
        '
        DataColumn42.ColumnName = "SLIT_WIDTH"
        DataColumn42.DataType = GetType(Decimal)
        '
        'DataColumn43
        '
        DataColumn43.ColumnName = "CUT_W"
        DataColumn43.DataType = GetType(Decimal)
        '
        'DataColumn44
        '
        DataColumn44.ColumnName = "SPEC"
        '
        'DataColumn45
        '
        DataColumn45.ColumnName = "[SIZE]"
        '
        'DataColumn46
        '
        DataColumn46.ColumnName = "ID"
        DataColumn46.DataType = GetType(Decimal)
        '
        'DataColumn47
        '
        DataColumn47.ColumnName = "OD"
        DataColumn47.DataType = GetType(Decimal)
        '
        'DataColumn48
        '
        DataColumn48.ColumnName = "GAIN_PC"
        DataColumn48.DataType = GetType(Integer)
        '
        'DataColumn49
        '
        DataColumn49.ColumnName = "GAIN_WT"
        DataColumn49.DataType = GetType(Decimal)
        '
        'DataColumn50
        '
        DataColumn50.ColumnName = "DELI_PC"
        DataColumn50.DataType = GetType(Integer)
        '
        'DataColumn51
        '
        DataColumn51.ColumnName = "DELI_WT"
        DataColumn51.DataType = GetType(Decimal)
        '
        'DataColumn52
        '
        DataColumn52.ColumnName = "UNIT_PRICE"
        DataColumn52.DataType = GetType(Decimal)
        '
        'DataColumn53
        '
        DataColumn53.ColumnName = "UNIT_PRICE_TYPE"
        '
        'DataColumn87
        '
        DataColumn87.ColumnName = "USE_L"
        DataColumn87.DataType = GetType(Decimal)
        '
        'DataTableCutItem
        '
        DataTableCutItem.Columns.AddRange(New System.Data.DataColumn() {DataColumn54, DataColumn55, DataColumn57, DataColumn58, DataColumn59, DataColumn60, DataColumn61, DataColumn62, DataColumn63, DataColumn70, DataColumn71, DataColumn72, DataColumn73, DataColumn74, DataColumn75, DataColumn76, DataColumn78, DataColumn103, DataColumn104})
        DataTableCutItem.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ORDER_SHEET_NO", "JOB_NO", "ITEM"}, True)})
        DataTableCutItem.PrimaryKey = New System.Data.DataColumn() {DataColumn54, DataColumn55, DataColumn57}
        DataTableCutItem.TableName = "CUT_ITEM"
        '
        'DataColumn54
        '
        DataColumn54.AllowDBNull = False
        DataColumn54.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn55
        '
        DataColumn55.AllowDBNull = False
        DataColumn55.ColumnName = "JOB_NO"
        '
        'DataColumn57
        '
        DataColumn57.AllowDBNull = False
        DataColumn57.ColumnName = "ITEM"
        DataColumn57.DataType = GetType(Integer)
        '
        'DataColumn58
        '
        DataColumn58.ColumnName = "RESULT_TYPE"
        '
        'DataColumn59
        '
        DataColumn59.ColumnName = "CUST_PO_NO"
        '
        'DataColumn60
        '
        DataColumn60.ColumnName = "PART_CODE"
        '
        'DataColumn61
        '
        DataColumn61.ColumnName = "TEMP_MAT_NO"
        '
        'DataColumn62
        '
        DataColumn62.ColumnName = "CUT_LENGTH"
        DataColumn62.DataType = GetType(Decimal)
        '
        'DataColumn63
        '
        DataColumn63.ColumnName = "SPEC"
        '
        'DataColumn70
        '
        DataColumn70.ColumnName = "SIZE"
        '
        'DataColumn71
        '
        DataColumn71.ColumnName = "GAIN_PC"
        DataColumn71.DataType = GetType(Integer)
        '
        'DataColumn72
        '
        DataColumn72.ColumnName = "GAIN_WT"
        DataColumn72.DataType = GetType(Decimal)
        '
        'DataColumn73
        '
        DataColumn73.ColumnName = "DELI_PC"
        DataColumn73.DataType = GetType(Integer)
        '
        'DataColumn74
        '
        DataColumn74.ColumnName = "DELI_WT"
        DataColumn74.DataType = GetType(Decimal)
        '
        'DataColumn75
        '
        DataColumn75.ColumnName = "UNIT_PRICE"
        DataColumn75.DataType = GetType(Decimal)
        '
        'DataColumn76
        '
        DataColumn76.ColumnName = "UNIT_PRICE_TYPE"
        '
        'DataColumn78
        '
        DataColumn78.ColumnName = "USE_L"
        '
        'DataColumn103
        '
        DataColumn103.ColumnName = "CUT_W"
        DataColumn103.DataType = GetType(Integer)
        '
        'DataColumn104
        '
        DataColumn104.ColumnName = "CUT_L"
        DataColumn104.DataType = GetType(Integer)
        '
        'DataTableDeliDateItem
        '
        DataTableDeliDateItem.Columns.AddRange(New System.Data.DataColumn() {DataColumn79, DataColumn80, DataColumn81, DataColumn82, DataColumn83, DataColumn84, DataColumn85, DataColumn86, DataColumn105, DataColumn106})
        DataTableDeliDateItem.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ORDER_SHEET_NO", "JOB_NO"}, True)})
        DataTableDeliDateItem.PrimaryKey = New System.Data.DataColumn() {DataColumn79, DataColumn80}
        DataTableDeliDateItem.TableName = "DELIDATE_ITEM"
        '
        'DataColumn79
        '
        DataColumn79.AllowDBNull = False
        DataColumn79.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn80
        '
        DataColumn80.AllowDBNull = False
        DataColumn80.ColumnName = "JOB_NO"
        DataColumn80.DataType = GetType(Integer)
        '
        'DataColumn81
        '
        DataColumn81.ColumnName = "FROM_JOB_NO"
        DataColumn81.DataType = GetType(Integer)
        '
        'DataColumn82
        '
        DataColumn82.ColumnName = "FROM_ITEM_NO"
        DataColumn82.DataType = GetType(Integer)
        '
        'DataColumn83
        '
        DataColumn83.ColumnName = "SIZE"
        '
        'DataColumn84
        '
        DataColumn84.ColumnName = "GAIN_QTY"
        DataColumn84.DataType = GetType(Integer)
        '
        'DataColumn85
        '
        DataColumn85.ColumnName = "DELI_QTY"
        DataColumn85.DataType = GetType(Integer)
        '
        'DataColumn86
        '
        DataColumn86.ColumnName = "DELI_DATE"
        '
        'DataColumn105
        '
        DataColumn105.ColumnName = "CUST_PO_NO"
        '
        'DataColumn106
        '
        DataColumn106.ColumnName = "PART_CODE"
        '
        'DataTableRerollItem
        '
        DataTableRerollItem.Columns.AddRange(New System.Data.DataColumn() {DataColumn88, DataColumn89, DataColumn90, DataColumn91, DataColumn92, DataColumn93, DataColumn94, DataColumn95, DataColumn96, DataColumn97, DataColumn98, DataColumn99, DataColumn100, DataColumn101, DataColumn102})
        DataTableRerollItem.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"ORDER_SHEET_NO", "JOB_NO", "ITEM"}, True)})
        DataTableRerollItem.PrimaryKey = New System.Data.DataColumn() {DataColumn101, DataColumn102, DataColumn88}
        DataTableRerollItem.TableName = "REROLL_ITEM"
        '
        'DataColumn88
        '
        DataColumn88.AllowDBNull = False
        DataColumn88.ColumnName = "ITEM"
        DataColumn88.DataType = GetType(Integer)
        '
        'DataColumn89
        '
        DataColumn89.ColumnName = "CUT_LENGTH"
        DataColumn89.DataType = GetType(Decimal)
        '
        'DataColumn90
        '
        DataColumn90.ColumnName = "ID"
        DataColumn90.DataType = GetType(Integer)
        '
        'DataColumn91
        '
        DataColumn91.ColumnName = "OD"
        DataColumn91.DataType = GetType(Integer)
        '
        'DataColumn92
        '
        DataColumn92.ColumnName = "SPOOL"
        '
        'DataColumn93
        '
        DataColumn93.ColumnName = "COIL_WT"
        DataColumn93.DataType = GetType(Decimal)
        '
        'DataColumn94
        '
        DataColumn94.ColumnName = "RESULT_TYPE"
        '
        'DataColumn95
        '
        DataColumn95.ColumnName = "CUST_PO_NO"
        '
        'DataColumn96
        '
        DataColumn96.ColumnName = "PART_CODE"
        '
        'DataColumn97
        '
        DataColumn97.ColumnName = "QTY"
        DataColumn97.DataType = GetType(Integer)
        '
        'DataColumn98
        '
        DataColumn98.ColumnName = "WT"
        DataColumn98.DataType = GetType(Decimal)
        '
        'DataColumn99
        '
        DataColumn99.ColumnName = "UNIT_PRICE"
        DataColumn99.DataType = GetType(Decimal)
        '
        'DataColumn100
        '
        DataColumn100.ColumnName = "UNIT_PRICE_TYPE"
        '
        'DataColumn101
        '
        DataColumn101.AllowDBNull = False
        DataColumn101.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn102
        '
        DataColumn102.AllowDBNull = False
        DataColumn102.ColumnName = "JOB_NO"
        DataColumn102.DataType = GetType(Integer)
        '
        'PanelControl4
        '
        PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        PanelControl4.Controls.Add(Me.GridControl1)
        PanelControl4.Controls.Add(Me.BtnReverse)
        PanelControl4.Controls.Add(Me.BtnUpdateRow)
        PanelControl4.Controls.Add(Me.BtnDel)
        PanelControl4.Controls.Add(Me.BtnAdd)
        PanelControl4.Controls.Add(Me.BtnClear)
        PanelControl4.Location = New System.Drawing.Point(12, 546)
        PanelControl4.Name = "PanelControl4"
        PanelControl4.Size = New System.Drawing.Size(992, 165)
        PanelControl4.TabIndex = 3
        PanelControl4.Text = "PanelControl4"
        '
        'GridControl1
        '
        GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        GridControl1.DataMember = "ORDERJOB"
        GridControl1.DataSource = DataSet1
        GridControl1.EmbeddedNavigator.Name = ""
        GridControl1.Location = New System.Drawing.Point(5, 5)
        GridControl1.MainView = GridView1
        GridControl1.Name = "GridControl1"
        GridControl1.Size = New System.Drawing.Size(826, 151)
        GridControl1.TabIndex = 0
        GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView1})
        '
        'GridView1
        '
        GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {colJOB_NO, colJOB_TYPE_NAME, colSALE_TYPE_NAME, colDELIVERY_TYPE_NAME, colPALLETE_NO, colUSE_PC, colUSE_WT})
        GridView1.GridControl = GridControl1
        GridView1.Name = "GridView1"
        GridView1.OptionsBehavior.Editable = False
        GridView1.OptionsCustomization.AllowFilter = False
        GridView1.OptionsCustomization.AllowSort = False
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView1.OptionsView.ColumnAutoWidth = False
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowIndicator = False
        '
        'colJOB_NO
        '
        colJOB_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colJOB_NO.AppearanceHeader.Options.UseFont = True
        colJOB_NO.AppearanceHeader.Options.UseTextOptions = True
        colJOB_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colJOB_NO.Caption = "Job No."
        colJOB_NO.FieldName = "JOB_NO"
        colJOB_NO.Name = "colJOB_NO"
        colJOB_NO.Visible = True
        colJOB_NO.VisibleIndex = 0
        colJOB_NO.Width = 50
        '
        'colJOB_TYPE_NAME
        '
        colJOB_TYPE_NAME.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colJOB_TYPE_NAME.AppearanceHeader.Options.UseFont = True
        colJOB_TYPE_NAME.AppearanceHeader.Options.UseTextOptions = True
        colJOB_TYPE_NAME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colJOB_TYPE_NAME.Caption = "Job Type"
        colJOB_TYPE_NAME.FieldName = "JOB_TYPE_NAME"
        colJOB_TYPE_NAME.Name = "colJOB_TYPE_NAME"
        colJOB_TYPE_NAME.Visible = True
        colJOB_TYPE_NAME.VisibleIndex = 1
        colJOB_TYPE_NAME.Width = 114
        '
        'colSALE_TYPE_NAME
        '
        colSALE_TYPE_NAME.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colSALE_TYPE_NAME.AppearanceHeader.Options.UseFont = True
        colSALE_TYPE_NAME.AppearanceHeader.Options.UseTextOptions = True
        colSALE_TYPE_NAME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colSALE_TYPE_NAME.Caption = "Sale Type"
        colSALE_TYPE_NAME.FieldName = "SALE_TYPE_NAME"
        colSALE_TYPE_NAME.Name = "colSALE_TYPE_NAME"
        colSALE_TYPE_NAME.Visible = True
        colSALE_TYPE_NAME.VisibleIndex = 2
        colSALE_TYPE_NAME.Width = 108
        '
        'colDELIVERY_TYPE_NAME
        '
        colDELIVERY_TYPE_NAME.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colDELIVERY_TYPE_NAME.AppearanceHeader.Options.UseFont = True
        colDELIVERY_TYPE_NAME.AppearanceHeader.Options.UseTextOptions = True
        colDELIVERY_TYPE_NAME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colDELIVERY_TYPE_NAME.Caption = "Delivery Type"
        colDELIVERY_TYPE_NAME.FieldName = "DELIVERY_TYPE_NAME"
        colDELIVERY_TYPE_NAME.Name = "colDELIVERY_TYPE_NAME"
        colDELIVERY_TYPE_NAME.Visible = True
        colDELIVERY_TYPE_NAME.VisibleIndex = 3
        colDELIVERY_TYPE_NAME.Width = 106
        '
        'colPALLETE_NO
        '
        colPALLETE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colPALLETE_NO.AppearanceHeader.Options.UseFont = True
        colPALLETE_NO.AppearanceHeader.Options.UseTextOptions = True
        colPALLETE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colPALLETE_NO.Caption = "Use Material No."
        colPALLETE_NO.FieldName = "PALLETE_NO"
        colPALLETE_NO.Name = "colPALLETE_NO"
        colPALLETE_NO.Visible = True
        colPALLETE_NO.VisibleIndex = 4
        colPALLETE_NO.Width = 195
        '
        'colUSE_PC
        '
        colUSE_PC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colUSE_PC.AppearanceHeader.Options.UseFont = True
        colUSE_PC.AppearanceHeader.Options.UseTextOptions = True
        colUSE_PC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colUSE_PC.Caption = "Use Qty"
        colUSE_PC.FieldName = "USE_PC"
        colUSE_PC.Name = "colUSE_PC"
        colUSE_PC.Visible = True
        colUSE_PC.VisibleIndex = 5
        colUSE_PC.Width = 77
        '
        'colUSE_WT
        '
        colUSE_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        colUSE_WT.AppearanceHeader.Options.UseFont = True
        colUSE_WT.AppearanceHeader.Options.UseTextOptions = True
        colUSE_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        colUSE_WT.Caption = "Use Wt"
        colUSE_WT.FieldName = "USE_WT"
        colUSE_WT.Name = "colUSE_WT"
        colUSE_WT.Visible = True
        colUSE_WT.VisibleIndex = 6
        colUSE_WT.Width = 77
        '
        'BtnReverse
        '
        BtnReverse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BtnReverse.Appearance.Options.UseTextOptions = True
        BtnReverse.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        BtnReverse.Image = My.Resources.Resources.reload20
        BtnReverse.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        BtnReverse.Location = New System.Drawing.Point(837, 51)
        BtnReverse.Name = "BtnReverse"
        BtnReverse.Size = New System.Drawing.Size(40, 40)
        BtnReverse.TabIndex = 4
        BtnReverse.Text = "Add"
        BtnReverse.Visible = False
        '
        'BtnUpdateRow
        '
        BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BtnUpdateRow.Appearance.Options.UseTextOptions = True
        BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        BtnUpdateRow.Image = My.Resources.Resources.button_ok20
        BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        BtnUpdateRow.Location = New System.Drawing.Point(837, 5)
        BtnUpdateRow.Name = "BtnUpdateRow"
        BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        BtnUpdateRow.TabIndex = 4
        BtnUpdateRow.Text = "Add"
        BtnUpdateRow.Visible = False
        '
        'BtnDel
        '
        BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BtnDel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnDel.Appearance.Options.UseFont = True
        BtnDel.Enabled = False
        BtnDel.Image = My.Resources.Resources.edit_remove20
        BtnDel.Location = New System.Drawing.Point(880, 51)
        BtnDel.Name = "BtnDel"
        BtnDel.Size = New System.Drawing.Size(106, 40)
        BtnDel.TabIndex = 2
        BtnDel.Text = "Remove"
        '
        'BtnAdd
        '
        BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BtnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnAdd.Appearance.Options.UseFont = True
        BtnAdd.Image = My.Resources.Resources.edit_add20
        BtnAdd.Location = New System.Drawing.Point(880, 5)
        BtnAdd.Name = "BtnAdd"
        BtnAdd.Size = New System.Drawing.Size(106, 40)
        BtnAdd.TabIndex = 1
        BtnAdd.Text = "Add"
        '
        'BtnClear
        '
        BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnClear.Appearance.Options.UseFont = True
        BtnClear.Location = New System.Drawing.Point(880, 115)
        BtnClear.Name = "BtnClear"
        BtnClear.Size = New System.Drawing.Size(107, 41)
        BtnClear.TabIndex = 3
        BtnClear.Text = "CLEAR"
        '
        'sqlconn
        '
        sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSSMOS2
        '
        AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        BackColor = System.Drawing.Color.Silver
        ClientSize = New System.Drawing.Size(1016, 717)
        Controls.Add(Me.XtraTabControl1)
        Controls.Add(Me.PanelControl4)
        Controls.Add(Me.GroupControl1)
        Controls.Add(Me.PanelControl1)
        Name = "CSSMOS2"
        Text = "CSSMOS2"
        CType(PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl1.ResumeLayout(False)
        CType(TbxJobNoRemain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxTempMatRemain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxCreditExpireDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxCRCreditLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LueDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxCRCreditUsed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxORDER_SHEET_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxOrderCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxHandTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxOrderRefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxDebitTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxOrderCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabControl1.ResumeLayout(False)
        XtabSlit.ResumeLayout(False)
        CType(XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabControl2.ResumeLayout(False)
        XtraTabPage9.ResumeLayout(False)
        CType(GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl4.ResumeLayout(False)
        CType(Slit_SpnCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_CboEYE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxUseL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl2.ResumeLayout(False)
        CType(Slit_tbxScrapRatio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_tbxWidthRatio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxTotalMatWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxUseWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxTotalWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_ChkKeepCoilToTM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        XtraScrollableControl1.ResumeLayout(False)
        XtraScrollableControl1.PerformLayout()
        CType(Slit_TbxTotalUseL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxRemainWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxTotalGainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabPage10.ResumeLayout(False)
        CType(GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl5.ResumeLayout(False)
        CType(Slit_TbxUnitPriceType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl19.ResumeLayout(False)
        CType(Slit_TbxSalePriceWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxSalePriceQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxSalePriceRawProfit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxSalePrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxSalePriceUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl3.ResumeLayout(False)
        CType(Slit_TbxMatCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatCostUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Slit_TbxMatCostUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        XtabCut.ResumeLayout(False)
        CType(XtraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        XtraTabControl3.ResumeLayout(False)
        XtraTabPage11.ResumeLayout(False)
        CType(GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        GroupControl6.ResumeLayout(False)
        CType(Cut_TbxMatID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxUseL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_CboEye.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Cut_TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
