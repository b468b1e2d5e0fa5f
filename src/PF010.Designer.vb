<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PF010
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
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxTempMAT_NO = New FenvoRix.TextBoxSearchPFRF
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TbxOutJobNo = New DevExpress.XtraEditors.TextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.TbxOutOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.TbxINDate = New DevExpress.XtraEditors.TextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.TbxCoilDetail = New DevExpress.XtraEditors.TextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.TbxJobNo = New DevExpress.XtraEditors.TextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.ChkUseFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TbxL = New DevExpress.XtraEditors.TextEdit
        Me.ChkINFlag = New DevExpress.XtraEditors.CheckEdit
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.TbxOutDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxW = New DevExpress.XtraEditors.TextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TbxT = New DevExpress.XtraEditors.TextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.TbxHeatNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxCustCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxCoilNo = New DevExpress.XtraEditors.TextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ChkSubCon = New DevExpress.XtraEditors.CheckEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.TbxOrderSheetNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatNo = New DevExpress.XtraEditors.TextEdit
        Me.TbxMatSpec = New DevExpress.XtraEditors.TextEdit
        Me.TbxID = New DevExpress.XtraEditors.TextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TbxPRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.Label30 = New System.Windows.Forms.Label
        Me.TbxRemainWt = New DevExpress.XtraEditors.TextEdit
        Me.TbxOD = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.TbxMatCode = New DevExpress.XtraEditors.TextEdit
        Me.TbxINWt = New DevExpress.XtraEditors.TextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TbxInNo = New DevExpress.XtraEditors.TextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.TbxSize = New DevExpress.XtraEditors.TextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TbxInQty = New DevExpress.XtraEditors.TextEdit
        Me.TbxPRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TbxRemainQty = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.ChkCancelled = New DevExpress.XtraEditors.CheckEdit
        Me.TbxUpdateTime = New DevExpress.XtraEditors.TextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.TbxUserID = New DevExpress.XtraEditors.TextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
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
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPACK_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPART_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colWT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_REMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUSER_ID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUPDATE_TIME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colTEMP_MAT_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_SHEET_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colJOB_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCOIL_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SPEC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMAT_SIZE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCUST_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMAIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepN = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colREMAIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepN3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colP_REMAIN_QTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colP_REMAIN_WT = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colIN_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepChk = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colPRODUCTION_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colORDER_STATUS = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.BtnExportToExcel = New DevExpress.XtraEditors.SimpleButton
        Me.BtnRefresh = New DevExpress.XtraEditors.SimpleButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbxOutJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkUseFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkINFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSubCon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxINWt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepChk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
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
        Me.PanelControl1.Size = New System.Drawing.Size(913, 34)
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
        Me.LabelControl1.Size = New System.Drawing.Size(896, 35)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "(PF010)   TRANSACTION DATA - TEMP MATERIAL"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.BtnClear)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.TbxTempMAT_NO)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(879, 52)
        Me.PanelControl2.TabIndex = 1
        Me.PanelControl2.Text = "PanelControl2"
        '
        'BtnClear
        '
        Me.BtnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(341, 5)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(107, 41)
        Me.BtnClear.TabIndex = 2
        Me.BtnClear.Text = "CLEAR"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Temp Mat No. :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxTempMAT_NO
        '
        Me.TbxTempMAT_NO.Location = New System.Drawing.Point(136, 14)
        Me.TbxTempMAT_NO.Name = "TbxTempMAT_NO"
        Me.TbxTempMAT_NO.Size = New System.Drawing.Size(176, 22)
        Me.TbxTempMAT_NO.TabIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.TbxOutJobNo)
        Me.PanelControl3.Controls.Add(Me.Label11)
        Me.PanelControl3.Controls.Add(Me.TbxOutOrderSheetNo)
        Me.PanelControl3.Controls.Add(Me.Label15)
        Me.PanelControl3.Controls.Add(Me.TbxINDate)
        Me.PanelControl3.Controls.Add(Me.Label16)
        Me.PanelControl3.Controls.Add(Me.TbxCoilDetail)
        Me.PanelControl3.Controls.Add(Me.Label14)
        Me.PanelControl3.Controls.Add(Me.TbxJobNo)
        Me.PanelControl3.Controls.Add(Me.Label7)
        Me.PanelControl3.Controls.Add(Me.ChkUseFlag)
        Me.PanelControl3.Controls.Add(Me.Label6)
        Me.PanelControl3.Controls.Add(Me.Label50)
        Me.PanelControl3.Controls.Add(Me.TbxL)
        Me.PanelControl3.Controls.Add(Me.ChkINFlag)
        Me.PanelControl3.Controls.Add(Me.Label40)
        Me.PanelControl3.Controls.Add(Me.Label49)
        Me.PanelControl3.Controls.Add(Me.TbxOutDate)
        Me.PanelControl3.Controls.Add(Me.TbxW)
        Me.PanelControl3.Controls.Add(Me.Label26)
        Me.PanelControl3.Controls.Add(Me.Label35)
        Me.PanelControl3.Controls.Add(Me.TbxT)
        Me.PanelControl3.Controls.Add(Me.Label13)
        Me.PanelControl3.Controls.Add(Me.TbxHeatNo)
        Me.PanelControl3.Controls.Add(Me.TbxCustCode)
        Me.PanelControl3.Controls.Add(Me.TbxCoilNo)
        Me.PanelControl3.Controls.Add(Me.Label12)
        Me.PanelControl3.Controls.Add(Me.Label9)
        Me.PanelControl3.Controls.Add(Me.ChkSubCon)
        Me.PanelControl3.Controls.Add(Me.TbxRemark)
        Me.PanelControl3.Controls.Add(Me.Label3)
        Me.PanelControl3.Controls.Add(Me.TbxOrderSheetNo)
        Me.PanelControl3.Controls.Add(Me.TbxMatNo)
        Me.PanelControl3.Controls.Add(Me.TbxMatSpec)
        Me.PanelControl3.Controls.Add(Me.TbxID)
        Me.PanelControl3.Controls.Add(Me.Label27)
        Me.PanelControl3.Controls.Add(Me.Label42)
        Me.PanelControl3.Controls.Add(Me.Label31)
        Me.PanelControl3.Controls.Add(Me.TbxPRemainWt)
        Me.PanelControl3.Controls.Add(Me.Label30)
        Me.PanelControl3.Controls.Add(Me.TbxRemainWt)
        Me.PanelControl3.Controls.Add(Me.TbxOD)
        Me.PanelControl3.Controls.Add(Me.Label2)
        Me.PanelControl3.Controls.Add(Me.TbxMatCode)
        Me.PanelControl3.Controls.Add(Me.TbxINWt)
        Me.PanelControl3.Controls.Add(Me.Label28)
        Me.PanelControl3.Controls.Add(Me.Label39)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.Label37)
        Me.PanelControl3.Controls.Add(Me.TbxInNo)
        Me.PanelControl3.Controls.Add(Me.Label4)
        Me.PanelControl3.Controls.Add(Me.TbxSize)
        Me.PanelControl3.Controls.Add(Me.Label29)
        Me.PanelControl3.Controls.Add(Me.Label34)
        Me.PanelControl3.Controls.Add(Me.Label33)
        Me.PanelControl3.Controls.Add(Me.TbxInQty)
        Me.PanelControl3.Controls.Add(Me.TbxPRemainQty)
        Me.PanelControl3.Controls.Add(Me.Label36)
        Me.PanelControl3.Controls.Add(Me.Label38)
        Me.PanelControl3.Controls.Add(Me.TbxRemainQty)
        Me.PanelControl3.Location = New System.Drawing.Point(1, 61)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(881, 239)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'TbxOutJobNo
        '
        Me.TbxOutJobNo.EnterMoveNextControl = True
        Me.TbxOutJobNo.Location = New System.Drawing.Point(638, 194)
        Me.TbxOutJobNo.Name = "TbxOutJobNo"
        Me.TbxOutJobNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutJobNo.TabIndex = 59
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(547, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 16)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "Out Job No. :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutOrderSheetNo
        '
        Me.TbxOutOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOutOrderSheetNo.Location = New System.Drawing.Point(381, 194)
        Me.TbxOutOrderSheetNo.Name = "TbxOutOrderSheetNo"
        Me.TbxOutOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutOrderSheetNo.TabIndex = 57
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(284, 197)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 16)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Out No. :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxINDate
        '
        Me.TbxINDate.EnterMoveNextControl = True
        Me.TbxINDate.Location = New System.Drawing.Point(127, 215)
        Me.TbxINDate.Name = "TbxINDate"
        Me.TbxINDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxINDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxINDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxINDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxINDate.TabIndex = 53
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label16.Location = New System.Drawing.Point(15, 219)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 16)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "IN Date :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxCoilDetail
        '
        Me.TbxCoilDetail.EnterMoveNextControl = True
        Me.TbxCoilDetail.Location = New System.Drawing.Point(127, 194)
        Me.TbxCoilDetail.Name = "TbxCoilDetail"
        Me.TbxCoilDetail.Size = New System.Drawing.Size(116, 20)
        Me.TbxCoilDetail.TabIndex = 51
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(36, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Coil Detail :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxJobNo
        '
        Me.TbxJobNo.EnterMoveNextControl = True
        Me.TbxJobNo.Location = New System.Drawing.Point(384, 4)
        Me.TbxJobNo.Name = "TbxJobNo"
        Me.TbxJobNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxJobNo.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(293, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Job No. :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkUseFlag
        '
        Me.ChkUseFlag.Location = New System.Drawing.Point(743, 142)
        Me.ChkUseFlag.Name = "ChkUseFlag"
        Me.ChkUseFlag.Properties.Caption = "Yes"
        Me.ChkUseFlag.Size = New System.Drawing.Size(46, 18)
        Me.ChkUseFlag.TabIndex = 43
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(685, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Use Flag :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(295, 71)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(31, 16)
        Me.Label50.TabIndex = 24
        Me.Label50.Text = "L :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxL
        '
        Me.TbxL.EnterMoveNextControl = True
        Me.TbxL.Location = New System.Drawing.Point(332, 67)
        Me.TbxL.Name = "TbxL"
        Me.TbxL.Size = New System.Drawing.Size(49, 20)
        Me.TbxL.TabIndex = 25
        '
        'ChkINFlag
        '
        Me.ChkINFlag.Location = New System.Drawing.Point(636, 133)
        Me.ChkINFlag.Name = "ChkINFlag"
        Me.ChkINFlag.Properties.Caption = "Yes"
        Me.ChkINFlag.Size = New System.Drawing.Size(46, 18)
        Me.ChkINFlag.TabIndex = 41
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(578, 135)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(52, 16)
        Me.Label40.TabIndex = 40
        Me.Label40.Text = "IN Flag :"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(192, 72)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(31, 16)
        Me.Label49.TabIndex = 22
        Me.Label49.Text = "W :"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOutDate
        '
        Me.TbxOutDate.EnterMoveNextControl = True
        Me.TbxOutDate.Location = New System.Drawing.Point(381, 215)
        Me.TbxOutDate.Name = "TbxOutDate"
        Me.TbxOutDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxOutDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxOutDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxOutDate.Size = New System.Drawing.Size(116, 20)
        Me.TbxOutDate.TabIndex = 55
        '
        'TbxW
        '
        Me.TbxW.EnterMoveNextControl = True
        Me.TbxW.Location = New System.Drawing.Point(229, 68)
        Me.TbxW.Name = "TbxW"
        Me.TbxW.Size = New System.Drawing.Size(49, 20)
        Me.TbxW.TabIndex = 23
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label26.Location = New System.Drawing.Point(269, 219)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 16)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "OUT Date :"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(90, 71)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 16)
        Me.Label35.TabIndex = 20
        Me.Label35.Text = "T :"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxT
        '
        Me.TbxT.EnterMoveNextControl = True
        Me.TbxT.Location = New System.Drawing.Point(127, 67)
        Me.TbxT.Name = "TbxT"
        Me.TbxT.Size = New System.Drawing.Size(49, 20)
        Me.TbxT.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(547, 73)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Cust Code :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxHeatNo
        '
        Me.TbxHeatNo.EnterMoveNextControl = True
        Me.TbxHeatNo.Location = New System.Drawing.Point(127, 173)
        Me.TbxHeatNo.Name = "TbxHeatNo"
        Me.TbxHeatNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxHeatNo.Properties.Appearance.Options.UseBackColor = True
        Me.TbxHeatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxHeatNo.TabIndex = 47
        '
        'TbxCustCode
        '
        Me.TbxCustCode.EnterMoveNextControl = True
        Me.TbxCustCode.Location = New System.Drawing.Point(638, 69)
        Me.TbxCustCode.Name = "TbxCustCode"
        Me.TbxCustCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxCustCode.TabIndex = 27
        '
        'TbxCoilNo
        '
        Me.TbxCoilNo.EnterMoveNextControl = True
        Me.TbxCoilNo.Location = New System.Drawing.Point(381, 173)
        Me.TbxCoilNo.Name = "TbxCoilNo"
        Me.TbxCoilNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxCoilNo.TabIndex = 49
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(290, 177)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 16)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Coil No. :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(36, 177)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Heat No. :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChkSubCon
        '
        Me.ChkSubCon.Location = New System.Drawing.Point(636, 5)
        Me.ChkSubCon.Name = "ChkSubCon"
        Me.ChkSubCon.Properties.Caption = "Yes"
        Me.ChkSubCon.Size = New System.Drawing.Size(75, 18)
        Me.ChkSubCon.TabIndex = 5
        '
        'TbxRemark
        '
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(127, 152)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TbxRemark.Properties.Appearance.Options.UseBackColor = True
        Me.TbxRemark.Size = New System.Drawing.Size(694, 20)
        Me.TbxRemark.TabIndex = 45
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(545, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Sub Con :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxOrderSheetNo
        '
        Me.TbxOrderSheetNo.EnterMoveNextControl = True
        Me.TbxOrderSheetNo.Location = New System.Drawing.Point(127, 3)
        Me.TbxOrderSheetNo.Name = "TbxOrderSheetNo"
        Me.TbxOrderSheetNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxOrderSheetNo.TabIndex = 1
        '
        'TbxMatNo
        '
        Me.TbxMatNo.EnterMoveNextControl = True
        Me.TbxMatNo.Location = New System.Drawing.Point(127, 25)
        Me.TbxMatNo.Name = "TbxMatNo"
        Me.TbxMatNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatNo.TabIndex = 7
        '
        'TbxMatSpec
        '
        Me.TbxMatSpec.EnterMoveNextControl = True
        Me.TbxMatSpec.Location = New System.Drawing.Point(384, 46)
        Me.TbxMatSpec.Name = "TbxMatSpec"
        Me.TbxMatSpec.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatSpec.TabIndex = 15
        '
        'TbxID
        '
        Me.TbxID.EnterMoveNextControl = True
        Me.TbxID.Location = New System.Drawing.Point(745, 47)
        Me.TbxID.Name = "TbxID"
        Me.TbxID.Size = New System.Drawing.Size(76, 20)
        Me.TbxID.TabIndex = 19
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(36, 50)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 16)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Mat Code :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(36, 156)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(85, 16)
        Me.Label42.TabIndex = 44
        Me.Label42.Text = "Remark :"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(547, 51)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 16)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "OD :"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxPRemainWt
        '
        Me.TbxPRemainWt.EnterMoveNextControl = True
        Me.TbxPRemainWt.Location = New System.Drawing.Point(384, 131)
        Me.TbxPRemainWt.Name = "TbxPRemainWt"
        Me.TbxPRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxPRemainWt.TabIndex = 39
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(713, 49)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(31, 17)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "ID :"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainWt
        '
        Me.TbxRemainWt.EnterMoveNextControl = True
        Me.TbxRemainWt.Location = New System.Drawing.Point(384, 110)
        Me.TbxRemainWt.Name = "TbxRemainWt"
        Me.TbxRemainWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainWt.TabIndex = 35
        '
        'TbxOD
        '
        Me.TbxOD.EnterMoveNextControl = True
        Me.TbxOD.Location = New System.Drawing.Point(638, 47)
        Me.TbxOD.Name = "TbxOD"
        Me.TbxOD.Size = New System.Drawing.Size(73, 20)
        Me.TbxOD.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(30, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Order Sheet No. :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxMatCode
        '
        Me.TbxMatCode.EnterMoveNextControl = True
        Me.TbxMatCode.Location = New System.Drawing.Point(127, 46)
        Me.TbxMatCode.Name = "TbxMatCode"
        Me.TbxMatCode.Size = New System.Drawing.Size(116, 20)
        Me.TbxMatCode.TabIndex = 13
        '
        'TbxINWt
        '
        Me.TbxINWt.EnterMoveNextControl = True
        Me.TbxINWt.Location = New System.Drawing.Point(384, 89)
        Me.TbxINWt.Name = "TbxINWt"
        Me.TbxINWt.Size = New System.Drawing.Size(116, 20)
        Me.TbxINWt.TabIndex = 31
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(293, 50)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 16)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Mat Spec :"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(36, 135)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 16)
        Me.Label39.TabIndex = 36
        Me.Label39.Text = "P Remain Qty :"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(36, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Mat No :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(36, 114)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(85, 16)
        Me.Label37.TabIndex = 32
        Me.Label37.Text = "Remain Qty :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInNo
        '
        Me.TbxInNo.EnterMoveNextControl = True
        Me.TbxInNo.Location = New System.Drawing.Point(384, 25)
        Me.TbxInNo.Name = "TbxInNo"
        Me.TbxInNo.Size = New System.Drawing.Size(116, 20)
        Me.TbxInNo.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(293, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "IN No. :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxSize
        '
        Me.TbxSize.EnterMoveNextControl = True
        Me.TbxSize.Location = New System.Drawing.Point(638, 25)
        Me.TbxSize.Name = "TbxSize"
        Me.TbxSize.Size = New System.Drawing.Size(116, 20)
        Me.TbxSize.TabIndex = 11
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(547, 29)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 16)
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Size :"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(36, 93)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 16)
        Me.Label34.TabIndex = 28
        Me.Label34.Text = "IN Qty :"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(293, 93)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(85, 16)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "IN Wt :"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxInQty
        '
        Me.TbxInQty.EnterMoveNextControl = True
        Me.TbxInQty.Location = New System.Drawing.Point(127, 89)
        Me.TbxInQty.Name = "TbxInQty"
        Me.TbxInQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxInQty.TabIndex = 29
        '
        'TbxPRemainQty
        '
        Me.TbxPRemainQty.EnterMoveNextControl = True
        Me.TbxPRemainQty.Location = New System.Drawing.Point(127, 131)
        Me.TbxPRemainQty.Name = "TbxPRemainQty"
        Me.TbxPRemainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxPRemainQty.TabIndex = 37
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(293, 114)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(85, 16)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "Remain Wt :"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(293, 135)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(85, 16)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "P Remain Wt :"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxRemainQty
        '
        Me.TbxRemainQty.EnterMoveNextControl = True
        Me.TbxRemainQty.Location = New System.Drawing.Point(127, 110)
        Me.TbxRemainQty.Name = "TbxRemainQty"
        Me.TbxRemainQty.Size = New System.Drawing.Size(116, 20)
        Me.TbxRemainQty.TabIndex = 33
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.ChkCancelled)
        Me.PanelControl4.Controls.Add(Me.TbxUpdateTime)
        Me.PanelControl4.Controls.Add(Me.Label8)
        Me.PanelControl4.Controls.Add(Me.TbxUserID)
        Me.PanelControl4.Controls.Add(Me.Label10)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 491)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(885, 31)
        Me.PanelControl4.TabIndex = 2
        Me.PanelControl4.Text = "PanelControl4"
        '
        'ChkCancelled
        '
        Me.ChkCancelled.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCancelled.Enabled = False
        Me.ChkCancelled.Location = New System.Drawing.Point(641, 6)
        Me.ChkCancelled.Name = "ChkCancelled"
        Me.ChkCancelled.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCancelled.Properties.Appearance.Options.UseFont = True
        Me.ChkCancelled.Properties.Caption = "Cancelled"
        Me.ChkCancelled.Size = New System.Drawing.Size(83, 21)
        Me.ChkCancelled.TabIndex = 4
        '
        'TbxUpdateTime
        '
        Me.TbxUpdateTime.Enabled = False
        Me.TbxUpdateTime.EnterMoveNextControl = True
        Me.TbxUpdateTime.Location = New System.Drawing.Point(393, 5)
        Me.TbxUpdateTime.Name = "TbxUpdateTime"
        Me.TbxUpdateTime.Size = New System.Drawing.Size(204, 20)
        Me.TbxUpdateTime.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(279, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Update DateTime :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TbxUserID
        '
        Me.TbxUserID.Enabled = False
        Me.TbxUserID.EnterMoveNextControl = True
        Me.TbxUserID.Location = New System.Drawing.Point(136, 5)
        Me.TbxUserID.Name = "TbxUserID"
        Me.TbxUserID.Size = New System.Drawing.Size(116, 20)
        Me.TbxUserID.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(27, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Last Updated User :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 40)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(894, 552)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl2)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(885, 522)
        Me.XtraTabPage1.Text = "Data"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataMember = "Table2"
        Me.GridControl2.DataSource = Me.DataSet1
        Me.GridControl2.EmbeddedNavigator.Name = ""
        Me.GridControl2.Location = New System.Drawing.Point(0, 302)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(882, 188)
        Me.GridControl2.TabIndex = 5
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "TEMP_MAT_NO"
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
        Me.DataColumn4.ColumnName = "COIL_NO"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MAT_CODE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "MAT_SPEC"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "MAT_SIZE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "CUST_CODE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMAIN_QTY"
        Me.DataColumn9.DataType = GetType(Integer)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "REMAIN_WT"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "P_REMAIN_QTY"
        Me.DataColumn11.DataType = GetType(Integer)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "P_REMAIN_WT"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "IN_FLAG"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PRODUCTION_DATE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ORDER_STATUS"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25})
        Me.DataTable2.TableName = "Table2"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "PACK_NO"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "COIL_NO"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "MAT_CODE"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "PART_CODE"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "SIZE"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "QTY"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "WT"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "COIL_REMARK"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "USER_ID"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "UPDATE_TIME"
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView2.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPACK_NO, Me.colCOIL_NO1, Me.colMAT_CODE1, Me.colPART_CODE, Me.colSIZE, Me.colQTY, Me.colWT, Me.colCOIL_REMARK, Me.colUSER_ID, Me.colUPDATE_TIME})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colPACK_NO
        '
        Me.colPACK_NO.Caption = "PACK NO"
        Me.colPACK_NO.FieldName = "PACK_NO"
        Me.colPACK_NO.Name = "colPACK_NO"
        Me.colPACK_NO.OptionsColumn.ReadOnly = True
        Me.colPACK_NO.Visible = True
        Me.colPACK_NO.VisibleIndex = 0
        Me.colPACK_NO.Width = 86
        '
        'colCOIL_NO1
        '
        Me.colCOIL_NO1.Caption = "COIL NO"
        Me.colCOIL_NO1.FieldName = "COIL_NO"
        Me.colCOIL_NO1.Name = "colCOIL_NO1"
        Me.colCOIL_NO1.OptionsColumn.ReadOnly = True
        Me.colCOIL_NO1.Visible = True
        Me.colCOIL_NO1.VisibleIndex = 1
        Me.colCOIL_NO1.Width = 111
        '
        'colMAT_CODE1
        '
        Me.colMAT_CODE1.Caption = "MAT CODE"
        Me.colMAT_CODE1.FieldName = "MAT_CODE"
        Me.colMAT_CODE1.Name = "colMAT_CODE1"
        Me.colMAT_CODE1.OptionsColumn.ReadOnly = True
        Me.colMAT_CODE1.Visible = True
        Me.colMAT_CODE1.VisibleIndex = 2
        Me.colMAT_CODE1.Width = 79
        '
        'colPART_CODE
        '
        Me.colPART_CODE.Caption = "PART CODE"
        Me.colPART_CODE.FieldName = "PART_CODE"
        Me.colPART_CODE.Name = "colPART_CODE"
        Me.colPART_CODE.OptionsColumn.ReadOnly = True
        Me.colPART_CODE.Visible = True
        Me.colPART_CODE.VisibleIndex = 3
        Me.colPART_CODE.Width = 82
        '
        'colSIZE
        '
        Me.colSIZE.Caption = "SIZE"
        Me.colSIZE.FieldName = "SIZE"
        Me.colSIZE.Name = "colSIZE"
        Me.colSIZE.OptionsColumn.ReadOnly = True
        Me.colSIZE.Visible = True
        Me.colSIZE.VisibleIndex = 4
        Me.colSIZE.Width = 82
        '
        'colQTY
        '
        Me.colQTY.Caption = "QTY"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.ReadOnly = True
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 82
        '
        'colWT
        '
        Me.colWT.Caption = "WT"
        Me.colWT.FieldName = "WT"
        Me.colWT.Name = "colWT"
        Me.colWT.OptionsColumn.ReadOnly = True
        Me.colWT.Visible = True
        Me.colWT.VisibleIndex = 6
        Me.colWT.Width = 82
        '
        'colCOIL_REMARK
        '
        Me.colCOIL_REMARK.Caption = "COIL REMARK"
        Me.colCOIL_REMARK.FieldName = "COIL_REMARK"
        Me.colCOIL_REMARK.Name = "colCOIL_REMARK"
        Me.colCOIL_REMARK.OptionsColumn.ReadOnly = True
        Me.colCOIL_REMARK.Visible = True
        Me.colCOIL_REMARK.VisibleIndex = 7
        Me.colCOIL_REMARK.Width = 82
        '
        'colUSER_ID
        '
        Me.colUSER_ID.Caption = "UPDATE USER"
        Me.colUSER_ID.FieldName = "USER_ID"
        Me.colUSER_ID.Name = "colUSER_ID"
        Me.colUSER_ID.OptionsColumn.ReadOnly = True
        Me.colUSER_ID.Visible = True
        Me.colUSER_ID.VisibleIndex = 8
        Me.colUSER_ID.Width = 82
        '
        'colUPDATE_TIME
        '
        Me.colUPDATE_TIME.Caption = "UPDATE TIME"
        Me.colUPDATE_TIME.FieldName = "UPDATE_TIME"
        Me.colUPDATE_TIME.Name = "colUPDATE_TIME"
        Me.colUPDATE_TIME.OptionsColumn.ReadOnly = True
        Me.colUPDATE_TIME.Visible = True
        Me.colUPDATE_TIME.VisibleIndex = 9
        Me.colUPDATE_TIME.Width = 93
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(885, 522)
        Me.XtraTabPage2.Text = "Report"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 39)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepN, Me.RepN3, Me.RepChk})
        Me.GridControl1.Size = New System.Drawing.Size(885, 483)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTEMP_MAT_NO, Me.colORDER_SHEET_NO, Me.colJOB_NO, Me.colCOIL_NO, Me.colMAT_CODE, Me.colMAT_SPEC, Me.colMAT_SIZE, Me.colCUST_CODE, Me.colREMAIN_QTY, Me.colREMAIN_WT, Me.colP_REMAIN_QTY, Me.colP_REMAIN_WT, Me.colIN_FLAG, Me.colPRODUCTION_DATE, Me.colORDER_STATUS})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.UsePrintStyles = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colTEMP_MAT_NO
        '
        Me.colTEMP_MAT_NO.Caption = "TEMP MAT NO"
        Me.colTEMP_MAT_NO.FieldName = "TEMP_MAT_NO"
        Me.colTEMP_MAT_NO.Name = "colTEMP_MAT_NO"
        Me.colTEMP_MAT_NO.Visible = True
        Me.colTEMP_MAT_NO.VisibleIndex = 0
        Me.colTEMP_MAT_NO.Width = 103
        '
        'colORDER_SHEET_NO
        '
        Me.colORDER_SHEET_NO.Caption = "ORDER SHEET NO"
        Me.colORDER_SHEET_NO.FieldName = "ORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Name = "colORDER_SHEET_NO"
        Me.colORDER_SHEET_NO.Visible = True
        Me.colORDER_SHEET_NO.VisibleIndex = 1
        Me.colORDER_SHEET_NO.Width = 114
        '
        'colJOB_NO
        '
        Me.colJOB_NO.Caption = "JOB NO"
        Me.colJOB_NO.FieldName = "JOB_NO"
        Me.colJOB_NO.Name = "colJOB_NO"
        Me.colJOB_NO.Visible = True
        Me.colJOB_NO.VisibleIndex = 2
        Me.colJOB_NO.Width = 60
        '
        'colCOIL_NO
        '
        Me.colCOIL_NO.Caption = "COIL NO"
        Me.colCOIL_NO.FieldName = "COIL_NO"
        Me.colCOIL_NO.Name = "colCOIL_NO"
        Me.colCOIL_NO.Visible = True
        Me.colCOIL_NO.VisibleIndex = 3
        Me.colCOIL_NO.Width = 119
        '
        'colMAT_CODE
        '
        Me.colMAT_CODE.Caption = "MAT CODE"
        Me.colMAT_CODE.FieldName = "MAT_CODE"
        Me.colMAT_CODE.Name = "colMAT_CODE"
        Me.colMAT_CODE.Visible = True
        Me.colMAT_CODE.VisibleIndex = 4
        Me.colMAT_CODE.Width = 74
        '
        'colMAT_SPEC
        '
        Me.colMAT_SPEC.Caption = "MAT SPEC"
        Me.colMAT_SPEC.FieldName = "MAT_SPEC"
        Me.colMAT_SPEC.Name = "colMAT_SPEC"
        Me.colMAT_SPEC.Visible = True
        Me.colMAT_SPEC.VisibleIndex = 5
        Me.colMAT_SPEC.Width = 123
        '
        'colMAT_SIZE
        '
        Me.colMAT_SIZE.Caption = "MAT SIZE"
        Me.colMAT_SIZE.FieldName = "MAT_SIZE"
        Me.colMAT_SIZE.Name = "colMAT_SIZE"
        Me.colMAT_SIZE.Visible = True
        Me.colMAT_SIZE.VisibleIndex = 6
        Me.colMAT_SIZE.Width = 116
        '
        'colCUST_CODE
        '
        Me.colCUST_CODE.Caption = "CUST CODE"
        Me.colCUST_CODE.FieldName = "CUST_CODE"
        Me.colCUST_CODE.Name = "colCUST_CODE"
        Me.colCUST_CODE.Visible = True
        Me.colCUST_CODE.VisibleIndex = 7
        Me.colCUST_CODE.Width = 82
        '
        'colREMAIN_QTY
        '
        Me.colREMAIN_QTY.Caption = "REMAIN QTY"
        Me.colREMAIN_QTY.ColumnEdit = Me.RepN
        Me.colREMAIN_QTY.FieldName = "REMAIN_QTY"
        Me.colREMAIN_QTY.Name = "colREMAIN_QTY"
        Me.colREMAIN_QTY.Visible = True
        Me.colREMAIN_QTY.VisibleIndex = 8
        Me.colREMAIN_QTY.Width = 90
        '
        'RepN
        '
        Me.RepN.AutoHeight = False
        Me.RepN.DisplayFormat.FormatString = "n"
        Me.RepN.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepN.Name = "RepN"
        '
        'colREMAIN_WT
        '
        Me.colREMAIN_WT.Caption = "REMAIN WT"
        Me.colREMAIN_WT.ColumnEdit = Me.RepN3
        Me.colREMAIN_WT.FieldName = "REMAIN_WT"
        Me.colREMAIN_WT.Name = "colREMAIN_WT"
        Me.colREMAIN_WT.Visible = True
        Me.colREMAIN_WT.VisibleIndex = 9
        Me.colREMAIN_WT.Width = 88
        '
        'RepN3
        '
        Me.RepN3.AutoHeight = False
        Me.RepN3.DisplayFormat.FormatString = "{0:n3}"
        Me.RepN3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepN3.Name = "RepN3"
        '
        'colP_REMAIN_QTY
        '
        Me.colP_REMAIN_QTY.Caption = "P REMAIN QTY"
        Me.colP_REMAIN_QTY.ColumnEdit = Me.RepN
        Me.colP_REMAIN_QTY.FieldName = "P_REMAIN_QTY"
        Me.colP_REMAIN_QTY.Name = "colP_REMAIN_QTY"
        Me.colP_REMAIN_QTY.Visible = True
        Me.colP_REMAIN_QTY.VisibleIndex = 10
        Me.colP_REMAIN_QTY.Width = 110
        '
        'colP_REMAIN_WT
        '
        Me.colP_REMAIN_WT.Caption = "P REMAIN WT"
        Me.colP_REMAIN_WT.ColumnEdit = Me.RepN3
        Me.colP_REMAIN_WT.FieldName = "P_REMAIN_WT"
        Me.colP_REMAIN_WT.Name = "colP_REMAIN_WT"
        Me.colP_REMAIN_WT.Visible = True
        Me.colP_REMAIN_WT.VisibleIndex = 11
        Me.colP_REMAIN_WT.Width = 98
        '
        'colIN_FLAG
        '
        Me.colIN_FLAG.Caption = "IN FLAG"
        Me.colIN_FLAG.ColumnEdit = Me.RepChk
        Me.colIN_FLAG.FieldName = "IN_FLAG"
        Me.colIN_FLAG.Name = "colIN_FLAG"
        Me.colIN_FLAG.Visible = True
        Me.colIN_FLAG.VisibleIndex = 12
        Me.colIN_FLAG.Width = 67
        '
        'RepChk
        '
        Me.RepChk.AutoHeight = False
        Me.RepChk.Name = "RepChk"
        Me.RepChk.ValueChecked = "*"
        Me.RepChk.ValueUnchecked = Nothing
        '
        'colPRODUCTION_DATE
        '
        Me.colPRODUCTION_DATE.Caption = "PRODUCTION DATE"
        Me.colPRODUCTION_DATE.FieldName = "PRODUCTION_DATE"
        Me.colPRODUCTION_DATE.Name = "colPRODUCTION_DATE"
        Me.colPRODUCTION_DATE.Visible = True
        Me.colPRODUCTION_DATE.VisibleIndex = 13
        Me.colPRODUCTION_DATE.Width = 132
        '
        'colORDER_STATUS
        '
        Me.colORDER_STATUS.Caption = "ORDER STATUS"
        Me.colORDER_STATUS.FieldName = "ORDER_STATUS"
        Me.colORDER_STATUS.Name = "colORDER_STATUS"
        Me.colORDER_STATUS.Visible = True
        Me.colORDER_STATUS.VisibleIndex = 14
        Me.colORDER_STATUS.Width = 189
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.BtnExportToExcel)
        Me.PanelControl5.Controls.Add(Me.BtnRefresh)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(885, 39)
        Me.PanelControl5.TabIndex = 2
        Me.PanelControl5.Text = "PanelControl5"
        '
        'BtnExportToExcel
        '
        Me.BtnExportToExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExportToExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExportToExcel.Appearance.Options.UseFont = True
        Me.BtnExportToExcel.Location = New System.Drawing.Point(690, 7)
        Me.BtnExportToExcel.Name = "BtnExportToExcel"
        Me.BtnExportToExcel.Size = New System.Drawing.Size(107, 27)
        Me.BtnExportToExcel.TabIndex = 4
        Me.BtnExportToExcel.Text = "To Excel"
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.Appearance.Options.UseFont = True
        Me.BtnRefresh.Location = New System.Drawing.Point(562, 7)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(107, 27)
        Me.BtnRefresh.TabIndex = 3
        Me.BtnRefresh.Text = "REFRESH"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "excel|*.xls"
        '
        'PF010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 595)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "PF010"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PF010"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TbxOutJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJobNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkUseFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkINFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOutDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxHeatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCustCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxCoilNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSubCon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOrderSheetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatSpec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxINWt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxInQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemainQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.ChkCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUpdateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxUserID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepChk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxTempMAT_NO As TextBoxSearchPFRF
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxHeatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TbxOrderSheetNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TbxInNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkINFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TbxOutDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TbxRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPRemainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRemainWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxINWt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMatSpec As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TbxPRemainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TbxOD As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TbxRemainQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TbxInQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TbxMatCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TbxSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxCoilNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ChkSubCon As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChkUseFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TbxL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TbxW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TbxT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TbxCustCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxINDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TbxCoilDetail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TbxJobNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxUpdateTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbxUserID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ChkCancelled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxOutJobNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TbxOutOrderSheetNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnExportToExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRefresh As DevExpress.XtraEditors.SimpleButton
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
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents colTEMP_MAT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_SHEET_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJOB_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SPEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_SIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUST_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMAIN_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMAIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_REMAIN_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_REMAIN_WT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIN_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRODUCTION_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepN3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepChk As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPACK_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_NO1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMAT_CODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPART_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCOIL_REMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUSER_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUPDATE_TIME As DevExpress.XtraGrid.Columns.GridColumn
End Class
