Partial Class CSCTR_S
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSCTR_S))
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxTopEnd = New DevExpress.XtraEditors.TextEdit
        Me.CboMCCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TbxCutDate = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxMatSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxCuttingNo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TbxUseQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxScrap = New DevExpress.XtraEditors.TextEdit
        Me.TbxUseWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxCutPO = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GTbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.GTbxPackNo = New DevExpress.XtraEditors.TextEdit
        Me.BtnUpdateRow = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable_Packing = New System.Data.DataTable
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn34 = New System.Data.DataColumn
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataTable_Defect = New System.Data.DataTable
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPackNo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMatSpec = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ColMatCode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSize = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colOD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPartCode = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSub = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResSubCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSTArea = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GTbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxSTArea = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.GChkSub = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxID = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOD = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxPartCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxSize = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxMatCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxWt = New DevExpress.XtraEditors.TextEdit
        Me.GTbxQty = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GTbxMatSpecD = New DevExpress.XtraEditors.TextEdit
        Me.GTbxPackNoD = New DevExpress.XtraEditors.TextEdit
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colItemD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPackNoD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMatSpecD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMatCodeD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSizeD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colODD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIDD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPartCodeD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSubd = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepSubD = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colQTYD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWTD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colStAreaD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRemarkD = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnUpdateRowDefect = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDelDefect = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAddDefect = New DevExpress.XtraEditors.SimpleButton
        Me.GTbxRemarkD = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxStAreaD = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.GChkSubD = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxIDD = New DevExpress.XtraEditors.TextEdit
        Me.GTbxODD = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.GTbxPartCodeD = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxSizeD = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxMatCodeD = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GTbxWtD = New DevExpress.XtraEditors.TextEdit
        Me.GTbxQtyD = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.TbxTopEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboMCCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCuttingNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCutPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GTbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPackNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResSubCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSTArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GChkSub.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GTbxMatSpecD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPackNoD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepSubD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxRemarkD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxStAreaD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GChkSubD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxIDD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxODD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPartCodeD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSizeD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatCodeD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWtD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQtyD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(CSCTR_S)   CUTTING ORDER RESULT SPECIAL"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.Label4)
        Me.GroupControl4.Controls.Add(Me.Label3)
        Me.GroupControl4.Controls.Add(Me.TbxTopEnd)
        Me.GroupControl4.Controls.Add(Me.CboMCCode)
        Me.GroupControl4.Controls.Add(Me.TbxCutDate)
        Me.GroupControl4.Controls.Add(Me.Label2)
        Me.GroupControl4.Controls.Add(Me.TbxMatSize)
        Me.GroupControl4.Controls.Add(Me.TbxOrderSheetNo)
        Me.GroupControl4.Controls.Add(Me.Label43)
        Me.GroupControl4.Controls.Add(Me.Label1)
        Me.GroupControl4.Controls.Add(Me.TbxMatSpec)
        Me.GroupControl4.Controls.Add(Me.Label42)
        Me.GroupControl4.Controls.Add(Me.Label13)
        Me.GroupControl4.Controls.Add(Me.TbxMatNo)
        Me.GroupControl4.Controls.Add(Me.TbxCuttingNo)
        Me.GroupControl4.Controls.Add(Me.Label15)
        Me.GroupControl4.Controls.Add(Me.Label17)
        Me.GroupControl4.Controls.Add(Me.Label60)
        Me.GroupControl4.Controls.Add(Me.Label41)
        Me.GroupControl4.Controls.Add(Me.Label40)
        Me.GroupControl4.Controls.Add(Me.TbxUseQty)
        Me.GroupControl4.Controls.Add(Me.TbxScrap)
        Me.GroupControl4.Controls.Add(Me.TbxUseWt)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainQty)
        Me.GroupControl4.Controls.Add(Me.TbxCutPO)
        Me.GroupControl4.Controls.Add(Me.TbxMatRemainWt)
        Me.GroupControl4.Controls.Add(Me.Label18)
        Me.GroupControl4.Controls.Add(Me.Label59)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 56)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(991, 101)
        Me.GroupControl4.TabIndex = 3
        Me.GroupControl4.Text = "Material Detail"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(430, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 16)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "MC Code :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(787, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 17)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Top End :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTopEnd
        '
        Me.TbxTopEnd.EnterMoveNextControl = True
        Me.TbxTopEnd.Location = New System.Drawing.Point(852, 75)
        Me.TbxTopEnd.Name = "TbxTopEnd"
        Me.TbxTopEnd.Size = New System.Drawing.Size(103, 20)
        Me.TbxTopEnd.TabIndex = 13
        '
        'CboMCCode
        '
        Me.CboMCCode.EnterMoveNextControl = True
        Me.CboMCCode.Location = New System.Drawing.Point(493, 72)
        Me.CboMCCode.Name = "CboMCCode"
        Me.CboMCCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboMCCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboMCCode.Size = New System.Drawing.Size(103, 20)
        Me.CboMCCode.TabIndex = 11
        '
        'TbxCutDate
        '
        Me.TbxCutDate.EnterMoveNextControl = True
        Me.TbxCutDate.Location = New System.Drawing.Point(98, 72)
        Me.TbxCutDate.Name = "TbxCutDate"
        Me.TbxCutDate.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TbxCutDate.Properties.Appearance.Options.UseBackColor = True
        Me.TbxCutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxCutDate.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(26, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 17)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Cut Date :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSize
        '
        Me.TbxMatSize.Enabled = False
        Me.TbxMatSize.Location = New System.Drawing.Point(493, 23)
        Me.TbxMatSize.Name = "TbxMatSize"
        Me.TbxMatSize.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TbxMatSize.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSize.Properties.ReadOnly = True
        Me.TbxMatSize.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatSize.TabIndex = 4
        Me.TbxMatSize.TabStop = False
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(318, 47)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOrderSheetNo.Properties.Appearance.Options.UseFont = True
        Me.TbxOrderSheetNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxOrderSheetNo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxOrderSheetNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(106, 20)
        Me.TbxOrderSheetNo.TabIndex = 6
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(444, 25)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 16)
        Me.Label43.TabIndex = 22
        Me.Label43.Text = "Size :"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(220, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Order Sheet No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Enabled = False
        Me.TbxMatSpec.Location = New System.Drawing.Point(318, 22)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.TbxMatSpec.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(106, 20)
        Me.TbxMatSpec.TabIndex = 3
        Me.TbxMatSpec.TabStop = False
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(269, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 16)
        Me.Label42.TabIndex = 21
        Me.Label42.Text = "Spec :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(611, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 17)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Scrap :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatNo
        '
        Me.TbxMatNo.EnterMoveNextControl = True
        Me.TbxMatNo.Location = New System.Drawing.Point(98, 23)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxMatNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMatNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxMatNo.Properties.Appearance.Options.UseFont = True
        Me.TbxMatNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxMatNo.Properties.Mask.EditMask = "CSN\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxMatNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 0
        '
        'TbxCuttingNo
        '
        Me.TbxCuttingNo.EnterMoveNextControl = True
        Me.TbxCuttingNo.Location = New System.Drawing.Point(98, 48)
        Me.TbxCuttingNo.Name = "TbxCuttingNo"
        Me.TbxCuttingNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxCuttingNo.Properties.Appearance.Options.UseFont = True
        Me.TbxCuttingNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxCuttingNo.Properties.Mask.EditMask = "(CSN|BOI)\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxCuttingNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCuttingNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCuttingNo.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(241, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 17)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Cut PO :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(618, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 17)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Use Qty :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(599, 27)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(71, 17)
        Me.Label60.TabIndex = 24
        Me.Label60.Text = "Remain Qty :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(26, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(66, 16)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Cutting No. :"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label40.Location = New System.Drawing.Point(29, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 16)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Mat No. :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUseQty
        '
        Me.TbxUseQty.EnterMoveNextControl = True
        Me.TbxUseQty.Location = New System.Drawing.Point(676, 49)
        Me.TbxUseQty.Name = "TbxUseQty"
        Me.TbxUseQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseQty.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseQty.Properties.Mask.EditMask = "d"
        Me.TbxUseQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxUseQty.Size = New System.Drawing.Size(103, 20)
        Me.TbxUseQty.TabIndex = 7
        '
        'TbxScrap
        '
        Me.TbxScrap.EnterMoveNextControl = True
        Me.TbxScrap.Location = New System.Drawing.Point(676, 74)
        Me.TbxScrap.Name = "TbxScrap"
        Me.TbxScrap.Size = New System.Drawing.Size(103, 20)
        Me.TbxScrap.TabIndex = 12
        '
        'TbxUseWt
        '
        Me.TbxUseWt.EnterMoveNextControl = True
        Me.TbxUseWt.Location = New System.Drawing.Point(852, 50)
        Me.TbxUseWt.Name = "TbxUseWt"
        Me.TbxUseWt.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TbxUseWt.Properties.Appearance.Options.UseBackColor = True
        Me.TbxUseWt.Size = New System.Drawing.Size(103, 20)
        Me.TbxUseWt.TabIndex = 8
        '
        'TbxMatRemainQty
        '
        Me.TbxMatRemainQty.Enabled = False
        Me.TbxMatRemainQty.Location = New System.Drawing.Point(676, 23)
        Me.TbxMatRemainQty.Name = "TbxMatRemainQty"
        Me.TbxMatRemainQty.Properties.ReadOnly = True
        Me.TbxMatRemainQty.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatRemainQty.TabIndex = 1
        Me.TbxMatRemainQty.TabStop = False
        '
        'TbxCutPO
        '
        Me.TbxCutPO.EnterMoveNextControl = True
        Me.TbxCutPO.Location = New System.Drawing.Point(318, 72)
        Me.TbxCutPO.Name = "TbxCutPO"
        Me.TbxCutPO.Size = New System.Drawing.Size(106, 20)
        Me.TbxCutPO.TabIndex = 10
        '
        'TbxMatRemainWt
        '
        Me.TbxMatRemainWt.Enabled = False
        Me.TbxMatRemainWt.Location = New System.Drawing.Point(852, 24)
        Me.TbxMatRemainWt.Name = "TbxMatRemainWt"
        Me.TbxMatRemainWt.Properties.ReadOnly = True
        Me.TbxMatRemainWt.Size = New System.Drawing.Size(103, 20)
        Me.TbxMatRemainWt.TabIndex = 2
        Me.TbxMatRemainWt.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(794, 51)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Use Wt :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(780, 26)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(66, 16)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "Remain Wt :"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 166)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1006, 501)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GTbxMatSpec)
        Me.XtraTabPage1.Controls.Add(Me.GTbxPackNo)
        Me.XtraTabPage1.Controls.Add(Me.BtnUpdateRow)
        Me.XtraTabPage1.Controls.Add(Me.BtnDel)
        Me.XtraTabPage1.Controls.Add(Me.BtnAdd)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.GTbxRemark)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.GTbxSTArea)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.GChkSub)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.GTbxID)
        Me.XtraTabPage1.Controls.Add(Me.GTbxOD)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.GTbxPartCode)
        Me.XtraTabPage1.Controls.Add(Me.GTbxSize)
        Me.XtraTabPage1.Controls.Add(Me.GTbxMatCode)
        Me.XtraTabPage1.Controls.Add(Me.GTbxWt)
        Me.XtraTabPage1.Controls.Add(Me.GTbxQty)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 470)
        Me.XtraTabPage1.Text = "Finish Goods"
        '
        'GTbxMatSpec
        '
        Me.GTbxMatSpec.Enabled = False
        Me.GTbxMatSpec.Location = New System.Drawing.Point(164, 22)
        Me.GTbxMatSpec.Name = "GTbxMatSpec"
        Me.GTbxMatSpec.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GTbxMatSpec.Properties.Appearance.Options.UseBackColor = True
        Me.GTbxMatSpec.Properties.ReadOnly = True
        Me.GTbxMatSpec.Size = New System.Drawing.Size(108, 20)
        Me.GTbxMatSpec.TabIndex = 49
        Me.GTbxMatSpec.TabStop = False
        '
        'GTbxPackNo
        '
        Me.GTbxPackNo.EnterMoveNextControl = True
        Me.GTbxPackNo.Location = New System.Drawing.Point(50, 22)
        Me.GTbxPackNo.Name = "GTbxPackNo"
        Me.GTbxPackNo.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxPackNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GTbxPackNo.Size = New System.Drawing.Size(115, 20)
        Me.GTbxPackNo.TabIndex = 0
        '
        'BtnUpdateRow
        '
        Me.BtnUpdateRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRow.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRow.Image = Global.FenvoRix.My.Resources.Resources.button_ok20
        Me.BtnUpdateRow.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRow.Location = New System.Drawing.Point(858, 49)
        Me.BtnUpdateRow.Name = "BtnUpdateRow"
        Me.BtnUpdateRow.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRow.TabIndex = 12
        Me.BtnUpdateRow.Text = "Add"
        Me.BtnUpdateRow.Visible = False
        '
        'BtnDel
        '
        Me.BtnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnDel.Location = New System.Drawing.Point(950, 49)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 14
        Me.BtnDel.Text = "Del."
        Me.BtnDel.Visible = False
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = CType(resources.GetObject("BtnAdd.Image"), System.Drawing.Image)
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(904, 49)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 13
        Me.BtnAdd.Text = "Add"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "PACKING"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(8, 95)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResSubCheck})
        Me.GridControl1.Size = New System.Drawing.Size(981, 373)
        Me.GridControl1.TabIndex = 15
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable_Packing, Me.DataTable_Defect})
        '
        'DataTable_Packing
        '
        Me.DataTable_Packing.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn34, Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn10, Me.DataColumn15, Me.DataColumn16})
        Me.DataTable_Packing.TableName = "PACKING"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "ITEM"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PACK_NO"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "MAT_SPEC"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "MAT_CODE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "SIZE"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "PART_CODE"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "OD"
        Me.DataColumn1.DataType = GetType(Integer)
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ID"
        Me.DataColumn2.DataType = GetType(Integer)
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "SUB"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "QTY"
        Me.DataColumn4.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ST_AREA"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "REMARK"
        '
        'DataTable_Defect
        '
        Me.DataTable_Defect.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn13, Me.DataColumn14, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn11, Me.DataColumn12, Me.DataColumn20})
        Me.DataTable_Defect.TableName = "DEFECT"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ITEM"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "PACK_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_SPEC"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "MAT_CODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "SIZE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "PART_CODE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "OD"
        Me.DataColumn14.DataType = GetType(UInteger)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "ID"
        Me.DataColumn17.DataType = GetType(Integer)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "SUB"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "QTY"
        Me.DataColumn19.DataType = GetType(Integer)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "WT"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "ST_AREA"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "REMARK"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 22
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.colPackNo, Me.colMatSpec, Me.ColMatCode, Me.colSize, Me.colOD, Me.colID, Me.colPartCode, Me.colSub, Me.colQTY, Me.colWT, Me.colSTArea, Me.colRemark})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.DarkSeaGreen
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "*"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colitem
        '
        Me.colitem.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colitem.AppearanceHeader.Options.UseFont = True
        Me.colitem.AppearanceHeader.Options.UseTextOptions = True
        Me.colitem.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colitem.Caption = "No."
        Me.colitem.FieldName = "ITEM"
        Me.colitem.Name = "colitem"
        Me.colitem.Visible = True
        Me.colitem.VisibleIndex = 0
        Me.colitem.Width = 40
        '
        'colPackNo
        '
        Me.colPackNo.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPackNo.AppearanceHeader.Options.UseFont = True
        Me.colPackNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colPackNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPackNo.Caption = "PACK NO"
        Me.colPackNo.FieldName = "PACK_NO"
        Me.colPackNo.Name = "colPackNo"
        Me.colPackNo.Visible = True
        Me.colPackNo.VisibleIndex = 1
        Me.colPackNo.Width = 109
        '
        'colMatSpec
        '
        Me.colMatSpec.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMatSpec.AppearanceHeader.Options.UseFont = True
        Me.colMatSpec.AppearanceHeader.Options.UseTextOptions = True
        Me.colMatSpec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMatSpec.Caption = "MAT SPEC"
        Me.colMatSpec.FieldName = "MAT_SPEC"
        Me.colMatSpec.Name = "colMatSpec"
        Me.colMatSpec.Visible = True
        Me.colMatSpec.VisibleIndex = 2
        Me.colMatSpec.Width = 109
        '
        'ColMatCode
        '
        Me.ColMatCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColMatCode.AppearanceHeader.Options.UseFont = True
        Me.ColMatCode.AppearanceHeader.Options.UseTextOptions = True
        Me.ColMatCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColMatCode.Caption = "MAT CODE"
        Me.ColMatCode.FieldName = "MAT_CODE"
        Me.ColMatCode.Name = "ColMatCode"
        Me.ColMatCode.Visible = True
        Me.ColMatCode.VisibleIndex = 3
        Me.ColMatCode.Width = 106
        '
        'colSize
        '
        Me.colSize.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSize.AppearanceHeader.Options.UseFont = True
        Me.colSize.AppearanceHeader.Options.UseTextOptions = True
        Me.colSize.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSize.Caption = "SIZE"
        Me.colSize.FieldName = "SIZE"
        Me.colSize.Name = "colSize"
        Me.colSize.Visible = True
        Me.colSize.VisibleIndex = 4
        Me.colSize.Width = 120
        '
        'colOD
        '
        Me.colOD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colOD.AppearanceHeader.Options.UseFont = True
        Me.colOD.AppearanceHeader.Options.UseTextOptions = True
        Me.colOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOD.Caption = "OD"
        Me.colOD.FieldName = "OD"
        Me.colOD.Name = "colOD"
        Me.colOD.Visible = True
        Me.colOD.VisibleIndex = 6
        Me.colOD.Width = 38
        '
        'colID
        '
        Me.colID.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colID.AppearanceHeader.Options.UseFont = True
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.Caption = "ID"
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 7
        Me.colID.Width = 36
        '
        'colPartCode
        '
        Me.colPartCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPartCode.AppearanceHeader.Options.UseFont = True
        Me.colPartCode.AppearanceHeader.Options.UseTextOptions = True
        Me.colPartCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPartCode.Caption = "PART CODE"
        Me.colPartCode.FieldName = "PART_CODE"
        Me.colPartCode.Name = "colPartCode"
        Me.colPartCode.Visible = True
        Me.colPartCode.VisibleIndex = 5
        Me.colPartCode.Width = 114
        '
        'colSub
        '
        Me.colSub.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSub.AppearanceHeader.Options.UseFont = True
        Me.colSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSub.Caption = "SUB"
        Me.colSub.ColumnEdit = Me.ResSubCheck
        Me.colSub.FieldName = "SUB"
        Me.colSub.Name = "colSub"
        Me.colSub.Visible = True
        Me.colSub.VisibleIndex = 8
        Me.colSub.Width = 29
        '
        'ResSubCheck
        '
        Me.ResSubCheck.AutoHeight = False
        Me.ResSubCheck.Name = "ResSubCheck"
        Me.ResSubCheck.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.ResSubCheck.ValueChecked = "*"
        Me.ResSubCheck.ValueUnchecked = Nothing
        '
        'colQTY
        '
        Me.colQTY.AppearanceCell.Options.UseTextOptions = True
        Me.colQTY.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.SummaryItem.FieldName = "QTY"
        Me.colQTY.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 9
        Me.colQTY.Width = 59
        '
        'colWT
        '
        Me.colWT.AppearanceCell.Options.UseTextOptions = True
        Me.colWT.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colWT.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWT.AppearanceHeader.Options.UseFont = True
        Me.colWT.AppearanceHeader.Options.UseTextOptions = True
        Me.colWT.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.SummaryItem.FieldName = "WT"
        Me.colWT.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 10
        Me.colWT.Width = 59
        '
        'colSTArea
        '
        Me.colSTArea.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSTArea.AppearanceHeader.Options.UseFont = True
        Me.colSTArea.AppearanceHeader.Options.UseTextOptions = True
        Me.colSTArea.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSTArea.Caption = "ST Area"
        Me.colSTArea.FieldName = "ST_AREA"
        Me.colSTArea.Name = "colSTArea"
        Me.colSTArea.Visible = True
        Me.colSTArea.VisibleIndex = 11
        Me.colSTArea.Width = 62
        '
        'colRemark
        '
        Me.colRemark.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRemark.AppearanceHeader.Options.UseFont = True
        Me.colRemark.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemark.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemark.Caption = "REMARK"
        Me.colRemark.FieldName = "REMARK"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Visible = True
        Me.colRemark.VisibleIndex = 12
        Me.colRemark.Width = 96
        '
        'GTbxRemark
        '
        Me.GTbxRemark.EnterMoveNextControl = True
        Me.GTbxRemark.Location = New System.Drawing.Point(890, 22)
        Me.GTbxRemark.Name = "GTbxRemark"
        Me.GTbxRemark.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxRemark.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GTbxRemark.Size = New System.Drawing.Size(99, 20)
        Me.GTbxRemark.TabIndex = 11
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl13.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseTextOptions = True
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl13.Location = New System.Drawing.Point(890, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(99, 20)
        Me.LabelControl13.TabIndex = 48
        Me.LabelControl13.Text = "Remark"
        '
        'GTbxSTArea
        '
        Me.GTbxSTArea.EnterMoveNextControl = True
        Me.GTbxSTArea.Location = New System.Drawing.Point(827, 22)
        Me.GTbxSTArea.Name = "GTbxSTArea"
        Me.GTbxSTArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxSTArea.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxSTArea.Size = New System.Drawing.Size(64, 20)
        Me.GTbxSTArea.TabIndex = 10
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl12.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl12.Location = New System.Drawing.Point(827, 3)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(64, 20)
        Me.LabelControl12.TabIndex = 46
        Me.LabelControl12.Text = "ST Area"
        '
        'GChkSub
        '
        Me.GChkSub.Location = New System.Drawing.Point(688, 24)
        Me.GChkSub.Name = "GChkSub"
        Me.GChkSub.Properties.Caption = ""
        Me.GChkSub.Size = New System.Drawing.Size(19, 19)
        Me.GChkSub.TabIndex = 7
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl11.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl11.Location = New System.Drawing.Point(682, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(30, 20)
        Me.LabelControl11.TabIndex = 43
        Me.LabelControl11.Text = "Sub"
        '
        'GTbxID
        '
        Me.GTbxID.EnterMoveNextControl = True
        Me.GTbxID.Location = New System.Drawing.Point(645, 22)
        Me.GTbxID.Name = "GTbxID"
        Me.GTbxID.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxID.Properties.Mask.EditMask = "n"
        Me.GTbxID.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxID.Size = New System.Drawing.Size(38, 20)
        Me.GTbxID.TabIndex = 6
        '
        'GTbxOD
        '
        Me.GTbxOD.EnterMoveNextControl = True
        Me.GTbxOD.Location = New System.Drawing.Point(608, 22)
        Me.GTbxOD.Name = "GTbxOD"
        Me.GTbxOD.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxOD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxOD.Properties.Mask.EditMask = "n0"
        Me.GTbxOD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxOD.Size = New System.Drawing.Size(38, 20)
        Me.GTbxOD.TabIndex = 5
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
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl6.Location = New System.Drawing.Point(645, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(38, 20)
        Me.LabelControl6.TabIndex = 41
        Me.LabelControl6.Text = "ID"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl10.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl10.Location = New System.Drawing.Point(608, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(38, 20)
        Me.LabelControl10.TabIndex = 42
        Me.LabelControl10.Text = "OD"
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
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl5.Location = New System.Drawing.Point(164, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(108, 20)
        Me.LabelControl5.TabIndex = 38
        Me.LabelControl5.Text = "Mat Spec"
        '
        'GTbxPartCode
        '
        Me.GTbxPartCode.EnterMoveNextControl = True
        Me.GTbxPartCode.Location = New System.Drawing.Point(497, 22)
        Me.GTbxPartCode.Name = "GTbxPartCode"
        Me.GTbxPartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxPartCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxPartCode.Size = New System.Drawing.Size(112, 20)
        Me.GTbxPartCode.TabIndex = 4
        '
        'GTbxSize
        '
        Me.GTbxSize.EnterMoveNextControl = True
        Me.GTbxSize.Location = New System.Drawing.Point(376, 22)
        Me.GTbxSize.Name = "GTbxSize"
        Me.GTbxSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxSize.Size = New System.Drawing.Size(122, 20)
        Me.GTbxSize.TabIndex = 3
        '
        'GTbxMatCode
        '
        Me.GTbxMatCode.EnterMoveNextControl = True
        Me.GTbxMatCode.Location = New System.Drawing.Point(271, 22)
        Me.GTbxMatCode.Name = "GTbxMatCode"
        Me.GTbxMatCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxMatCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxMatCode.Size = New System.Drawing.Size(106, 20)
        Me.GTbxMatCode.TabIndex = 2
        '
        'GTbxWt
        '
        Me.GTbxWt.EnterMoveNextControl = True
        Me.GTbxWt.Location = New System.Drawing.Point(769, 22)
        Me.GTbxWt.Name = "GTbxWt"
        Me.GTbxWt.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxWt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxWt.Properties.Mask.EditMask = "n"
        Me.GTbxWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxWt.Size = New System.Drawing.Size(59, 20)
        Me.GTbxWt.TabIndex = 9
        '
        'GTbxQty
        '
        Me.GTbxQty.EnterMoveNextControl = True
        Me.GTbxQty.Location = New System.Drawing.Point(711, 22)
        Me.GTbxQty.Name = "GTbxQty"
        Me.GTbxQty.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxQty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxQty.Properties.Mask.EditMask = "n0"
        Me.GTbxQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxQty.Size = New System.Drawing.Size(59, 20)
        Me.GTbxQty.TabIndex = 8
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
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl9.Location = New System.Drawing.Point(769, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(59, 20)
        Me.LabelControl9.TabIndex = 31
        Me.LabelControl9.Text = "Wt"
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
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl8.Location = New System.Drawing.Point(711, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(59, 20)
        Me.LabelControl8.TabIndex = 34
        Me.LabelControl8.Text = "Qty"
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
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl2.Location = New System.Drawing.Point(497, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(112, 20)
        Me.LabelControl2.TabIndex = 35
        Me.LabelControl2.Text = "Part Code"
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
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl4.Location = New System.Drawing.Point(376, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(122, 20)
        Me.LabelControl4.TabIndex = 36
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
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl7.Location = New System.Drawing.Point(271, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl7.TabIndex = 33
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
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl3.Location = New System.Drawing.Point(50, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(115, 20)
        Me.LabelControl3.TabIndex = 32
        Me.LabelControl3.Text = "Pack No"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GTbxMatSpecD)
        Me.XtraTabPage3.Controls.Add(Me.GTbxPackNoD)
        Me.XtraTabPage3.Controls.Add(Me.GridControl2)
        Me.XtraTabPage3.Controls.Add(Me.BtnUpdateRowDefect)
        Me.XtraTabPage3.Controls.Add(Me.BtnDelDefect)
        Me.XtraTabPage3.Controls.Add(Me.BtnAddDefect)
        Me.XtraTabPage3.Controls.Add(Me.GTbxRemarkD)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage3.Controls.Add(Me.GTbxStAreaD)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage3.Controls.Add(Me.GChkSubD)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage3.Controls.Add(Me.GTbxIDD)
        Me.XtraTabPage3.Controls.Add(Me.GTbxODD)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage3.Controls.Add(Me.GTbxPartCodeD)
        Me.XtraTabPage3.Controls.Add(Me.GTbxSizeD)
        Me.XtraTabPage3.Controls.Add(Me.GTbxMatCodeD)
        Me.XtraTabPage3.Controls.Add(Me.GTbxWtD)
        Me.XtraTabPage3.Controls.Add(Me.GTbxQtyD)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(997, 470)
        Me.XtraTabPage3.Text = "Defect"
        '
        'GTbxMatSpecD
        '
        Me.GTbxMatSpecD.Enabled = False
        Me.GTbxMatSpecD.Location = New System.Drawing.Point(164, 22)
        Me.GTbxMatSpecD.Name = "GTbxMatSpecD"
        Me.GTbxMatSpecD.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GTbxMatSpecD.Properties.Appearance.Options.UseBackColor = True
        Me.GTbxMatSpecD.Properties.ReadOnly = True
        Me.GTbxMatSpecD.Size = New System.Drawing.Size(108, 20)
        Me.GTbxMatSpecD.TabIndex = 77
        Me.GTbxMatSpecD.TabStop = False
        '
        'GTbxPackNoD
        '
        Me.GTbxPackNoD.EnterMoveNextControl = True
        Me.GTbxPackNoD.Location = New System.Drawing.Point(50, 22)
        Me.GTbxPackNoD.Name = "GTbxPackNoD"
        Me.GTbxPackNoD.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxPackNoD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GTbxPackNoD.Size = New System.Drawing.Size(115, 20)
        Me.GTbxPackNoD.TabIndex = 16
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "DEFECT"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(8, 95)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepSubD})
        Me.GridControl2.Size = New System.Drawing.Size(981, 372)
        Me.GridControl2.TabIndex = 31
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.ColumnPanelRowHeight = 22
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemD, Me.colPackNoD, Me.colMatSpecD, Me.colMatCodeD, Me.colSizeD, Me.colODD, Me.colIDD, Me.colPartCodeD, Me.colSubd, Me.colQTYD, Me.colWTD, Me.colStAreaD, Me.colRemarkD})
        StyleFormatCondition2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.DarkSeaGreen
        StyleFormatCondition2.Appearance.Options.UseFont = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "*"
        Me.GridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsCustomization.AllowFilter = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        '
        'colItemD
        '
        Me.colItemD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colItemD.AppearanceHeader.Options.UseFont = True
        Me.colItemD.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemD.Caption = "No."
        Me.colItemD.FieldName = "ITEM"
        Me.colItemD.Name = "colItemD"
        Me.colItemD.Visible = True
        Me.colItemD.VisibleIndex = 0
        Me.colItemD.Width = 40
        '
        'colPackNoD
        '
        Me.colPackNoD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPackNoD.AppearanceHeader.Options.UseFont = True
        Me.colPackNoD.AppearanceHeader.Options.UseTextOptions = True
        Me.colPackNoD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPackNoD.Caption = "PACK NO"
        Me.colPackNoD.FieldName = "PACK_NO"
        Me.colPackNoD.Name = "colPackNoD"
        Me.colPackNoD.Visible = True
        Me.colPackNoD.VisibleIndex = 1
        Me.colPackNoD.Width = 109
        '
        'colMatSpecD
        '
        Me.colMatSpecD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMatSpecD.AppearanceHeader.Options.UseFont = True
        Me.colMatSpecD.AppearanceHeader.Options.UseTextOptions = True
        Me.colMatSpecD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMatSpecD.Caption = "MAT SPEC"
        Me.colMatSpecD.FieldName = "MAT_SPEC"
        Me.colMatSpecD.Name = "colMatSpecD"
        Me.colMatSpecD.Visible = True
        Me.colMatSpecD.VisibleIndex = 2
        Me.colMatSpecD.Width = 109
        '
        'colMatCodeD
        '
        Me.colMatCodeD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colMatCodeD.AppearanceHeader.Options.UseFont = True
        Me.colMatCodeD.AppearanceHeader.Options.UseTextOptions = True
        Me.colMatCodeD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMatCodeD.Caption = "MAT CODE"
        Me.colMatCodeD.FieldName = "MAT_CODE"
        Me.colMatCodeD.Name = "colMatCodeD"
        Me.colMatCodeD.Visible = True
        Me.colMatCodeD.VisibleIndex = 3
        Me.colMatCodeD.Width = 106
        '
        'colSizeD
        '
        Me.colSizeD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSizeD.AppearanceHeader.Options.UseFont = True
        Me.colSizeD.AppearanceHeader.Options.UseTextOptions = True
        Me.colSizeD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSizeD.Caption = "SIZE"
        Me.colSizeD.FieldName = "SIZE"
        Me.colSizeD.Name = "colSizeD"
        Me.colSizeD.Visible = True
        Me.colSizeD.VisibleIndex = 4
        Me.colSizeD.Width = 120
        '
        'colODD
        '
        Me.colODD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colODD.AppearanceHeader.Options.UseFont = True
        Me.colODD.AppearanceHeader.Options.UseTextOptions = True
        Me.colODD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colODD.Caption = "OD"
        Me.colODD.FieldName = "OD"
        Me.colODD.Name = "colODD"
        Me.colODD.Visible = True
        Me.colODD.VisibleIndex = 6
        Me.colODD.Width = 38
        '
        'colIDD
        '
        Me.colIDD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colIDD.AppearanceHeader.Options.UseFont = True
        Me.colIDD.AppearanceHeader.Options.UseTextOptions = True
        Me.colIDD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colIDD.Caption = "ID"
        Me.colIDD.FieldName = "ID"
        Me.colIDD.Name = "colIDD"
        Me.colIDD.Visible = True
        Me.colIDD.VisibleIndex = 7
        Me.colIDD.Width = 36
        '
        'colPartCodeD
        '
        Me.colPartCodeD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPartCodeD.AppearanceHeader.Options.UseFont = True
        Me.colPartCodeD.AppearanceHeader.Options.UseTextOptions = True
        Me.colPartCodeD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPartCodeD.Caption = "PART CODE"
        Me.colPartCodeD.FieldName = "PART_CODE"
        Me.colPartCodeD.Name = "colPartCodeD"
        Me.colPartCodeD.Visible = True
        Me.colPartCodeD.VisibleIndex = 5
        Me.colPartCodeD.Width = 114
        '
        'colSubd
        '
        Me.colSubd.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSubd.AppearanceHeader.Options.UseFont = True
        Me.colSubd.AppearanceHeader.Options.UseTextOptions = True
        Me.colSubd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSubd.Caption = "SUB"
        Me.colSubd.ColumnEdit = Me.RepSubD
        Me.colSubd.FieldName = "SUB"
        Me.colSubd.Name = "colSubd"
        Me.colSubd.Visible = True
        Me.colSubd.VisibleIndex = 8
        Me.colSubd.Width = 29
        '
        'RepSubD
        '
        Me.RepSubD.AutoHeight = False
        Me.RepSubD.Name = "RepSubD"
        Me.RepSubD.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepSubD.ValueChecked = "*"
        Me.RepSubD.ValueUnchecked = Nothing
        '
        'colQTYD
        '
        Me.colQTYD.AppearanceCell.Options.UseTextOptions = True
        Me.colQTYD.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colQTYD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colQTYD.AppearanceHeader.Options.UseFont = True
        Me.colQTYD.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTYD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTYD.Caption = "QTY"
        Me.colQTYD.FieldName = "QTY"
        Me.colQTYD.Name = "colQTYD"
        Me.colQTYD.SummaryItem.FieldName = "QTY"
        Me.colQTYD.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colQTYD.Visible = True
        Me.colQTYD.VisibleIndex = 9
        Me.colQTYD.Width = 59
        '
        'colWTD
        '
        Me.colWTD.AppearanceCell.Options.UseTextOptions = True
        Me.colWTD.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colWTD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWTD.AppearanceHeader.Options.UseFont = True
        Me.colWTD.AppearanceHeader.Options.UseTextOptions = True
        Me.colWTD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colWTD.Caption = "WT"
        Me.colWTD.FieldName = "WT"
        Me.colWTD.Name = "colWTD"
        Me.colWTD.SummaryItem.FieldName = "WT"
        Me.colWTD.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colWTD.Visible = True
        Me.colWTD.VisibleIndex = 10
        Me.colWTD.Width = 59
        '
        'colStAreaD
        '
        Me.colStAreaD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colStAreaD.AppearanceHeader.Options.UseFont = True
        Me.colStAreaD.AppearanceHeader.Options.UseTextOptions = True
        Me.colStAreaD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStAreaD.Caption = "ST Area"
        Me.colStAreaD.FieldName = "ST_AREA"
        Me.colStAreaD.Name = "colStAreaD"
        Me.colStAreaD.Visible = True
        Me.colStAreaD.VisibleIndex = 11
        Me.colStAreaD.Width = 62
        '
        'colRemarkD
        '
        Me.colRemarkD.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colRemarkD.AppearanceHeader.Options.UseFont = True
        Me.colRemarkD.AppearanceHeader.Options.UseTextOptions = True
        Me.colRemarkD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRemarkD.Caption = "REMARK"
        Me.colRemarkD.FieldName = "REMARK"
        Me.colRemarkD.Name = "colRemarkD"
        Me.colRemarkD.Visible = True
        Me.colRemarkD.VisibleIndex = 12
        Me.colRemarkD.Width = 96
        '
        'BtnUpdateRowDefect
        '
        Me.BtnUpdateRowDefect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnUpdateRowDefect.Appearance.Options.UseTextOptions = True
        Me.BtnUpdateRowDefect.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnUpdateRowDefect.Image = Global.FenvoRix.My.Resources.Resources.button_ok20
        Me.BtnUpdateRowDefect.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnUpdateRowDefect.Location = New System.Drawing.Point(858, 49)
        Me.BtnUpdateRowDefect.Name = "BtnUpdateRowDefect"
        Me.BtnUpdateRowDefect.Size = New System.Drawing.Size(40, 40)
        Me.BtnUpdateRowDefect.TabIndex = 28
        Me.BtnUpdateRowDefect.Text = "Add"
        Me.BtnUpdateRowDefect.Visible = False
        '
        'BtnDelDefect
        '
        Me.BtnDelDefect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelDefect.Image = CType(resources.GetObject("BtnDelDefect.Image"), System.Drawing.Image)
        Me.BtnDelDefect.ImageAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnDelDefect.Location = New System.Drawing.Point(950, 49)
        Me.BtnDelDefect.Name = "BtnDelDefect"
        Me.BtnDelDefect.Size = New System.Drawing.Size(40, 40)
        Me.BtnDelDefect.TabIndex = 30
        Me.BtnDelDefect.Text = "Del."
        Me.BtnDelDefect.Visible = False
        '
        'BtnAddDefect
        '
        Me.BtnAddDefect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAddDefect.Appearance.Options.UseTextOptions = True
        Me.BtnAddDefect.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAddDefect.Image = CType(resources.GetObject("BtnAddDefect.Image"), System.Drawing.Image)
        Me.BtnAddDefect.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAddDefect.Location = New System.Drawing.Point(904, 49)
        Me.BtnAddDefect.Name = "BtnAddDefect"
        Me.BtnAddDefect.Size = New System.Drawing.Size(40, 40)
        Me.BtnAddDefect.TabIndex = 29
        Me.BtnAddDefect.Text = "Add"
        '
        'GTbxRemarkD
        '
        Me.GTbxRemarkD.EnterMoveNextControl = True
        Me.GTbxRemarkD.Location = New System.Drawing.Point(890, 22)
        Me.GTbxRemarkD.Name = "GTbxRemarkD"
        Me.GTbxRemarkD.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxRemarkD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GTbxRemarkD.Size = New System.Drawing.Size(99, 20)
        Me.GTbxRemarkD.TabIndex = 27
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl14.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseBackColor = True
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseTextOptions = True
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl14.Location = New System.Drawing.Point(890, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(99, 20)
        Me.LabelControl14.TabIndex = 76
        Me.LabelControl14.Text = "Remark"
        '
        'GTbxStAreaD
        '
        Me.GTbxStAreaD.EnterMoveNextControl = True
        Me.GTbxStAreaD.Location = New System.Drawing.Point(827, 22)
        Me.GTbxStAreaD.Name = "GTbxStAreaD"
        Me.GTbxStAreaD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxStAreaD.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxStAreaD.Size = New System.Drawing.Size(64, 20)
        Me.GTbxStAreaD.TabIndex = 26
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl15.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseBackColor = True
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseTextOptions = True
        Me.LabelControl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl15.Location = New System.Drawing.Point(827, 3)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(64, 20)
        Me.LabelControl15.TabIndex = 74
        Me.LabelControl15.Text = "ST Area"
        '
        'GChkSubD
        '
        Me.GChkSubD.Location = New System.Drawing.Point(688, 23)
        Me.GChkSubD.Name = "GChkSubD"
        Me.GChkSubD.Properties.Caption = ""
        Me.GChkSubD.Size = New System.Drawing.Size(19, 19)
        Me.GChkSubD.TabIndex = 23
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl16.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseBackColor = True
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseTextOptions = True
        Me.LabelControl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl16.Location = New System.Drawing.Point(682, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(30, 20)
        Me.LabelControl16.TabIndex = 71
        Me.LabelControl16.Text = "Sub"
        '
        'GTbxIDD
        '
        Me.GTbxIDD.EnterMoveNextControl = True
        Me.GTbxIDD.Location = New System.Drawing.Point(645, 22)
        Me.GTbxIDD.Name = "GTbxIDD"
        Me.GTbxIDD.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxIDD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxIDD.Properties.Mask.EditMask = "n"
        Me.GTbxIDD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxIDD.Size = New System.Drawing.Size(38, 20)
        Me.GTbxIDD.TabIndex = 22
        '
        'GTbxODD
        '
        Me.GTbxODD.EnterMoveNextControl = True
        Me.GTbxODD.Location = New System.Drawing.Point(608, 22)
        Me.GTbxODD.Name = "GTbxODD"
        Me.GTbxODD.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxODD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxODD.Properties.Mask.EditMask = "n0"
        Me.GTbxODD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxODD.Size = New System.Drawing.Size(38, 20)
        Me.GTbxODD.TabIndex = 21
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl17.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseBackColor = True
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseTextOptions = True
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl17.Location = New System.Drawing.Point(645, 3)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(38, 20)
        Me.LabelControl17.TabIndex = 69
        Me.LabelControl17.Text = "ID"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl18.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseBackColor = True
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl18.Location = New System.Drawing.Point(608, 3)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(38, 20)
        Me.LabelControl18.TabIndex = 70
        Me.LabelControl18.Text = "OD"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl19.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseBackColor = True
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl19.Location = New System.Drawing.Point(164, 3)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(108, 20)
        Me.LabelControl19.TabIndex = 66
        Me.LabelControl19.Text = "Mat Spec"
        '
        'GTbxPartCodeD
        '
        Me.GTbxPartCodeD.EnterMoveNextControl = True
        Me.GTbxPartCodeD.Location = New System.Drawing.Point(497, 22)
        Me.GTbxPartCodeD.Name = "GTbxPartCodeD"
        Me.GTbxPartCodeD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxPartCodeD.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxPartCodeD.Size = New System.Drawing.Size(112, 20)
        Me.GTbxPartCodeD.TabIndex = 20
        '
        'GTbxSizeD
        '
        Me.GTbxSizeD.EnterMoveNextControl = True
        Me.GTbxSizeD.Location = New System.Drawing.Point(376, 22)
        Me.GTbxSizeD.Name = "GTbxSizeD"
        Me.GTbxSizeD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxSizeD.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxSizeD.Size = New System.Drawing.Size(122, 20)
        Me.GTbxSizeD.TabIndex = 19
        '
        'GTbxMatCodeD
        '
        Me.GTbxMatCodeD.EnterMoveNextControl = True
        Me.GTbxMatCodeD.Location = New System.Drawing.Point(271, 22)
        Me.GTbxMatCodeD.Name = "GTbxMatCodeD"
        Me.GTbxMatCodeD.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GTbxMatCodeD.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GTbxMatCodeD.Size = New System.Drawing.Size(106, 20)
        Me.GTbxMatCodeD.TabIndex = 18
        '
        'GTbxWtD
        '
        Me.GTbxWtD.EnterMoveNextControl = True
        Me.GTbxWtD.Location = New System.Drawing.Point(769, 22)
        Me.GTbxWtD.Name = "GTbxWtD"
        Me.GTbxWtD.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxWtD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxWtD.Properties.Mask.EditMask = "n"
        Me.GTbxWtD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxWtD.Size = New System.Drawing.Size(59, 20)
        Me.GTbxWtD.TabIndex = 25
        '
        'GTbxQtyD
        '
        Me.GTbxQtyD.EnterMoveNextControl = True
        Me.GTbxQtyD.Location = New System.Drawing.Point(711, 22)
        Me.GTbxQtyD.Name = "GTbxQtyD"
        Me.GTbxQtyD.Properties.Appearance.Options.UseTextOptions = True
        Me.GTbxQtyD.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GTbxQtyD.Properties.Mask.EditMask = "n0"
        Me.GTbxQtyD.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.GTbxQtyD.Size = New System.Drawing.Size(59, 20)
        Me.GTbxQtyD.TabIndex = 24
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl20.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseBackColor = True
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl20.Location = New System.Drawing.Point(769, 3)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(59, 20)
        Me.LabelControl20.TabIndex = 59
        Me.LabelControl20.Text = "Wt"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl21.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseBackColor = True
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseTextOptions = True
        Me.LabelControl21.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl21.Location = New System.Drawing.Point(711, 3)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(59, 20)
        Me.LabelControl21.TabIndex = 62
        Me.LabelControl21.Text = "Qty"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl22.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseBackColor = True
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseTextOptions = True
        Me.LabelControl22.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl22.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl22.Location = New System.Drawing.Point(497, 3)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(112, 20)
        Me.LabelControl22.TabIndex = 63
        Me.LabelControl22.Text = "Part Code"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl23.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseBackColor = True
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseTextOptions = True
        Me.LabelControl23.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl23.Location = New System.Drawing.Point(376, 3)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(122, 20)
        Me.LabelControl23.TabIndex = 64
        Me.LabelControl23.Text = "Size"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl24.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseBackColor = True
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseTextOptions = True
        Me.LabelControl24.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl24.Location = New System.Drawing.Point(271, 3)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl24.TabIndex = 61
        Me.LabelControl24.Text = "Mat Code"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl25.Appearance.BackColor2 = System.Drawing.Color.Silver
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseBackColor = True
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseTextOptions = True
        Me.LabelControl25.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.LabelControl25.Location = New System.Drawing.Point(50, 3)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(115, 20)
        Me.LabelControl25.TabIndex = 60
        Me.LabelControl25.Text = "Pack No"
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
        Me.BtnCancel.Location = New System.Drawing.Point(777, 671)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 8
        Me.BtnCancel.Text = "CANCEL"
        Me.BtnCancel.Visible = False
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(653, 671)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 7
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(904, 671)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 9
        Me.BtnClear.Text = "CLEAR"
        '
        'CSCTR_S
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSCTR_S"
        Me.Text = "CSCTR_S"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.TbxTopEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboMCCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCuttingNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxScrap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUseWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCutPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GTbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPackNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Packing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable_Defect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResSubCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSTArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GChkSub.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GTbxMatSpecD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPackNoD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepSubD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxRemarkD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxStAreaD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GChkSubD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxIDD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxODD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPartCodeD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSizeD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatCodeD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWtD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxQtyD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
