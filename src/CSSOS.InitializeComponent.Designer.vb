Partial Class CSSOS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxHandTo = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxCredit = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxDebitTo = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxDeliveryTime = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxCUST_PO_NO = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.CboPartCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CboProcess = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.CboDelivery = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxSpec = New DevExpress.XtraEditors.TextEdit
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxMaxWt = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.TbxAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxTemper = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxSpool = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxMaxID = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxMinID = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxMaxOD = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.TbxMinOD = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxQty = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxWt = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxScrap = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxEye = New DevExpress.XtraEditors.TextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TbxTruck = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.LueLotNo = New DevExpress.XtraEditors.LookUpEdit
        Me.SpnScrapRatio = New DevExpress.XtraEditors.SpinEdit
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.CboMatNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TbxRawProfit = New DevExpress.XtraEditors.TextEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.TbxSellPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label32 = New System.Windows.Forms.Label
        Me.TbxMatCost = New DevExpress.XtraEditors.TextEdit
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxUnitPrice = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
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
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colJOBNO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPROCESS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEYE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRUCK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLOT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSCRAP_RATIO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_COST = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSELL_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRAW_PROFIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHAND_TO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxHandTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDebitTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCUST_PO_NO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CboPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboProcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboDelivery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTemper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMinID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMinOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEye.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.LueLotNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpnScrapRatio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRawProfit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSellPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 382)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 4
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 429)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.TbxHandTo)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxCredit)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.TbxDebitTo)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryTime)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.TbxDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.TbxCUST_PO_NO)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 64)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxHandTo
        '
        Me.TbxHandTo.EnterMoveNextControl = True
        Me.TbxHandTo.Location = New System.Drawing.Point(663, 34)
        Me.TbxHandTo.Name = "TbxHandTo"
        Me.TbxHandTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxHandTo.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(554, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Hand To :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCredit
        '
        Me.TbxCredit.Location = New System.Drawing.Point(394, 34)
        Me.TbxCredit.Name = "TbxCredit"
        Me.TbxCredit.Properties.ReadOnly = True
        Me.TbxCredit.Size = New System.Drawing.Size(116, 20)
        Me.TbxCredit.TabIndex = 4
        Me.TbxCredit.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(285, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Credit :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDebitTo
        '
        Me.TbxDebitTo.Location = New System.Drawing.Point(128, 34)
        Me.TbxDebitTo.Name = "TbxDebitTo"
        Me.TbxDebitTo.Properties.ReadOnly = True
        Me.TbxDebitTo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDebitTo.TabIndex = 3
        Me.TbxDebitTo.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(19, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Debit To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryTime
        '
        Me.TbxDeliveryTime.EnterMoveNextControl = True
        Me.TbxDeliveryTime.Location = New System.Drawing.Point(663, 8)
        Me.TbxDeliveryTime.Name = "TbxDeliveryTime"
        Me.TbxDeliveryTime.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryTime.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(572, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Delivery Time :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(394, 8)
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDeliveryDate.Properties.ReadOnly = True
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 1
        Me.TbxDeliveryDate.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(282, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Delivery Date :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCUST_PO_NO
        '
        Me.TbxCUST_PO_NO.EnterMoveNextControl = True
        Me.TbxCUST_PO_NO.Location = New System.Drawing.Point(128, 8)
        Me.TbxCUST_PO_NO.Name = "TbxCUST_PO_NO"
        Me.TbxCUST_PO_NO.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxCUST_PO_NO.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCUST_PO_NO.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxCUST_PO_NO.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxCUST_PO_NO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCUST_PO_NO.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCUST_PO_NO.Size = New System.Drawing.Size(116, 20)
        Me.TbxCUST_PO_NO.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Cust P/O No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.LabelControl1.Text = "(CSSOS)   โปรแกรมกรอกทำ ORDER SHEET"
        '
        'CboPartCode
        '
        Me.CboPartCode.EnterMoveNextControl = True
        Me.CboPartCode.Location = New System.Drawing.Point(128, 50)
        Me.CboPartCode.Name = "CboPartCode"
        Me.CboPartCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboPartCode.Properties.Appearance.Options.UseBackColor = True
        Me.CboPartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPartCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboPartCode.Size = New System.Drawing.Size(116, 20)
        Me.CboPartCode.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(19, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Part Code :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(285, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Process :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboProcess
        '
        Me.CboProcess.EnterMoveNextControl = True
        Me.CboProcess.Location = New System.Drawing.Point(394, 50)
        Me.CboProcess.Name = "CboProcess"
        Me.CboProcess.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboProcess.Properties.Items.AddRange(New Object() {"Repack", "Process"})
        Me.CboProcess.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboProcess.Size = New System.Drawing.Size(116, 20)
        Me.CboProcess.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(554, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Delivery :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboDelivery
        '
        Me.CboDelivery.EnterMoveNextControl = True
        Me.CboDelivery.Location = New System.Drawing.Point(663, 50)
        Me.CboDelivery.Name = "CboDelivery"
        Me.CboDelivery.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboDelivery.Properties.Items.AddRange(New Object() {"Keep As Material", "Delivery to Others"})
        Me.CboDelivery.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboDelivery.Size = New System.Drawing.Size(116, 20)
        Me.CboDelivery.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(14, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 16)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Spec :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(14, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 16)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Size :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSpec
        '
        Me.TbxSpec.Location = New System.Drawing.Point(123, 23)
        Me.TbxSpec.Name = "TbxSpec"
        Me.TbxSpec.Properties.ReadOnly = True
        Me.TbxSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxSpec.TabIndex = 0
        Me.TbxSpec.TabStop = False
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(123, 49)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 5
        Me.TbxSize.TabStop = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(407, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "MAX Wt :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMaxWt
        '
        Me.TbxMaxWt.Location = New System.Drawing.Point(479, 49)
        Me.TbxMaxWt.Name = "TbxMaxWt"
        Me.TbxMaxWt.Properties.ReadOnly = True
        Me.TbxMaxWt.Size = New System.Drawing.Size(51, 20)
        Me.TbxMaxWt.TabIndex = 7
        Me.TbxMaxWt.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(260, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 16)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "ALLOY :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAlloy
        '
        Me.TbxAlloy.Location = New System.Drawing.Point(332, 23)
        Me.TbxAlloy.Name = "TbxAlloy"
        Me.TbxAlloy.Properties.ReadOnly = True
        Me.TbxAlloy.Size = New System.Drawing.Size(51, 20)
        Me.TbxAlloy.TabIndex = 1
        Me.TbxAlloy.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(407, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "TEMPER :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTemper
        '
        Me.TbxTemper.Location = New System.Drawing.Point(479, 23)
        Me.TbxTemper.Name = "TbxTemper"
        Me.TbxTemper.Properties.ReadOnly = True
        Me.TbxTemper.Size = New System.Drawing.Size(51, 20)
        Me.TbxTemper.TabIndex = 2
        Me.TbxTemper.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(260, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 16)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "SPOOL :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSpool
        '
        Me.TbxSpool.Location = New System.Drawing.Point(332, 49)
        Me.TbxSpool.Name = "TbxSpool"
        Me.TbxSpool.Properties.ReadOnly = True
        Me.TbxSpool.Size = New System.Drawing.Size(51, 20)
        Me.TbxSpool.TabIndex = 6
        Me.TbxSpool.TabStop = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(558, 27)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 16)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "MAX ID :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMaxID
        '
        Me.TbxMaxID.Location = New System.Drawing.Point(630, 23)
        Me.TbxMaxID.Name = "TbxMaxID"
        Me.TbxMaxID.Properties.ReadOnly = True
        Me.TbxMaxID.Size = New System.Drawing.Size(51, 20)
        Me.TbxMaxID.TabIndex = 3
        Me.TbxMaxID.TabStop = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(705, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 16)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "MIN ID :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMinID
        '
        Me.TbxMinID.Location = New System.Drawing.Point(769, 23)
        Me.TbxMinID.Name = "TbxMinID"
        Me.TbxMinID.Properties.ReadOnly = True
        Me.TbxMinID.Size = New System.Drawing.Size(51, 20)
        Me.TbxMinID.TabIndex = 4
        Me.TbxMinID.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(558, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 16)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "MAX OD :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMaxOD
        '
        Me.TbxMaxOD.Location = New System.Drawing.Point(630, 49)
        Me.TbxMaxOD.Name = "TbxMaxOD"
        Me.TbxMaxOD.Properties.ReadOnly = True
        Me.TbxMaxOD.Size = New System.Drawing.Size(51, 20)
        Me.TbxMaxOD.TabIndex = 8
        Me.TbxMaxOD.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(705, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 16)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "MIN OD :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMinOD
        '
        Me.TbxMinOD.Location = New System.Drawing.Point(769, 49)
        Me.TbxMinOD.Name = "TbxMinOD"
        Me.TbxMinOD.Properties.ReadOnly = True
        Me.TbxMinOD.Size = New System.Drawing.Size(51, 20)
        Me.TbxMinOD.TabIndex = 9
        Me.TbxMinOD.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(19, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(103, 16)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Qty :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxQty
        '
        Me.TbxQty.EnterMoveNextControl = True
        Me.TbxQty.Location = New System.Drawing.Point(128, 76)
        Me.TbxQty.Name = "TbxQty"
        Me.TbxQty.Properties.Mask.EditMask = "d"
        Me.TbxQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(285, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(103, 16)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Wt :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxWt
        '
        Me.TbxWt.EnterMoveNextControl = True
        Me.TbxWt.Location = New System.Drawing.Point(394, 76)
        Me.TbxWt.Name = "TbxWt"
        Me.TbxWt.Properties.Mask.EditMask = "f3"
        Me.TbxWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(19, 106)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(103, 16)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Scrap :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxScrap
        '
        Me.TbxScrap.EnterMoveNextControl = True
        Me.TbxScrap.Location = New System.Drawing.Point(128, 102)
        Me.TbxScrap.Name = "TbxScrap"
        Me.TbxScrap.Size = New System.Drawing.Size(116, 20)
        Me.TbxScrap.TabIndex = 6
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(285, 106)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 16)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "EYE :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxEye
        '
        Me.TbxEye.EnterMoveNextControl = True
        Me.TbxEye.Location = New System.Drawing.Point(394, 102)
        Me.TbxEye.Name = "TbxEye"
        Me.TbxEye.Size = New System.Drawing.Size(116, 20)
        Me.TbxEye.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(554, 106)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(103, 16)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Truck :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(19, 132)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(103, 16)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Remark :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTruck
        '
        Me.TbxTruck.EnterMoveNextControl = True
        Me.TbxTruck.Location = New System.Drawing.Point(663, 102)
        Me.TbxTruck.Name = "TbxTruck"
        Me.TbxTruck.Size = New System.Drawing.Size(116, 20)
        Me.TbxTruck.TabIndex = 8
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(128, 128)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(651, 20)
        Me.TbxRemark.TabIndex = 9
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.CboPartCode)
        Me.GroupControl1.Controls.Add(Me.TbxJobNo)
        Me.GroupControl1.Controls.Add(Me.TbxQty)
        Me.GroupControl1.Controls.Add(Me.Label38)
        Me.GroupControl1.Controls.Add(Me.Label7)
        Me.GroupControl1.Controls.Add(Me.Label20)
        Me.GroupControl1.Controls.Add(Me.Label23)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.TbxEye)
        Me.GroupControl1.Controls.Add(Me.CboProcess)
        Me.GroupControl1.Controls.Add(Me.TbxRemark)
        Me.GroupControl1.Controls.Add(Me.TbxScrap)
        Me.GroupControl1.Controls.Add(Me.Label21)
        Me.GroupControl1.Controls.Add(Me.Label9)
        Me.GroupControl1.Controls.Add(Me.TbxTruck)
        Me.GroupControl1.Controls.Add(Me.Label24)
        Me.GroupControl1.Controls.Add(Me.CboDelivery)
        Me.GroupControl1.Controls.Add(Me.TbxWt)
        Me.GroupControl1.Controls.Add(Me.Label22)
        Me.GroupControl1.Controls.Add(Me.Label25)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 126)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(879, 344)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Order Detail"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl3.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl3.Controls.Add(Me.LueLotNo)
        Me.GroupControl3.Controls.Add(Me.SpnScrapRatio)
        Me.GroupControl3.Controls.Add(Me.TbxPONo)
        Me.GroupControl3.Controls.Add(Me.Label26)
        Me.GroupControl3.Controls.Add(Me.CboMatNo)
        Me.GroupControl3.Controls.Add(Me.Label28)
        Me.GroupControl3.Controls.Add(Me.Label27)
        Me.GroupControl3.Controls.Add(Me.TbxRawProfit)
        Me.GroupControl3.Controls.Add(Me.Label33)
        Me.GroupControl3.Controls.Add(Me.TbxSellPrice)
        Me.GroupControl3.Controls.Add(Me.Label32)
        Me.GroupControl3.Controls.Add(Me.TbxMatCost)
        Me.GroupControl3.Controls.Add(Me.Label37)
        Me.GroupControl3.Controls.Add(Me.Label36)
        Me.GroupControl3.Controls.Add(Me.Label35)
        Me.GroupControl3.Controls.Add(Me.Label34)
        Me.GroupControl3.Controls.Add(Me.Label31)
        Me.GroupControl3.Controls.Add(Me.TbxUnitPrice)
        Me.GroupControl3.Controls.Add(Me.Label30)
        Me.GroupControl3.Controls.Add(Me.Label29)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 236)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(869, 102)
        Me.GroupControl3.TabIndex = 11
        Me.GroupControl3.Text = "Material"
        '
        'LueLotNo
        '
        Me.LueLotNo.EnterMoveNextControl = True
        Me.LueLotNo.Location = New System.Drawing.Point(389, 23)
        Me.LueLotNo.Name = "LueLotNo"
        Me.LueLotNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.LueLotNo.Properties.Appearance.Options.UseBackColor = True
        Me.LueLotNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueLotNo.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ITEM", "Item", 10), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SPEC", "Mat Spec", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SIZE", "Size", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueLotNo.Properties.DisplayMember = "ITEM"
        Me.LueLotNo.Properties.NullText = ""
        Me.LueLotNo.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.LueLotNo.Size = New System.Drawing.Size(116, 20)
        Me.LueLotNo.TabIndex = 1
        '
        'SpnScrapRatio
        '
        Me.SpnScrapRatio.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnScrapRatio.EnterMoveNextControl = True
        Me.SpnScrapRatio.Location = New System.Drawing.Point(123, 49)
        Me.SpnScrapRatio.Name = "SpnScrapRatio"
        Me.SpnScrapRatio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnScrapRatio.Properties.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.SpnScrapRatio.Properties.Mask.EditMask = "f3"
        Me.SpnScrapRatio.Properties.MaxValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.SpnScrapRatio.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpnScrapRatio.Size = New System.Drawing.Size(65, 20)
        Me.SpnScrapRatio.TabIndex = 3
        '
        'TbxPONo
        '
        Me.TbxPONo.EnterMoveNextControl = True
        Me.TbxPONo.Location = New System.Drawing.Point(123, 23)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(14, 27)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(103, 16)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "P/O No. :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboMatNo
        '
        Me.CboMatNo.EnterMoveNextControl = True
        Me.CboMatNo.Location = New System.Drawing.Point(658, 23)
        Me.CboMatNo.Name = "CboMatNo"
        Me.CboMatNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboMatNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboMatNo.Size = New System.Drawing.Size(116, 20)
        Me.CboMatNo.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(549, 27)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 16)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Mat No. :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(280, 27)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(103, 16)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Lot No. :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRawProfit
        '
        Me.TbxRawProfit.Location = New System.Drawing.Point(658, 75)
        Me.TbxRawProfit.Name = "TbxRawProfit"
        Me.TbxRawProfit.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxRawProfit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxRawProfit.Properties.DisplayFormat.FormatString = "n"
        Me.TbxRawProfit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxRawProfit.Properties.Mask.EditMask = "f"
        Me.TbxRawProfit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxRawProfit.Properties.ReadOnly = True
        Me.TbxRawProfit.Size = New System.Drawing.Size(116, 20)
        Me.TbxRawProfit.TabIndex = 7
        Me.TbxRawProfit.TabStop = False
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(549, 79)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 16)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Raw Profit :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSellPrice
        '
        Me.TbxSellPrice.EnterMoveNextControl = True
        Me.TbxSellPrice.Location = New System.Drawing.Point(389, 75)
        Me.TbxSellPrice.Name = "TbxSellPrice"
        Me.TbxSellPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSellPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSellPrice.Properties.DisplayFormat.FormatString = "n"
        Me.TbxSellPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxSellPrice.Properties.Mask.EditMask = "n"
        Me.TbxSellPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSellPrice.Size = New System.Drawing.Size(116, 20)
        Me.TbxSellPrice.TabIndex = 6
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(280, 79)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(103, 16)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "Sell Price :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatCost
        '
        Me.TbxMatCost.Location = New System.Drawing.Point(123, 75)
        Me.TbxMatCost.Name = "TbxMatCost"
        Me.TbxMatCost.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMatCost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMatCost.Properties.DisplayFormat.FormatString = "n"
        Me.TbxMatCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxMatCost.Properties.Mask.EditMask = "f"
        Me.TbxMatCost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMatCost.Properties.ReadOnly = True
        Me.TbxMatCost.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCost.TabIndex = 5
        Me.TbxMatCost.TabStop = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(780, 78)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(31, 16)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "Bath"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(511, 78)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(31, 16)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "Bath"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(245, 79)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 16)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "Bath"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(511, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 16)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Bath"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(14, 79)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 16)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Material Cost :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUnitPrice
        '
        Me.TbxUnitPrice.Location = New System.Drawing.Point(389, 49)
        Me.TbxUnitPrice.Name = "TbxUnitPrice"
        Me.TbxUnitPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxUnitPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxUnitPrice.Properties.DisplayFormat.FormatString = "n"
        Me.TbxUnitPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxUnitPrice.Properties.Mask.EditMask = "f"
        Me.TbxUnitPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUnitPrice.Properties.ReadOnly = True
        Me.TbxUnitPrice.Size = New System.Drawing.Size(116, 20)
        Me.TbxUnitPrice.TabIndex = 4
        Me.TbxUnitPrice.TabStop = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(280, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(103, 16)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Unit Price :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(14, 54)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(103, 16)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Scrap Ratio :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl2.Controls.Add(Me.TbxSpec)
        Me.GroupControl2.Controls.Add(Me.Label14)
        Me.GroupControl2.Controls.Add(Me.Label13)
        Me.GroupControl2.Controls.Add(Me.TbxSpool)
        Me.GroupControl2.Controls.Add(Me.Label17)
        Me.GroupControl2.Controls.Add(Me.Label11)
        Me.GroupControl2.Controls.Add(Me.Label18)
        Me.GroupControl2.Controls.Add(Me.TbxMinOD)
        Me.GroupControl2.Controls.Add(Me.TbxMaxID)
        Me.GroupControl2.Controls.Add(Me.TbxMaxWt)
        Me.GroupControl2.Controls.Add(Me.Label19)
        Me.GroupControl2.Controls.Add(Me.Label10)
        Me.GroupControl2.Controls.Add(Me.TbxSize)
        Me.GroupControl2.Controls.Add(Me.Label15)
        Me.GroupControl2.Controls.Add(Me.TbxTemper)
        Me.GroupControl2.Controls.Add(Me.TbxMinID)
        Me.GroupControl2.Controls.Add(Me.Label16)
        Me.GroupControl2.Controls.Add(Me.Label12)
        Me.GroupControl2.Controls.Add(Me.TbxMaxOD)
        Me.GroupControl2.Controls.Add(Me.TbxAlloy)
        Me.GroupControl2.Location = New System.Drawing.Point(5, 154)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(869, 76)
        Me.GroupControl2.TabIndex = 10
        Me.GroupControl2.Text = "Part Code Detail"
        '
        'TbxJobNo
        '
        Me.TbxJobNo.EnterMoveNextControl = True
        Me.TbxJobNo.Location = New System.Drawing.Point(128, 24)
        Me.TbxJobNo.Name = "TbxJobNo"
        Me.TbxJobNo.Properties.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.TbxJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxJobNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobNo.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(19, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 16)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "Job No. :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(947, 51)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRow.TabIndex = 1
        Me.BtnUpdateRow.Text = "Add"
        Me.BtnUpdateRow.Visible = False
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = My.Resources.Resources.edit_add20
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(947, 5)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 0
        Me.BtnAdd.Text = "Add"
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Image = My.Resources.Resources.edit_remove20
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BtnDel.Location = New System.Drawing.Point(947, 97)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 2
        Me.BtnDel.Text = "Del."
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.BtnUpdateRow)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Controls.Add(Me.BtnAdd)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 476)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 238)
        Me.PanelControl3.TabIndex = 3
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 5)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(936, 224)
        Me.GridControl1.TabIndex = 13
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"JOBNO"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.ColumnName = "JOBNO"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PROCESS"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PART_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "QTY"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "WT"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "DELIVERY"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "SCRAP"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "EYE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "TRUCK"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PO_NO"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "LOT"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "MAT_NO"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "SCRAP_RATIO"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MAT_COST"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "SELL_PRICE"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "RAW_PROFIT"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "REMARK"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "DELIVERY_TIME"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "HAND_TO"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "UNIT_PRICE"
        Me.DataColumn20.DataType = GetType(Decimal)
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colJOBNO, Me.colPROCESS, Me.colPART_CODE, Me.colQTY, Me.colWT, Me.colDELIVERY, Me.colSCRAP, Me.colEYE, Me.colTRUCK, Me.colPO_NO, Me.colLOT, Me.colMAT_NO, Me.colSCRAP_RATIO, Me.colUNIT_PRICE, Me.colMAT_COST, Me.colSELL_PRICE, Me.colRAW_PROFIT, Me.colDELIVERY_TIME, Me.colHAND_TO, Me.colREMARK})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colJOBNO
        '
        Me.colJOBNO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colJOBNO.AppearanceHeader.Options.UseFont = True
        Me.colJOBNO.AppearanceHeader.Options.UseTextOptions = True
        Me.colJOBNO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJOBNO.Caption = "Job No."
        Me.colJOBNO.FieldName = "JOBNO"
        Me.colJOBNO.Name = "colJOBNO"
        Me.colJOBNO.Visible = True
        Me.colJOBNO.VisibleIndex = 0
        Me.colJOBNO.Width = 61
        '
        'colPROCESS
        '
        Me.colPROCESS.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPROCESS.AppearanceHeader.Options.UseFont = True
        Me.colPROCESS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPROCESS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPROCESS.Caption = "Process"
        Me.colPROCESS.FieldName = "PROCESS"
        Me.colPROCESS.Name = "colPROCESS"
        Me.colPROCESS.Visible = True
        Me.colPROCESS.VisibleIndex = 1
        Me.colPROCESS.Width = 83
        '
        'colPART_CODE
        '
        Me.colPART_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPART_CODE.AppearanceHeader.Options.UseFont = True
        Me.colPART_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPART_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPART_CODE.Caption = "Part Code"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 2
        Me.colPART_CODE.Width = 92
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 3
        Me.colQTY.Width = 61
        '
        'colWT
        '
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:n3}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 4
        Me.colWT.Width = 62
        '
        'colDELIVERY
        '
        Me.colDELIVERY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY.Caption = "Delivery"
        Me.colDELIVERY.FieldName = "DELIVERY"
        Me.colDELIVERY.Name = "colDELIVERY"
        Me.colDELIVERY.Visible = True
        Me.colDELIVERY.VisibleIndex = 5
        Me.colDELIVERY.Width = 97
        '
        'colSCRAP
        '
        Me.colSCRAP.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSCRAP.AppearanceHeader.Options.UseFont = True
        Me.colSCRAP.AppearanceHeader.Options.UseTextOptions = True
        Me.colSCRAP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSCRAP.Caption = "Scrap"
        Me.colSCRAP.FieldName = "SCRAP"
        Me.colSCRAP.Name = "colSCRAP"
        Me.colSCRAP.Visible = True
        Me.colSCRAP.VisibleIndex = 6
        '
        'colEYE
        '
        Me.colEYE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colEYE.AppearanceHeader.Options.UseFont = True
        Me.colEYE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEYE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEYE.Caption = "EYE"
        Me.colEYE.FieldName = "EYE"
        Me.colEYE.Name = "colEYE"
        Me.colEYE.Visible = True
        Me.colEYE.VisibleIndex = 7
        '
        'colTRUCK
        '
        Me.colTRUCK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTRUCK.AppearanceHeader.Options.UseFont = True
        Me.colTRUCK.AppearanceHeader.Options.UseTextOptions = True
        Me.colTRUCK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTRUCK.Caption = "Truck"
        Me.colTRUCK.FieldName = "TRUCK"
        Me.colTRUCK.Name = "colTRUCK"
        Me.colTRUCK.Visible = True
        Me.colTRUCK.VisibleIndex = 8
        '
        'colPO_NO
        '
        Me.colPO_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPO_NO.AppearanceHeader.Options.UseFont = True
        Me.colPO_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPO_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPO_NO.Caption = "P/O No."
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 9
        Me.colPO_NO.Width = 98
        '
        'colLOT
        '
        Me.colLOT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colLOT.AppearanceHeader.Options.UseFont = True
        Me.colLOT.AppearanceHeader.Options.UseTextOptions = True
        Me.colLOT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLOT.Caption = "Lot No."
        Me.colLOT.FieldName = "LOT"
        Me.colLOT.Name = "colLOT"
        Me.colLOT.Visible = True
        Me.colLOT.VisibleIndex = 10
        Me.colLOT.Width = 58
        '
        'colMAT_NO
        '
        Me.colMAT_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMAT_NO.AppearanceHeader.Options.UseFont = True
        Me.colMAT_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_NO.Caption = "Mat No."
        Me.colMAT_NO.FieldName = "MAT_NO"
        Me.colMAT_NO.Name = "colMAT_NO"
        Me.colMAT_NO.Visible = True
        Me.colMAT_NO.VisibleIndex = 11
        Me.colMAT_NO.Width = 100
        '
        'colSCRAP_RATIO
        '
        Me.colSCRAP_RATIO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSCRAP_RATIO.AppearanceHeader.Options.UseFont = True
        Me.colSCRAP_RATIO.AppearanceHeader.Options.UseTextOptions = True
        Me.colSCRAP_RATIO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSCRAP_RATIO.Caption = "Scrap Ratio"
        Me.colSCRAP_RATIO.FieldName = "SCRAP_RATIO"
        Me.colSCRAP_RATIO.Name = "colSCRAP_RATIO"
        Me.colSCRAP_RATIO.Visible = True
        Me.colSCRAP_RATIO.VisibleIndex = 12
        Me.colSCRAP_RATIO.Width = 89
        '
        'colUNIT_PRICE
        '
        Me.colUNIT_PRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseFont = True
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUNIT_PRICE.Caption = "Unit Price"
        Me.colUNIT_PRICE.FieldName = "UNIT_PRICE"
        Me.colUNIT_PRICE.Name = "colUNIT_PRICE"
        Me.colUNIT_PRICE.Visible = True
        Me.colUNIT_PRICE.VisibleIndex = 13
        '
        'colMAT_COST
        '
        Me.colMAT_COST.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMAT_COST.AppearanceHeader.Options.UseFont = True
        Me.colMAT_COST.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_COST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_COST.Caption = "Material Cost"
        Me.colMAT_COST.FieldName = "MAT_COST"
        Me.colMAT_COST.Name = "colMAT_COST"
        Me.colMAT_COST.Visible = True
        Me.colMAT_COST.VisibleIndex = 14
        Me.colMAT_COST.Width = 96
        '
        'colSELL_PRICE
        '
        Me.colSELL_PRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colSELL_PRICE.AppearanceHeader.Options.UseFont = True
        Me.colSELL_PRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSELL_PRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSELL_PRICE.Caption = "Sell Price"
        Me.colSELL_PRICE.FieldName = "SELL_PRICE"
        Me.colSELL_PRICE.Name = "colSELL_PRICE"
        Me.colSELL_PRICE.Visible = True
        Me.colSELL_PRICE.VisibleIndex = 15
        Me.colSELL_PRICE.Width = 90
        '
        'colRAW_PROFIT
        '
        Me.colRAW_PROFIT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colRAW_PROFIT.AppearanceHeader.Options.UseFont = True
        Me.colRAW_PROFIT.AppearanceHeader.Options.UseTextOptions = True
        Me.colRAW_PROFIT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRAW_PROFIT.Caption = "RAW_PROFIT"
        Me.colRAW_PROFIT.FieldName = "RAW_PROFIT"
        Me.colRAW_PROFIT.Name = "colRAW_PROFIT"
        Me.colRAW_PROFIT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colRAW_PROFIT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        '
        'colDELIVERY_TIME
        '
        Me.colDELIVERY_TIME.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY_TIME.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY_TIME.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY_TIME.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY_TIME.Caption = "Delivery Time"
        Me.colDELIVERY_TIME.FieldName = "DELIVERY_TIME"
        Me.colDELIVERY_TIME.Name = "colDELIVERY_TIME"
        Me.colDELIVERY_TIME.Visible = True
        Me.colDELIVERY_TIME.VisibleIndex = 16
        Me.colDELIVERY_TIME.Width = 100
        '
        'colHAND_TO
        '
        Me.colHAND_TO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colHAND_TO.AppearanceHeader.Options.UseFont = True
        Me.colHAND_TO.AppearanceHeader.Options.UseTextOptions = True
        Me.colHAND_TO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colHAND_TO.Caption = "Hand To"
        Me.colHAND_TO.FieldName = "HAND_TO"
        Me.colHAND_TO.Name = "colHAND_TO"
        Me.colHAND_TO.Visible = True
        Me.colHAND_TO.VisibleIndex = 17
        Me.colHAND_TO.Width = 71
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 18
        Me.colREMARK.Width = 210
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSSOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSSOS"
        Me.Text = "CSSOS"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxHandTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDebitTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCUST_PO_NO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.CboPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboProcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboDelivery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTemper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpool.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMinID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMinOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEye.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.LueLotNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpnScrapRatio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRawProfit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSellPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
