<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP26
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP26))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCoilStockCheckOut = New DevExpress.XtraEditors.CheckEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.ChkConsigment = New DevExpress.XtraEditors.CheckEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxTargetCustName = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.TbxMakerName = New DevExpress.XtraEditors.TextEdit
        Me.TbxInvoiceNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxDONo = New DevExpress.XtraEditors.TextEdit
        Me.TbxWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxSpec = New DevExpress.XtraEditors.TextEdit
        Me.TbxInNo2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxInNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxTargetCustCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxMakerCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxSourceCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxProcessNo = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GCboSize = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GCboWhCode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GCboStArea = New DevExpress.XtraEditors.ComboBoxEdit
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn1 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsize = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colod = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colqty = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colwt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colst_area = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colwh_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colremark = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GTbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.GTbxWt = New DevExpress.XtraEditors.TextEdit
        Me.GTbxQty = New DevExpress.XtraEditors.TextEdit
        Me.GTbxID = New DevExpress.XtraEditors.TextEdit
        Me.GTbxOD = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCoilStockCheckOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTargetCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTargetCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSourceCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcessNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GCboSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCboWhCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCboStArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(CSP26)   โปรแกรมกรอกรับ EXTERNAL CUT"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCoilStockCheckOut)
        Me.PanelControl2.Controls.Add(Me.Label15)
        Me.PanelControl2.Controls.Add(Me.ChkConsigment)
        Me.PanelControl2.Controls.Add(Me.Label20)
        Me.PanelControl2.Controls.Add(Me.Label16)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.TbxDate)
        Me.PanelControl2.Controls.Add(Me.TbxTargetCustName)
        Me.PanelControl2.Controls.Add(Me.TbxRemark)
        Me.PanelControl2.Controls.Add(Me.TbxMakerName)
        Me.PanelControl2.Controls.Add(Me.TbxInvoiceNo)
        Me.PanelControl2.Controls.Add(Me.TbxDONo)
        Me.PanelControl2.Controls.Add(Me.TbxWt)
        Me.PanelControl2.Controls.Add(Me.TbxSpec)
        Me.PanelControl2.Controls.Add(Me.TbxInNo2)
        Me.PanelControl2.Controls.Add(Me.TbxInNo)
        Me.PanelControl2.Controls.Add(Me.TbxQty)
        Me.PanelControl2.Controls.Add(Me.TbxSize)
        Me.PanelControl2.Controls.Add(Me.TbxMatCode)
        Me.PanelControl2.Controls.Add(Me.TbxTargetCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxMakerCode)
        Me.PanelControl2.Controls.Add(Me.TbxSourceCoilNo)
        Me.PanelControl2.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.TbxProcessNo)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 230)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'ChkCoilStockCheckOut
        '
        Me.ChkCoilStockCheckOut.Location = New System.Drawing.Point(434, 144)
        Me.ChkCoilStockCheckOut.Name = "ChkCoilStockCheckOut"
        Me.ChkCoilStockCheckOut.Properties.Caption = "Yes"
        Me.ChkCoilStockCheckOut.Size = New System.Drawing.Size(75, 18)
        Me.ChkCoilStockCheckOut.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(318, 146)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 16)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Coil Stock Check Out :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkConsigment
        '
        Me.ChkConsigment.Enabled = False
        Me.ChkConsigment.Location = New System.Drawing.Point(132, 144)
        Me.ChkConsigment.Name = "ChkConsigment"
        Me.ChkConsigment.Properties.Caption = "Yes"
        Me.ChkConsigment.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsigment.TabIndex = 14
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 146)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 16)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Consignment :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(19, 171)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 17)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Target Customer :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(43, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Maker Code :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDate
        '
        Me.TbxDate.EnterMoveNextControl = True
        Me.TbxDate.Location = New System.Drawing.Point(436, 14)
        Me.TbxDate.Name = "TbxDate"
        Me.TbxDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDate.TabIndex = 1
        '
        'TbxTargetCustName
        '
        Me.TbxTargetCustName.Location = New System.Drawing.Point(259, 168)
        Me.TbxTargetCustName.Name = "TbxTargetCustName"
        Me.TbxTargetCustName.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxTargetCustName.Properties.Mask.EditMask = "I\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxTargetCustName.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxTargetCustName.Properties.Mask.ShowPlaceHolders = False
        Me.TbxTargetCustName.Properties.ReadOnly = True
        Me.TbxTargetCustName.Size = New System.Drawing.Size(293, 20)
        Me.TbxTargetCustName.TabIndex = 17
        Me.TbxTargetCustName.TabStop = False
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(134, 194)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(666, 20)
        Me.TbxRemark.TabIndex = 18
        '
        'TbxMakerName
        '
        Me.TbxMakerName.Location = New System.Drawing.Point(259, 40)
        Me.TbxMakerName.Name = "TbxMakerName"
        Me.TbxMakerName.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxMakerName.Properties.Mask.EditMask = "I\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxMakerName.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxMakerName.Properties.Mask.ShowPlaceHolders = False
        Me.TbxMakerName.Properties.ReadOnly = True
        Me.TbxMakerName.Size = New System.Drawing.Size(293, 20)
        Me.TbxMakerName.TabIndex = 4
        Me.TbxMakerName.TabStop = False
        '
        'TbxInvoiceNo
        '
        Me.TbxInvoiceNo.EnterMoveNextControl = True
        Me.TbxInvoiceNo.Location = New System.Drawing.Point(684, 14)
        Me.TbxInvoiceNo.Name = "TbxInvoiceNo"
        Me.TbxInvoiceNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInvoiceNo.TabIndex = 2
        '
        'TbxDONo
        '
        Me.TbxDONo.Location = New System.Drawing.Point(684, 119)
        Me.TbxDONo.Name = "TbxDONo"
        Me.TbxDONo.Properties.ReadOnly = True
        Me.TbxDONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDONo.TabIndex = 13
        Me.TbxDONo.TabStop = False
        '
        'TbxWt
        '
        Me.TbxWt.Location = New System.Drawing.Point(684, 93)
        Me.TbxWt.Name = "TbxWt"
        Me.TbxWt.Properties.ReadOnly = True
        Me.TbxWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxWt.TabIndex = 10
        Me.TbxWt.TabStop = False
        '
        'TbxSpec
        '
        Me.TbxSpec.Location = New System.Drawing.Point(684, 67)
        Me.TbxSpec.Name = "TbxSpec"
        Me.TbxSpec.Properties.ReadOnly = True
        Me.TbxSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxSpec.TabIndex = 7
        Me.TbxSpec.TabStop = False
        '
        'TbxInNo2
        '
        Me.TbxInNo2.Location = New System.Drawing.Point(436, 118)
        Me.TbxInNo2.Name = "TbxInNo2"
        Me.TbxInNo2.Properties.ReadOnly = True
        Me.TbxInNo2.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo2.TabIndex = 12
        Me.TbxInNo2.TabStop = False
        '
        'TbxInNo
        '
        Me.TbxInNo.Location = New System.Drawing.Point(134, 118)
        Me.TbxInNo.Name = "TbxInNo"
        Me.TbxInNo.Properties.ReadOnly = True
        Me.TbxInNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo.TabIndex = 11
        Me.TbxInNo.TabStop = False
        '
        'TbxQty
        '
        Me.TbxQty.Location = New System.Drawing.Point(436, 92)
        Me.TbxQty.Name = "TbxQty"
        Me.TbxQty.Properties.ReadOnly = True
        Me.TbxQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxQty.TabIndex = 9
        Me.TbxQty.TabStop = False
        '
        'TbxSize
        '
        Me.TbxSize.Location = New System.Drawing.Point(134, 92)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Properties.ReadOnly = True
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 8
        Me.TbxSize.TabStop = False
        '
        'TbxMatCode
        '
        Me.TbxMatCode.Location = New System.Drawing.Point(436, 66)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Properties.ReadOnly = True
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 6
        Me.TbxMatCode.TabStop = False
        '
        'TbxTargetCustCode
        '
        Me.TbxTargetCustCode.EnterMoveNextControl = True
        Me.TbxTargetCustCode.Location = New System.Drawing.Point(134, 168)
        Me.TbxTargetCustCode.Name = "TbxTargetCustCode"
        Me.TbxTargetCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxTargetCustCode.TabIndex = 16
        '
        'TbxMakerCode
        '
        Me.TbxMakerCode.EnterMoveNextControl = True
        Me.TbxMakerCode.Location = New System.Drawing.Point(134, 40)
        Me.TbxMakerCode.Name = "TbxMakerCode"
        Me.TbxMakerCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMakerCode.TabIndex = 3
        '
        'TbxSourceCoilNo
        '
        Me.TbxSourceCoilNo.EnterMoveNextControl = True
        Me.TbxSourceCoilNo.Location = New System.Drawing.Point(134, 66)
        Me.TbxSourceCoilNo.Name = "TbxSourceCoilNo"
        Me.TbxSourceCoilNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxSourceCoilNo.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(593, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "D/O No. :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxProcessNo
        '
        Me.TbxProcessNo.EnterMoveNextControl = True
        Me.TbxProcessNo.Location = New System.Drawing.Point(134, 14)
        Me.TbxProcessNo.Name = "TbxProcessNo"
        Me.TbxProcessNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxProcessNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxProcessNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxProcessNo.Properties.Mask.EditMask = "E\d\d(0?[1-9]|1[012])\d\d\d"
        Me.TbxProcessNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxProcessNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxProcessNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcessNo.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(593, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Wt :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.Location = New System.Drawing.Point(43, 198)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Remark :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(345, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "In No.2 :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(593, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Spec :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(345, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Qty :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(323, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(43, 122)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "In No. :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(345, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Mat Code :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(43, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Size :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(593, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Invoice No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(43, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Source Coil No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "(EYYMM999)"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Process No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GCboSize)
        Me.PanelControl3.Controls.Add(Me.GCboWhCode)
        Me.PanelControl3.Controls.Add(Me.GCboStArea)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Controls.Add(Me.BtnAdd)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Controls.Add(Me.GTbxRemark)
        Me.PanelControl3.Controls.Add(Me.GTbxWt)
        Me.PanelControl3.Controls.Add(Me.GTbxQty)
        Me.PanelControl3.Controls.Add(Me.GTbxID)
        Me.PanelControl3.Controls.Add(Me.GTbxOD)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 292)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 413)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl3"
        '
        'GCboSize
        '
        Me.GCboSize.Location = New System.Drawing.Point(46, 25)
        Me.GCboSize.Name = "GCboSize"
        Me.GCboSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GCboSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GCboSize.Size = New System.Drawing.Size(178, 20)
        Me.GCboSize.TabIndex = 0
        '
        'GCboWhCode
        '
        Me.GCboWhCode.Location = New System.Drawing.Point(647, 25)
        Me.GCboWhCode.Name = "GCboWhCode"
        Me.GCboWhCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GCboWhCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GCboWhCode.Size = New System.Drawing.Size(105, 20)
        Me.GCboWhCode.TabIndex = 6
        '
        'GCboStArea
        '
        Me.GCboStArea.Location = New System.Drawing.Point(543, 25)
        Me.GCboStArea.Name = "GCboStArea"
        Me.GCboStArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GCboStArea.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.GCboStArea.Size = New System.Drawing.Size(105, 20)
        Me.GCboStArea.TabIndex = 5
        '
        'BtnDel
        '
        Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnDel.Location = New System.Drawing.Point(947, 51)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 40)
        Me.BtnDel.TabIndex = 10
        Me.BtnDel.Text = "Del."
        '
        'BtnAdd
        '
        Me.BtnAdd.Appearance.Options.UseTextOptions = True
        Me.BtnAdd.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.BtnAdd.Image = CType(resources.GetObject("BtnAdd.Image"), System.Drawing.Image)
        Me.BtnAdd.ImageAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAdd.Location = New System.Drawing.Point(947, 5)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 8
        Me.BtnAdd.Text = "Add"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 51)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(935, 357)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn1})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "SIZE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "OD"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ID"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "IN_QTY"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "IN_WT"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ST_AREA"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "WH_CODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMARK"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ITEM"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.colsize, Me.colod, Me.colid, Me.colqty, Me.colwt, Me.colst_area, Me.colwh_code, Me.colremark})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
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
        'colsize
        '
        Me.colsize.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsize.AppearanceHeader.Options.UseFont = True
        Me.colsize.AppearanceHeader.Options.UseTextOptions = True
        Me.colsize.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsize.Caption = "Size"
        Me.colsize.FieldName = "SIZE"
        Me.colsize.Name = "colsize"
        Me.colsize.Visible = True
        Me.colsize.VisibleIndex = 1
        Me.colsize.Width = 177
        '
        'colod
        '
        Me.colod.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colod.AppearanceHeader.Options.UseFont = True
        Me.colod.AppearanceHeader.Options.UseTextOptions = True
        Me.colod.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colod.Caption = "OD"
        Me.colod.FieldName = "OD"
        Me.colod.Name = "colod"
        Me.colod.Visible = True
        Me.colod.VisibleIndex = 2
        Me.colod.Width = 73
        '
        'colid
        '
        Me.colid.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colid.AppearanceHeader.Options.UseFont = True
        Me.colid.AppearanceHeader.Options.UseTextOptions = True
        Me.colid.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colid.Caption = "ID"
        Me.colid.FieldName = "ID"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 3
        Me.colid.Width = 73
        '
        'colqty
        '
        Me.colqty.AppearanceCell.Options.UseTextOptions = True
        Me.colqty.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colqty.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqty.AppearanceHeader.Options.UseFont = True
        Me.colqty.AppearanceHeader.Options.UseTextOptions = True
        Me.colqty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colqty.Caption = "Qty"
        Me.colqty.FieldName = "IN_QTY"
        Me.colqty.Name = "colqty"
        Me.colqty.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colqty.Visible = True
        Me.colqty.VisibleIndex = 4
        Me.colqty.Width = 87
        '
        'colwt
        '
        Me.colwt.AppearanceCell.Options.UseTextOptions = True
        Me.colwt.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colwt.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colwt.AppearanceHeader.Options.UseFont = True
        Me.colwt.AppearanceHeader.Options.UseTextOptions = True
        Me.colwt.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colwt.Caption = "Wt"
        Me.colwt.FieldName = "IN_WT"
        Me.colwt.Name = "colwt"
        Me.colwt.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colwt.Visible = True
        Me.colwt.VisibleIndex = 5
        Me.colwt.Width = 87
        '
        'colst_area
        '
        Me.colst_area.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colst_area.AppearanceHeader.Options.UseFont = True
        Me.colst_area.AppearanceHeader.Options.UseTextOptions = True
        Me.colst_area.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colst_area.Caption = "ST Area"
        Me.colst_area.FieldName = "ST_AREA"
        Me.colst_area.Name = "colst_area"
        Me.colst_area.Visible = True
        Me.colst_area.VisibleIndex = 6
        Me.colst_area.Width = 104
        '
        'colwh_code
        '
        Me.colwh_code.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colwh_code.AppearanceHeader.Options.UseFont = True
        Me.colwh_code.AppearanceHeader.Options.UseTextOptions = True
        Me.colwh_code.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colwh_code.Caption = "WH Code"
        Me.colwh_code.FieldName = "WH_CODE"
        Me.colwh_code.Name = "colwh_code"
        Me.colwh_code.Visible = True
        Me.colwh_code.VisibleIndex = 7
        Me.colwh_code.Width = 104
        '
        'colremark
        '
        Me.colremark.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colremark.AppearanceHeader.Options.UseFont = True
        Me.colremark.AppearanceHeader.Options.UseTextOptions = True
        Me.colremark.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colremark.Caption = "Remark"
        Me.colremark.FieldName = "REMARK"
        Me.colremark.Name = "colremark"
        Me.colremark.Visible = True
        Me.colremark.VisibleIndex = 8
        Me.colremark.Width = 156
        '
        'GTbxRemark
        '
        Me.GTbxRemark.EnterMoveNextControl = True
        Me.GTbxRemark.Location = New System.Drawing.Point(751, 25)
        Me.GTbxRemark.Name = "GTbxRemark"
        Me.GTbxRemark.Size = New System.Drawing.Size(157, 20)
        Me.GTbxRemark.TabIndex = 7
        '
        'GTbxWt
        '
        Me.GTbxWt.EnterMoveNextControl = True
        Me.GTbxWt.Location = New System.Drawing.Point(456, 25)
        Me.GTbxWt.Name = "GTbxWt"
        Me.GTbxWt.Size = New System.Drawing.Size(88, 20)
        Me.GTbxWt.TabIndex = 4
        '
        'GTbxQty
        '
        Me.GTbxQty.EnterMoveNextControl = True
        Me.GTbxQty.Location = New System.Drawing.Point(369, 25)
        Me.GTbxQty.Name = "GTbxQty"
        Me.GTbxQty.Size = New System.Drawing.Size(88, 20)
        Me.GTbxQty.TabIndex = 3
        '
        'GTbxID
        '
        Me.GTbxID.EnterMoveNextControl = True
        Me.GTbxID.Location = New System.Drawing.Point(296, 25)
        Me.GTbxID.Name = "GTbxID"
        Me.GTbxID.Size = New System.Drawing.Size(74, 20)
        Me.GTbxID.TabIndex = 2
        '
        'GTbxOD
        '
        Me.GTbxOD.EnterMoveNextControl = True
        Me.GTbxOD.Location = New System.Drawing.Point(223, 25)
        Me.GTbxOD.Name = "GTbxOD"
        Me.GTbxOD.Size = New System.Drawing.Size(74, 20)
        Me.GTbxOD.TabIndex = 1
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
        Me.LabelControl8.Location = New System.Drawing.Point(647, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(105, 20)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "WH Code"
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
        Me.LabelControl7.Location = New System.Drawing.Point(543, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(105, 20)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "ST Area"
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
        Me.LabelControl9.Location = New System.Drawing.Point(751, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(157, 20)
        Me.LabelControl9.TabIndex = 3
        Me.LabelControl9.Text = "Remark"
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
        Me.LabelControl4.Location = New System.Drawing.Point(456, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 20)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Wt"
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
        Me.LabelControl3.Location = New System.Drawing.Point(369, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(88, 20)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Qty"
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
        Me.LabelControl6.Location = New System.Drawing.Point(296, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(74, 20)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "ID"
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
        Me.LabelControl5.Location = New System.Drawing.Point(223, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(74, 20)
        Me.LabelControl5.TabIndex = 3
        Me.LabelControl5.Text = "OD"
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
        Me.LabelControl2.Location = New System.Drawing.Point(46, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(178, 20)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Size"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 151)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 245)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 5
        Me.BtnClear.Text = "CLEAR"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Location = New System.Drawing.Point(897, 198)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 4
        Me.BtnCancel.Text = "CANCEL"
        '
        'CSP26
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP26"
        Me.Text = "CSP26"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCoilStockCheckOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTargetCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTargetCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMakerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSourceCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcessNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GCboSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCboWhCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCboStArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxProcessNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxMakerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxInvoiceNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxInNo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxInNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSourceCoilNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkCoilStockCheckOut As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ChkConsigment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxTargetCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GCboSize As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GCboStArea As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GTbxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCboWhCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GTbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents colitem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colwt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colst_area As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colwh_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colremark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxTargetCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMakerCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn1 As System.Data.DataColumn
End Class
