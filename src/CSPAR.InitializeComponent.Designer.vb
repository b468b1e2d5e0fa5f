Partial Class CSPAR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxDeliveryTo = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxDeliveryTime = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxActualPackDate = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxIssuedDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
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
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEYE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colACTUAL_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colST_AREA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResST_AREA = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colWH_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResWH_CODE = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.colREMARK_FG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_DETAIL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResCoilDetail = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.TbxRemainWt_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseWt_R = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxPalleteNo_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxBeforeWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxPONo_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxBeforeQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemainQty_R = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseQty_R = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnPreview1A4 = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPreview1 = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxPalleteNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TbxCondition = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseL = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxScrapTo = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutL = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxMatID = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatTemper = New DevExpress.XtraEditors.TextEdit
        Me.Label59 = New System.Windows.Forms.Label
        Me.TbxMatOD = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.TbxEYE = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label44 = New System.Windows.Forms.Label
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxActualPackDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResST_AREA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResWH_CODE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResCoilDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 56)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 4
        Me.BtnSave.Text = "SAVE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryTo)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryTime)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.TbxActualPackDate)
        Me.PanelControl2.Controls.Add(Me.Label30)
        Me.PanelControl2.Controls.Add(Me.CboJobNo)
        Me.PanelControl2.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxIssuedDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 135)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxDeliveryTo
        '
        Me.TbxDeliveryTo.Location = New System.Drawing.Point(122, 73)
        Me.TbxDeliveryTo.Name = "TbxDeliveryTo"
        Me.TbxDeliveryTo.Properties.ReadOnly = True
        Me.TbxDeliveryTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTo.TabIndex = 36
        Me.TbxDeliveryTo.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(37, 77)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 18)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Delivery To :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryTime
        '
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(733, 73)
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        Me.TbxDeliveryTime.Properties.ReadOnly = True
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTime.TabIndex = 37
        Me.TbxDeliveryTime.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(642, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Delivery Time :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxActualPackDate
        '
        Me.TbxActualPackDate.EnterMoveNextControl = True
        Me.TbxActualPackDate.Location = New System.Drawing.Point(733, 21)
        Me.TbxActualPackDate.Name = "TbxActualPackDate"
        Me.TbxActualPackDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxActualPackDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxActualPackDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxActualPackDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxActualPackDate.TabIndex = 24
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(620, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(107, 16)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "Actual Pack Date :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(400, 21)
        Me.CboJobNo.Name = "CboJobNo"
        Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboJobNo.Size = New System.Drawing.Size(70, 20)
        Me.CboJobNo.TabIndex = 22
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(122, 21)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(OS|BS)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(345, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Job No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(241, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "(OSYYMM999)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(19, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Order Sheet No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(400, 47)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(70, 20)
        Me.TbxCustCode.TabIndex = 6
        Me.TbxCustCode.TabStop = False
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(476, 47)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(373, 20)
        Me.TbxCustName.TabIndex = 7
        Me.TbxCustName.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(309, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Customer :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(400, 73)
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
        Me.Label6.Location = New System.Drawing.Point(287, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Delively Date :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxIssuedDate
        '
        Me.TbxIssuedDate.Location = New System.Drawing.Point(122, 47)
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
        Me.Label14.Location = New System.Drawing.Point(9, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Issued Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.LabelControl1.Text = "(CSPAR)   PACKING ORDER RESULT"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 150)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.MinimumSize = New System.Drawing.Size(992, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 375)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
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
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResST_AREA, Me.ResWH_CODE, Me.ResCoilDetail})
        Me.GridControl1.Size = New System.Drawing.Size(982, 365)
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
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
        Me.DataColumn7.ColumnName = "ACTUAL_WT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "WH_CODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "ST_AREA"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "REMARK_FG"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "COIL_DETAIL"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "OUT_NO"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colPACK_NO, Me.colQTY, Me.colWT, Me.colEYE, Me.colREMARK, Me.colACTUAL_WT, Me.colST_AREA, Me.colWH_CODE, Me.colREMARK_FG, Me.colCOIL_DETAIL})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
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
        Me.colITEM.Width = 29
        '
        'colPACK_NO
        '
        Me.colPACK_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPACK_NO.AppearanceHeader.Options.UseFont = True
        Me.colPACK_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPACK_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPACK_NO.Caption = "Packing No."
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.OptionsColumn.AllowEdit = False
        Me.colPACK_NO.OptionsColumn.AllowFocus = False
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 1
        Me.colPACK_NO.Width = 120
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.OptionsColumn.AllowFocus = False
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 2
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt"
        Me.colWT.DisplayFormat.FormatString = "n3"
        Me.colWT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.OptionsColumn.AllowEdit = False
        Me.colWT.OptionsColumn.AllowFocus = False
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 3
        '
        'colEYE
        '
        Me.colEYE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colEYE.AppearanceHeader.Options.UseFont = True
        Me.colEYE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEYE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEYE.Caption = "EYE"
        Me.colEYE.FieldName = "EYE"
        Me.colEYE.Name = "colEYE"
        Me.colEYE.OptionsColumn.AllowEdit = False
        Me.colEYE.OptionsColumn.AllowFocus = False
        Me.colEYE.Visible = True
        Me.colEYE.VisibleIndex = 4
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.OptionsColumn.AllowEdit = False
        Me.colREMARK.OptionsColumn.AllowFocus = False
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 5
        Me.colREMARK.Width = 153
        '
        'colACTUAL_WT
        '
        Me.colACTUAL_WT.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colACTUAL_WT.AppearanceCell.Options.UseBackColor = True
        Me.colACTUAL_WT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colACTUAL_WT.AppearanceHeader.Options.UseFont = True
        Me.colACTUAL_WT.AppearanceHeader.Options.UseTextOptions = True
        Me.colACTUAL_WT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colACTUAL_WT.Caption = "Actual Wt"
        Me.colACTUAL_WT.DisplayFormat.FormatString = "n3"
        Me.colACTUAL_WT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colACTUAL_WT.FieldName = "ACTUAL_WT"
        Me.colACTUAL_WT.Name = "colACTUAL_WT"
        Me.colACTUAL_WT.Visible = True
        Me.colACTUAL_WT.VisibleIndex = 6
        Me.colACTUAL_WT.Width = 82
        '
        'colST_AREA
        '
        Me.colST_AREA.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colST_AREA.AppearanceCell.Options.UseBackColor = True
        Me.colST_AREA.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colST_AREA.AppearanceHeader.Options.UseFont = True
        Me.colST_AREA.AppearanceHeader.Options.UseTextOptions = True
        Me.colST_AREA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colST_AREA.Caption = "ST Area"
        Me.colST_AREA.ColumnEdit = Me.ResST_AREA
        Me.colST_AREA.FieldName = "ST_AREA"
        Me.colST_AREA.Name = "colST_AREA"
        Me.colST_AREA.Visible = True
        Me.colST_AREA.VisibleIndex = 7
        Me.colST_AREA.Width = 85
        '
        'ResST_AREA
        '
        Me.ResST_AREA.AutoHeight = False
        Me.ResST_AREA.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResST_AREA.Name = "ResST_AREA"
        Me.ResST_AREA.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colWH_CODE
        '
        Me.colWH_CODE.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colWH_CODE.AppearanceCell.Options.UseBackColor = True
        Me.colWH_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWH_CODE.AppearanceHeader.Options.UseFont = True
        Me.colWH_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colWH_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWH_CODE.Caption = "WH Code"
        Me.colWH_CODE.ColumnEdit = Me.ResWH_CODE
        Me.colWH_CODE.FieldName = "WH_CODE"
        Me.colWH_CODE.Name = "colWH_CODE"
        Me.colWH_CODE.Visible = True
        Me.colWH_CODE.VisibleIndex = 8
        Me.colWH_CODE.Width = 76
        '
        'ResWH_CODE
        '
        Me.ResWH_CODE.AutoHeight = False
        Me.ResWH_CODE.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResWH_CODE.Name = "ResWH_CODE"
        Me.ResWH_CODE.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colREMARK_FG
        '
        Me.colREMARK_FG.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colREMARK_FG.AppearanceCell.Options.UseBackColor = True
        Me.colREMARK_FG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colREMARK_FG.AppearanceHeader.Options.UseFont = True
        Me.colREMARK_FG.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK_FG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK_FG.Caption = "Packed Remark"
        Me.colREMARK_FG.FieldName = "REMARK_FG"
        Me.colREMARK_FG.Name = "colREMARK_FG"
        Me.colREMARK_FG.Visible = True
        Me.colREMARK_FG.VisibleIndex = 9
        Me.colREMARK_FG.Width = 205
        '
        'colCOIL_DETAIL
        '
        Me.colCOIL_DETAIL.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.colCOIL_DETAIL.AppearanceCell.Options.UseBackColor = True
        Me.colCOIL_DETAIL.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCOIL_DETAIL.AppearanceHeader.Options.UseFont = True
        Me.colCOIL_DETAIL.AppearanceHeader.Options.UseTextOptions = True
        Me.colCOIL_DETAIL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCOIL_DETAIL.Caption = "Coil Detail"
        Me.colCOIL_DETAIL.ColumnEdit = Me.ResCoilDetail
        Me.colCOIL_DETAIL.FieldName = "COIL_DETAIL"
        Me.colCOIL_DETAIL.Name = "colCOIL_DETAIL"
        Me.colCOIL_DETAIL.Visible = True
        Me.colCOIL_DETAIL.VisibleIndex = 10
        '
        'ResCoilDetail
        '
        Me.ResCoilDetail.AutoHeight = False
        Me.ResCoilDetail.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ResCoilDetail.Name = "ResCoilDetail"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(7, 304)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(997, 406)
        Me.XtraTabControl1.TabIndex = 3
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(988, 375)
        Me.XtraTabPage1.Text = "Packing Detail"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.TbxRemainWt_R)
        Me.XtraTabPage3.Controls.Add(Me.TbxUseWt_R)
        Me.XtraTabPage3.Controls.Add(Me.Label19)
        Me.XtraTabPage3.Controls.Add(Me.Label29)
        Me.XtraTabPage3.Controls.Add(Me.Label20)
        Me.XtraTabPage3.Controls.Add(Me.TbxPalleteNo_R)
        Me.XtraTabPage3.Controls.Add(Me.TbxBeforeWt)
        Me.XtraTabPage3.Controls.Add(Me.TbxPONo_R)
        Me.XtraTabPage3.Controls.Add(Me.TbxBeforeQty)
        Me.XtraTabPage3.Controls.Add(Me.TbxRemainQty_R)
        Me.XtraTabPage3.Controls.Add(Me.TbxUseQty_R)
        Me.XtraTabPage3.Controls.Add(Me.Label26)
        Me.XtraTabPage3.Controls.Add(Me.Label21)
        Me.XtraTabPage3.Controls.Add(Me.Label25)
        Me.XtraTabPage3.Controls.Add(Me.Label22)
        Me.XtraTabPage3.Controls.Add(Me.Label24)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(988, 375)
        Me.XtraTabPage3.Text = "Material Use Result"
        '
        'TbxRemainWt_R
        '
        Me.TbxRemainWt_R.Location = New System.Drawing.Point(761, 49)
        Me.TbxRemainWt_R.Name = "TbxRemainWt_R"
        Me.TbxRemainWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxRemainWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainWt_R.Properties.ReadOnly = True
        Me.TbxRemainWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainWt_R.TabIndex = 33
        Me.TbxRemainWt_R.TabStop = False
        '
        'TbxUseWt_R
        '
        Me.TbxUseWt_R.Location = New System.Drawing.Point(591, 49)
        Me.TbxUseWt_R.Name = "TbxUseWt_R"
        Me.TbxUseWt_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseWt_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt_R.Properties.ReadOnly = True
        Me.TbxUseWt_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseWt_R.TabIndex = 32
        Me.TbxUseWt_R.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(383, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 16)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Before Wt :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(677, 53)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 16)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "Remain Wt :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(533, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 16)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Use Wt :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPalleteNo_R
        '
        Me.TbxPalleteNo_R.Location = New System.Drawing.Point(246, 24)
        Me.TbxPalleteNo_R.Name = "TbxPalleteNo_R"
        Me.TbxPalleteNo_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPalleteNo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo_R.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo_R.Properties.ReadOnly = True
        Me.TbxPalleteNo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo_R.TabIndex = 28
        Me.TbxPalleteNo_R.TabStop = False
        '
        'TbxBeforeWt
        '
        Me.TbxBeforeWt.Location = New System.Drawing.Point(455, 49)
        Me.TbxBeforeWt.Name = "TbxBeforeWt"
        Me.TbxBeforeWt.Properties.ReadOnly = True
        Me.TbxBeforeWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeWt.TabIndex = 30
        Me.TbxBeforeWt.TabStop = False
        '
        'TbxPONo_R
        '
        Me.TbxPONo_R.Location = New System.Drawing.Point(246, 49)
        Me.TbxPONo_R.Name = "TbxPONo_R"
        Me.TbxPONo_R.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo_R.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo_R.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo_R.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo_R.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo_R.Properties.ReadOnly = True
        Me.TbxPONo_R.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo_R.TabIndex = 29
        Me.TbxPONo_R.TabStop = False
        '
        'TbxBeforeQty
        '
        Me.TbxBeforeQty.Location = New System.Drawing.Point(455, 23)
        Me.TbxBeforeQty.Name = "TbxBeforeQty"
        Me.TbxBeforeQty.Properties.ReadOnly = True
        Me.TbxBeforeQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxBeforeQty.TabIndex = 25
        Me.TbxBeforeQty.TabStop = False
        '
        'TbxRemainQty_R
        '
        Me.TbxRemainQty_R.Location = New System.Drawing.Point(761, 23)
        Me.TbxRemainQty_R.Name = "TbxRemainQty_R"
        Me.TbxRemainQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxRemainQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemainQty_R.Properties.Mask.EditMask = "d"
        Me.TbxRemainQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRemainQty_R.Properties.ReadOnly = True
        Me.TbxRemainQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxRemainQty_R.TabIndex = 26
        Me.TbxRemainQty_R.TabStop = False
        '
        'TbxUseQty_R
        '
        Me.TbxUseQty_R.Location = New System.Drawing.Point(591, 23)
        Me.TbxUseQty_R.Name = "TbxUseQty_R"
        Me.TbxUseQty_R.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxUseQty_R.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty_R.Properties.Mask.EditMask = "d"
        Me.TbxUseQty_R.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty_R.Properties.ReadOnly = True
        Me.TbxUseQty_R.Size = New System.Drawing.Size(64, 20)
        Me.TbxUseQty_R.TabIndex = 27
        Me.TbxUseQty_R.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(677, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 17)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Remain Qty :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(171, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 16)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Pallete No. :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(533, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(52, 17)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Use Qty :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(161, 53)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 16)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Purchase No. :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(378, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 17)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "Before Qty :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.BtnPreview1A4)
        Me.XtraTabPage2.Controls.Add(Me.BtnPreview1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(988, 375)
        Me.XtraTabPage2.Text = "Print Label"
        '
        'BtnPreview1A4
        '
        Me.BtnPreview1A4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1A4.Appearance.Options.UseFont = True
        Me.BtnPreview1A4.Location = New System.Drawing.Point(323, 24)
        Me.BtnPreview1A4.Name = "BtnPreview1A4"
        Me.BtnPreview1A4.Size = New System.Drawing.Size(73, 41)
        Me.BtnPreview1A4.TabIndex = 4
        Me.BtnPreview1A4.Text = "A4 SIZE"
        '
        'BtnPreview1
        '
        Me.BtnPreview1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview1.Appearance.Options.UseFont = True
        Me.BtnPreview1.Location = New System.Drawing.Point(124, 24)
        Me.BtnPreview1.Name = "BtnPreview1"
        Me.BtnPreview1.Size = New System.Drawing.Size(193, 41)
        Me.BtnPreview1.TabIndex = 4
        Me.BtnPreview1.Text = "PREVIEW PACKING LABEL"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.Label31)
        Me.GroupControl4.Controls.Add(Me.TbxMatSpec)
        Me.GroupControl4.Controls.Add(Me.Label13)
        Me.GroupControl4.Controls.Add(Me.TbxPalleteNo)
        Me.GroupControl4.Controls.Add(Me.TbxPONo)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.Label16)
        Me.GroupControl4.Controls.Add(Me.Label17)
        Me.GroupControl4.Controls.Add(Me.Label60)
        Me.GroupControl4.Controls.Add(Me.Label28)
        Me.GroupControl4.Controls.Add(Me.Label45)
        Me.GroupControl4.Controls.Add(Me.Label41)
        Me.GroupControl4.Controls.Add(Me.Label40)
        Me.GroupControl4.Controls.Add(Me.Label42)
        Me.GroupControl4.Controls.Add(Me.Label46)
        Me.GroupControl4.Controls.Add(Me.Label43)
        Me.GroupControl4.Controls.Add(Me.TbxCondition)
        Me.GroupControl4.Controls.Add(Me.TbxMatSize)
        Me.GroupControl4.Controls.Add(Me.TbxUseL)
        Me.GroupControl4.Controls.Add(Me.TbxUseQty)
        Me.GroupControl4.Controls.Add(Me.TbxScrapTo)
        Me.GroupControl4.Controls.Add(Me.TbxUseWt)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainQty)
        Me.GroupControl4.Controls.Add(Me.TbxCutL)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainWt)
        Me.GroupControl4.Controls.Add(Me.Label18)
        Me.GroupControl4.Controls.Add(Me.TbxMatID)
        Me.GroupControl4.Controls.Add(Me.TbxMatTemper)
        Me.GroupControl4.Controls.Add(Me.Label59)
        Me.GroupControl4.Controls.Add(Me.TbxMatOD)
        Me.GroupControl4.Controls.Add(Me.Label27)
        Me.GroupControl4.Controls.Add(Me.TbxEYE)
        Me.GroupControl4.Controls.Add(Me.TbxMatAlloy)
        Me.GroupControl4.Controls.Add(Me.Label44)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 197)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(991, 101)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Use Material"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(733, 77)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 16)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "EYE :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(623, 22)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMatSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSpec.TabIndex = 3
        Me.TbxMatSpec.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(558, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Scrap To :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPalleteNo
        '
        Me.TbxPalleteNo.Location = New System.Drawing.Point(122, 23)
        Me.TbxPalleteNo.Name = "TbxPalleteNo"
        Me.TbxPalleteNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxPalleteNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo.Properties.ReadOnly = True
        Me.TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo.TabIndex = 5
        Me.TbxPalleteNo.TabStop = False
        '
        'TbxPONo
        '
        Me.TbxPONo.Location = New System.Drawing.Point(122, 48)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPONo.Properties.Appearance.Options.UseFont = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Properties.ReadOnly = True
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 5
        Me.TbxPONo.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(254, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 17)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Cut L :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(412, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 17)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Use L :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(409, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 17)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Use Qty :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(254, 26)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(71, 17)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "Remain Qty :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(874, 25)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 16)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "ID :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(730, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(66, 16)
        Me.Label45.TabIndex = 24
        Me.Label45.Text = "TEMPER :"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(37, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 16)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Purchase No. :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(47, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(69, 16)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Pallete No. :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(574, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 16)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Spec :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(53, 78)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 16)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "Condition :"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(574, 52)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 16)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "Size :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCondition
        '
        Me.TbxCondition.Location = New System.Drawing.Point(122, 74)
        Me.TbxCondition.Name = "TbxCondition"
        Me.TbxCondition.Properties.ReadOnly = True
        Me.TbxCondition.Size = New System.Drawing.Size(116, 20)
        Me.TbxCondition.TabIndex = 10
        Me.TbxCondition.TabStop = False
        '
        'TbxMatSize
        '
        Me.TbxMatSize.Location = New System.Drawing.Point(623, 48)
        Me.TbxMatSize.Name = "TbxMatSize"
        Me.TbxMatSize.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMatSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSize.Properties.ReadOnly = True
        Me.TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSize.TabIndex = 8
        Me.TbxMatSize.TabStop = False
        '
        'TbxUseL
        '
        Me.TbxUseL.Location = New System.Drawing.Point(467, 73)
        Me.TbxUseL.Name = "TbxUseL"
        Me.TbxUseL.Properties.Mask.EditMask = "f2"
        Me.TbxUseL.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseL.Properties.ReadOnly = True
        Me.TbxUseL.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseL.TabIndex = 12
        Me.TbxUseL.TabStop = False
        '
        'TbxUseQty
        '
        Me.TbxUseQty.Location = New System.Drawing.Point(467, 22)
        Me.TbxUseQty.Name = "TbxUseQty"
        Me.TbxUseQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty.Properties.Mask.EditMask = "d"
        Me.TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty.Properties.ReadOnly = True
        Me.TbxUseQty.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseQty.TabIndex = 2
        Me.TbxUseQty.TabStop = False
        '
        'TbxScrapTo
        '
        Me.TbxScrapTo.Location = New System.Drawing.Point(623, 73)
        Me.TbxScrapTo.Name = "TbxScrapTo"
        Me.TbxScrapTo.Properties.ReadOnly = True
        Me.TbxScrapTo.Size = New System.Drawing.Size(103, 20)
        Me.TbxScrapTo.TabIndex = 13
        Me.TbxScrapTo.TabStop = False
        '
        'TbxUseWt
        '
        Me.TbxUseWt.Location = New System.Drawing.Point(467, 48)
        Me.TbxUseWt.Name = "TbxUseWt"
        Me.TbxUseWt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt.Properties.ReadOnly = True
        Me.TbxUseWt.Size = New System.Drawing.Size(88, 20)
        Me.TbxUseWt.TabIndex = 7
        Me.TbxUseWt.TabStop = False
        '
        'TbxMatRemainQty
        '
        Me.TbxMatRemainQty.Location = New System.Drawing.Point(331, 22)
        Me.TbxMatRemainQty.Name = "TbxMatRemainQty"
        Me.TbxMatRemainQty.Properties.ReadOnly = True
        Me.TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxMatRemainQty.TabIndex = 1
        Me.TbxMatRemainQty.TabStop = False
        '
        'TbxCutL
        '
        Me.TbxCutL.Location = New System.Drawing.Point(331, 73)
        Me.TbxCutL.Name = "TbxCutL"
        Me.TbxCutL.Properties.ReadOnly = True
        Me.TbxCutL.Size = New System.Drawing.Size(64, 20)
        Me.TbxCutL.TabIndex = 6
        Me.TbxCutL.TabStop = False
        '
        'TbxMatRemainWt
        '
        Me.TbxMatRemainWt.Location = New System.Drawing.Point(331, 48)
        Me.TbxMatRemainWt.Name = "TbxMatRemainWt"
        Me.TbxMatRemainWt.Properties.ReadOnly = True
        Me.TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxMatRemainWt.TabIndex = 6
        Me.TbxMatRemainWt.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(409, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Use Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatID
        '
        Me.TbxMatID.Location = New System.Drawing.Point(910, 22)
        Me.TbxMatID.Name = "TbxMatID"
        Me.TbxMatID.Properties.ReadOnly = True
        Me.TbxMatID.Size = New System.Drawing.Size(49, 20)
        Me.TbxMatID.TabIndex = 4
        Me.TbxMatID.TabStop = False
        '
        'TbxMatTemper
        '
        Me.TbxMatTemper.Location = New System.Drawing.Point(802, 22)
        Me.TbxMatTemper.Name = "TbxMatTemper"
        Me.TbxMatTemper.Properties.ReadOnly = True
        Me.TbxMatTemper.Size = New System.Drawing.Size(66, 20)
        Me.TbxMatTemper.TabIndex = 4
        Me.TbxMatTemper.TabStop = False
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(259, 52)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 16)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Remain Wt :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatOD
        '
        Me.TbxMatOD.Location = New System.Drawing.Point(910, 48)
        Me.TbxMatOD.Name = "TbxMatOD"
        Me.TbxMatOD.Properties.ReadOnly = True
        Me.TbxMatOD.Size = New System.Drawing.Size(49, 20)
        Me.TbxMatOD.TabIndex = 9
        Me.TbxMatOD.TabStop = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(874, 51)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 16)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "OD :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxEYE
        '
        Me.TbxEYE.Location = New System.Drawing.Point(802, 73)
        Me.TbxEYE.Name = "TbxEYE"
        Me.TbxEYE.Properties.ReadOnly = True
        Me.TbxEYE.Size = New System.Drawing.Size(66, 20)
        Me.TbxEYE.TabIndex = 9
        Me.TbxEYE.TabStop = False
        '
        'TbxMatAlloy
        '
        Me.TbxMatAlloy.Location = New System.Drawing.Point(802, 48)
        Me.TbxMatAlloy.Name = "TbxMatAlloy"
        Me.TbxMatAlloy.Properties.ReadOnly = True
        Me.TbxMatAlloy.Size = New System.Drawing.Size(66, 20)
        Me.TbxMatAlloy.TabIndex = 9
        Me.TbxMatAlloy.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(730, 52)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 16)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "ALLOY :"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(897, 103)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 5
        Me.BtnCancel.Text = "CANCEL"
        '
        'CSPAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSPAR"
        Me.Text = "CSPAR"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxDeliveryTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxActualPackDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxIssuedDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResST_AREA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResWH_CODE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResCoilDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.TbxRemainWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBeforeQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty_R.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrapTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatTemper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEYE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
