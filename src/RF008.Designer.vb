<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RF008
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
        Me.TbxBeginDate = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.RdoDomestic = New DevExpress.XtraEditors.RadioGroup
        Me.TbxVAT = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.TbxCredit = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TbxContract = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.TbxTelNo = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.TbxAddress2 = New DevExpress.XtraEditors.TextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.TbxAddress1 = New DevExpress.XtraEditors.TextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.TbxNameTHA = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxNameEng = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxSUPPLIER_CODE = New FenvoRix.TextBoxSearchPFRF
        Me.sqlconn = New System.Data.SqlClient.SqlConnection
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colSUP_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNAME_ENG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNAME_THA = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colADDRESS1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colADDRESS2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTEL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCREDIT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVAT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCONTACT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDOMESTIC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPO_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCANCEL_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBEGIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUPDATE_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ResN2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.ResN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.BtnList = New DevExpress.XtraEditors.SimpleButton
        Me.BtnExcel = New DevExpress.XtraEditors.SimpleButton
        Me.TbxCreditLine = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxBeginDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RdoDomestic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxContract.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTelNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNameTHA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNameEng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCreditLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Text = "(RF008)   MASTER DATA - SUPPLIER"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label13)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label12)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 350)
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
        Me.TbxUpdateTime.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(279, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 16)
        Me.Label13.TabIndex = 9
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
        Me.TbxUserID.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(27, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Last Updated User :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnDelete
        '
        Me.BtnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Location = New System.Drawing.Point(897, 256)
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
        Me.BtnSave.Location = New System.Drawing.Point(897, 209)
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
        Me.BtnClear.Location = New System.Drawing.Point(897, 303)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 6
        Me.BtnClear.Text = "CLEAR"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.TbxCreditLine)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxBeginDate)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.RdoDomestic)
        Me.PanelControl3.Controls.Add(Me.TbxVAT)
        Me.PanelControl3.Controls.Add(Me.Label10)
        Me.PanelControl3.Controls.Add(Me.TbxCredit)
        Me.PanelControl3.Controls.Add(Me.Label8)
        Me.PanelControl3.Controls.Add(Me.Label17)
        Me.PanelControl3.Controls.Add(Me.TbxContract)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.TbxTelNo)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.TbxRemark)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.TbxAddress2)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.TbxAddress1)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.TbxNameTHA)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.TbxNameEng)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 114)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(879, 230)
        Me.PanelControl3.TabIndex = 2
        Me.PanelControl3.Text = "PanelControl2"
        '
        'TbxBeginDate
        '
        Me.TbxBeginDate.EnterMoveNextControl = True
        Me.TbxBeginDate.Location = New System.Drawing.Point(393, 120)
        Me.TbxBeginDate.Name = "TbxBeginDate"
        Me.TbxBeginDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxBeginDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBeginDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxBeginDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxBeginDate.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(280, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 16)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Begin Date :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RdoDomestic
        '
        Me.RdoDomestic.Location = New System.Drawing.Point(607, 37)
        Me.RdoDomestic.Name = "RdoDomestic"
        Me.RdoDomestic.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.RdoDomestic.Properties.Appearance.Options.UseBackColor = True
        Me.RdoDomestic.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.RdoDomestic.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Domestic"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "International")})
        Me.RdoDomestic.Size = New System.Drawing.Size(174, 25)
        Me.RdoDomestic.TabIndex = 5
        '
        'TbxVAT
        '
        Me.TbxVAT.EnterMoveNextControl = True
        Me.TbxVAT.Location = New System.Drawing.Point(136, 120)
        Me.TbxVAT.Name = "TbxVAT"
        Me.TbxVAT.Properties.Mask.EditMask = "d"
        Me.TbxVAT.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxVAT.Size = New System.Drawing.Size(75, 20)
        Me.TbxVAT.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(217, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 19)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "%"
        '
        'TbxCredit
        '
        Me.TbxCredit.EnterMoveNextControl = True
        Me.TbxCredit.Location = New System.Drawing.Point(136, 94)
        Me.TbxCredit.Name = "TbxCredit"
        Me.TbxCredit.Size = New System.Drawing.Size(116, 20)
        Me.TbxCredit.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(45, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "VAT :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(45, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 16)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Credit :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxContract
        '
        Me.TbxContract.EnterMoveNextControl = True
        Me.TbxContract.Location = New System.Drawing.Point(393, 68)
        Me.TbxContract.Name = "TbxContract"
        Me.TbxContract.Size = New System.Drawing.Size(116, 20)
        Me.TbxContract.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(302, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Contract :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTelNo
        '
        Me.TbxTelNo.EnterMoveNextControl = True
        Me.TbxTelNo.Location = New System.Drawing.Point(136, 68)
        Me.TbxTelNo.Name = "TbxTelNo"
        Me.TbxTelNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxTelNo.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(45, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Tel. No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(136, 198)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Size = New System.Drawing.Size(373, 20)
        Me.TbxRemark.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(45, 202)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Remark :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress2
        '
        Me.TbxAddress2.EnterMoveNextControl = True
        Me.TbxAddress2.Location = New System.Drawing.Point(136, 172)
        Me.TbxAddress2.Name = "TbxAddress2"
        Me.TbxAddress2.Size = New System.Drawing.Size(373, 20)
        Me.TbxAddress2.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(45, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "2 :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxAddress1
        '
        Me.TbxAddress1.EnterMoveNextControl = True
        Me.TbxAddress1.Location = New System.Drawing.Point(136, 146)
        Me.TbxAddress1.Name = "TbxAddress1"
        Me.TbxAddress1.Size = New System.Drawing.Size(373, 20)
        Me.TbxAddress1.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(45, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Address 1 :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNameTHA
        '
        Me.TbxNameTHA.EnterMoveNextControl = True
        Me.TbxNameTHA.Location = New System.Drawing.Point(136, 42)
        Me.TbxNameTHA.Name = "TbxNameTHA"
        Me.TbxNameTHA.Size = New System.Drawing.Size(373, 20)
        Me.TbxNameTHA.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(45, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Full Name THA :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxNameEng
        '
        Me.TbxNameEng.EnterMoveNextControl = True
        Me.TbxNameEng.Location = New System.Drawing.Point(136, 16)
        Me.TbxNameEng.Name = "TbxNameEng"
        Me.TbxNameEng.Size = New System.Drawing.Size(373, 20)
        Me.TbxNameEng.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(30, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Full Name ENG :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.ChkCancelled)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxSUPPLIER_CODE)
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
        Me.ChkCancelled.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Supplier Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSUPPLIER_CODE
        '
        Me.TbxSUPPLIER_CODE.Location = New System.Drawing.Point(136, 14)
        Me.TbxSUPPLIER_CODE.Name = "TbxSUPPLIER_CODE"
        Me.TbxSUPPLIER_CODE.Size = New System.Drawing.Size(176, 22)
        Me.TbxSUPPLIER_CODE.TabIndex = 0
        '
        'sqlconn
        '
        Me.sqlconn.FireInfoMessageEventOnUserErrors = False
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(12, 408)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResN2, Me.ResN})
        Me.GridControl1.Size = New System.Drawing.Size(879, 222)
        Me.GridControl1.TabIndex = 7
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "SUP_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "NAME_ENG"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "NAME_THA"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ADDRESS1"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ADDRESS2"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "TEL_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "CREDIT"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "VAT"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMARK"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "CONTACT"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "DOMESTIC"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "PO_NO"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "BEGIN_DATE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "USER_ID"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "UPDATE_TIME"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSUP_CODE, Me.colNAME_ENG, Me.colNAME_THA, Me.colADDRESS1, Me.colADDRESS2, Me.colTEL_NO, Me.colCREDIT, Me.colVAT, Me.colREMARK, Me.colCONTACT, Me.colDOMESTIC, Me.colPO_NO, Me.colCANCEL_FLAG, Me.colBEGIN_DATE, Me.colUSER_ID, Me.colUPDATE_TIME})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(1064, 557, 216, 199)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colSUP_CODE
        '
        Me.colSUP_CODE.Caption = "SUP_CODE"
        Me.colSUP_CODE.FieldName = "SUP_CODE"
        Me.colSUP_CODE.Name = "colSUP_CODE"
        Me.colSUP_CODE.Visible = True
        Me.colSUP_CODE.VisibleIndex = 0
        '
        'colNAME_ENG
        '
        Me.colNAME_ENG.Caption = "NAME ENG"
        Me.colNAME_ENG.FieldName = "NAME_ENG"
        Me.colNAME_ENG.Name = "colNAME_ENG"
        Me.colNAME_ENG.Visible = True
        Me.colNAME_ENG.VisibleIndex = 1
        Me.colNAME_ENG.Width = 159
        '
        'colNAME_THA
        '
        Me.colNAME_THA.Caption = "NAME THA"
        Me.colNAME_THA.FieldName = "NAME_THA"
        Me.colNAME_THA.Name = "colNAME_THA"
        Me.colNAME_THA.Visible = True
        Me.colNAME_THA.VisibleIndex = 2
        Me.colNAME_THA.Width = 160
        '
        'colADDRESS1
        '
        Me.colADDRESS1.Caption = "ADDRESSS1"
        Me.colADDRESS1.FieldName = "ADDRESS1"
        Me.colADDRESS1.Name = "colADDRESS1"
        Me.colADDRESS1.Visible = True
        Me.colADDRESS1.VisibleIndex = 3
        Me.colADDRESS1.Width = 224
        '
        'colADDRESS2
        '
        Me.colADDRESS2.Caption = "ADDRESS2"
        Me.colADDRESS2.FieldName = "ADDRESS2"
        Me.colADDRESS2.Name = "colADDRESS2"
        Me.colADDRESS2.Visible = True
        Me.colADDRESS2.VisibleIndex = 4
        Me.colADDRESS2.Width = 196
        '
        'colTEL_NO
        '
        Me.colTEL_NO.Caption = "TEL NO"
        Me.colTEL_NO.FieldName = "TEL_NO"
        Me.colTEL_NO.Name = "colTEL_NO"
        Me.colTEL_NO.Visible = True
        Me.colTEL_NO.VisibleIndex = 5
        '
        'colCREDIT
        '
        Me.colCREDIT.Caption = "CREDIT"
        Me.colCREDIT.FieldName = "CREDIT"
        Me.colCREDIT.Name = "colCREDIT"
        Me.colCREDIT.Visible = True
        Me.colCREDIT.VisibleIndex = 6
        Me.colCREDIT.Width = 66
        '
        'colVAT
        '
        Me.colVAT.Caption = "VAT"
        Me.colVAT.FieldName = "VAT"
        Me.colVAT.Name = "colVAT"
        Me.colVAT.Visible = True
        Me.colVAT.VisibleIndex = 7
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "REMARK"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 8
        '
        'colCONTACT
        '
        Me.colCONTACT.Caption = "CONTACT"
        Me.colCONTACT.FieldName = "CONTACT"
        Me.colCONTACT.Name = "colCONTACT"
        Me.colCONTACT.Visible = True
        Me.colCONTACT.VisibleIndex = 9
        '
        'colDOMESTIC
        '
        Me.colDOMESTIC.Caption = "DOMESTIC"
        Me.colDOMESTIC.FieldName = "DOMESTIC"
        Me.colDOMESTIC.Name = "colDOMESTIC"
        Me.colDOMESTIC.Visible = True
        Me.colDOMESTIC.VisibleIndex = 10
        '
        'colPO_NO
        '
        Me.colPO_NO.Caption = "PO NO"
        Me.colPO_NO.FieldName = "PO_NO"
        Me.colPO_NO.Name = "colPO_NO"
        Me.colPO_NO.Visible = True
        Me.colPO_NO.VisibleIndex = 11
        '
        'colCANCEL_FLAG
        '
        Me.colCANCEL_FLAG.Caption = "CANCEL"
        Me.colCANCEL_FLAG.FieldName = "CANCEL_FLAG"
        Me.colCANCEL_FLAG.Name = "colCANCEL_FLAG"
        Me.colCANCEL_FLAG.Visible = True
        Me.colCANCEL_FLAG.VisibleIndex = 12
        '
        'colBEGIN_DATE
        '
        Me.colBEGIN_DATE.Caption = "BEGIN DATE"
        Me.colBEGIN_DATE.FieldName = "BEGIN_DATE"
        Me.colBEGIN_DATE.Name = "colBEGIN_DATE"
        Me.colBEGIN_DATE.Visible = True
        Me.colBEGIN_DATE.VisibleIndex = 15
        '
        'colUSER_ID
        '
        Me.colUSER_ID.Caption = "USER ID"
        Me.colUSER_ID.FieldName = "USER_ID"
        Me.colUSER_ID.Name = "colUSER_ID"
        Me.colUSER_ID.Visible = True
        Me.colUSER_ID.VisibleIndex = 13
        '
        'colUPDATE_TIME
        '
        Me.colUPDATE_TIME.Caption = "UPDATE TIME"
        Me.colUPDATE_TIME.FieldName = "UPDATE_TIME"
        Me.colUPDATE_TIME.Name = "colUPDATE_TIME"
        Me.colUPDATE_TIME.Visible = True
        Me.colUPDATE_TIME.VisibleIndex = 14
        '
        'ResN2
        '
        Me.ResN2.AutoHeight = False
        Me.ResN2.DisplayFormat.FormatString = "n2"
        Me.ResN2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.EditFormat.FormatString = "n2"
        Me.ResN2.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN2.Mask.EditMask = "n2"
        Me.ResN2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN2.Name = "ResN2"
        '
        'ResN
        '
        Me.ResN.AutoHeight = False
        Me.ResN.DisplayFormat.FormatString = "n0"
        Me.ResN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.EditFormat.FormatString = "n0"
        Me.ResN.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ResN.Mask.EditMask = "n0"
        Me.ResN.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.ResN.Name = "ResN"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "excel|*.xls"
        '
        'BtnList
        '
        Me.BtnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnList.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnList.Appearance.Options.UseFont = True
        Me.BtnList.Location = New System.Drawing.Point(897, 450)
        Me.BtnList.Name = "BtnList"
        Me.BtnList.Size = New System.Drawing.Size(107, 41)
        Me.BtnList.TabIndex = 8
        Me.BtnList.Text = "LIST"
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.Appearance.Options.UseFont = True
        Me.BtnExcel.Location = New System.Drawing.Point(897, 497)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(107, 41)
        Me.BtnExcel.TabIndex = 9
        Me.BtnExcel.Text = "EXCEL"
        '
        'TbxCreditLine
        '
        Me.TbxCreditLine.EnterMoveNextControl = True
        Me.TbxCreditLine.Location = New System.Drawing.Point(393, 95)
        Me.TbxCreditLine.Name = "TbxCreditLine"
        Me.TbxCreditLine.Properties.Mask.EditMask = "d"
        Me.TbxCreditLine.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxCreditLine.Size = New System.Drawing.Size(116, 20)
        Me.TbxCreditLine.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(304, 99)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Credit Line :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RF008
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnList)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.BtnDelete)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "RF008"
        Me.Text = "RF008"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxBeginDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RdoDomestic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxVAT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxContract.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTelNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNameTHA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNameEng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCreditLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TbxAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TbxAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxNameTHA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TbxNameEng As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxSUPPLIER_CODE As FenvoRix.TextBoxSearchPFRF
    Friend WithEvents TbxContract As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbxTelNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RdoDomestic As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TbxCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxVAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxBeginDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ResN2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents BtnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSUP_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAME_ENG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAME_THA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADDRESS1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colADDRESS2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTEL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCREDIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVAT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCONTACT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOMESTIC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCANCEL_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEGIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPDATE_TIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxCreditLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
