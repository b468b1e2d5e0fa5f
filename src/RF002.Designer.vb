<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RF002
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.Label32 = New System.Windows.Forms.Label
        Me.TbxCreditExpireDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustBranchNo = New DevExpress.XtraEditors.TextEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxCustTaxID = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.ChkPcs = New DevExpress.XtraEditors.CheckEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.TbxVatRate = New DevExpress.XtraEditors.TextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.TbxFullNameTha = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.TbxCreditLine = New DevExpress.XtraEditors.TextEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.CboDeliveryType = New System.Windows.Forms.ComboBox
        Me.ChkCustomerDO = New DevExpress.XtraEditors.CheckEdit
        Me.ChkInternalDO = New DevExpress.XtraEditors.CheckEdit
        Me.ChkDO = New DevExpress.XtraEditors.CheckEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.ChkSticker = New DevExpress.XtraEditors.CheckEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxFactoryAddr = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxOfficeAddr = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxFullName = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxFactoryTel = New DevExpress.XtraEditors.TextEdit
        Me.TbxOfficeTel = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxFactoryPostCode = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxOfficePostCode = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxCredit = New DevExpress.XtraEditors.TextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxDeliveryPlace2 = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxDeliveryPlace1 = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxDocument = New DevExpress.XtraEditors.TextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxSaleman = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxPosition = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.TbxContractPerson = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxMainProduct = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxBOI = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxAbbrName = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxCUST_CODE = New FenvoRix.TextBoxSearchPFRF
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxCreditExpireDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustBranchNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustTaxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkPcs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVatRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFullNameTha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCreditLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkCustomerDO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkInternalDO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSticker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFactoryAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOfficeAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFactoryTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOfficeTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFactoryPostCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOfficePostCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryPlace2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDeliveryPlace1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDocument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSaleman.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPosition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContractPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMainProduct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBOI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAbbrName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(RF002)   MASTER DATA - CUSTOMER"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 653)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl4.TabIndex = 3
        Me.PanelControl4.Text = "PanelControl4"
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Enabled = False
        Me.TbxUpdateTime.EnterMoveNextControl = True
        Me.TbxUpdateTime.Location = New System.Drawing.Point(393, 14)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Size = New System.Drawing.Size(204, 20)
        Me.TbxUpdateTime.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(279, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Update DateTime :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUserID
        '
        Me.TbxUserID.Enabled = False
        Me.TbxUserID.EnterMoveNextControl = True
        Me.TbxUserID.Location = New System.Drawing.Point(136, 14)
        Me.TbxUserID.Name = "TbxUserID"
        Me.TbxUserID.Size = New System.Drawing.Size(116, 20)
        Me.TbxUserID.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(27, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Last Updated User :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Location = New System.Drawing.Point(897, 559)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(107, 41)
        Me.BtnDelete.TabIndex = 5
        Me.BtnDelete.Text = "DELETE"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(897, 512)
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
        Me.BtnClear.Location = New System.Drawing.Point(897, 606)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.Label32)
        Me.PanelControl3.Controls.Add(Me.TbxCreditExpireDate)
        Me.PanelControl3.Controls.Add(Me.TbxCustBranchNo)
        Me.PanelControl3.Controls.Add(Me.Label31)
        Me.PanelControl3.Controls.Add(Me.TbxCustTaxID)
        Me.PanelControl3.Controls.Add(Me.Label30)
        Me.PanelControl3.Controls.Add(Me.ChkPcs)
        Me.PanelControl3.Controls.Add(Me.Label29)
        Me.PanelControl3.Controls.Add(Me.TbxVatRate)
        Me.PanelControl3.Controls.Add(Me.Label28)
        Me.PanelControl3.Controls.Add(Me.TbxFullNameTha)
        Me.PanelControl3.Controls.Add(Me.Label27)
        Me.PanelControl3.Controls.Add(Me.TbxCreditLine)
        Me.PanelControl3.Controls.Add(Me.Label25)
        Me.PanelControl3.Controls.Add(Me.Label26)
        Me.PanelControl3.Controls.Add(Me.CboDeliveryType)
        Me.PanelControl3.Controls.Add(Me.ChkCustomerDO)
        Me.PanelControl3.Controls.Add(Me.ChkInternalDO)
        Me.PanelControl3.Controls.Add(Me.ChkDO)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.ChkSticker)
        Me.PanelControl3.Controls.Add(Me.Label16)
        Me.PanelControl3.Controls.Add(Me.TbxFactoryAddr)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.TbxOfficeAddr)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.TbxFullName)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.TbxFactoryTel)
        Me.PanelControl3.Controls.Add(Me.TbxOfficeTel)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.TbxFactoryPostCode)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.TbxOfficePostCode)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.TbxCredit)
        Me.PanelControl3.Controls.Add(Me.Label24)
        Me.PanelControl3.Controls.Add(Me.Label17)
        Me.PanelControl3.Controls.Add(Me.TbxDeliveryPlace2)
        Me.PanelControl3.Controls.Add(Me.Label22)
        Me.PanelControl3.Controls.Add(Me.TbxDeliveryPlace1)
        Me.PanelControl3.Controls.Add(Me.Label21)
        Me.PanelControl3.Controls.Add(Me.TbxDocument)
        Me.PanelControl3.Controls.Add(Me.Label23)
        Me.PanelControl3.Controls.Add(Me.TbxSaleman)
        Me.PanelControl3.Controls.Add(Me.Label20)
        Me.PanelControl3.Controls.Add(Me.TbxPosition)
        Me.PanelControl3.Controls.Add(Me.Label19)
        Me.PanelControl3.Controls.Add(Me.TbxContractPerson)
        Me.PanelControl3.Controls.Add(Me.Label18)
        Me.PanelControl3.Controls.Add(Me.TbxMainProduct)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.TbxBOI)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxAbbrName)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 114)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(879, 533)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl2"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(572, 42)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(125, 18)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "Credit Expire Date :"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCreditExpireDate
        '
        Me.TbxCreditExpireDate.EnterMoveNextControl = True
        Me.TbxCreditExpireDate.Location = New System.Drawing.Point(703, 40)
        Me.TbxCreditExpireDate.Name = "TbxCreditExpireDate"
        Me.TbxCreditExpireDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxCreditExpireDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCreditExpireDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCreditExpireDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxCreditExpireDate.TabIndex = 9
        '
        'TbxCustBranchNo
        '
        Me.TbxCustBranchNo.EnterMoveNextControl = True
        Me.TbxCustBranchNo.Location = New System.Drawing.Point(703, 15)
        Me.TbxCustBranchNo.Name = "TbxCustBranchNo"
        Me.TbxCustBranchNo.Properties.Mask.EditMask = "\d{1,13}"
        Me.TbxCustBranchNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCustBranchNo.Properties.Mask.ShowPlaceHolders = False
        Me.TbxCustBranchNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustBranchNo.TabIndex = 5
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(572, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(125, 18)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Cust Branch No :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustTaxID
        '
        Me.TbxCustTaxID.EnterMoveNextControl = True
        Me.TbxCustTaxID.Location = New System.Drawing.Point(422, 15)
        Me.TbxCustTaxID.Name = "TbxCustTaxID"
        Me.TbxCustTaxID.Properties.Mask.EditMask = "\d\d\d\d\d\d\d\d\d\d\d\d\d"
        Me.TbxCustTaxID.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxCustTaxID.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustTaxID.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(291, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(125, 18)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Customer Tax ID :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkPcs
        '
        Me.ChkPcs.Location = New System.Drawing.Point(136, 242)
        Me.ChkPcs.Name = "ChkPcs"
        Me.ChkPcs.Properties.Caption = "Yes"
        Me.ChkPcs.Size = New System.Drawing.Size(75, 18)
        Me.ChkPcs.TabIndex = 33
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(20, 244)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(110, 16)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "Show PCS Flag :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxVatRate
        '
        Me.TbxVatRate.EnterMoveNextControl = True
        Me.TbxVatRate.Location = New System.Drawing.Point(393, 189)
        Me.TbxVatRate.Name = "TbxVatRate"
        Me.TbxVatRate.Properties.Mask.EditMask = "d"
        Me.TbxVatRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVatRate.Size = New System.Drawing.Size(75, 20)
        Me.TbxVatRate.TabIndex = 27
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(302, 193)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 16)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "VAT Rate :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxFullNameTha
        '
        Me.TbxFullNameTha.EnterMoveNextControl = True
        Me.TbxFullNameTha.Location = New System.Drawing.Point(136, 63)
        Me.TbxFullNameTha.Name = "TbxFullNameTha"
        Me.TbxFullNameTha.Size = New System.Drawing.Size(373, 20)
        Me.TbxFullNameTha.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(45, 67)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Full Name Thai :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCreditLine
        '
        Me.TbxCreditLine.EnterMoveNextControl = True
        Me.TbxCreditLine.Location = New System.Drawing.Point(393, 299)
        Me.TbxCreditLine.Name = "TbxCreditLine"
        Me.TbxCreditLine.Properties.Mask.EditMask = "n"
        Me.TbxCreditLine.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCreditLine.Size = New System.Drawing.Size(75, 20)
        Me.TbxCreditLine.TabIndex = 42
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(474, 303)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 19)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Baht"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(302, 303)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(85, 16)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "Credit Line :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboDeliveryType
        '
        Me.CboDeliveryType.FormattingEnabled = True
        Me.CboDeliveryType.Location = New System.Drawing.Point(136, 456)
        Me.CboDeliveryType.Name = "CboDeliveryType"
        Me.CboDeliveryType.Size = New System.Drawing.Size(373, 21)
        Me.CboDeliveryType.TabIndex = 55
        '
        'ChkCustomerDO
        '
        Me.ChkCustomerDO.Location = New System.Drawing.Point(391, 265)
        Me.ChkCustomerDO.Name = "ChkCustomerDO"
        Me.ChkCustomerDO.Properties.Caption = "Yes (Customer D/O)"
        Me.ChkCustomerDO.Size = New System.Drawing.Size(135, 18)
        Me.ChkCustomerDO.TabIndex = 37
        '
        'ChkInternalDO
        '
        Me.ChkInternalDO.Location = New System.Drawing.Point(391, 241)
        Me.ChkInternalDO.Name = "ChkInternalDO"
        Me.ChkInternalDO.Properties.Caption = "Yes (Internal D/O)"
        Me.ChkInternalDO.Size = New System.Drawing.Size(135, 18)
        Me.ChkInternalDO.TabIndex = 34
        '
        'ChkDO
        '
        Me.ChkDO.Location = New System.Drawing.Point(391, 217)
        Me.ChkDO.Name = "ChkDO"
        Me.ChkDO.Properties.Caption = "Yes (D/O)"
        Me.ChkDO.Size = New System.Drawing.Size(135, 18)
        Me.ChkDO.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(275, 219)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 16)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Spec 2 Line :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkSticker
        '
        Me.ChkSticker.Location = New System.Drawing.Point(136, 217)
        Me.ChkSticker.Name = "ChkSticker"
        Me.ChkSticker.Properties.Caption = "Yes"
        Me.ChkSticker.Size = New System.Drawing.Size(75, 18)
        Me.ChkSticker.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(20, 219)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 16)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Sticker :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxFactoryAddr
        '
        Me.TbxFactoryAddr.EnterMoveNextControl = True
        Me.TbxFactoryAddr.Location = New System.Drawing.Point(136, 139)
        Me.TbxFactoryAddr.Name = "TbxFactoryAddr"
        Me.TbxFactoryAddr.Size = New System.Drawing.Size(373, 20)
        Me.TbxFactoryAddr.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(45, 143)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Factory Address :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOfficeAddr
        '
        Me.TbxOfficeAddr.EnterMoveNextControl = True
        Me.TbxOfficeAddr.Location = New System.Drawing.Point(136, 87)
        Me.TbxOfficeAddr.Name = "TbxOfficeAddr"
        Me.TbxOfficeAddr.Size = New System.Drawing.Size(373, 20)
        Me.TbxOfficeAddr.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(45, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Office Address :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxFullName
        '
        Me.TbxFullName.EnterMoveNextControl = True
        Me.TbxFullName.Location = New System.Drawing.Point(136, 40)
        Me.TbxFullName.Name = "TbxFullName"
        Me.TbxFullName.Size = New System.Drawing.Size(373, 20)
        Me.TbxFullName.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(45, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Full Name :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxFactoryTel
        '
        Me.TbxFactoryTel.EnterMoveNextControl = True
        Me.TbxFactoryTel.Location = New System.Drawing.Point(393, 165)
        Me.TbxFactoryTel.Name = "TbxFactoryTel"
        Me.TbxFactoryTel.Size = New System.Drawing.Size(116, 20)
        Me.TbxFactoryTel.TabIndex = 23
        '
        'TbxOfficeTel
        '
        Me.TbxOfficeTel.EnterMoveNextControl = True
        Me.TbxOfficeTel.Location = New System.Drawing.Point(393, 113)
        Me.TbxOfficeTel.Name = "TbxOfficeTel"
        Me.TbxOfficeTel.Size = New System.Drawing.Size(116, 20)
        Me.TbxOfficeTel.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(302, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 16)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Tel No. :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(302, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Tel No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxFactoryPostCode
        '
        Me.TbxFactoryPostCode.EnterMoveNextControl = True
        Me.TbxFactoryPostCode.Location = New System.Drawing.Point(136, 165)
        Me.TbxFactoryPostCode.Name = "TbxFactoryPostCode"
        Me.TbxFactoryPostCode.Properties.Mask.EditMask = "\d{5}"
        Me.TbxFactoryPostCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFactoryPostCode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxFactoryPostCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxFactoryPostCode.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(45, 169)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Postal Code :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOfficePostCode
        '
        Me.TbxOfficePostCode.EnterMoveNextControl = True
        Me.TbxOfficePostCode.Location = New System.Drawing.Point(136, 113)
        Me.TbxOfficePostCode.Name = "TbxOfficePostCode"
        Me.TbxOfficePostCode.Properties.Mask.EditMask = "\d{5}"
        Me.TbxOfficePostCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOfficePostCode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOfficePostCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxOfficePostCode.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(45, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Postal Code :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCredit
        '
        Me.TbxCredit.EnterMoveNextControl = True
        Me.TbxCredit.Location = New System.Drawing.Point(136, 299)
        Me.TbxCredit.Name = "TbxCredit"
        Me.TbxCredit.Properties.Mask.EditMask = "d"
        Me.TbxCredit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCredit.Size = New System.Drawing.Size(75, 20)
        Me.TbxCredit.TabIndex = 39
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(217, 303)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 19)
        Me.Label24.TabIndex = 40
        Me.Label24.Text = "Day(s)"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(45, 303)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Credit :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryPlace2
        '
        Me.TbxDeliveryPlace2.EnterMoveNextControl = True
        Me.TbxDeliveryPlace2.Location = New System.Drawing.Point(136, 429)
        Me.TbxDeliveryPlace2.Name = "TbxDeliveryPlace2"
        Me.TbxDeliveryPlace2.Size = New System.Drawing.Size(373, 20)
        Me.TbxDeliveryPlace2.TabIndex = 53
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(23, 433)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 16)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "2 :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDeliveryPlace1
        '
        Me.TbxDeliveryPlace1.EnterMoveNextControl = True
        Me.TbxDeliveryPlace1.Location = New System.Drawing.Point(136, 403)
        Me.TbxDeliveryPlace1.Name = "TbxDeliveryPlace1"
        Me.TbxDeliveryPlace1.Size = New System.Drawing.Size(373, 20)
        Me.TbxDeliveryPlace1.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(23, 407)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(107, 16)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "Delivery Place 1 :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxDocument
        '
        Me.TbxDocument.EnterMoveNextControl = True
        Me.TbxDocument.Location = New System.Drawing.Point(136, 483)
        Me.TbxDocument.Name = "TbxDocument"
        Me.TbxDocument.Size = New System.Drawing.Size(373, 20)
        Me.TbxDocument.TabIndex = 57
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(23, 487)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(107, 16)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Document :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSaleman
        '
        Me.TbxSaleman.EnterMoveNextControl = True
        Me.TbxSaleman.Location = New System.Drawing.Point(136, 377)
        Me.TbxSaleman.Name = "TbxSaleman"
        Me.TbxSaleman.Size = New System.Drawing.Size(373, 20)
        Me.TbxSaleman.TabIndex = 49
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(23, 381)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(107, 16)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Saleman :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPosition
        '
        Me.TbxPosition.EnterMoveNextControl = True
        Me.TbxPosition.Location = New System.Drawing.Point(136, 351)
        Me.TbxPosition.Name = "TbxPosition"
        Me.TbxPosition.Size = New System.Drawing.Size(373, 20)
        Me.TbxPosition.TabIndex = 47
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(23, 355)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 16)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "Position :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxContractPerson
        '
        Me.TbxContractPerson.EnterMoveNextControl = True
        Me.TbxContractPerson.Location = New System.Drawing.Point(136, 325)
        Me.TbxContractPerson.Name = "TbxContractPerson"
        Me.TbxContractPerson.Size = New System.Drawing.Size(373, 20)
        Me.TbxContractPerson.TabIndex = 45
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(23, 329)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(107, 16)
        Me.Label18.TabIndex = 44
        Me.Label18.Text = "Person To Contract :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMainProduct
        '
        Me.TbxMainProduct.EnterMoveNextControl = True
        Me.TbxMainProduct.Location = New System.Drawing.Point(136, 273)
        Me.TbxMainProduct.Name = "TbxMainProduct"
        Me.TbxMainProduct.Size = New System.Drawing.Size(116, 20)
        Me.TbxMainProduct.TabIndex = 36
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(45, 459)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Delivery Type :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(45, 277)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Main Product :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxBOI
        '
        Me.TbxBOI.EnterMoveNextControl = True
        Me.TbxBOI.Location = New System.Drawing.Point(136, 191)
        Me.TbxBOI.Name = "TbxBOI"
        Me.TbxBOI.Size = New System.Drawing.Size(116, 20)
        Me.TbxBOI.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(45, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "BOI :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAbbrName
        '
        Me.TbxAbbrName.EnterMoveNextControl = True
        Me.TbxAbbrName.Location = New System.Drawing.Point(136, 14)
        Me.TbxAbbrName.Name = "TbxAbbrName"
        Me.TbxAbbrName.Size = New System.Drawing.Size(116, 20)
        Me.TbxAbbrName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(45, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Abbr Name :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxCUST_CODE)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 56)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'ChkCancelled
        '
        Me.ChkCancelled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCancelled.Enabled = False
        Me.ChkCancelled.Location = New System.Drawing.Point(788, 15)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "Cancelled"
        Me.ChkCancelled.Size = New System.Drawing.Size(75, 21)
        Me.ChkCancelled.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cust Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCUST_CODE
        '
        Me.TbxCUST_CODE.Location = New System.Drawing.Point(136, 14)
        Me.TbxCUST_CODE.Name = "TbxCUST_CODE"
        Me.TbxCUST_CODE.Size = New System.Drawing.Size(176, 22)
        Me.TbxCUST_CODE.TabIndex = 1
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'RF002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "RF002"
        Me.Text = "RF002"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxCreditExpireDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustBranchNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustTaxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkPcs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVatRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFullNameTha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCreditLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkCustomerDO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkInternalDO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSticker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFactoryAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOfficeAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFactoryTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOfficeTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFactoryPostCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOfficePostCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryPlace2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDeliveryPlace1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDocument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSaleman.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPosition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContractPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMainProduct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBOI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAbbrName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxAbbrName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxCUST_CODE As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents TbxFactoryAddr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxOfficeAddr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxFullName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxFactoryTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOfficeTel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxFactoryPostCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxOfficePostCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxBOI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ChkCustomerDO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkInternalDO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkDO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ChkSticker As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryPlace2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TbxDeliveryPlace1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TbxSaleman As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxPosition As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TbxContractPerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxMainProduct As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents CboDeliveryType As System.Windows.Forms.ComboBox
    Friend WithEvents TbxDocument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TbxFullNameTha As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TbxVatRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ChkPcs As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TbxCustBranchNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TbxCustTaxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TbxCreditExpireDate As DevExpress.XtraEditors.TextEdit
End Class
