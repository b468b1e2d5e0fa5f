Partial Class CS_PLAN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CS_PLAN))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.PopupSearchSMTL = New DevExpress.XtraEditors.PopupContainerEdit
        Me.PopupContainerControl2 = New DevExpress.XtraEditors.PopupContainerControl
        Me.CboSearchMachine = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.TbxSearchSize = New DevExpress.XtraEditors.TextEdit
        Me.LueMatSpec = New DevExpress.XtraEditors.LookUpEdit
        Me.LueCustCode = New DevExpress.XtraEditors.LookUpEdit
        Me.CboProcess = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxToDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxFromDate = New DevExpress.XtraEditors.TextEdit
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.GridControl6 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable_Detail = New System.Data.DataTable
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
        Me.DataTable7 = New System.Data.DataTable
        Me.DataTable8 = New System.Data.DataTable
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
        Me.DataColumn32 = New System.Data.DataColumn
        Me.DataColumn33 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn35 = New System.Data.DataColumn
        Me.DataColumn36 = New System.Data.DataColumn
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCHOOSE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMACHINE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_SIZE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.BtnSearchAdd = New DevExpress.XtraEditors.SimpleButton
        Me.TbxMaker = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxPoNo = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxDeliveryDate = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxMachine = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxPartNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxPartCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatWeight = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.TbxPalleteNo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutL = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label59 = New System.Windows.Forms.Label
        Me.CboJobNo = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.CboPDIncharge = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxLine = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.CboShift = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.CboCutMachine = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxPlanDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnMoveDown = New DevExpress.XtraEditors.SimpleButton
        Me.BtnMoveUp = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colITEM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPALLETE_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWEIGHT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDELIVERY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPLAN_HOURS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBookPlanNo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBookJobNo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAKER_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.BtnView = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.TbxNote = New DevExpress.XtraEditors.MemoEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.TbxTarget = New DevExpress.XtraEditors.TextEdit
        Me.TbxPlanHours = New DevExpress.XtraEditors.TextEdit
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxShift = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.btnClearBookPlan = New DevExpress.XtraEditors.SimpleButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.BtnGenOrderSheetNo = New DevExpress.XtraEditors.SimpleButton
        Me.TbxOrderSheetNoSpecial = New DevExpress.XtraEditors.TextEdit
        Me.TbxJobNoSpecial = New DevExpress.XtraEditors.TextEdit
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.PopupSearchSMTL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl2.SuspendLayout()
        CType(Me.CboSearchMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSearchSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboProcess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxToDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Detail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CboPDIncharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboShift.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCutMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPlanDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TbxNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTarget.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPlanHours.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxShift.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxOrderSheetNoSpecial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobNoSpecial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CS_PLAN)   PLAN SLITTING / CUTTING"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(783, 684)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 28)
        Me.BtnCancel.TabIndex = 7
        Me.BtnCancel.Text = "CANCEL"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.PopupSearchSMTL)
        Me.GroupControl4.Controls.Add(Me.TbxMaker)
        Me.GroupControl4.Controls.Add(Me.Label23)
        Me.GroupControl4.Controls.Add(Me.TbxPoNo)
        Me.GroupControl4.Controls.Add(Me.Label10)
        Me.GroupControl4.Controls.Add(Me.TbxDeliveryDate)
        Me.GroupControl4.Controls.Add(Me.Label9)
        Me.GroupControl4.Controls.Add(Me.TbxMachine)
        Me.GroupControl4.Controls.Add(Me.Label8)
        Me.GroupControl4.Controls.Add(Me.TbxSize)
        Me.GroupControl4.Controls.Add(Me.TbxPartNo)
        Me.GroupControl4.Controls.Add(Me.TbxCustCode)
        Me.GroupControl4.Controls.Add(Me.Label6)
        Me.GroupControl4.Controls.Add(Me.TbxCustName)
        Me.GroupControl4.Controls.Add(Me.Label5)
        Me.GroupControl4.Controls.Add(Me.Label7)
        Me.GroupControl4.Controls.Add(Me.Label2)
        Me.GroupControl4.Controls.Add(Me.TbxPartCode)
        Me.GroupControl4.Controls.Add(Me.TbxMatWeight)
        Me.GroupControl4.Controls.Add(Me.Label3)
        Me.GroupControl4.Controls.Add(Me.TbxMatSpec)
        Me.GroupControl4.Controls.Add(Me.TbxPalleteNo)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.Label60)
        Me.GroupControl4.Controls.Add(Me.Label40)
        Me.GroupControl4.Controls.Add(Me.Label42)
        Me.GroupControl4.Controls.Add(Me.Label43)
        Me.GroupControl4.Controls.Add(Me.TbxMatSize)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainQty)
        Me.GroupControl4.Controls.Add(Me.TbxCutL)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainWt)
        Me.GroupControl4.Controls.Add(Me.Label59)
        Me.GroupControl4.Controls.Add(Me.CboJobNo)
        Me.GroupControl4.Controls.Add(Me.Label4)
        Me.GroupControl4.Controls.Add(Me.Label1)
        Me.GroupControl4.Controls.Add(Me.TbxOrderSheetNo)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 93)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(991, 130)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Cutting Detail"
        '
        'PopupSearchSMTL
        '
        Me.PopupSearchSMTL.Location = New System.Drawing.Point(354, 24)
        Me.PopupSearchSMTL.Name = "PopupSearchSMTL"
        Me.PopupSearchSMTL.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopupSearchSMTL.Properties.Appearance.Options.UseFont = True
        Me.PopupSearchSMTL.Properties.AutoHeight = False
        SerializableAppearanceObject1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SerializableAppearanceObject1.Options.UseFont = True
        Me.PopupSearchSMTL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Search", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1)})
        Me.PopupSearchSMTL.Properties.PopupControl = Me.PopupContainerControl2
        Me.PopupSearchSMTL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.PopupSearchSMTL.Size = New System.Drawing.Size(79, 22)
        Me.PopupSearchSMTL.TabIndex = 50
        '
        'PopupContainerControl2
        '
        Me.PopupContainerControl2.AutoSize = True
        Me.PopupContainerControl2.Controls.Add(Me.CboSearchMachine)
        Me.PopupContainerControl2.Controls.Add(Me.Label30)
        Me.PopupContainerControl2.Controls.Add(Me.BtnSearch)
        Me.PopupContainerControl2.Controls.Add(Me.TbxSearchSize)
        Me.PopupContainerControl2.Controls.Add(Me.LueMatSpec)
        Me.PopupContainerControl2.Controls.Add(Me.LueCustCode)
        Me.PopupContainerControl2.Controls.Add(Me.CboProcess)
        Me.PopupContainerControl2.Controls.Add(Me.TbxToDate)
        Me.PopupContainerControl2.Controls.Add(Me.TbxFromDate)
        Me.PopupContainerControl2.Controls.Add(Me.Label48)
        Me.PopupContainerControl2.Controls.Add(Me.Label24)
        Me.PopupContainerControl2.Controls.Add(Me.Label25)
        Me.PopupContainerControl2.Controls.Add(Me.Label26)
        Me.PopupContainerControl2.Controls.Add(Me.Label27)
        Me.PopupContainerControl2.Controls.Add(Me.Label28)
        Me.PopupContainerControl2.Controls.Add(Me.GridControl6)
        Me.PopupContainerControl2.Controls.Add(Me.BtnSearchAdd)
        Me.PopupContainerControl2.Location = New System.Drawing.Point(15, 282)
        Me.PopupContainerControl2.Name = "PopupContainerControl2"
        Me.PopupContainerControl2.Size = New System.Drawing.Size(988, 328)
        Me.PopupContainerControl2.TabIndex = 40
        Me.PopupContainerControl2.Text = "PopupContainerControl2"
        '
        'CboSearchMachine
        '
        Me.CboSearchMachine.EditValue = "ALL"
        Me.CboSearchMachine.EnterMoveNextControl = True
        Me.CboSearchMachine.Location = New System.Drawing.Point(715, 29)
        Me.CboSearchMachine.Name = "CboSearchMachine"
        Me.CboSearchMachine.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboSearchMachine.Properties.Appearance.Options.UseBackColor = True
        Me.CboSearchMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboSearchMachine.Properties.Items.AddRange(New Object() {"ALL", "SLIT", "LVR", "RESHR"})
        Me.CboSearchMachine.Size = New System.Drawing.Size(63, 20)
        Me.CboSearchMachine.TabIndex = 69
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label30.Location = New System.Drawing.Point(632, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(77, 17)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "Machine :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Options.UseTextOptions = True
        Me.BtnSearch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnSearch.Image = My.Resources.Resources.zoom
        Me.BtnSearch.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnSearch.Location = New System.Drawing.Point(838, 9)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(53, 40)
        Me.BtnSearch.TabIndex = 67
        Me.BtnSearch.Text = "Search"
        '
        'TbxSearchSize
        '
        Me.TbxSearchSize.EnterMoveNextControl = True
        Me.TbxSearchSize.Location = New System.Drawing.Point(557, 6)
        Me.TbxSearchSize.Name = "TbxSearchSize"
        Me.TbxSearchSize.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxSearchSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxSearchSize.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxSearchSize.Properties.Mask.EditMask = "[OB]S\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxSearchSize.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.TbxSearchSize.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSearchSize.Size = New System.Drawing.Size(137, 20)
        Me.TbxSearchSize.TabIndex = 66
        '
        'LueMatSpec
        '
        Me.LueMatSpec.EditValue = ""
        Me.LueMatSpec.EnterMoveNextControl = True
        Me.LueMatSpec.Location = New System.Drawing.Point(332, 7)
        Me.LueMatSpec.Name = "LueMatSpec"
        Me.LueMatSpec.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueMatSpec.Properties.NullText = ""
        Me.LueMatSpec.Size = New System.Drawing.Size(163, 20)
        Me.LueMatSpec.TabIndex = 65
        '
        'LueCustCode
        '
        Me.LueCustCode.EditValue = ""
        Me.LueCustCode.EnterMoveNextControl = True
        Me.LueCustCode.Location = New System.Drawing.Point(122, 7)
        Me.LueCustCode.Name = "LueCustCode"
        Me.LueCustCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueCustCode.Properties.NullText = ""
        Me.LueCustCode.Size = New System.Drawing.Size(112, 20)
        Me.LueCustCode.TabIndex = 64
        '
        'CboProcess
        '
        Me.CboProcess.EditValue = "ALL"
        Me.CboProcess.EnterMoveNextControl = True
        Me.CboProcess.Location = New System.Drawing.Point(557, 29)
        Me.CboProcess.Name = "CboProcess"
        Me.CboProcess.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboProcess.Properties.Appearance.Options.UseBackColor = True
        Me.CboProcess.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboProcess.Properties.Items.AddRange(New Object() {"ALL", "SLIT", "LVR", "RESHR"})
        Me.CboProcess.Size = New System.Drawing.Size(63, 20)
        Me.CboProcess.TabIndex = 63
        '
        'TbxToDate
        '
        Me.TbxToDate.EnterMoveNextControl = True
        Me.TbxToDate.Location = New System.Drawing.Point(332, 31)
        Me.TbxToDate.Name = "TbxToDate"
        Me.TbxToDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxToDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxToDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxToDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxToDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxToDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxToDate.TabIndex = 62
        '
        'TbxFromDate
        '
        Me.TbxFromDate.EnterMoveNextControl = True
        Me.TbxFromDate.Location = New System.Drawing.Point(120, 31)
        Me.TbxFromDate.Name = "TbxFromDate"
        Me.TbxFromDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxFromDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxFromDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxFromDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFromDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFromDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxFromDate.TabIndex = 61
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label48.Location = New System.Drawing.Point(240, 9)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(86, 21)
        Me.Label48.TabIndex = 60
        Me.Label48.Text = "Mat Spec :"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label24.Location = New System.Drawing.Point(261, 34)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 15)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "To Date :"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label25.Location = New System.Drawing.Point(31, 34)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 17)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "From Date :"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.Location = New System.Drawing.Point(474, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(77, 17)
        Me.Label26.TabIndex = 45
        Me.Label26.Text = "Process :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label27.Location = New System.Drawing.Point(488, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 17)
        Me.Label27.TabIndex = 43
        Me.Label27.Text = "Size :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(107, 20)
        Me.Label28.TabIndex = 41
        Me.Label28.Text = "Cust Code :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GridControl6
        '
        Me.GridControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl6.DataMember = "Table8"
        Me.GridControl6.DataSource = Me.DataSet1
        Me.GridControl6.EmbeddedNavigator.Name = ""
        Me.GridControl6.Location = New System.Drawing.Point(12, 61)
        Me.GridControl6.MainView = Me.GridView6
        Me.GridControl6.Name = "GridControl6"
        Me.GridControl6.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl6.Size = New System.Drawing.Size(936, 242)
        Me.GridControl6.TabIndex = 0
        Me.GridControl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable_Detail, Me.DataTable7, Me.DataTable8})
        '
        'DataTable_Detail
        '
        Me.DataTable_Detail.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20})
        Me.DataTable_Detail.TableName = "DETAIL"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "JOB_NO"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CUST_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "PALLETE_NO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PO_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "WEIGHT"
        Me.DataColumn7.DataType = GetType(Decimal)
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "MAT_SIZE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "MAT_SPEC"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "QTY"
        Me.DataColumn10.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "CUT_SIZE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "DELIVERY"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "SHIFT_TEXT"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "REMARK"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "PLAN_HOURS"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "TARGET"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "BOOK_PLAN_NO"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "BOOK_JOB_NO"
        Me.DataColumn18.DataType = GetType(Integer)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PD_INCHARGE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "MAKER_CODE"
        '
        'DataTable7
        '
        Me.DataTable7.TableName = "Table7"
        '
        'DataTable8
        '
        Me.DataTable8.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36})
        Me.DataTable8.TableName = "Table8"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "CHOOSE"
        Me.DataColumn21.DataType = GetType(Boolean)
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "ORDER_SHEET_NO"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "JOB_NO"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "MACHINE"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "DELIVERY_DATE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "CUST_CODE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "PO_NO"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "MAKER_CODE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "PALLETE_NO"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "MAT_SIZE"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "MAT_SPEC"
        '
        'DataColumn32
        '
        Me.DataColumn32.ColumnName = "MAT_WT"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "CUT_SIZE"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "CUT_QTY"
        Me.DataColumn34.DataType = GetType(Integer)
        '
        'DataColumn35
        '
        Me.DataColumn35.ColumnName = "CUT_WT"
        Me.DataColumn35.DataType = GetType(Decimal)
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "PART_CODE"
        '
        'GridView6
        '
        Me.GridView6.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView6.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView6.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCHOOSE, Me.colORDER_SHEET_NO1, Me.colJOB_NO1, Me.colMACHINE, Me.colCUST_CODE1, Me.colMAKER_CODE1, Me.colPALLETE_NO1, Me.colMAT_SIZE1, Me.colMAT_SPEC1, Me.colMAT_WT, Me.colPO_NO, Me.colDELIVERY_DATE, Me.colPART_CODE, Me.colCUT_SIZE1, Me.colCUT_QTY, Me.colCUT_WT})
        Me.GridView6.GridControl = Me.GridControl6
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsCustomization.AllowColumnMoving = False
        Me.GridView6.OptionsCustomization.AllowFilter = False
        Me.GridView6.OptionsCustomization.AllowGroup = False
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView6.OptionsView.ColumnAutoWidth = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.OptionsView.ShowIndicator = False
        '
        'colCHOOSE
        '
        Me.colCHOOSE.Caption = "Choose"
        Me.colCHOOSE.FieldName = "CHOOSE"
        Me.colCHOOSE.Name = "colCHOOSE"
        Me.colCHOOSE.Visible = True
        Me.colCHOOSE.VisibleIndex = 0
        Me.colCHOOSE.Width = 63
        '
        'colORDER_SHEET_NO1
        '
        Me.colORDER_SHEET_NO1.Caption = "Order Sheet No"
        Me.colORDER_SHEET_NO1.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO1.Name = "colORDER_SHEET_NO1"
        Me.colORDER_SHEET_NO1.Visible = True
        Me.colORDER_SHEET_NO1.VisibleIndex = 1
        Me.colORDER_SHEET_NO1.Width = 100
        '
        'colJOB_NO1
        '
        Me.colJOB_NO1.Caption = "Job No"
        Me.colJOB_NO1.FieldName = "JOB_NO"
        Me.colJOB_NO1.Name = "colJOB_NO1"
        Me.colJOB_NO1.Visible = True
        Me.colJOB_NO1.VisibleIndex = 2
        Me.colJOB_NO1.Width = 59
        '
        'colMACHINE
        '
        Me.colMACHINE.Caption = "Machine"
        Me.colMACHINE.FieldName = "MACHINE"
        Me.colMACHINE.Name = "colMACHINE"
        Me.colMACHINE.Visible = True
        Me.colMACHINE.VisibleIndex = 3
        '
        'colCUST_CODE1
        '
        Me.colCUST_CODE1.Caption = "Customer"
        Me.colCUST_CODE1.FieldName = "CUST_CODE"
        Me.colCUST_CODE1.Name = "colCUST_CODE1"
        Me.colCUST_CODE1.Visible = True
        Me.colCUST_CODE1.VisibleIndex = 4
        '
        'colMAKER_CODE1
        '
        Me.colMAKER_CODE1.Caption = "Maker"
        Me.colMAKER_CODE1.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE1.Name = "colMAKER_CODE1"
        Me.colMAKER_CODE1.Visible = True
        Me.colMAKER_CODE1.VisibleIndex = 5
        '
        'colPALLETE_NO1
        '
        Me.colPALLETE_NO1.Caption = "Mat No"
        Me.colPALLETE_NO1.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO1.Name = "colPALLETE_NO1"
        Me.colPALLETE_NO1.Visible = True
        Me.colPALLETE_NO1.VisibleIndex = 6
        Me.colPALLETE_NO1.Width = 111
        '
        'colMAT_SIZE1
        '
        Me.colMAT_SIZE1.Caption = "Mat Size"
        Me.colMAT_SIZE1.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE1.Name = "colMAT_SIZE1"
        Me.colMAT_SIZE1.Visible = True
        Me.colMAT_SIZE1.VisibleIndex = 7
        Me.colMAT_SIZE1.Width = 101
        '
        'colMAT_SPEC1
        '
        Me.colMAT_SPEC1.Caption = "Mat Spec"
        Me.colMAT_SPEC1.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC1.Name = "colMAT_SPEC1"
        Me.colMAT_SPEC1.Visible = True
        Me.colMAT_SPEC1.VisibleIndex = 8
        Me.colMAT_SPEC1.Width = 127
        '
        'colMAT_WT
        '
        Me.colMAT_WT.Caption = "Mat Wt"
        Me.colMAT_WT.FieldName = "MAT_WT"
        Me.colMAT_WT.Name = "colMAT_WT"
        Me.colMAT_WT.Visible = True
        Me.colMAT_WT.VisibleIndex = 9
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "P/O"
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 10
        '
        'colDELIVERY_DATE
        '
        Me.colDELIVERY_DATE.Caption = "Delivery Date"
        Me.colDELIVERY_DATE.FieldName = "DELIVERY_DATE"
        Me.colDELIVERY_DATE.Name = "colDELIVERY_DATE"
        Me.colDELIVERY_DATE.Visible = True
        Me.colDELIVERY_DATE.VisibleIndex = 11
        Me.colDELIVERY_DATE.Width = 97
        '
        'colPART_CODE
        '
        Me.colPART_CODE.Caption = "Part Code"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 12
        Me.colPART_CODE.Width = 98
        '
        'colCUT_SIZE1
        '
        Me.colCUT_SIZE1.Caption = "Cut Size"
        Me.colCUT_SIZE1.FieldName = "CUT_SIZE"
        Me.colCUT_SIZE1.Name = "colCUT_SIZE1"
        Me.colCUT_SIZE1.Visible = True
        Me.colCUT_SIZE1.VisibleIndex = 13
        Me.colCUT_SIZE1.Width = 95
        '
        'colCUT_QTY
        '
        Me.colCUT_QTY.Caption = "Qty"
        Me.colCUT_QTY.FieldName = "CUT_QTY"
        Me.colCUT_QTY.Name = "colCUT_QTY"
        Me.colCUT_QTY.Visible = True
        Me.colCUT_QTY.VisibleIndex = 14
        '
        'colCUT_WT
        '
        Me.colCUT_WT.Caption = "Wt"
        Me.colCUT_WT.FieldName = "CUT_WT"
        Me.colCUT_WT.Name = "colCUT_WT"
        Me.colCUT_WT.Visible = True
        Me.colCUT_WT.VisibleIndex = 15
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'BtnSearchAdd
        '
        Me.BtnSearchAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearchAdd.Appearance.Options.UseTextOptions = True
        Me.BtnSearchAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnSearchAdd.Image = My.Resources.Resources.add
        Me.BtnSearchAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnSearchAdd.Location = New System.Drawing.Point(897, 9)
        Me.BtnSearchAdd.Name = "BtnSearchAdd"
        Me.BtnSearchAdd.Size = New System.Drawing.Size(48, 40)
        Me.BtnSearchAdd.TabIndex = 1
        Me.BtnSearchAdd.Text = "Add"
        '
        'TbxMaker
        '
        Me.TbxMaker.Location = New System.Drawing.Point(888, 51)
        Me.TbxMaker.Name = "TbxMaker"
        Me.TbxMaker.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxMaker.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMaker.Properties.ReadOnly = True
        Me.TbxMaker.Size = New System.Drawing.Size(64, 20)
        Me.TbxMaker.TabIndex = 40
        Me.TbxMaker.TabStop = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(836, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(42, 18)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Maker :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPoNo
        '
        Me.TbxPoNo.Location = New System.Drawing.Point(718, 51)
        Me.TbxPoNo.Name = "TbxPoNo"
        Me.TbxPoNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPoNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPoNo.Properties.ReadOnly = True
        Me.TbxPoNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPoNo.TabIndex = 6
        Me.TbxPoNo.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(635, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 18)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "P/O :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryDate
        '
        Me.TbxDeliveryDate.Location = New System.Drawing.Point(718, 25)
        Me.TbxDeliveryDate.Name = "TbxDeliveryDate"
        Me.TbxDeliveryDate.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxDeliveryDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxDeliveryDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDeliveryDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDeliveryDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDeliveryDate.Properties.ReadOnly = True
        Me.TbxDeliveryDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDeliveryDate.TabIndex = 3
        Me.TbxDeliveryDate.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(631, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 16)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Delivery Date :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMachine
        '
        Me.TbxMachine.Location = New System.Drawing.Point(520, 26)
        Me.TbxMachine.Name = "TbxMachine"
        Me.TbxMachine.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxMachine.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMachine.Properties.ReadOnly = True
        Me.TbxMachine.Size = New System.Drawing.Size(103, 20)
        Me.TbxMachine.TabIndex = 2
        Me.TbxMachine.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(436, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 18)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Size :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(520, 103)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Size = New System.Drawing.Size(103, 20)
        Me.TbxSize.TabIndex = 14
        Me.TbxSize.TabStop = False
        '
        'TbxPartNo
        '
        Me.TbxPartNo.Location = New System.Drawing.Point(315, 104)
        Me.TbxPartNo.Name = "TbxPartNo"
        Me.TbxPartNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPartNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPartNo.Properties.ReadOnly = True
        Me.TbxPartNo.Size = New System.Drawing.Size(103, 20)
        Me.TbxPartNo.TabIndex = 13
        Me.TbxPartNo.TabStop = False
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(106, 51)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Properties.ReadOnly = True
        Me.TbxCustCode.Size = New System.Drawing.Size(58, 20)
        Me.TbxCustCode.TabIndex = 4
        Me.TbxCustCode.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(243, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 16)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Part No :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(170, 51)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(454, 20)
        Me.TbxCustName.TabIndex = 5
        Me.TbxCustName.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Customer :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(21, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 18)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Part Code :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(422, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 18)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Machine :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPartCode
        '
        Me.TbxPartCode.Location = New System.Drawing.Point(106, 103)
        Me.TbxPartCode.Name = "TbxPartCode"
        Me.TbxPartCode.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPartCode.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPartCode.Properties.ReadOnly = True
        Me.TbxPartCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxPartCode.TabIndex = 12
        Me.TbxPartCode.TabStop = False
        '
        'TbxMatWeight
        '
        Me.TbxMatWeight.Location = New System.Drawing.Point(718, 75)
        Me.TbxMatWeight.Name = "TbxMatWeight"
        Me.TbxMatWeight.Properties.ReadOnly = True
        Me.TbxMatWeight.Size = New System.Drawing.Size(64, 20)
        Me.TbxMatWeight.TabIndex = 10
        Me.TbxMatWeight.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(641, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 17)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Mat Weight :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(520, 76)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxMatSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSpec.TabIndex = 9
        Me.TbxMatSpec.TabStop = False
        '
        'TbxPalleteNo
        '
        Me.TbxPalleteNo.Location = New System.Drawing.Point(106, 77)
        Me.TbxPalleteNo.Name = "TbxPalleteNo"
        Me.TbxPalleteNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxPalleteNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPalleteNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPalleteNo.Properties.Appearance.Options.UseFont = True
        Me.TbxPalleteNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxPalleteNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxPalleteNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPalleteNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPalleteNo.Properties.ReadOnly = True
        Me.TbxPalleteNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPalleteNo.TabIndex = 7
        Me.TbxPalleteNo.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(811, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 17)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Cut L :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(641, 106)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(71, 17)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "Remain Qty :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(31, 81)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(69, 16)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Pallete No. :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(448, 79)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 16)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Mat Spec :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(231, 80)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(78, 18)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "Mat Size :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSize
        '
        Me.TbxMatSize.Location = New System.Drawing.Point(315, 76)
        Me.TbxMatSize.Name = "TbxMatSize"
        Me.TbxMatSize.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxMatSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSize.Properties.ReadOnly = True
        Me.TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSize.TabIndex = 8
        Me.TbxMatSize.TabStop = False
        '
        'TbxMatRemainQty
        '
        Me.TbxMatRemainQty.Location = New System.Drawing.Point(718, 102)
        Me.TbxMatRemainQty.Name = "TbxMatRemainQty"
        Me.TbxMatRemainQty.Properties.ReadOnly = True
        Me.TbxMatRemainQty.Size = New System.Drawing.Size(64, 20)
        Me.TbxMatRemainQty.TabIndex = 15
        Me.TbxMatRemainQty.TabStop = False
        '
        'TbxCutL
        '
        Me.TbxCutL.Location = New System.Drawing.Point(888, 77)
        Me.TbxCutL.Name = "TbxCutL"
        Me.TbxCutL.Properties.ReadOnly = True
        Me.TbxCutL.Size = New System.Drawing.Size(64, 20)
        Me.TbxCutL.TabIndex = 11
        Me.TbxCutL.TabStop = False
        '
        'TbxMatRemainWt
        '
        Me.TbxMatRemainWt.Location = New System.Drawing.Point(888, 105)
        Me.TbxMatRemainWt.Name = "TbxMatRemainWt"
        Me.TbxMatRemainWt.Properties.ReadOnly = True
        Me.TbxMatRemainWt.Size = New System.Drawing.Size(64, 20)
        Me.TbxMatRemainWt.TabIndex = 16
        Me.TbxMatRemainWt.TabStop = False
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(816, 107)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 16)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Remain Wt :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboJobNo
        '
        Me.CboJobNo.EnterMoveNextControl = True
        Me.CboJobNo.Location = New System.Drawing.Point(291, 25)
        Me.CboJobNo.Name = "CboJobNo"
        Me.CboJobNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboJobNo.Properties.Appearance.Options.UseBackColor = True
        Me.CboJobNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboJobNo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboJobNo.Size = New System.Drawing.Size(58, 20)
        Me.CboJobNo.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Order Sheet No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(223, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Job No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(106, 25)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "[OB]S\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 0
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(670, 684)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 28)
        Me.BtnSave.TabIndex = 6
        Me.BtnSave.Text = "SAVE"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.CboPDIncharge)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.TbxLine)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.CboShift)
        Me.PanelControl2.Controls.Add(Me.Label16)
        Me.PanelControl2.Controls.Add(Me.CboCutMachine)
        Me.PanelControl2.Controls.Add(Me.TbxPlanDate)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 52)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(991, 40)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'CboPDIncharge
        '
        Me.CboPDIncharge.EnterMoveNextControl = True
        Me.CboPDIncharge.Location = New System.Drawing.Point(836, 8)
        Me.CboPDIncharge.Name = "CboPDIncharge"
        Me.CboPDIncharge.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboPDIncharge.Properties.Appearance.Options.UseBackColor = True
        Me.CboPDIncharge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboPDIncharge.Properties.Items.AddRange(New Object() {"MR.SOMSAK SAMPLE", "MR.WICHAI EXAMPLE", "MR.NIRAN DEMO", "MR.KITTI TESTER", "MR.PRASERT MOCKUP", "MR.CHAIWAT FICTION"})
        Me.CboPDIncharge.Size = New System.Drawing.Size(149, 20)
        Me.CboPDIncharge.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(743, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 19)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "PD Incharge"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxLine
        '
        Me.TbxLine.Enabled = False
        Me.TbxLine.EnterMoveNextControl = True
        Me.TbxLine.Location = New System.Drawing.Point(283, 9)
        Me.TbxLine.Name = "TbxLine"
        Me.TbxLine.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxLine.Properties.Appearance.Options.UseBackColor = True
        Me.TbxLine.Properties.Mask.EditMask = "f2"
        Me.TbxLine.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxLine.Size = New System.Drawing.Size(90, 20)
        Me.TbxLine.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(232, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 18)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Line :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(4, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 17)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "For Machine :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboShift
        '
        Me.CboShift.EnterMoveNextControl = True
        Me.CboShift.Location = New System.Drawing.Point(439, 8)
        Me.CboShift.Name = "CboShift"
        Me.CboShift.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboShift.Properties.Appearance.Options.UseBackColor = True
        Me.CboShift.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboShift.Properties.Items.AddRange(New Object() {"DAY", "NIGHT"})
        Me.CboShift.Size = New System.Drawing.Size(73, 20)
        Me.CboShift.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(387, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 19)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Shift :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCutMachine
        '
        Me.CboCutMachine.EnterMoveNextControl = True
        Me.CboCutMachine.Location = New System.Drawing.Point(104, 9)
        Me.CboCutMachine.Name = "CboCutMachine"
        Me.CboCutMachine.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.CboCutMachine.Properties.Appearance.Options.UseBackColor = True
        Me.CboCutMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboCutMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCutMachine.Size = New System.Drawing.Size(116, 20)
        Me.CboCutMachine.TabIndex = 0
        '
        'TbxPlanDate
        '
        Me.TbxPlanDate.EnterMoveNextControl = True
        Me.TbxPlanDate.Location = New System.Drawing.Point(611, 9)
        Me.TbxPlanDate.Name = "TbxPlanDate"
        Me.TbxPlanDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxPlanDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPlanDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxPlanDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxPlanDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxPlanDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxPlanDate.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(533, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 17)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Plan Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 684)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 28)
        Me.BtnClear.TabIndex = 8
        Me.BtnClear.Text = "CLEAR"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(10, 358)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(994, 326)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.BtnMoveDown)
        Me.XtraTabPage1.Controls.Add(Me.BtnMoveUp)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(985, 295)
        Me.XtraTabPage1.Text = "Detail"
        '
        'BtnMoveDown
        '
        Me.BtnMoveDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMoveDown.Appearance.Options.UseTextOptions = True
        Me.BtnMoveDown.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnMoveDown.Image = My.Resources.Resources._1downarrow20
        Me.BtnMoveDown.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnMoveDown.Location = New System.Drawing.Point(954, 30)
        Me.BtnMoveDown.Name = "BtnMoveDown"
        Me.BtnMoveDown.Size = New System.Drawing.Size(30, 30)
        Me.BtnMoveDown.TabIndex = 5
        Me.BtnMoveDown.Text = "Add"
        '
        'BtnMoveUp
        '
        Me.BtnMoveUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMoveUp.Appearance.Options.UseTextOptions = True
        Me.BtnMoveUp.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnMoveUp.Image = My.Resources.Resources._1uparrow20
        Me.BtnMoveUp.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnMoveUp.Location = New System.Drawing.Point(954, 0)
        Me.BtnMoveUp.Name = "BtnMoveUp"
        Me.BtnMoveUp.Size = New System.Drawing.Size(30, 30)
        Me.BtnMoveUp.TabIndex = 5
        Me.BtnMoveUp.Text = "Add"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "DETAIL"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(1, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(950, 295)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colITEM, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colCUST_CODE, Me.colPALLETE_NO, Me.colWEIGHT, Me.colMAT_SIZE, Me.colMAT_SPEC, Me.colQTY, Me.colCUT_SIZE, Me.colDELIVERY, Me.colREMARK, Me.colPLAN_HOURS, Me.colBookPlanNo, Me.colBookJobNo, Me.colMAKER_CODE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colITEM
        '
        Me.colITEM.AppearanceCell.Options.UseTextOptions = True
        Me.colITEM.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colITEM.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colITEM.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colITEM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colITEM.AppearanceHeader.Options.UseFont = True
        Me.colITEM.AppearanceHeader.Options.UseTextOptions = True
        Me.colITEM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colITEM.Caption = "ITEM"
        Me.colITEM.FieldName = "ITEM"
        Me.colITEM.MinWidth = 30
        Me.colITEM.Name = "colITEM"
        Me.colITEM.OptionsColumn.ReadOnly = True
        Me.colITEM.Visible = True
        Me.colITEM.VisibleIndex = 0
        Me.colITEM.Width = 41
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.AppearanceCell.Options.UseTextOptions = True
        Me.colORDER_SHEET_NO.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colORDER_SHEET_NO.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colORDER_SHEET_NO.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colORDER_SHEET_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colORDER_SHEET_NO.AppearanceHeader.Options.UseFont = True
        Me.colORDER_SHEET_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colORDER_SHEET_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.MinWidth = 30
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.OptionsColumn.ReadOnly = True
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 1
        Me.colORDER_SHEET_NO.Width = 95
        '
        'colJOB_NO
        '
        Me.colJOB_NO.AppearanceCell.Options.UseTextOptions = True
        Me.colJOB_NO.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colJOB_NO.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colJOB_NO.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colJOB_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colJOB_NO.AppearanceHeader.Options.UseFont = True
        Me.colJOB_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colJOB_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.MinWidth = 30
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.OptionsColumn.ReadOnly = True
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 2
        Me.colJOB_NO.Width = 50
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.AppearanceCell.Options.UseTextOptions = True
        Me.colCUST_CODE.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colCUST_CODE.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colCUST_CODE.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCUST_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colCUST_CODE.AppearanceHeader.Options.UseFont = True
        Me.colCUST_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUST_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUST_CODE.Caption = "CUST CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.MinWidth = 30
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.OptionsColumn.ReadOnly = True
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 3
        Me.colCUST_CODE.Width = 65
        '
        'colPALLETE_NO
        '
        Me.colPALLETE_NO.AppearanceCell.Options.UseTextOptions = True
        Me.colPALLETE_NO.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colPALLETE_NO.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colPALLETE_NO.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPALLETE_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colPALLETE_NO.AppearanceHeader.Options.UseFont = True
        Me.colPALLETE_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPALLETE_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPALLETE_NO.Caption = "PALLETE NO"
        Me.colPALLETE_NO.FieldName = "PALLETE_NO"
        Me.colPALLETE_NO.MinWidth = 30
        Me.colPALLETE_NO.Name = "colPALLETE_NO"
        Me.colPALLETE_NO.OptionsColumn.ReadOnly = True
        Me.colPALLETE_NO.Visible = True
        Me.colPALLETE_NO.VisibleIndex = 4
        Me.colPALLETE_NO.Width = 70
        '
        'colWEIGHT
        '
        Me.colWEIGHT.AppearanceCell.Options.UseTextOptions = True
        Me.colWEIGHT.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colWEIGHT.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colWEIGHT.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colWEIGHT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colWEIGHT.AppearanceHeader.Options.UseFont = True
        Me.colWEIGHT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWEIGHT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWEIGHT.Caption = "WEIGHT"
        Me.colWEIGHT.FieldName = "WEIGHT"
        Me.colWEIGHT.MinWidth = 30
        Me.colWEIGHT.Name = "colWEIGHT"
        Me.colWEIGHT.OptionsColumn.ReadOnly = True
        Me.colWEIGHT.Visible = True
        Me.colWEIGHT.VisibleIndex = 6
        Me.colWEIGHT.Width = 60
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.AppearanceCell.Options.UseTextOptions = True
        Me.colMAT_SIZE.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colMAT_SIZE.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colMAT_SIZE.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMAT_SIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colMAT_SIZE.AppearanceHeader.Options.UseFont = True
        Me.colMAT_SIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_SIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_SIZE.Caption = "MAT SIZE"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.MinWidth = 30
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        Me.colMAT_SIZE.OptionsColumn.ReadOnly = True
        Me.colMAT_SIZE.Visible = True
        Me.colMAT_SIZE.VisibleIndex = 7
        Me.colMAT_SIZE.Width = 70
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.AppearanceCell.Options.UseTextOptions = True
        Me.colMAT_SPEC.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colMAT_SPEC.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colMAT_SPEC.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colMAT_SPEC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colMAT_SPEC.AppearanceHeader.Options.UseFont = True
        Me.colMAT_SPEC.AppearanceHeader.Options.UseTextOptions = True
        Me.colMAT_SPEC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.MinWidth = 30
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.OptionsColumn.ReadOnly = True
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 8
        Me.colMAT_SPEC.Width = 100
        '
        'colQTY
        '
        Me.colQTY.AppearanceCell.Options.UseTextOptions = True
        Me.colQTY.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colQTY.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colQTY.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.MinWidth = 30
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.ReadOnly = True
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 9
        Me.colQTY.Width = 40
        '
        'colCUT_SIZE
        '
        Me.colCUT_SIZE.AppearanceCell.Options.UseTextOptions = True
        Me.colCUT_SIZE.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colCUT_SIZE.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colCUT_SIZE.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCUT_SIZE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colCUT_SIZE.AppearanceHeader.Options.UseFont = True
        Me.colCUT_SIZE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCUT_SIZE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCUT_SIZE.Caption = "CUT SIZE"
        Me.colCUT_SIZE.FieldName = "CUT_SIZE"
        Me.colCUT_SIZE.MinWidth = 30
        Me.colCUT_SIZE.Name = "colCUT_SIZE"
        Me.colCUT_SIZE.OptionsColumn.ReadOnly = True
        Me.colCUT_SIZE.Visible = True
        Me.colCUT_SIZE.VisibleIndex = 10
        Me.colCUT_SIZE.Width = 70
        '
        'colDELIVERY
        '
        Me.colDELIVERY.AppearanceCell.Options.UseTextOptions = True
        Me.colDELIVERY.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colDELIVERY.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colDELIVERY.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDELIVERY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colDELIVERY.AppearanceHeader.Options.UseFont = True
        Me.colDELIVERY.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELIVERY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELIVERY.Caption = "DELIVERY"
        Me.colDELIVERY.FieldName = "DELIVERY"
        Me.colDELIVERY.MinWidth = 30
        Me.colDELIVERY.Name = "colDELIVERY"
        Me.colDELIVERY.OptionsColumn.ReadOnly = True
        Me.colDELIVERY.Visible = True
        Me.colDELIVERY.VisibleIndex = 11
        Me.colDELIVERY.Width = 65
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceCell.Options.UseTextOptions = True
        Me.colREMARK.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colREMARK.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colREMARK.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.MinWidth = 30
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.OptionsColumn.ReadOnly = True
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 12
        Me.colREMARK.Width = 80
        '
        'colPLAN_HOURS
        '
        Me.colPLAN_HOURS.AppearanceCell.Options.UseTextOptions = True
        Me.colPLAN_HOURS.AppearanceCell.TextOptions.Trimming = DevExpress.Utils.Trimming.Word
        Me.colPLAN_HOURS.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colPLAN_HOURS.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colPLAN_HOURS.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colPLAN_HOURS.AppearanceHeader.Options.UseFont = True
        Me.colPLAN_HOURS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLAN_HOURS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPLAN_HOURS.Caption = "PLAN HOURS"
        Me.colPLAN_HOURS.FieldName = "PLAN_HOURS"
        Me.colPLAN_HOURS.MinWidth = 30
        Me.colPLAN_HOURS.Name = "colPLAN_HOURS"
        Me.colPLAN_HOURS.OptionsColumn.ReadOnly = True
        Me.colPLAN_HOURS.Visible = True
        Me.colPLAN_HOURS.VisibleIndex = 13
        Me.colPLAN_HOURS.Width = 100
        '
        'colBookPlanNo
        '
        Me.colBookPlanNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colBookPlanNo.AppearanceHeader.Options.UseFont = True
        Me.colBookPlanNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colBookPlanNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBookPlanNo.Caption = "Book No"
        Me.colBookPlanNo.FieldName = "BOOK_PLAN_NO"
        Me.colBookPlanNo.MinWidth = 30
        Me.colBookPlanNo.Name = "colBookPlanNo"
        Me.colBookPlanNo.OptionsColumn.ReadOnly = True
        Me.colBookPlanNo.Visible = True
        Me.colBookPlanNo.VisibleIndex = 14
        Me.colBookPlanNo.Width = 80
        '
        'colBookJobNo
        '
        Me.colBookJobNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.colBookJobNo.AppearanceHeader.Options.UseFont = True
        Me.colBookJobNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colBookJobNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBookJobNo.Caption = "Book Job No"
        Me.colBookJobNo.FieldName = "BOOK_JOB_NO"
        Me.colBookJobNo.MinWidth = 30
        Me.colBookJobNo.Name = "colBookJobNo"
        Me.colBookJobNo.OptionsColumn.ReadOnly = True
        Me.colBookJobNo.Visible = True
        Me.colBookJobNo.VisibleIndex = 15
        '
        'colMAKER_CODE
        '
        Me.colMAKER_CODE.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAKER_CODE.AppearanceCell.Options.UseFont = True
        Me.colMAKER_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMAKER_CODE.AppearanceHeader.Options.UseFont = True
        Me.colMAKER_CODE.Caption = "MAKER"
        Me.colMAKER_CODE.FieldName = "MAKER_CODE"
        Me.colMAKER_CODE.Name = "colMAKER_CODE"
        Me.colMAKER_CODE.Visible = True
        Me.colMAKER_CODE.VisibleIndex = 5
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Controls.Add(Me.BtnView)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(985, 295)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(881, 295)
        Me.ReportViewerMini1.TabIndex = 0
        '
        'BtnView
        '
        Me.BtnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.Appearance.Options.UseFont = True
        Me.BtnView.Location = New System.Drawing.Point(887, 3)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(95, 41)
        Me.BtnView.TabIndex = 1
        Me.BtnView.Text = "VIEW REPORT"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.TbxNote)
        Me.GroupControl3.Controls.Add(Me.Label13)
        Me.GroupControl3.Controls.Add(Me.BtnUpdateRow)
        Me.GroupControl3.Controls.Add(Me.Label17)
        Me.GroupControl3.Controls.Add(Me.Label19)
        Me.GroupControl3.Controls.Add(Me.BtnDel)
        Me.GroupControl3.Controls.Add(Me.TbxTarget)
        Me.GroupControl3.Controls.Add(Me.TbxPlanHours)
        Me.GroupControl3.Controls.Add(Me.BtnAdd)
        Me.GroupControl3.Controls.Add(Me.TbxRemark)
        Me.GroupControl3.Controls.Add(Me.Label20)
        Me.GroupControl3.Controls.Add(Me.TbxShift)
        Me.GroupControl3.Controls.Add(Me.Label29)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 280)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(992, 77)
        Me.GroupControl3.TabIndex = 4
        Me.GroupControl3.Text = "Planning Detail"
        '
        'TbxNote
        '
        Me.TbxNote.EnterMoveNextControl = True
        Me.TbxNote.Location = New System.Drawing.Point(520, 24)
        Me.TbxNote.Name = "TbxNote"
        Me.TbxNote.Properties.ReadOnly = True
        Me.TbxNote.Size = New System.Drawing.Size(314, 45)
        Me.TbxNote.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(471, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 18)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "Note :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(854, 23)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRow.TabIndex = 5
        Me.BtnUpdateRow.Text = "Add"
        Me.BtnUpdateRow.Visible = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(230, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 17)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Target :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(22, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(78, 17)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "Plan Hours :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.BtnDel.Location = New System.Drawing.Point(946, 23)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 7
        Me.BtnDel.Text = "Del."
        Me.BtnDel.Visible = False
        '
        'TbxTarget
        '
        Me.TbxTarget.EnterMoveNextControl = True
        Me.TbxTarget.Location = New System.Drawing.Point(314, 49)
        Me.TbxTarget.Name = "TbxTarget"
        Me.TbxTarget.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxTarget.Properties.Appearance.Options.UseBackColor = True
        Me.TbxTarget.Properties.Mask.EditMask = "n"
        Me.TbxTarget.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTarget.Size = New System.Drawing.Size(104, 20)
        Me.TbxTarget.TabIndex = 3
        '
        'TbxPlanHours
        '
        Me.TbxPlanHours.EnterMoveNextControl = True
        Me.TbxPlanHours.Location = New System.Drawing.Point(106, 49)
        Me.TbxPlanHours.Name = "TbxPlanHours"
        Me.TbxPlanHours.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxPlanHours.Properties.Appearance.Options.UseBackColor = True
        Me.TbxPlanHours.Properties.Mask.EditMask = "n"
        Me.TbxPlanHours.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPlanHours.Size = New System.Drawing.Size(114, 20)
        Me.TbxPlanHours.TabIndex = 2
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = CType(resources.GetObject("BtnAdd.Image"), System.Drawing.Image)
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(900, 23)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 6
        Me.BtnAdd.Text = "Add"
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(106, 23)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxRemark.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemark.Size = New System.Drawing.Size(114, 20)
        Me.TbxRemark.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(34, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 16)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Remark :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxShift
        '
        Me.TbxShift.EnterMoveNextControl = True
        Me.TbxShift.Location = New System.Drawing.Point(314, 23)
        Me.TbxShift.Name = "TbxShift"
        Me.TbxShift.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxShift.Properties.Appearance.Options.UseBackColor = True
        Me.TbxShift.Properties.Mask.EditMask = "\p{Lu}"
        Me.TbxShift.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxShift.Size = New System.Drawing.Size(103, 20)
        Me.TbxShift.TabIndex = 1
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(260, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 19)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "Shift :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.btnClearBookPlan)
        Me.GroupControl1.Controls.Add(Me.Label21)
        Me.GroupControl1.Controls.Add(Me.Label18)
        Me.GroupControl1.Controls.Add(Me.BtnGenOrderSheetNo)
        Me.GroupControl1.Controls.Add(Me.TbxOrderSheetNoSpecial)
        Me.GroupControl1.Controls.Add(Me.TbxJobNoSpecial)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 224)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(992, 56)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Book Plan"
        '
        'btnClearBookPlan
        '
        Me.btnClearBookPlan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearBookPlan.Appearance.Options.UseTextOptions = True
        Me.btnClearBookPlan.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnClearBookPlan.Image = My.Resources.Resources.reload20
        Me.btnClearBookPlan.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnClearBookPlan.Location = New System.Drawing.Point(900, 23)
        Me.btnClearBookPlan.Name = "btnClearBookPlan"
        Me.btnClearBookPlan.Size = New System.Drawing.Size(40, 28)
        Me.btnClearBookPlan.TabIndex = 42
        Me.btnClearBookPlan.Text = "Add"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(247, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 15)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "Job No. :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(5, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 16)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Order Sheet No. :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnGenOrderSheetNo
        '
        Me.BtnGenOrderSheetNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGenOrderSheetNo.Appearance.Options.UseTextOptions = True
        Me.BtnGenOrderSheetNo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnGenOrderSheetNo.Image = My.Resources.Resources.Book_Job
        Me.BtnGenOrderSheetNo.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnGenOrderSheetNo.Location = New System.Drawing.Point(854, 23)
        Me.BtnGenOrderSheetNo.Name = "BtnGenOrderSheetNo"
        Me.BtnGenOrderSheetNo.Size = New System.Drawing.Size(40, 28)
        Me.BtnGenOrderSheetNo.TabIndex = 2
        Me.BtnGenOrderSheetNo.Text = "Add"
        '
        'TbxOrderSheetNoSpecial
        '
        Me.TbxOrderSheetNoSpecial.EnterMoveNextControl = True
        Me.TbxOrderSheetNoSpecial.Location = New System.Drawing.Point(106, 26)
        Me.TbxOrderSheetNoSpecial.Name = "TbxOrderSheetNoSpecial"
        Me.TbxOrderSheetNoSpecial.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxOrderSheetNoSpecial.Properties.Appearance.Options.UseBackColor = True
        Me.TbxOrderSheetNoSpecial.Properties.ReadOnly = True
        Me.TbxOrderSheetNoSpecial.Size = New System.Drawing.Size(114, 20)
        Me.TbxOrderSheetNoSpecial.TabIndex = 0
        '
        'TbxJobNoSpecial
        '
        Me.TbxJobNoSpecial.EnterMoveNextControl = True
        Me.TbxJobNoSpecial.Location = New System.Drawing.Point(314, 26)
        Me.TbxJobNoSpecial.Name = "TbxJobNoSpecial"
        Me.TbxJobNoSpecial.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TbxJobNoSpecial.Properties.Appearance.Options.UseBackColor = True
        Me.TbxJobNoSpecial.Properties.Mask.EditMask = "\p{Lu}"
        Me.TbxJobNoSpecial.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxJobNoSpecial.Properties.ReadOnly = True
        Me.TbxJobNoSpecial.Size = New System.Drawing.Size(103, 20)
        Me.TbxJobNoSpecial.TabIndex = 1
        '
        'CS_PLAN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PopupContainerControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CS_PLAN"
        Me.Text = "CS_PLAN"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.PopupSearchSMTL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl2.ResumeLayout(False)
        CType(Me.CboSearchMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSearchSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboProcess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxToDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Detail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPoNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPalleteNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.CboPDIncharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboShift.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCutMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPlanDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.TbxNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTarget.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPlanHours.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxShift.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.TbxOrderSheetNoSpecial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobNoSpecial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
