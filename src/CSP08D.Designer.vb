<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP08D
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSP08D))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxCustCode = New FenvoRix.TextBoxWithSearch
        Me.Label7 = New System.Windows.Forms.Label
        Me.ChkCPO = New DevExpress.XtraEditors.CheckEdit
        Me.ChkConsigment = New DevExpress.XtraEditors.CheckEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxDueDate = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxTerm = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxOrderNo = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxContractNo = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxDONo = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAdd = New DevExpress.XtraEditors.SimpleButton
        Me.GTbxWHCode = New DevExpress.XtraEditors.TextEdit
        Me.GTbxWt = New DevExpress.XtraEditors.TextEdit
        Me.GTbxQty = New DevExpress.XtraEditors.TextEdit
        Me.GTbxSize = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.GTbxMC = New DevExpress.XtraEditors.TextEdit
        Me.GTbxPartCode = New DevExpress.XtraEditors.TextEdit
        Me.GTbxPackNo = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colitem = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpack_no = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colpart_no = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colmc_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colmat_spec = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colsize = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colqty = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colwt = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colwh_code = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTerm.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GTbxWHCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxMC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GTbxPackNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(CSP08)   โปรแกรมกรอกทำ D/O ค่ารถบรรทุก"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.ChkCPO)
        Me.PanelControl2.Controls.Add(Me.ChkConsigment)
        Me.PanelControl2.Controls.Add(Me.Label16)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.TbxDueDate)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.TbxTerm)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.TbxAddress2)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.TbxAddress1)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.TbxRemark)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.TbxOrderNo)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.TbxContractNo)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.TbxDODate)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.TbxDONo)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 220)
        Me.PanelControl2.TabIndex = 2
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(129, 85)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(115, 20)
        Me.TbxCustCode.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(37, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Cust Code :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkCPO
        '
        Me.ChkCPO.Location = New System.Drawing.Point(263, 86)
        Me.ChkCPO.Name = "ChkCPO"
        Me.ChkCPO.Properties.Caption = "CPO"
        Me.ChkCPO.Size = New System.Drawing.Size(75, 18)
        Me.ChkCPO.TabIndex = 8
        '
        'ChkConsigment
        '
        Me.ChkConsigment.Location = New System.Drawing.Point(126, 60)
        Me.ChkConsigment.Name = "ChkConsigment"
        Me.ChkConsigment.Properties.Caption = "Yes"
        Me.ChkConsigment.Size = New System.Drawing.Size(75, 18)
        Me.ChkConsigment.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 16)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Consignment :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(480, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 19)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Days"
        '
        'TbxDueDate
        '
        Me.TbxDueDate.Location = New System.Drawing.Point(663, 34)
        Me.TbxDueDate.Name = "TbxDueDate"
        Me.TbxDueDate.Properties.ReadOnly = True
        Me.TbxDueDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDueDate.TabIndex = 5
        Me.TbxDueDate.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(572, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Due Date :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTerm
        '
        Me.TbxTerm.EnterMoveNextControl = True
        Me.TbxTerm.Location = New System.Drawing.Point(400, 35)
        Me.TbxTerm.Name = "TbxTerm"
        Me.TbxTerm.Size = New System.Drawing.Size(73, 20)
        Me.TbxTerm.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(309, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Term :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress2
        '
        Me.TbxAddress2.Location = New System.Drawing.Point(128, 162)
        Me.TbxAddress2.Name = "TbxAddress2"
        Me.TbxAddress2.Properties.ReadOnly = True
        Me.TbxAddress2.Size = New System.Drawing.Size(651, 20)
        Me.TbxAddress2.TabIndex = 11
        Me.TbxAddress2.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(37, 166)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Address 2 :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress1
        '
        Me.TbxAddress1.Location = New System.Drawing.Point(128, 136)
        Me.TbxAddress1.Name = "TbxAddress1"
        Me.TbxAddress1.Properties.ReadOnly = True
        Me.TbxAddress1.Size = New System.Drawing.Size(651, 20)
        Me.TbxAddress1.TabIndex = 10
        Me.TbxAddress1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(37, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Address 1 :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(128, 110)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(651, 20)
        Me.TbxCustName.TabIndex = 9
        Me.TbxCustName.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(37, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Cust Name :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(128, 188)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(651, 20)
        Me.TbxRemark.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(37, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Remark :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOrderNo
        '
        Me.TbxOrderNo.EnterMoveNextControl = True
        Me.TbxOrderNo.Location = New System.Drawing.Point(128, 34)
        Me.TbxOrderNo.Name = "TbxOrderNo"
        Me.TbxOrderNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderNo.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(37, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Order No. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxContractNo
        '
        Me.TbxContractNo.EnterMoveNextControl = True
        Me.TbxContractNo.Location = New System.Drawing.Point(663, 8)
        Me.TbxContractNo.Name = "TbxContractNo"
        Me.TbxContractNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxContractNo.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(572, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Contract No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDODate
        '
        Me.TbxDODate.EnterMoveNextControl = True
        Me.TbxDODate.Location = New System.Drawing.Point(400, 8)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDODate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDODate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(288, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "D/O Date :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDONo
        '
        Me.TbxDONo.EnterMoveNextControl = True
        Me.TbxDONo.Location = New System.Drawing.Point(128, 8)
        Me.TbxDONo.Name = "TbxDONo"
        Me.TbxDONo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDONo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "D/O No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.BtnDel)
        Me.PanelControl3.Controls.Add(Me.BtnAdd)
        Me.PanelControl3.Controls.Add(Me.GTbxWHCode)
        Me.PanelControl3.Controls.Add(Me.GTbxWt)
        Me.PanelControl3.Controls.Add(Me.GTbxQty)
        Me.PanelControl3.Controls.Add(Me.GTbxSize)
        Me.PanelControl3.Controls.Add(Me.GTbxMatSpec)
        Me.PanelControl3.Controls.Add(Me.GTbxMC)
        Me.PanelControl3.Controls.Add(Me.GTbxPartCode)
        Me.PanelControl3.Controls.Add(Me.GTbxPackNo)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 282)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(992, 423)
        Me.PanelControl3.TabIndex = 3
        Me.PanelControl3.Text = "PanelControl3"
        '
        'BtnDel
        '
        Me.BtnDel.Image = CType(resources.GetObject("BtnDel.Image"), System.Drawing.Image)
        Me.BtnDel.ImageAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.BtnDel.Location = New System.Drawing.Point(946, 56)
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
        Me.BtnAdd.Location = New System.Drawing.Point(946, 5)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(40, 40)
        Me.BtnAdd.TabIndex = 8
        Me.BtnAdd.Text = "Add"
        '
        'GTbxWHCode
        '
        Me.GTbxWHCode.EnterMoveNextControl = True
        Me.GTbxWHCode.Location = New System.Drawing.Point(829, 25)
        Me.GTbxWHCode.Name = "GTbxWHCode"
        Me.GTbxWHCode.Size = New System.Drawing.Size(80, 20)
        Me.GTbxWHCode.TabIndex = 7
        '
        'GTbxWt
        '
        Me.GTbxWt.Location = New System.Drawing.Point(724, 25)
        Me.GTbxWt.Name = "GTbxWt"
        Me.GTbxWt.Properties.ReadOnly = True
        Me.GTbxWt.Size = New System.Drawing.Size(106, 20)
        Me.GTbxWt.TabIndex = 6
        Me.GTbxWt.TabStop = False
        '
        'GTbxQty
        '
        Me.GTbxQty.Location = New System.Drawing.Point(619, 25)
        Me.GTbxQty.Name = "GTbxQty"
        Me.GTbxQty.Properties.ReadOnly = True
        Me.GTbxQty.Size = New System.Drawing.Size(106, 20)
        Me.GTbxQty.TabIndex = 5
        Me.GTbxQty.TabStop = False
        '
        'GTbxSize
        '
        Me.GTbxSize.Location = New System.Drawing.Point(500, 25)
        Me.GTbxSize.Name = "GTbxSize"
        Me.GTbxSize.Properties.ReadOnly = True
        Me.GTbxSize.Size = New System.Drawing.Size(120, 20)
        Me.GTbxSize.TabIndex = 4
        Me.GTbxSize.TabStop = False
        '
        'GTbxMatSpec
        '
        Me.GTbxMatSpec.Location = New System.Drawing.Point(394, 25)
        Me.GTbxMatSpec.Name = "GTbxMatSpec"
        Me.GTbxMatSpec.Properties.ReadOnly = True
        Me.GTbxMatSpec.Size = New System.Drawing.Size(107, 20)
        Me.GTbxMatSpec.TabIndex = 3
        Me.GTbxMatSpec.TabStop = False
        '
        'GTbxMC
        '
        Me.GTbxMC.Location = New System.Drawing.Point(285, 25)
        Me.GTbxMC.Name = "GTbxMC"
        Me.GTbxMC.Properties.ReadOnly = True
        Me.GTbxMC.Size = New System.Drawing.Size(110, 20)
        Me.GTbxMC.TabIndex = 2
        Me.GTbxMC.TabStop = False
        '
        'GTbxPartCode
        '
        Me.GTbxPartCode.Location = New System.Drawing.Point(166, 25)
        Me.GTbxPartCode.Name = "GTbxPartCode"
        Me.GTbxPartCode.Properties.ReadOnly = True
        Me.GTbxPartCode.Size = New System.Drawing.Size(120, 20)
        Me.GTbxPartCode.TabIndex = 1
        Me.GTbxPartCode.TabStop = False
        '
        'GTbxPackNo
        '
        Me.GTbxPackNo.EnterMoveNextControl = True
        Me.GTbxPackNo.Location = New System.Drawing.Point(47, 25)
        Me.GTbxPackNo.Name = "GTbxPackNo"
        Me.GTbxPackNo.Size = New System.Drawing.Size(120, 20)
        Me.GTbxPackNo.TabIndex = 0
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
        Me.LabelControl9.Location = New System.Drawing.Point(829, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(80, 20)
        Me.LabelControl9.TabIndex = 1
        Me.LabelControl9.Text = "WH Code"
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
        Me.LabelControl8.Location = New System.Drawing.Point(724, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "Wt"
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
        Me.LabelControl7.Location = New System.Drawing.Point(619, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Qty"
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
        Me.LabelControl6.Location = New System.Drawing.Point(500, 5)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(120, 20)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Size"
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
        Me.LabelControl5.Location = New System.Drawing.Point(394, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(107, 20)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Mat Spec"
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
        Me.LabelControl4.Location = New System.Drawing.Point(285, 5)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(110, 20)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "M/C"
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
        Me.LabelControl3.Location = New System.Drawing.Point(166, 5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(120, 20)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Part Code"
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
        Me.LabelControl2.Location = New System.Drawing.Point(47, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(120, 20)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Pack No."
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 56)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(935, 362)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.LightGray
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colitem, Me.colpack_no, Me.colpart_no, Me.colmc_code, Me.colmat_spec, Me.colsize, Me.colqty, Me.colwt, Me.colwh_code})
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
        Me.colitem.FieldName = "item"
        Me.colitem.Name = "colitem"
        Me.colitem.Visible = True
        Me.colitem.VisibleIndex = 0
        Me.colitem.Width = 40
        '
        'colpack_no
        '
        Me.colpack_no.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpack_no.AppearanceHeader.Options.UseFont = True
        Me.colpack_no.AppearanceHeader.Options.UseTextOptions = True
        Me.colpack_no.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpack_no.Caption = "Pack No."
        Me.colpack_no.FieldName = "pack_no"
        Me.colpack_no.Name = "colpack_no"
        Me.colpack_no.Visible = True
        Me.colpack_no.VisibleIndex = 1
        Me.colpack_no.Width = 119
        '
        'colpart_no
        '
        Me.colpart_no.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colpart_no.AppearanceHeader.Options.UseFont = True
        Me.colpart_no.AppearanceHeader.Options.UseTextOptions = True
        Me.colpart_no.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colpart_no.Caption = "Part Code"
        Me.colpart_no.FieldName = "part_code"
        Me.colpart_no.Name = "colpart_no"
        Me.colpart_no.Visible = True
        Me.colpart_no.VisibleIndex = 2
        Me.colpart_no.Width = 119
        '
        'colmc_code
        '
        Me.colmc_code.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmc_code.AppearanceHeader.Options.UseFont = True
        Me.colmc_code.AppearanceHeader.Options.UseTextOptions = True
        Me.colmc_code.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmc_code.Caption = "M/C"
        Me.colmc_code.FieldName = "mc_code"
        Me.colmc_code.Name = "colmc_code"
        Me.colmc_code.Visible = True
        Me.colmc_code.VisibleIndex = 3
        Me.colmc_code.Width = 109
        '
        'colmat_spec
        '
        Me.colmat_spec.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colmat_spec.AppearanceHeader.Options.UseFont = True
        Me.colmat_spec.AppearanceHeader.Options.UseTextOptions = True
        Me.colmat_spec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colmat_spec.Caption = "Mat Spec"
        Me.colmat_spec.FieldName = "mat_spec"
        Me.colmat_spec.Name = "colmat_spec"
        Me.colmat_spec.Visible = True
        Me.colmat_spec.VisibleIndex = 4
        Me.colmat_spec.Width = 106
        '
        'colsize
        '
        Me.colsize.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colsize.AppearanceHeader.Options.UseFont = True
        Me.colsize.AppearanceHeader.Options.UseTextOptions = True
        Me.colsize.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colsize.Caption = "Size"
        Me.colsize.FieldName = "size"
        Me.colsize.Name = "colsize"
        Me.colsize.Visible = True
        Me.colsize.VisibleIndex = 5
        Me.colsize.Width = 119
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
        Me.colqty.FieldName = "qty"
        Me.colqty.Name = "colqty"
        Me.colqty.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colqty.Visible = True
        Me.colqty.VisibleIndex = 6
        Me.colqty.Width = 105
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
        Me.colwt.FieldName = "wt"
        Me.colwt.Name = "colwt"
        Me.colwt.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.colwt.Visible = True
        Me.colwt.VisibleIndex = 7
        Me.colwt.Width = 105
        '
        'colwh_code
        '
        Me.colwh_code.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colwh_code.AppearanceHeader.Options.UseFont = True
        Me.colwh_code.AppearanceHeader.Options.UseTextOptions = True
        Me.colwh_code.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colwh_code.Caption = "WH Code"
        Me.colwh_code.FieldName = "wh_code"
        Me.colwh_code.Name = "colwh_code"
        Me.colwh_code.Visible = True
        Me.colwh_code.VisibleIndex = 8
        Me.colwh_code.Width = 79
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 188)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 5
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 235)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSP08D
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP08D"
        Me.Text = "CSP08D"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTerm.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GTbxWHCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxMC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GTbxPackNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxCustCode As FenvoRix.TextBoxWithSearch
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ChkCPO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkConsigment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TbxDueDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxTerm As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxOrderNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxContractNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxDONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnDel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GTbxWHCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxMC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxPartCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GTbxPackNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colitem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpack_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colpart_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmc_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmat_spec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colqty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colwt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colwh_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
End Class
