Partial Class CSPO
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.CbbDeliveryPlace = New DevExpress.XtraEditors.ComboBoxEdit
        Me.RdoDomestic = New DevExpress.XtraEditors.RadioGroup
        Me.TbxPORefNo = New DevExpress.XtraEditors.TextEdit
        Me.CboDeliveryDate = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label34 = New System.Windows.Forms.Label
        Me.TbxShipYear = New DevExpress.XtraEditors.TextEdit
        Me.TbxShipmonth = New DevExpress.XtraEditors.TextEdit
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TbxPayYear = New DevExpress.XtraEditors.TextEdit
        Me.TbxPaymonth = New DevExpress.XtraEditors.TextEdit
        Me.Label32 = New System.Windows.Forms.Label
        Me.TbxBookInv_Sale = New DevExpress.XtraEditors.TextEdit
        Me.TbxBookInv = New DevExpress.XtraEditors.TextEdit
        Me.TbxBookPO_Sale = New DevExpress.XtraEditors.TextEdit
        Me.TbxBookPO = New DevExpress.XtraEditors.TextEdit
        Me.LueBOOK_TYPE = New DevExpress.XtraEditors.LookUpEdit
        Me.TbxCommodityCode = New FenvoRix.TextBoxWithSearch
        Me.Label22 = New System.Windows.Forms.Label
        Me.ChkLaminate = New DevExpress.XtraEditors.CheckEdit
        Me.CboSupplierCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.RdoUnitPrice = New DevExpress.XtraEditors.RadioGroup
        Me.TbxOrderDate = New DevExpress.XtraEditors.TextEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxSupplierName = New DevExpress.XtraEditors.TextEdit
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxPayment = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxSupplierPO = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxPONo = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxQty = New DevExpress.XtraEditors.TextEdit
        Me.GTbxWt = New DevExpress.XtraEditors.TextEdit
        Me.GTbxAmount = New DevExpress.XtraEditors.TextEdit
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GtbxMill = New FenvoRix.TextBoxWithSearch
        Me.CboAmountType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxSpec = New FenvoRix.TextBoxWithSearch
        Me.GTbxSize = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxMatCode = New DevExpress.XtraEditors.ComboBoxEdit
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMILL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUNIT_PRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJIS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAMOUNT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.GTbxJIS = New DevExpress.XtraEditors.TextEdit
        Me.GTbxUnitPrice = New DevExpress.XtraEditors.TextEdit
        Me.TbxTotalAmount = New DevExpress.XtraEditors.TextEdit
        Me.TbxVATpercent = New DevExpress.XtraEditors.TextEdit
        Me.TbxVAT = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.Label41 = New System.Windows.Forms.Label
        Me.tbxRM = New DevExpress.XtraEditors.TextEdit
        Me.Label42 = New System.Windows.Forms.Label
        Me.tbxEXRate = New DevExpress.XtraEditors.TextEdit
        Me.LueOrigin = New DevExpress.XtraEditors.LookUpEdit
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.tbxLME = New DevExpress.XtraEditors.TextEdit
        Me.Label38 = New System.Windows.Forms.Label
        Me.tbxHV = New DevExpress.XtraEditors.TextEdit
        Me.LueID = New DevExpress.XtraEditors.LookUpEdit
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.tbxTMinus = New DevExpress.XtraEditors.TextEdit
        Me.tbxTPlus = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TbxShippingmark = New DevExpress.XtraEditors.MemoEdit
        Me.TbxRemark = New DevExpress.XtraEditors.MemoEdit
        Me.CboApproveBy = New System.Windows.Forms.ComboBox
        Me.CboCheckBy = New System.Windows.Forms.ComboBox
        Me.TbxPurchasingBy = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxConsignee = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.TbxMaxCoilWt = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnViewBookReport = New DevExpress.XtraEditors.SimpleButton
        Me.ReportViewerMini2 = New FenvoRix.ReportViewerMini
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CbbDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoDomestic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPORefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxShipYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxShipmonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPayYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPaymonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookInv_Sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookInv.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookPO_Sale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBookPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueBOOK_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkLaminate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboSupplierCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupplierPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.CboAmountType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxJIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVATpercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.tbxRM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxEXRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueOrigin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxLME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxHV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxTMinus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxTPlus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxShippingmark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPurchasingBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxConsignee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaxCoilWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(926, 55)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(78, 41)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "SAVE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.CbbDeliveryPlace)
        Me.PanelControl2.Controls.Add(Me.RdoDomestic)
        Me.PanelControl2.Controls.Add(Me.TbxPORefNo)
        Me.PanelControl2.Controls.Add(Me.CboDeliveryDate)
        Me.PanelControl2.Controls.Add(Me.Label34)
        Me.PanelControl2.Controls.Add(Me.TbxShipYear)
        Me.PanelControl2.Controls.Add(Me.TbxShipmonth)
        Me.PanelControl2.Controls.Add(Me.Label35)
        Me.PanelControl2.Controls.Add(Me.Label33)
        Me.PanelControl2.Controls.Add(Me.TbxPayYear)
        Me.PanelControl2.Controls.Add(Me.TbxPaymonth)
        Me.PanelControl2.Controls.Add(Me.Label32)
        Me.PanelControl2.Controls.Add(Me.TbxBookInv_Sale)
        Me.PanelControl2.Controls.Add(Me.TbxBookInv)
        Me.PanelControl2.Controls.Add(Me.TbxBookPO_Sale)
        Me.PanelControl2.Controls.Add(Me.TbxBookPO)
        Me.PanelControl2.Controls.Add(Me.LueBOOK_TYPE)
        Me.PanelControl2.Controls.Add(Me.TbxCommodityCode)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.ChkLaminate)
        Me.PanelControl2.Controls.Add(Me.CboSupplierCode)
        Me.PanelControl2.Controls.Add(Me.RdoUnitPrice)
        Me.PanelControl2.Controls.Add(Me.TbxOrderDate)
        Me.PanelControl2.Controls.Add(Me.Label25)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.TbxSupplierName)
        Me.PanelControl2.Controls.Add(Me.TbxAddress2)
        Me.PanelControl2.Controls.Add(Me.TbxAddress1)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.TbxPayment)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxSupplierPO)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.TbxPONo)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label28)
        Me.PanelControl2.Controls.Add(Me.Label27)
        Me.PanelControl2.Controls.Add(Me.Label31)
        Me.PanelControl2.Controls.Add(Me.Label30)
        Me.PanelControl2.Controls.Add(Me.Label29)
        Me.PanelControl2.Controls.Add(Me.Label26)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 37)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(908, 152)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'CbbDeliveryPlace
        '
        Me.CbbDeliveryPlace.EnterMoveNextControl = True
        Me.CbbDeliveryPlace.Location = New System.Drawing.Point(404, 107)
        Me.CbbDeliveryPlace.Name = "CbbDeliveryPlace"
        Me.CbbDeliveryPlace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CbbDeliveryPlace.Properties.Items.AddRange(New Object() {"LORROZA", "CIF Laem Chabang", "CIF Bangkok", "CIF Siam Seaport", "CIF Suvanabhumi Airport", "CIF Manila", "OTHER"})
        Me.CbbDeliveryPlace.Size = New System.Drawing.Size(456, 20)
        Me.CbbDeliveryPlace.TabIndex = 47
        '
        'RdoDomestic
        '
        Me.RdoDomestic.Location = New System.Drawing.Point(776, 37)
        Me.RdoDomestic.Name = "RdoDomestic"
        Me.RdoDomestic.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoDomestic.Properties.Appearance.Options.UseBackColor = True
        Me.RdoDomestic.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoDomestic.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Domestic"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Inter")})
        Me.RdoDomestic.Size = New System.Drawing.Size(174, 25)
        Me.RdoDomestic.TabIndex = 46
        '
        'TbxPORefNo
        '
        Me.TbxPORefNo.EnterMoveNextControl = True
        Me.TbxPORefNo.Location = New System.Drawing.Point(108, 23)
        Me.TbxPORefNo.Name = "TbxPORefNo"
        Me.TbxPORefNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPORefNo.TabIndex = 8
        '
        'CboDeliveryDate
        '
        Me.CboDeliveryDate.Location = New System.Drawing.Point(444, 21)
        Me.CboDeliveryDate.Name = "CboDeliveryDate"
        Me.CboDeliveryDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboDeliveryDate.Size = New System.Drawing.Size(101, 20)
        Me.CboDeliveryDate.TabIndex = 13
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(385, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 18)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "/"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxShipYear
        '
        Me.TbxShipYear.EnterMoveNextControl = True
        Me.TbxShipYear.Location = New System.Drawing.Point(395, 22)
        Me.TbxShipYear.Name = "TbxShipYear"
        Me.TbxShipYear.Properties.Mask.EditMask = "([123][0-9])?[0-9][0-9]"
        Me.TbxShipYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxShipYear.Size = New System.Drawing.Size(41, 20)
        Me.TbxShipYear.TabIndex = 12
        '
        'TbxShipmonth
        '
        Me.TbxShipmonth.EnterMoveNextControl = True
        Me.TbxShipmonth.Location = New System.Drawing.Point(355, 22)
        Me.TbxShipmonth.Name = "TbxShipmonth"
        Me.TbxShipmonth.Properties.Mask.EditMask = "(0?[1-9]|1[012])"
        Me.TbxShipmonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxShipmonth.Size = New System.Drawing.Size(28, 20)
        Me.TbxShipmonth.TabIndex = 10
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(224, 25)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(119, 17)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Delivery Month/Year :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(707, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 18)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "/"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPayYear
        '
        Me.TbxPayYear.EnterMoveNextControl = True
        Me.TbxPayYear.Location = New System.Drawing.Point(721, 23)
        Me.TbxPayYear.Name = "TbxPayYear"
        Me.TbxPayYear.Properties.Mask.EditMask = "([123][0-9])?[0-9][0-9]"
        Me.TbxPayYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPayYear.Size = New System.Drawing.Size(49, 20)
        Me.TbxPayYear.TabIndex = 17
        '
        'TbxPaymonth
        '
        Me.TbxPaymonth.EnterMoveNextControl = True
        Me.TbxPaymonth.Location = New System.Drawing.Point(671, 22)
        Me.TbxPaymonth.Name = "TbxPaymonth"
        Me.TbxPaymonth.Properties.Mask.EditMask = "(0?[1-9]|1[012])"
        Me.TbxPaymonth.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPaymonth.Size = New System.Drawing.Size(35, 20)
        Me.TbxPaymonth.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(578, 25)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(92, 21)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Pay Month/Year :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBookInv_Sale
        '
        Me.TbxBookInv_Sale.Location = New System.Drawing.Point(671, 86)
        Me.TbxBookInv_Sale.Name = "TbxBookInv_Sale"
        Me.TbxBookInv_Sale.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookInv_Sale.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookInv_Sale.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookInv_Sale.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookInv_Sale.Properties.Mask.EditMask = "n"
        Me.TbxBookInv_Sale.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookInv_Sale.Properties.ReadOnly = True
        Me.TbxBookInv_Sale.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookInv_Sale.TabIndex = 33
        Me.TbxBookInv_Sale.TabStop = False
        '
        'TbxBookInv
        '
        Me.TbxBookInv.Location = New System.Drawing.Point(770, 86)
        Me.TbxBookInv.Name = "TbxBookInv"
        Me.TbxBookInv.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookInv.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookInv.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookInv.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookInv.Properties.Mask.EditMask = "n"
        Me.TbxBookInv.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookInv.Properties.ReadOnly = True
        Me.TbxBookInv.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookInv.TabIndex = 35
        Me.TbxBookInv.TabStop = False
        '
        'TbxBookPO_Sale
        '
        Me.TbxBookPO_Sale.Location = New System.Drawing.Point(671, 65)
        Me.TbxBookPO_Sale.Name = "TbxBookPO_Sale"
        Me.TbxBookPO_Sale.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookPO_Sale.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookPO_Sale.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookPO_Sale.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookPO_Sale.Properties.Mask.EditMask = "n"
        Me.TbxBookPO_Sale.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookPO_Sale.Properties.ReadOnly = True
        Me.TbxBookPO_Sale.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookPO_Sale.TabIndex = 26
        Me.TbxBookPO_Sale.TabStop = False
        '
        'TbxBookPO
        '
        Me.TbxBookPO.Location = New System.Drawing.Point(770, 65)
        Me.TbxBookPO.Name = "TbxBookPO"
        Me.TbxBookPO.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxBookPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxBookPO.Properties.DisplayFormat.FormatString = "n"
        Me.TbxBookPO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxBookPO.Properties.Mask.EditMask = "n"
        Me.TbxBookPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxBookPO.Properties.ReadOnly = True
        Me.TbxBookPO.Size = New System.Drawing.Size(90, 20)
        Me.TbxBookPO.TabIndex = 28
        Me.TbxBookPO.TabStop = False
        '
        'LueBOOK_TYPE
        '
        Me.LueBOOK_TYPE.EditValue = ""
        Me.LueBOOK_TYPE.EnterMoveNextControl = True
        Me.LueBOOK_TYPE.Location = New System.Drawing.Point(671, 43)
        Me.LueBOOK_TYPE.Name = "LueBOOK_TYPE"
        Me.LueBOOK_TYPE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueBOOK_TYPE.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BOOK_TYPE_NAME", "BOOK_TYPE_NAME", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("BOOK_TYPE", "BOOK_TYPE", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueBOOK_TYPE.Properties.NullText = ""
        Me.LueBOOK_TYPE.Properties.ShowFooter = False
        Me.LueBOOK_TYPE.Properties.ShowHeader = False
        Me.LueBOOK_TYPE.Properties.ShowLines = False
        Me.LueBOOK_TYPE.Size = New System.Drawing.Size(99, 20)
        Me.LueBOOK_TYPE.TabIndex = 22
        '
        'TbxCommodityCode
        '
        Me.TbxCommodityCode.Location = New System.Drawing.Point(519, 128)
        Me.TbxCommodityCode.Name = "TbxCommodityCode"
        Me.TbxCommodityCode.Size = New System.Drawing.Size(341, 20)
        Me.TbxCommodityCode.TabIndex = 45
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(399, 130)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 16)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Commodity Name :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkLaminate
        '
        Me.ChkLaminate.Location = New System.Drawing.Point(294, 128)
        Me.ChkLaminate.Name = "ChkLaminate"
        Me.ChkLaminate.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ChkLaminate.Properties.Appearance.Options.UseForeColor = True
        Me.ChkLaminate.Properties.Caption = "LAMINATE"
        Me.ChkLaminate.Size = New System.Drawing.Size(80, 19)
        Me.ChkLaminate.TabIndex = 43
        '
        'CboSupplierCode
        '
        Me.CboSupplierCode.EnterMoveNextControl = True
        Me.CboSupplierCode.Location = New System.Drawing.Point(108, 44)
        Me.CboSupplierCode.Name = "CboSupplierCode"
        Me.CboSupplierCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboSupplierCode.Size = New System.Drawing.Size(116, 20)
        Me.CboSupplierCode.TabIndex = 19
        '
        'RdoUnitPrice
        '
        Me.RdoUnitPrice.Location = New System.Drawing.Point(108, 126)
        Me.RdoUnitPrice.Name = "RdoUnitPrice"
        Me.RdoUnitPrice.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoUnitPrice.Properties.Appearance.Options.UseBackColor = True
        Me.RdoUnitPrice.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RdoUnitPrice.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "USD"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "BAHT"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "YEN")})
        Me.RdoUnitPrice.Size = New System.Drawing.Size(177, 26)
        Me.RdoUnitPrice.TabIndex = 42
        '
        'TbxOrderDate
        '
        Me.TbxOrderDate.EnterMoveNextControl = True
        Me.TbxOrderDate.Location = New System.Drawing.Point(671, 3)
        Me.TbxOrderDate.Name = "TbxOrderDate"
        Me.TbxOrderDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOrderDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderDate.Size = New System.Drawing.Size(99, 20)
        Me.TbxOrderDate.TabIndex = 6
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(617, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 16)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Booking :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(598, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Order Date :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(-2, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Purchase Ref No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSupplierName
        '
        Me.TbxSupplierName.Location = New System.Drawing.Point(230, 44)
        Me.TbxSupplierName.Name = "TbxSupplierName"
        Me.TbxSupplierName.Properties.ReadOnly = True
        Me.TbxSupplierName.Size = New System.Drawing.Size(315, 20)
        Me.TbxSupplierName.TabIndex = 20
        Me.TbxSupplierName.TabStop = False
        '
        'TbxAddress2
        '
        Me.TbxAddress2.Location = New System.Drawing.Point(108, 86)
        Me.TbxAddress2.Name = "TbxAddress2"
        Me.TbxAddress2.Properties.ReadOnly = True
        Me.TbxAddress2.Size = New System.Drawing.Size(437, 20)
        Me.TbxAddress2.TabIndex = 31
        Me.TbxAddress2.TabStop = False
        '
        'TbxAddress1
        '
        Me.TbxAddress1.Location = New System.Drawing.Point(108, 65)
        Me.TbxAddress1.Name = "TbxAddress1"
        Me.TbxAddress1.Properties.ReadOnly = True
        Me.TbxAddress1.Size = New System.Drawing.Size(437, 20)
        Me.TbxAddress1.TabIndex = 24
        Me.TbxAddress1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(17, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "2 :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(17, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Address 1 :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(17, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Supplier Code :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(293, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Delivery Condition :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPayment
        '
        Me.TbxPayment.Location = New System.Drawing.Point(108, 107)
        Me.TbxPayment.Name = "TbxPayment"
        Me.TbxPayment.Properties.ReadOnly = True
        Me.TbxPayment.Size = New System.Drawing.Size(116, 20)
        Me.TbxPayment.TabIndex = 38
        Me.TbxPayment.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(17, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Unit Price :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(0, 111)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 16)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Term of Payment :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSupplierPO
        '
        Me.TbxSupplierPO.Location = New System.Drawing.Point(395, 2)
        Me.TbxSupplierPO.Name = "TbxSupplierPO"
        Me.TbxSupplierPO.Properties.ReadOnly = True
        Me.TbxSupplierPO.Size = New System.Drawing.Size(150, 20)
        Me.TbxSupplierPO.TabIndex = 4
        Me.TbxSupplierPO.TabStop = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(310, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Supplier P/O :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPONo
        '
        Me.TbxPONo.EnterMoveNextControl = True
        Me.TbxPONo.Location = New System.Drawing.Point(108, 2)
        Me.TbxPONo.Name = "TbxPONo"
        Me.TbxPONo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxPONo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPONo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPONo.Properties.Mask.EditMask = "(LORROZA|BOI|EVN)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPONo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPONo.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(227, 6)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "(CSNYYMM999)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(17, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "P/O No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(857, 90)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 16)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "Baht"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(857, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(31, 16)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "Baht"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(756, 90)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(14, 16)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "-"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(756, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 16)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "-"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(545, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(127, 16)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "Book INV (Sale - ACC) :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(545, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(127, 16)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "Book P/O (Sale - ACC) :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 36)
        Me.PanelControl1.TabIndex = 0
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
        Me.LabelControl1.Size = New System.Drawing.Size(992, 35)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSPO)   โปรแกรมกรอกทำ PURCHASE ORDER"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(926, 149)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(78, 41)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "CLEAR"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(46, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(95, 20)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Mill"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl8.Location = New System.Drawing.Point(501, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(79, 20)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "Qty"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl9.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl9.Location = New System.Drawing.Point(579, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 20)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "Wt"
        '
        'GTbxQty
        '
        Me.GTbxQty.EnterMoveNextControl = True
        Me.GTbxQty.Location = New System.Drawing.Point(501, 25)
        Me.GTbxQty.Name = "GTbxQty"
        Me.GTbxQty.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxQty.Properties.Mask.EditMask = "n0"
        Me.GTbxQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxQty.Size = New System.Drawing.Size(79, 20)
        Me.GTbxQty.TabIndex = 13
        '
        'GTbxWt
        '
        Me.GTbxWt.EnterMoveNextControl = True
        Me.GTbxWt.Location = New System.Drawing.Point(579, 25)
        Me.GTbxWt.Name = "GTbxWt"
        Me.GTbxWt.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxWt.Properties.Mask.EditMask = "n3"
        Me.GTbxWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxWt.Size = New System.Drawing.Size(79, 20)
        Me.GTbxWt.TabIndex = 14
        '
        'GTbxAmount
        '
        Me.GTbxAmount.EnterMoveNextControl = True
        Me.GTbxAmount.Location = New System.Drawing.Point(797, 25)
        Me.GTbxAmount.Name = "GTbxAmount"
        Me.GTbxAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxAmount.Properties.Mask.EditMask = "n5"
        Me.GTbxAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxAmount.Size = New System.Drawing.Size(111, 20)
        Me.GTbxAmount.TabIndex = 17
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = Global.FenvoRix.My.Resources.Resources.edit_add20
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(948, 5)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 19
        Me.BtnAdd.Text = "Add"
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnDel.Image = Global.FenvoRix.My.Resources.Resources.edit_remove20
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BtnDel.Location = New System.Drawing.Point(948, 51)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 20
        Me.BtnDel.Text = "Del."
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GtbxMill)
        Me.PanelControl3.Controls.Add(Me.CboAmountType)
        Me.PanelControl3.Controls.Add(Me.GTbxSpec)
        Me.PanelControl3.Controls.Add(Me.GTbxSize)
        Me.PanelControl3.Controls.Add(Me.GTbxMatCode)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Controls.Add(Me.BtnUpdateRow)
        Me.PanelControl3.Controls.Add(Me.BtnAdd)
        Me.PanelControl3.Controls.Add(Me.GTbxJIS)
        Me.PanelControl3.Controls.Add(Me.GTbxUnitPrice)
        Me.PanelControl3.Controls.Add(Me.TbxTotalAmount)
        Me.PanelControl3.Controls.Add(Me.TbxVATpercent)
        Me.PanelControl3.Controls.Add(Me.TbxVAT)
        Me.PanelControl3.Controls.Add(Me.GTbxAmount)
        Me.PanelControl3.Controls.Add(Me.GTbxWt)
        Me.PanelControl3.Controls.Add(Me.GTbxQty)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.Label19)
        Me.PanelControl3.Controls.Add(Me.Label20)
        Me.PanelControl3.Controls.Add(Me.Label18)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl3.MinimumSize = New System.Drawing.Size(992, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 290)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GtbxMill
        '
        Me.GtbxMill.Location = New System.Drawing.Point(46, 25)
        Me.GtbxMill.Name = "GtbxMill"
        Me.GtbxMill.Size = New System.Drawing.Size(95, 20)
        Me.GtbxMill.TabIndex = 9
        '
        'CboAmountType
        '
        Me.CboAmountType.EditValue = "Amount @LOT"
        Me.CboAmountType.Location = New System.Drawing.Point(798, 5)
        Me.CboAmountType.Name = "CboAmountType"
        Me.CboAmountType.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CboAmountType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboAmountType.Properties.Appearance.Options.UseBackColor = True
        Me.CboAmountType.Properties.Appearance.Options.UseFont = True
        Me.CboAmountType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboAmountType.Properties.Items.AddRange(New Object() {"Amount @KGS", "Amount @PCS", "Amount @LOT"})
        Me.CboAmountType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboAmountType.Size = New System.Drawing.Size(110, 20)
        Me.CboAmountType.TabIndex = 8
        '
        'GTbxSpec
        '
        Me.GTbxSpec.Location = New System.Drawing.Point(140, 25)
        Me.GTbxSpec.Name = "GTbxSpec"
        Me.GTbxSpec.Size = New System.Drawing.Size(122, 20)
        Me.GTbxSpec.TabIndex = 10
        '
        'GTbxSize
        '
        Me.GTbxSize.EnterMoveNextControl = True
        Me.GTbxSize.Location = New System.Drawing.Point(373, 25)
        Me.GTbxSize.Name = "GTbxSize"
        Me.GTbxSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxSize.Size = New System.Drawing.Size(129, 20)
        Me.GTbxSize.TabIndex = 12
        '
        'GTbxMatCode
        '
        Me.GTbxMatCode.EnterMoveNextControl = True
        Me.GTbxMatCode.Location = New System.Drawing.Point(261, 25)
        Me.GTbxMatCode.Name = "GTbxMatCode"
        Me.GTbxMatCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxMatCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxMatCode.Size = New System.Drawing.Size(113, 20)
        Me.GTbxMatCode.TabIndex = 11
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(6, 51)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(936, 193)
        Me.GridControl1.TabIndex = 21
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "MILL_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "SPEC"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "SIZE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "QTY"
        Me.DataColumn5.DataType = GetType(Integer)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "WT"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "UNIT_PRICE"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "AMOUNT"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "JIS"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "MAT_CODE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "AMOUNT_TYPE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colMILL_NO, Me.colSPEC, Me.colMAT_CODE, Me.colSIZE, Me.colQTY, Me.colWT, Me.colUNIT_PRICE, Me.colJIS, Me.colAMOUNT})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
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
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 39
        '
        'colMILL_NO
        '
        Me.colMILL_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMILL_NO.AppearanceHeader.Options.UseFont = True
        Me.colMILL_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colMILL_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMILL_NO.Caption = "Mill Coil No."
        Me.colMILL_NO.FieldName = "MILL_NO"
        Me.colMILL_NO.Name = "colMILL_NO"
        Me.colMILL_NO.Visible = True
        Me.colMILL_NO.VisibleIndex = 1
        Me.colMILL_NO.Width = 94
        '
        'colSPEC
        '
        Me.colSPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSPEC.AppearanceHeader.Options.UseFont = True
        Me.colSPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colSPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSPEC.Caption = "Spec"
        Me.colSPEC.FieldName = "SPEC"
        Me.colSPEC.Name = "colSPEC"
        Me.colSPEC.Visible = True
        Me.colSPEC.VisibleIndex = 2
        Me.colSPEC.Width = 121
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAT_CODE.AppearanceHeader.Options.UseFont = True
        Me.colMAT_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_CODE.Caption = "Mat Code"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 3
        Me.colMAT_CODE.Width = 112
        '
        'colSIZE
        '
        Me.colSIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSIZE.AppearanceHeader.Options.UseFont = True
        Me.colSIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colSIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSIZE.Caption = "Size"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 4
        Me.colSIZE.Width = 128
        '
        'colQTY
        '
        Me.colQTY.AppearanceCell.Options.UseTextOptions = True
        Me.colQTY.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.DisplayFormat.FormatString = "n0"
        Me.colQTY.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.DisplayFormat = "{0:n0}"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 78
        '
        'colWT
        '
        Me.colWT.AppearanceCell.Options.UseTextOptions = True
        Me.colWT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "Wt"
        Me.colWT.DisplayFormat.FormatString = "n2"
        Me.colWT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 6
        Me.colWT.Width = 78
        '
        'colUNIT_PRICE
        '
        Me.colUNIT_PRICE.AppearanceCell.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUNIT_PRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseFont = True
        Me.colUNIT_PRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colUNIT_PRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUNIT_PRICE.Caption = "Unit Price"
        Me.colUNIT_PRICE.DisplayFormat.FormatString = "n6"
        Me.colUNIT_PRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUNIT_PRICE.FieldName = "UNIT_PRICE"
        Me.colUNIT_PRICE.Name = "colUNIT_PRICE"
        Me.colUNIT_PRICE.Visible = True
        Me.colUNIT_PRICE.VisibleIndex = 7
        Me.colUNIT_PRICE.Width = 80
        '
        'colJIS
        '
        Me.colJIS.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJIS.AppearanceHeader.Options.UseFont = True
        Me.colJIS.AppearanceHeader.Options.UseTextOptions = True
        Me.colJIS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJIS.Caption = "JIS"
        Me.colJIS.FieldName = "JIS"
        Me.colJIS.Name = "colJIS"
        Me.colJIS.Visible = True
        Me.colJIS.VisibleIndex = 8
        Me.colJIS.Width = 60
        '
        'colAMOUNT
        '
        Me.colAMOUNT.AppearanceCell.Options.UseTextOptions = True
        Me.colAMOUNT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAMOUNT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAMOUNT.AppearanceHeader.Options.UseFont = True
        Me.colAMOUNT.AppearanceHeader.Options.UseTextOptions = True
        Me.colAMOUNT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAMOUNT.Caption = "Amount"
        Me.colAMOUNT.DisplayFormat.FormatString = "n"
        Me.colAMOUNT.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAMOUNT.FieldName = "AMOUNT"
        Me.colAMOUNT.Name = "colAMOUNT"
        Me.colAMOUNT.SummaryItem.DisplayFormat = "{0:n2}"
        Me.colAMOUNT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colAMOUNT.Visible = True
        Me.colAMOUNT.VisibleIndex = 9
        Me.colAMOUNT.Width = 110
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = Global.FenvoRix.My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(909, 5)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRow.TabIndex = 18
        Me.BtnUpdateRow.Text = "Add"
        Me.BtnUpdateRow.Visible = False
        '
        'GTbxJIS
        '
        Me.GTbxJIS.EnterMoveNextControl = True
        Me.GTbxJIS.Location = New System.Drawing.Point(737, 25)
        Me.GTbxJIS.Name = "GTbxJIS"
        Me.GTbxJIS.Size = New System.Drawing.Size(61, 20)
        Me.GTbxJIS.TabIndex = 16
        '
        'GTbxUnitPrice
        '
        Me.GTbxUnitPrice.EnterMoveNextControl = True
        Me.GTbxUnitPrice.Location = New System.Drawing.Point(657, 25)
        Me.GTbxUnitPrice.Name = "GTbxUnitPrice"
        Me.GTbxUnitPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxUnitPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxUnitPrice.Properties.Mask.EditMask = "n6"
        Me.GTbxUnitPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxUnitPrice.Size = New System.Drawing.Size(81, 20)
        Me.GTbxUnitPrice.TabIndex = 15
        '
        'TbxTotalAmount
        '
        Me.TbxTotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalAmount.EnterMoveNextControl = True
        Me.TbxTotalAmount.Location = New System.Drawing.Point(798, 266)
        Me.TbxTotalAmount.Name = "TbxTotalAmount"
        Me.TbxTotalAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatString = "n"
        Me.TbxTotalAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxTotalAmount.Properties.ReadOnly = True
        Me.TbxTotalAmount.Size = New System.Drawing.Size(110, 20)
        Me.TbxTotalAmount.TabIndex = 27
        Me.TbxTotalAmount.TabStop = False
        '
        'TbxVATpercent
        '
        Me.TbxVATpercent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxVATpercent.EnterMoveNextControl = True
        Me.TbxVATpercent.Location = New System.Drawing.Point(914, 245)
        Me.TbxVATpercent.Name = "TbxVATpercent"
        Me.TbxVATpercent.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVATpercent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVATpercent.Properties.ReadOnly = True
        Me.TbxVATpercent.Size = New System.Drawing.Size(27, 20)
        Me.TbxVATpercent.TabIndex = 24
        Me.TbxVATpercent.TabStop = False
        '
        'TbxVAT
        '
        Me.TbxVAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxVAT.EnterMoveNextControl = True
        Me.TbxVAT.Location = New System.Drawing.Point(798, 245)
        Me.TbxVAT.Name = "TbxVAT"
        Me.TbxVAT.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxVAT.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxVAT.Properties.DisplayFormat.FormatString = "n"
        Me.TbxVAT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TbxVAT.Properties.ReadOnly = True
        Me.TbxVAT.Size = New System.Drawing.Size(110, 20)
        Me.TbxVAT.TabIndex = 23
        Me.TbxVAT.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl6.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(737, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(61, 20)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "JIS"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(657, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(81, 20)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "Unit Price"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.Location = New System.Drawing.Point(707, 270)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "TOTAL :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.Location = New System.Drawing.Point(947, 249)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "%"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.Location = New System.Drawing.Point(707, 249)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "VAT :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(373, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(129, 20)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Size"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl7.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(261, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(113, 20)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Mat Code"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(140, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(122, 20)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Spec"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.Label41)
        Me.PanelControl4.Controls.Add(Me.tbxRM)
        Me.PanelControl4.Controls.Add(Me.Label42)
        Me.PanelControl4.Controls.Add(Me.tbxEXRate)
        Me.PanelControl4.Controls.Add(Me.LueOrigin)
        Me.PanelControl4.Controls.Add(Me.Label40)
        Me.PanelControl4.Controls.Add(Me.Label39)
        Me.PanelControl4.Controls.Add(Me.tbxLME)
        Me.PanelControl4.Controls.Add(Me.Label38)
        Me.PanelControl4.Controls.Add(Me.tbxHV)
        Me.PanelControl4.Controls.Add(Me.LueID)
        Me.PanelControl4.Controls.Add(Me.Label37)
        Me.PanelControl4.Controls.Add(Me.Label36)
        Me.PanelControl4.Controls.Add(Me.tbxTMinus)
        Me.PanelControl4.Controls.Add(Me.tbxTPlus)
        Me.PanelControl4.Controls.Add(Me.Label14)
        Me.PanelControl4.Controls.Add(Me.Label24)
        Me.PanelControl4.Controls.Add(Me.TbxShippingmark)
        Me.PanelControl4.Controls.Add(Me.TbxRemark)
        Me.PanelControl4.Controls.Add(Me.CboApproveBy)
        Me.PanelControl4.Controls.Add(Me.CboCheckBy)
        Me.PanelControl4.Controls.Add(Me.TbxPurchasingBy)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.Label16)
        Me.PanelControl4.Controls.Add(Me.Label15)
        Me.PanelControl4.Controls.Add(Me.Label17)
        Me.PanelControl4.Controls.Add(Me.TbxConsignee)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Controls.Add(Me.TbxMaxCoilWt)
        Me.PanelControl4.Controls.Add(Me.Label10)
        Me.PanelControl4.Controls.Add(Me.TbxCustCode)
        Me.PanelControl4.Controls.Add(Me.Label11)
        Me.PanelControl4.Controls.Add(Me.TbxCustName)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 299)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(992, 169)
        Me.PanelControl4.TabIndex = 1
        Me.PanelControl4.Text = "PanelControl4"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(501, 148)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 17)
        Me.Label41.TabIndex = 49
        Me.Label41.Text = "R/M:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxRM
        '
        Me.tbxRM.EnterMoveNextControl = True
        Me.tbxRM.Location = New System.Drawing.Point(539, 145)
        Me.tbxRM.Name = "tbxRM"
        Me.tbxRM.Size = New System.Drawing.Size(448, 20)
        Me.tbxRM.TabIndex = 48
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(474, 125)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(59, 17)
        Me.Label42.TabIndex = 47
        Me.Label42.Text = "EX-RATE:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxEXRate
        '
        Me.tbxEXRate.EnterMoveNextControl = True
        Me.tbxEXRate.Location = New System.Drawing.Point(539, 122)
        Me.tbxEXRate.Name = "tbxEXRate"
        Me.tbxEXRate.Size = New System.Drawing.Size(448, 20)
        Me.tbxEXRate.TabIndex = 46
        '
        'LueOrigin
        '
        Me.LueOrigin.EditValue = ""
        Me.LueOrigin.EnterMoveNextControl = True
        Me.LueOrigin.Location = New System.Drawing.Point(832, 53)
        Me.LueOrigin.Name = "LueOrigin"
        Me.LueOrigin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueOrigin.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ORIGIN", "ORIGIN", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueOrigin.Properties.NullText = ""
        Me.LueOrigin.Properties.ShowFooter = False
        Me.LueOrigin.Properties.ShowHeader = False
        Me.LueOrigin.Properties.ShowLines = False
        Me.LueOrigin.Size = New System.Drawing.Size(155, 20)
        Me.LueOrigin.TabIndex = 44
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(734, 57)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(102, 16)
        Me.Label40.TabIndex = 45
        Me.Label40.Text = "Certificate of Origin"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(501, 103)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 17)
        Me.Label39.TabIndex = 43
        Me.Label39.Text = "LME:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxLME
        '
        Me.tbxLME.EnterMoveNextControl = True
        Me.tbxLME.Location = New System.Drawing.Point(539, 100)
        Me.tbxLME.Name = "tbxLME"
        Me.tbxLME.Size = New System.Drawing.Size(448, 20)
        Me.tbxLME.TabIndex = 42
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(508, 80)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 17)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "HV:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxHV
        '
        Me.tbxHV.EnterMoveNextControl = True
        Me.tbxHV.Location = New System.Drawing.Point(539, 77)
        Me.tbxHV.Name = "tbxHV"
        Me.tbxHV.Size = New System.Drawing.Size(448, 20)
        Me.tbxHV.TabIndex = 40
        '
        'LueID
        '
        Me.LueID.EditValue = ""
        Me.LueID.EnterMoveNextControl = True
        Me.LueID.Location = New System.Drawing.Point(668, 54)
        Me.LueID.Name = "LueID"
        Me.LueID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueID.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.LueID.Properties.NullText = ""
        Me.LueID.Properties.ShowFooter = False
        Me.LueID.Properties.ShowHeader = False
        Me.LueID.Properties.ShowLines = False
        Me.LueID.Size = New System.Drawing.Size(65, 20)
        Me.LueID.TabIndex = 39
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(642, 57)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 17)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "ID"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(583, 57)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 16)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "/-"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbxTMinus
        '
        Me.tbxTMinus.EnterMoveNextControl = True
        Me.tbxTMinus.Location = New System.Drawing.Point(601, 54)
        Me.tbxTMinus.Name = "tbxTMinus"
        Me.tbxTMinus.Properties.Mask.EditMask = "n3"
        Me.tbxTMinus.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxTMinus.Size = New System.Drawing.Size(35, 20)
        Me.tbxTMinus.TabIndex = 19
        '
        'tbxTPlus
        '
        Me.tbxTPlus.EnterMoveNextControl = True
        Me.tbxTPlus.Location = New System.Drawing.Point(545, 54)
        Me.tbxTPlus.Name = "tbxTPlus"
        Me.tbxTPlus.Properties.Mask.EditMask = "n3"
        Me.tbxTPlus.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.tbxTPlus.Size = New System.Drawing.Size(35, 20)
        Me.tbxTPlus.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(459, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "T Telorance : +"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(462, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(76, 18)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Shipping Mark"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxShippingmark
        '
        Me.TbxShippingmark.Location = New System.Drawing.Point(539, 31)
        Me.TbxShippingmark.Name = "TbxShippingmark"
        Me.TbxShippingmark.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TbxShippingmark.Size = New System.Drawing.Size(448, 20)
        Me.TbxShippingmark.TabIndex = 16
        '
        'TbxRemark
        '
        Me.TbxRemark.Location = New System.Drawing.Point(108, 84)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TbxRemark.Size = New System.Drawing.Size(348, 80)
        Me.TbxRemark.TabIndex = 15
        '
        'CboApproveBy
        '
        Me.CboApproveBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboApproveBy.FormattingEnabled = True
        Me.CboApproveBy.Location = New System.Drawing.Point(340, 57)
        Me.CboApproveBy.Name = "CboApproveBy"
        Me.CboApproveBy.Size = New System.Drawing.Size(116, 21)
        Me.CboApproveBy.TabIndex = 13
        '
        'CboCheckBy
        '
        Me.CboCheckBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCheckBy.FormattingEnabled = True
        Me.CboCheckBy.Location = New System.Drawing.Point(108, 57)
        Me.CboCheckBy.Name = "CboCheckBy"
        Me.CboCheckBy.Size = New System.Drawing.Size(116, 21)
        Me.CboCheckBy.TabIndex = 11
        '
        'TbxPurchasingBy
        '
        Me.TbxPurchasingBy.Location = New System.Drawing.Point(340, 31)
        Me.TbxPurchasingBy.Name = "TbxPurchasingBy"
        Me.TbxPurchasingBy.Properties.ReadOnly = True
        Me.TbxPurchasingBy.Size = New System.Drawing.Size(116, 20)
        Me.TbxPurchasingBy.TabIndex = 8
        Me.TbxPurchasingBy.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(249, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Purchasing By :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(249, 61)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Approved By :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(17, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Checked By :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(17, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Remark :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxConsignee
        '
        Me.TbxConsignee.EnterMoveNextControl = True
        Me.TbxConsignee.Location = New System.Drawing.Point(108, 31)
        Me.TbxConsignee.Name = "TbxConsignee"
        Me.TbxConsignee.Size = New System.Drawing.Size(116, 20)
        Me.TbxConsignee.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(17, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Consignee :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMaxCoilWt
        '
        Me.TbxMaxCoilWt.EnterMoveNextControl = True
        Me.TbxMaxCoilWt.Location = New System.Drawing.Point(108, 5)
        Me.TbxMaxCoilWt.Name = "TbxMaxCoilWt"
        Me.TbxMaxCoilWt.Properties.Mask.EditMask = "f"
        Me.TbxMaxCoilWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMaxCoilWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxMaxCoilWt.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Maxinum Coil Wt :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(340, 5)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(249, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Customer :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(404, 5)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(583, 20)
        Me.TbxCustName.TabIndex = 4
        Me.TbxCustName.TabStop = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(926, 102)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(78, 41)
        Me.BtnCancel.TabIndex = 4
        Me.BtnCancel.Text = "CANCEL"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.True
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 189)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 524)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 493)
        Me.XtraTabPage1.Text = "Data Detail"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(997, 493)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(882, 493)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'BtnView
        '
        Me.BtnView.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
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
        Me.XtraTabPage3.Controls.Add(Me.BtnViewBookReport)
        Me.XtraTabPage3.Controls.Add(Me.ReportViewerMini2)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(997, 493)
        Me.XtraTabPage3.Text = "Rate Booking Request"
        '
        'BtnViewBookReport
        '
        Me.BtnViewBookReport.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnViewBookReport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewBookReport.Appearance.Options.UseFont = True
        Me.BtnViewBookReport.Location = New System.Drawing.Point(887, 3)
        Me.BtnViewBookReport.Name = "BtnViewBookReport"
        Me.BtnViewBookReport.Size = New System.Drawing.Size(107, 41)
        Me.BtnViewBookReport.TabIndex = 7
        Me.BtnViewBookReport.Text = "VIEW REPORT"
        '
        'ReportViewerMini2
        '
        Me.ReportViewerMini2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini2.Name = "ReportViewerMini2"
        Me.ReportViewerMini2.Size = New System.Drawing.Size(882, 493)
        Me.ReportViewerMini2.TabIndex = 1
        '
        'CSPO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.BtnClear)
        Me.Name = "CSPO"
        Me.Text = "CSPO"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CbbDeliveryPlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoDomestic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPORefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxShipYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxShipmonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPayYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPaymonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookInv_Sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookInv.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookPO_Sale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBookPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueBOOK_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkLaminate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboSupplierCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupplierPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.CboAmountType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxJIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVATpercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.tbxRM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxEXRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueOrigin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxLME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxHV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxTMinus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxTPlus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxShippingmark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPurchasingBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxConsignee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaxCoilWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
