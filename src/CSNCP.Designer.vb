<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSNCP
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CboTYPE = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.TbxNCPNO = New FenvoRix.TextBoxWithSearch
        Me.Label2 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.TbxCustCode = New FenvoRix.TextBoxWithSearch
        Me.ImageBox1 = New FenvoRix.ImageBox
        Me.TbxQTY = New DevExpress.XtraEditors.TextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.TbxWeight = New DevExpress.XtraEditors.TextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.TbxAlloy = New DevExpress.XtraEditors.TextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.TbxMaker = New DevExpress.XtraEditors.TextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.TbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxPackNo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxSupPONO = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxPROBLEM_DESC = New DevExpress.XtraEditors.MemoEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxPDIncharge = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.TbxCSIncharge = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxCustName = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.CboCauseby = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.CboLINE = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxNCPDATE = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.ReportViewerMini1 = New FenvoRix.ReportViewerMini
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CboTYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.TbxQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAlloy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMaker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPackNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSupPONO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPROBLEM_DESC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPDIncharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCSIncharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboCauseby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboLINE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNCPDATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Size = New System.Drawing.Size(799, 50)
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
        Me.LabelControl1.Size = New System.Drawing.Size(768, 50)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(CSNCP) NON-CONFORMING PRODUCT"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CboTYPE)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TbxNCPNO)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(5, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(787, 34)
        Me.Panel1.TabIndex = 1
        '
        'CboTYPE
        '
        Me.CboTYPE.EnterMoveNextControl = True
        Me.CboTYPE.Location = New System.Drawing.Point(402, 6)
        Me.CboTYPE.Name = "CboTYPE"
        Me.CboTYPE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.CboTYPE.Properties.Items.AddRange(New Object() {"IN PROCESS", "CUSTOMER CLAIM"})
        Me.CboTYPE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboTYPE.Size = New System.Drawing.Size(203, 20)
        Me.CboTYPE.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(301, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "NCP TYPE :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNCPNO
        '
        Me.TbxNCPNO.Location = New System.Drawing.Point(134, 6)
        Me.TbxNCPNO.Name = "TbxNCPNO"
        Me.TbxNCPNO.Size = New System.Drawing.Size(116, 20)
        Me.TbxNCPNO.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(33, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "NCP NO. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 96)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(787, 624)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.BtnDelete)
        Me.XtraTabPage1.Controls.Add(Me.BtnPrint)
        Me.XtraTabPage1.Controls.Add(Me.BtnSave)
        Me.XtraTabPage1.Controls.Add(Me.BtnClear)
        Me.XtraTabPage1.Controls.Add(Me.TbxCustCode)
        Me.XtraTabPage1.Controls.Add(Me.ImageBox1)
        Me.XtraTabPage1.Controls.Add(Me.TbxQTY)
        Me.XtraTabPage1.Controls.Add(Me.Label22)
        Me.XtraTabPage1.Controls.Add(Me.TbxWeight)
        Me.XtraTabPage1.Controls.Add(Me.Label21)
        Me.XtraTabPage1.Controls.Add(Me.TbxSize)
        Me.XtraTabPage1.Controls.Add(Me.Label20)
        Me.XtraTabPage1.Controls.Add(Me.TbxAlloy)
        Me.XtraTabPage1.Controls.Add(Me.Label19)
        Me.XtraTabPage1.Controls.Add(Me.TbxMaker)
        Me.XtraTabPage1.Controls.Add(Me.Label18)
        Me.XtraTabPage1.Controls.Add(Me.TbxMatNo)
        Me.XtraTabPage1.Controls.Add(Me.Label17)
        Me.XtraTabPage1.Controls.Add(Me.TbxCoilNo)
        Me.XtraTabPage1.Controls.Add(Me.Label16)
        Me.XtraTabPage1.Controls.Add(Me.TbxPackNo)
        Me.XtraTabPage1.Controls.Add(Me.Label15)
        Me.XtraTabPage1.Controls.Add(Me.TbxSupPONO)
        Me.XtraTabPage1.Controls.Add(Me.Label14)
        Me.XtraTabPage1.Controls.Add(Me.TbxPROBLEM_DESC)
        Me.XtraTabPage1.Controls.Add(Me.Label13)
        Me.XtraTabPage1.Controls.Add(Me.TbxPDIncharge)
        Me.XtraTabPage1.Controls.Add(Me.Label12)
        Me.XtraTabPage1.Controls.Add(Me.TbxCSIncharge)
        Me.XtraTabPage1.Controls.Add(Me.Label5)
        Me.XtraTabPage1.Controls.Add(Me.TbxCustName)
        Me.XtraTabPage1.Controls.Add(Me.Label3)
        Me.XtraTabPage1.Controls.Add(Me.CboCauseby)
        Me.XtraTabPage1.Controls.Add(Me.Label1)
        Me.XtraTabPage1.Controls.Add(Me.CboLINE)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Controls.Add(Me.Label8)
        Me.XtraTabPage1.Controls.Add(Me.TbxNCPDATE)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(778, 594)
        Me.XtraTabPage1.Text = "Data"
        '
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Location = New System.Drawing.Point(58, 511)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(107, 41)
        Me.BtnDelete.TabIndex = 37
        Me.BtnDelete.Text = "DELETE"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Appearance.Options.UseFont = True
        Me.BtnPrint.Location = New System.Drawing.Point(657, 511)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(107, 41)
        Me.BtnPrint.TabIndex = 36
        Me.BtnPrint.Text = "PRINT"
        '
        'BtnSave
        '
        Me.BtnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Location = New System.Drawing.Point(657, 417)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(107, 41)
        Me.BtnSave.TabIndex = 34
        Me.BtnSave.Text = "SAVE"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(657, 464)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 35
        Me.BtnClear.Text = "CLEAR"
        '
        'TbxCustCode
        '
        Me.TbxCustCode.Location = New System.Drawing.Point(131, 39)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(115, 20)
        Me.TbxCustCode.TabIndex = 7
        '
        'ImageBox1
        '
        Me.ImageBox1.Image = Nothing
        Me.ImageBox1.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
        Me.ImageBox1.LimitImageSize = New System.Drawing.Size(0, 0)
        Me.ImageBox1.Location = New System.Drawing.Point(197, 261)
        Me.ImageBox1.Name = "ImageBox1"
        Me.ImageBox1.Size = New System.Drawing.Size(422, 312)
        Me.ImageBox1.TabIndex = 33
        '
        'TbxQTY
        '
        Me.TbxQTY.EnterMoveNextControl = True
        Me.TbxQTY.Location = New System.Drawing.Point(587, 228)
        Me.TbxQTY.Name = "TbxQTY"
        Me.TbxQTY.Properties.Mask.EditMask = "n0"
        Me.TbxQTY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxQTY.Size = New System.Drawing.Size(116, 20)
        Me.TbxQTY.TabIndex = 32
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(496, 232)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 16)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "Qty :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxWeight
        '
        Me.TbxWeight.EnterMoveNextControl = True
        Me.TbxWeight.Location = New System.Drawing.Point(345, 227)
        Me.TbxWeight.Name = "TbxWeight"
        Me.TbxWeight.Properties.Mask.EditMask = "n3"
        Me.TbxWeight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxWeight.Size = New System.Drawing.Size(116, 20)
        Me.TbxWeight.TabIndex = 30
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(254, 231)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 16)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Weight :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(131, 226)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 28
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(40, 230)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Size :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAlloy
        '
        Me.TbxAlloy.EnterMoveNextControl = True
        Me.TbxAlloy.Location = New System.Drawing.Point(587, 200)
        Me.TbxAlloy.Name = "TbxAlloy"
        Me.TbxAlloy.Size = New System.Drawing.Size(116, 20)
        Me.TbxAlloy.TabIndex = 26
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(496, 204)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Alloy :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMaker
        '
        Me.TbxMaker.EnterMoveNextControl = True
        Me.TbxMaker.Location = New System.Drawing.Point(345, 201)
        Me.TbxMaker.Name = "TbxMaker"
        Me.TbxMaker.Size = New System.Drawing.Size(116, 20)
        Me.TbxMaker.TabIndex = 24
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(254, 205)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 16)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Maker :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatNo
        '
        Me.TbxMatNo.EnterMoveNextControl = True
        Me.TbxMatNo.Location = New System.Drawing.Point(131, 200)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 22
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(40, 204)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Material no. :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCoilNo
        '
        Me.TbxCoilNo.EnterMoveNextControl = True
        Me.TbxCoilNo.Location = New System.Drawing.Point(587, 174)
        Me.TbxCoilNo.Name = "TbxCoilNo"
        Me.TbxCoilNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCoilNo.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(496, 178)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 16)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Coil no. :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPackNo
        '
        Me.TbxPackNo.EnterMoveNextControl = True
        Me.TbxPackNo.Location = New System.Drawing.Point(345, 174)
        Me.TbxPackNo.Name = "TbxPackNo"
        Me.TbxPackNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxPackNo.TabIndex = 18
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(254, 178)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 16)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Pack no. :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSupPONO
        '
        Me.TbxSupPONO.EnterMoveNextControl = True
        Me.TbxSupPONO.Location = New System.Drawing.Point(131, 174)
        Me.TbxSupPONO.Name = "TbxSupPONO"
        Me.TbxSupPONO.Size = New System.Drawing.Size(116, 20)
        Me.TbxSupPONO.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(24, 178)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 16)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Supplier PO no. :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPROBLEM_DESC
        '
        Me.TbxPROBLEM_DESC.EnterMoveNextControl = True
        Me.TbxPROBLEM_DESC.Location = New System.Drawing.Point(131, 90)
        Me.TbxPROBLEM_DESC.Name = "TbxPROBLEM_DESC"
        Me.TbxPROBLEM_DESC.Size = New System.Drawing.Size(633, 78)
        Me.TbxPROBLEM_DESC.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(4, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 16)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Description of problem :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPDIncharge
        '
        Me.TbxPDIncharge.EnterMoveNextControl = True
        Me.TbxPDIncharge.Location = New System.Drawing.Point(345, 64)
        Me.TbxPDIncharge.Name = "TbxPDIncharge"
        Me.TbxPDIncharge.Size = New System.Drawing.Size(203, 20)
        Me.TbxPDIncharge.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(254, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "PD. Incharge :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCSIncharge
        '
        Me.TbxCSIncharge.EnterMoveNextControl = True
        Me.TbxCSIncharge.Location = New System.Drawing.Point(131, 65)
        Me.TbxCSIncharge.Name = "TbxCSIncharge"
        Me.TbxCSIncharge.Size = New System.Drawing.Size(116, 20)
        Me.TbxCSIncharge.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "CS. Incharge :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCustName
        '
        Me.TbxCustName.Location = New System.Drawing.Point(253, 39)
        Me.TbxCustName.Name = "TbxCustName"
        Me.TbxCustName.Properties.ReadOnly = True
        Me.TbxCustName.Size = New System.Drawing.Size(511, 20)
        Me.TbxCustName.TabIndex = 8
        Me.TbxCustName.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Customer :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboCauseby
        '
        Me.CboCauseby.EnterMoveNextControl = True
        Me.CboCauseby.Location = New System.Drawing.Point(643, 11)
        Me.CboCauseby.Name = "CboCauseby"
        Me.CboCauseby.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.CboCauseby.Properties.Items.AddRange(New Object() {"LORROZA", "MAKER", "OTHER"})
        Me.CboCauseby.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboCauseby.Size = New System.Drawing.Size(121, 20)
        Me.CboCauseby.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(568, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Caused By :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CboLINE
        '
        Me.CboLINE.EnterMoveNextControl = True
        Me.CboLINE.Location = New System.Drawing.Point(345, 12)
        Me.CboLINE.Name = "CboLINE"
        Me.CboLINE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.CboLINE.Properties.Items.AddRange(New Object() {"W1", "W2", "M1", "M2", "SM", "S", "LS", "OUTSOURCE"})
        Me.CboLINE.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.CboLINE.Size = New System.Drawing.Size(203, 20)
        Me.CboLINE.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(279, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "LINE :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(55, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "NCP Date :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNCPDATE
        '
        Me.TbxNCPDATE.EnterMoveNextControl = True
        Me.TbxNCPDATE.Location = New System.Drawing.Point(131, 13)
        Me.TbxNCPDATE.Name = "TbxNCPDATE"
        Me.TbxNCPDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxNCPDATE.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxNCPDATE.Properties.Mask.ShowPlaceHolders = False
        Me.TbxNCPDATE.Size = New System.Drawing.Size(116, 20)
        Me.TbxNCPDATE.TabIndex = 1
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ReportViewerMini1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(778, 593)
        Me.XtraTabPage2.Text = "Report"
        '
        'ReportViewerMini1
        '
        Me.ReportViewerMini1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewerMini1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewerMini1.Name = "ReportViewerMini1"
        Me.ReportViewerMini1.Size = New System.Drawing.Size(778, 593)
        Me.ReportViewerMini1.TabIndex = 8
        '
        'TextEdit1
        '
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(95, 65)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(116, 20)
        Me.TextEdit1.TabIndex = 135
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 134
        Me.Label4.Text = "CS. Incharge :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.EnterMoveNextControl = True
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(95, 39)
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(116, 20)
        Me.ComboBoxEdit2.TabIndex = 132
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(217, 39)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(511, 20)
        Me.TextEdit2.TabIndex = 133
        Me.TextEdit2.TabStop = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(4, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 131
        Me.Label7.Text = "Customer :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxEdit3
        '
        Me.ComboBoxEdit3.Location = New System.Drawing.Point(607, 11)
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEdit3.Properties.Items.AddRange(New Object() {"LORROZA", "MAKER", "OTHER"})
        Me.ComboBoxEdit3.Size = New System.Drawing.Size(121, 20)
        Me.ComboBoxEdit3.TabIndex = 129
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(532, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 17)
        Me.Label9.TabIndex = 130
        Me.Label9.Text = "Caused By :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxEdit4
        '
        Me.ComboBoxEdit4.Location = New System.Drawing.Point(309, 12)
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        Me.ComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Down)})
        Me.ComboBoxEdit4.Properties.Items.AddRange(New Object() {"W1", "W2", "M1", "M2", "SM", "S", "LS", "OUTSOURCE"})
        Me.ComboBoxEdit4.Size = New System.Drawing.Size(203, 20)
        Me.ComboBoxEdit4.TabIndex = 127
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(243, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 17)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "LINE :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(19, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 16)
        Me.Label11.TabIndex = 126
        Me.Label11.Text = "NCP Date :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextEdit3
        '
        Me.TextEdit3.EnterMoveNextControl = True
        Me.TextEdit3.Location = New System.Drawing.Point(95, 13)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TextEdit3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TextEdit3.Properties.Mask.ShowPlaceHolders = False
        Me.TextEdit3.Size = New System.Drawing.Size(116, 20)
        Me.TextEdit3.TabIndex = 125
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'CSNCP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 717)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "CSNCP"
        Me.Text = "CSNCP"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.CboTYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.TbxQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAlloy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMaker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPackNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSupPONO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPROBLEM_DESC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPDIncharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCSIncharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboCauseby.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboLINE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNCPDATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini1 As FenvoRix.ReportViewerMini
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxNCPDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CboLINE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CboCauseby As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TbxCSIncharge As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxPDIncharge As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxQTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TbxWeight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TbxAlloy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TbxMaker As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TbxMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TbxCoilNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxPackNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TbxSupPONO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxPROBLEM_DESC As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ImageBox1 As FenvoRix.ImageBox
    Friend WithEvents TbxNCPNO As FenvoRix.TextBoxWithSearch
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxCustCode As FenvoRix.TextBoxWithSearch
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CboTYPE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
End Class
