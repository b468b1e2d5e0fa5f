<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSP03_1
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ChkConsigment = New DevExpress.XtraEditors.CheckEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CboStockArea = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CboNewGrade = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDODate = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDate = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDONo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldWt = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxNewWt = New DevExpress.XtraEditors.TextEdit()
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit()
        Me.TbxNewQty = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSize_Length = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSize_Width = New DevExpress.XtraEditors.TextEdit()
        Me.TbxSize_Thick = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatThick = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit()
        Me.TbxWHCode = New DevExpress.XtraEditors.TextEdit()
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldCoil = New DevExpress.XtraEditors.TextEdit()
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit()
        Me.TbxNewPacking = New DevExpress.XtraEditors.TextEdit()
        Me.TbxOldPacking = New DevExpress.XtraEditors.TextEdit()
        Me.TbxProcessNo = New DevExpress.XtraEditors.TextEdit()
        Me.TbxReferNo = New DevExpress.XtraEditors.TextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.sqlconn = New System.Data.SqlClient.SqlConnection()
        Me.BtnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboStockArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboNewGrade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize_Length.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize_Width.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize_Thick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatThick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWHCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldCoil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNewPacking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOldPacking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxProcessNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxReferNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Gray
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Int32), CType(CType(64, Byte), Int32), CType(CType(64, Byte), Int32))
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(12, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(992, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSP03-1)   โปรแกรมกรอกรับ FINISH GOODS CLAIM"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkConsigment)
        Me.PanelControl2.Controls.Add(Me.Label20)
        Me.PanelControl2.Controls.Add(Me.CboStockArea)
        Me.PanelControl2.Controls.Add(Me.CboNewGrade)
        Me.PanelControl2.Controls.Add(Me.TbxCustName)
        Me.PanelControl2.Controls.Add(Me.TbxDODate)
        Me.PanelControl2.Controls.Add(Me.TbxDate)
        Me.PanelControl2.Controls.Add(Me.TbxDONo)
        Me.PanelControl2.Controls.Add(Me.TbxOldWt)
        Me.PanelControl2.Controls.Add(Me.TbxOldQty)
        Me.PanelControl2.Controls.Add(Me.TbxNewWt)
        Me.PanelControl2.Controls.Add(Me.TbxCustCode)
        Me.PanelControl2.Controls.Add(Me.TbxNewQty)
        Me.PanelControl2.Controls.Add(Me.TbxSize_Length)
        Me.PanelControl2.Controls.Add(Me.TbxSize_Width)
        Me.PanelControl2.Controls.Add(Me.TbxSize_Thick)
        Me.PanelControl2.Controls.Add(Me.TbxMatThick)
        Me.PanelControl2.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl2.Controls.Add(Me.TbxWHCode)
        Me.PanelControl2.Controls.Add(Me.TbxRemark)
        Me.PanelControl2.Controls.Add(Me.TbxOldCoil)
        Me.PanelControl2.Controls.Add(Me.TbxMatCode)
        Me.PanelControl2.Controls.Add(Me.TbxNewPacking)
        Me.PanelControl2.Controls.Add(Me.TbxOldPacking)
        Me.PanelControl2.Controls.Add(Me.TbxProcessNo)
        Me.PanelControl2.Controls.Add(Me.TbxReferNo)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.Label12)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.Label18)
        Me.PanelControl2.Controls.Add(Me.Label17)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.Label16)
        Me.PanelControl2.Controls.Add(Me.Label19)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.Label21)
        Me.PanelControl2.Controls.Add(Me.Label15)
        Me.PanelControl2.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label14)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 263)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'ChkConsigment
        '
        Me.ChkConsigment.Location = New System.Drawing.Point(419, 174)
        Me.ChkConsigment.Name = "ChkConsigment"
        Me.ChkConsigment.Properties.Caption = "Yes"
        Me.ChkConsigment.Size = New System.Drawing.Size(75, 19)
        Me.ChkConsigment.TabIndex = 21
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(303, 176)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 16)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Consignment :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboStockArea
        '
        Me.CboStockArea.Location = New System.Drawing.Point(134, 198)
        Me.CboStockArea.Name = "CboStockArea"
        Me.CboStockArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboStockArea.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CboStockArea.Size = New System.Drawing.Size(116, 20)
        Me.CboStockArea.TabIndex = 22
        '
        'CboNewGrade
        '
        Me.CboNewGrade.EditValue = "C"
        Me.CboNewGrade.Location = New System.Drawing.Point(134, 120)
        Me.CboNewGrade.Name = "CboNewGrade"
        Me.CboNewGrade.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboNewGrade.Properties.Items.AddRange(New Object() {"C"})
        Me.CboNewGrade.Properties.ReadOnly = True
        Me.CboNewGrade.Size = New System.Drawing.Size(116, 20)
        Me.CboNewGrade.TabIndex = 11
        Me.CboNewGrade.TabStop = False
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(500, 119)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(300, 20)
        Me.TbxCustName.TabIndex = 13
        Me.TbxCustName.TabStop = False
        '
        'TbxDODate
        '
        Me.TbxDODate.EnterMoveNextControl = True
        Me.TbxDODate.Location = New System.Drawing.Point(684, 40)
        Me.TbxDODate.Name = "TbxDODate"
        Me.TbxDODate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDODate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDODate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDODate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDODate.TabIndex = 4
        '
        'TbxDate
        '
        Me.TbxDate.EnterMoveNextControl = True
        Me.TbxDate.Location = New System.Drawing.Point(684, 14)
        Me.TbxDate.Name = "TbxDate"
        Me.TbxDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxDate.TabIndex = 1
        '
        'TbxDONo
        '
        Me.TbxDONo.EnterMoveNextControl = True
        Me.TbxDONo.Location = New System.Drawing.Point(421, 40)
        Me.TbxDONo.Name = "TbxDONo"
        Me.TbxDONo.Size = New System.Drawing.Size(116, 20)
        Me.TbxDONo.TabIndex = 3
        '
        'TbxOldWt
        '
        Me.TbxOldWt.Location = New System.Drawing.Point(684, 67)
        Me.TbxOldWt.Name = "TbxOldWt"
        Me.TbxOldWt.Properties.ReadOnly = True
        Me.TbxOldWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldWt.TabIndex = 7
        Me.TbxOldWt.TabStop = False
        '
        'TbxOldQty
        '
        Me.TbxOldQty.Location = New System.Drawing.Point(421, 66)
        Me.TbxOldQty.Name = "TbxOldQty"
        Me.TbxOldQty.Properties.ReadOnly = True
        Me.TbxOldQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldQty.TabIndex = 6
        Me.TbxOldQty.TabStop = False
        '
        'TbxNewWt
        '
        Me.TbxNewWt.EnterMoveNextControl = True
        Me.TbxNewWt.Location = New System.Drawing.Point(684, 94)
        Me.TbxNewWt.Name = "TbxNewWt"
        Me.TbxNewWt.Properties.Mask.EditMask = "f3"
        Me.TbxNewWt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNewWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewWt.TabIndex = 10
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(421, 119)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(73, 20)
        Me.TbxCustCode.TabIndex = 12
        '
        'TbxNewQty
        '
        Me.TbxNewQty.EnterMoveNextControl = True
        Me.TbxNewQty.Location = New System.Drawing.Point(421, 93)
        Me.TbxNewQty.Name = "TbxNewQty"
        Me.TbxNewQty.Properties.Mask.EditMask = "d"
        Me.TbxNewQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNewQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewQty.TabIndex = 9
        '
        'TbxSize_Length
        '
        Me.TbxSize_Length.EnterMoveNextControl = True
        Me.TbxSize_Length.Location = New System.Drawing.Point(730, 147)
        Me.TbxSize_Length.Name = "TbxSize_Length"
        Me.TbxSize_Length.Size = New System.Drawing.Size(70, 20)
        Me.TbxSize_Length.TabIndex = 19
        '
        'TbxSize_Width
        '
        Me.TbxSize_Width.EnterMoveNextControl = True
        Me.TbxSize_Width.Location = New System.Drawing.Point(635, 147)
        Me.TbxSize_Width.Name = "TbxSize_Width"
        Me.TbxSize_Width.Properties.Mask.ShowPlaceHolders = False
        Me.TbxSize_Width.Size = New System.Drawing.Size(70, 20)
        Me.TbxSize_Width.TabIndex = 18
        '
        'TbxSize_Thick
        '
        Me.TbxSize_Thick.Location = New System.Drawing.Point(543, 147)
        Me.TbxSize_Thick.Name = "TbxSize_Thick"
        Me.TbxSize_Thick.Properties.ReadOnly = True
        Me.TbxSize_Thick.Size = New System.Drawing.Size(70, 20)
        Me.TbxSize_Thick.TabIndex = 17
        Me.TbxSize_Thick.TabStop = False
        '
        'TbxMatThick
        '
        Me.TbxMatThick.Location = New System.Drawing.Point(355, 146)
        Me.TbxMatThick.Name = "TbxMatThick"
        Me.TbxMatThick.Properties.ReadOnly = True
        Me.TbxMatThick.Size = New System.Drawing.Size(68, 20)
        Me.TbxMatThick.TabIndex = 16
        Me.TbxMatThick.TabStop = False
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.Location = New System.Drawing.Point(256, 146)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Properties.ReadOnly = True
        Me.TbxMatSpec.Size = New System.Drawing.Size(93, 20)
        Me.TbxMatSpec.TabIndex = 15
        Me.TbxMatSpec.TabStop = False
        '
        'TbxWHCode
        '
        Me.TbxWHCode.EditValue = "11CC"
        Me.TbxWHCode.EnterMoveNextControl = True
        Me.TbxWHCode.Location = New System.Drawing.Point(421, 198)
        Me.TbxWHCode.Name = "TbxWHCode"
        Me.TbxWHCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxWHCode.TabIndex = 23
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(134, 224)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(666, 20)
        Me.TbxRemark.TabIndex = 24
        '
        'TbxOldCoil
        '
        Me.TbxOldCoil.EnterMoveNextControl = True
        Me.TbxOldCoil.Location = New System.Drawing.Point(134, 172)
        Me.TbxOldCoil.Name = "TbxOldCoil"
        Me.TbxOldCoil.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldCoil.TabIndex = 20
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(134, 146)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 14
        '
        'TbxNewPacking
        '
        Me.TbxNewPacking.Location = New System.Drawing.Point(134, 92)
        Me.TbxNewPacking.Name = "TbxNewPacking"
        Me.TbxNewPacking.Properties.ReadOnly = True
        Me.TbxNewPacking.Size = New System.Drawing.Size(116, 20)
        Me.TbxNewPacking.TabIndex = 8
        Me.TbxNewPacking.TabStop = False
        '
        'TbxOldPacking
        '
        Me.TbxOldPacking.EnterMoveNextControl = True
        Me.TbxOldPacking.Location = New System.Drawing.Point(134, 66)
        Me.TbxOldPacking.Name = "TbxOldPacking"
        Me.TbxOldPacking.Size = New System.Drawing.Size(116, 20)
        Me.TbxOldPacking.TabIndex = 5
        '
        'TbxProcessNo
        '
        Me.TbxProcessNo.EnterMoveNextControl = True
        Me.TbxProcessNo.Location = New System.Drawing.Point(134, 14)
        Me.TbxProcessNo.Name = "TbxProcessNo"
        Me.TbxProcessNo.Properties.Appearance.BackColor = System.Drawing.Color.Azure
        Me.TbxProcessNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxProcessNo.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        Me.TbxProcessNo.Properties.Mask.EditMask = "C\d{7}"
        Me.TbxProcessNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxProcessNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxProcessNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxProcessNo.TabIndex = 0
        '
        'TbxReferNo
        '
        Me.TbxReferNo.EnterMoveNextControl = True
        Me.TbxReferNo.Location = New System.Drawing.Point(134, 40)
        Me.TbxReferNo.Name = "TbxReferNo"
        Me.TbxReferNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxReferNo.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.Location = New System.Drawing.Point(593, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Old Wt :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(593, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "New Wt :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label12.Location = New System.Drawing.Point(309, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Source Customer :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(571, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "D/O Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(330, 97)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "New Qty :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label18.Location = New System.Drawing.Point(711, 150)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(14, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "x"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label17.Location = New System.Drawing.Point(619, 150)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "x"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.Location = New System.Drawing.Point(330, 202)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "WH Code :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label23.Location = New System.Drawing.Point(43, 228)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Remark :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(452, 151)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Size :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label19.Location = New System.Drawing.Point(43, 176)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Old Coil :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(330, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Old Qty :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label21.Location = New System.Drawing.Point(43, 201)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Stock Area :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label15.Location = New System.Drawing.Point(43, 150)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Mat Code :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label13.Location = New System.Drawing.Point(43, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "New Grade :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(43, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "New Packing :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(330, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "D/O No. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(43, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Old Packing :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(571, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Process Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(43, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Refer No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "(CYYMM999)"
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
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 186)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 2
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(897, 278)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 4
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
        Me.BtnCancel.Location = New System.Drawing.Point(897, 233)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(107, 41)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "CANCEL"
        '
        'CSP03_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSP03_1"
        Me.Text = "CSP03_1"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkConsigment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboStockArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboNewGrade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDODate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDONo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize_Length.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize_Width.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize_Thick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatThick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWHCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldCoil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNewPacking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOldPacking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxProcessNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxReferNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxDODate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDONo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNewPacking As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldPacking As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxReferNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CboNewGrade As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize_Thick As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatThick As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxSize_Length As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSize_Width As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOldCoil As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ChkConsigment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CboStockArea As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxWHCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxProcessNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
End Class
