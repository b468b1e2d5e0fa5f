<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR030B_PACK_LABEL_2D
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand

    'Required by the report designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSR030B_PACK_LABEL_2D))
        Dim XrCode1281 As DevExpress.XtraReports.UI.BarCode.XRCode128Generator = New DevExpress.XtraReports.UI.BarCode.XRCode128Generator
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPictureBox5 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.DataSet1 = New System.Data.DataSet
        Me.XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.LblRoHS = New DevExpress.XtraReports.UI.XRLabel
        Me.LblBOI = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPartName = New DevExpress.XtraReports.UI.XRLabel
        Me.LblPartNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblContractNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrCustName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode
        Me.LblPackNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.DataColumn1 = New System.Data.DataColumn
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrPictureBox5, Me.XrPictureBox4, Me.XrPictureBox3, Me.XrPictureBox2, Me.XrLabel34, Me.XrLabel6, Me.XrLabel2, Me.LblRoHS, Me.LblBOI, Me.XrLabel33, Me.lblPartName, Me.LblPartNo, Me.XrLabel30, Me.XrLabel29, Me.XrLabel27, Me.XrLabel3, Me.XrLine2, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.lblContractNo, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrCustName, Me.XrLabel7, Me.XrBarCode1, Me.LblPackNo, Me.XrLabel5, Me.XrLabel4, Me.XrLabel1, Me.XrPictureBox1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 648
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.Detail.ParentStyleUsing.UseFont = False
        '
        'XrPictureBox5
        '
        Me.XrPictureBox5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Image", Me.DataSet1, "Table1.QR_TISI", "")})
        Me.XrPictureBox5.Dpi = 254.0!
        Me.XrPictureBox5.Location = New System.Drawing.Point(1302, 370)
        Me.XrPictureBox5.Name = "XrPictureBox5"
        Me.XrPictureBox5.Size = New System.Drawing.Size(170, 175)
        Me.XrPictureBox5.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        '
        'XrPictureBox4
        '
        Me.XrPictureBox4.BorderColor = System.Drawing.Color.Transparent
        Me.XrPictureBox4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPictureBox4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Image", Me.DataSet1, "Table1.LOGO_TISI", "")})
        Me.XrPictureBox4.Dpi = 254.0!
        Me.XrPictureBox4.Location = New System.Drawing.Point(1482, 370)
        Me.XrPictureBox4.Name = "XrPictureBox4"
        Me.XrPictureBox4.ParentStyleUsing.UseBorderColor = False
        Me.XrPictureBox4.ParentStyleUsing.UseBorders = False
        Me.XrPictureBox4.Size = New System.Drawing.Size(185, 212)
        Me.XrPictureBox4.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Image", Me.DataSet1, "Table1.barcode2d", "")})
        Me.XrPictureBox3.Dpi = 254.0!
        Me.XrPictureBox3.Location = New System.Drawing.Point(1683, 339)
        Me.XrPictureBox3.Name = "XrPictureBox3"
        Me.XrPictureBox3.Size = New System.Drawing.Size(301, 291)
        Me.XrPictureBox3.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Dpi = 254.0!
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.Location = New System.Drawing.Point(42, 11)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.Size = New System.Drawing.Size(191, 87)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrLabel34
        '
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.IN_DATE", "")})
        Me.XrLabel34.Dpi = 254.0!
        Me.XrLabel34.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel34.Location = New System.Drawing.Point(1429, 265)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel34.ParentStyleUsing.UseFont = False
        Me.XrLabel34.Size = New System.Drawing.Size(349, 63)
        Me.XrLabel34.Text = "XrLabel34"
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel6.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel6.Location = New System.Drawing.Point(1429, 233)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.ParentStyleUsing.UseFont = False
        Me.XrLabel6.ParentStyleUsing.UseForeColor = False
        Me.XrLabel6.Size = New System.Drawing.Size(317, 40)
        Me.XrLabel6.Text = "IN DATE"
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Arial Narrow", 6.0!)
        Me.XrLabel2.Location = New System.Drawing.Point(243, 85)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.ParentStyleUsing.UseFont = False
        Me.XrLabel2.Size = New System.Drawing.Size(1323, 42)
        Me.XrLabel2.Text = "1 EXAMPLE ROAD, EXAMPLE DISTRICT, EXAMPLE PROVINCE 00000  TEL: 000-000-0000 FAX: 000-000-0001"
        '
        'LblRoHS
        '
        Me.LblRoHS.BorderColor = System.Drawing.Color.Silver
        Me.LblRoHS.CanGrow = False
        Me.LblRoHS.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.LOGO2", "")})
        Me.LblRoHS.Dpi = 254.0!
        Me.LblRoHS.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRoHS.ForeColor = System.Drawing.Color.Black
        Me.LblRoHS.Location = New System.Drawing.Point(1736, 64)
        Me.LblRoHS.Name = "LblRoHS"
        Me.LblRoHS.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblRoHS.ParentStyleUsing.UseBorderColor = False
        Me.LblRoHS.ParentStyleUsing.UseBorders = False
        Me.LblRoHS.ParentStyleUsing.UseFont = False
        Me.LblRoHS.ParentStyleUsing.UseForeColor = False
        Me.LblRoHS.Size = New System.Drawing.Size(233, 63)
        Me.LblRoHS.Text = "LblRoHS"
        Me.LblRoHS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'LblBOI
        '
        Me.LblBOI.Dpi = 254.0!
        Me.LblBOI.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBOI.Location = New System.Drawing.Point(1725, 21)
        Me.LblBOI.Name = "LblBOI"
        Me.LblBOI.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblBOI.ParentStyleUsing.UseFont = False
        Me.LblBOI.Size = New System.Drawing.Size(254, 64)
        Me.LblBOI.Text = "(BOI)"
        Me.LblBOI.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel33.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel33.Location = New System.Drawing.Point(1122, 529)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel33.ParentStyleUsing.UseFont = False
        Me.XrLabel33.ParentStyleUsing.UseForeColor = False
        Me.XrLabel33.Size = New System.Drawing.Size(233, 45)
        Me.XrLabel33.Text = "PART NAME"
        '
        'lblPartName
        '
        Me.lblPartName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.PART_NAME", "")})
        Me.lblPartName.Dpi = 254.0!
        Me.lblPartName.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.lblPartName.Location = New System.Drawing.Point(1175, 561)
        Me.lblPartName.Name = "lblPartName"
        Me.lblPartName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblPartName.ParentStyleUsing.UseFont = False
        Me.lblPartName.Size = New System.Drawing.Size(487, 64)
        Me.lblPartName.Text = "lblPartName"
        '
        'LblPartNo
        '
        Me.LblPartNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.PART_NO", "")})
        Me.LblPartNo.Dpi = 254.0!
        Me.LblPartNo.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.LblPartNo.Location = New System.Drawing.Point(582, 561)
        Me.LblPartNo.Name = "LblPartNo"
        Me.LblPartNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblPartNo.ParentStyleUsing.UseFont = False
        Me.LblPartNo.Size = New System.Drawing.Size(593, 64)
        Me.LblPartNo.Text = "LblPartNo"
        '
        'XrLabel30
        '
        Me.XrLabel30.Dpi = 254.0!
        Me.XrLabel30.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel30.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel30.Location = New System.Drawing.Point(582, 529)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel30.ParentStyleUsing.UseFont = False
        Me.XrLabel30.ParentStyleUsing.UseForeColor = False
        Me.XrLabel30.Size = New System.Drawing.Size(424, 44)
        Me.XrLabel30.Text = "PART NO"
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 254.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel29.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel29.Location = New System.Drawing.Point(952, 455)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel29.ParentStyleUsing.UseFont = False
        Me.XrLabel29.ParentStyleUsing.UseForeColor = False
        Me.XrLabel29.Size = New System.Drawing.Size(360, 42)
        Me.XrLabel29.Text = "MCP NO/MILL NO"
        '
        'XrLabel27
        '
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.ST_AREA", "")})
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel27.Location = New System.Drawing.Point(1789, 265)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel27.ParentStyleUsing.UseFont = False
        Me.XrLabel27.Size = New System.Drawing.Size(190, 64)
        Me.XrLabel27.Text = "XrLabel27"
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel3.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel3.Location = New System.Drawing.Point(1789, 233)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.ParentStyleUsing.UseFont = False
        Me.XrLabel3.ParentStyleUsing.UseForeColor = False
        Me.XrLabel3.Size = New System.Drawing.Size(190, 43)
        Me.XrLabel3.Text = "ST AREA"
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.ForeColor = System.Drawing.Color.Gray
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.Location = New System.Drawing.Point(32, 212)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.ParentStyleUsing.UseForeColor = False
        Me.XrLine2.Size = New System.Drawing.Size(1949, 20)
        '
        'XrLabel26
        '
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel26.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel26.Location = New System.Drawing.Point(582, 455)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel26.ParentStyleUsing.UseFont = False
        Me.XrLabel26.ParentStyleUsing.UseForeColor = False
        Me.XrLabel26.Size = New System.Drawing.Size(424, 43)
        Me.XrLabel26.Text = "P/O NO"
        '
        'XrLabel25
        '
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.CUST_REF_NO", "")})
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel25.Location = New System.Drawing.Point(582, 487)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel25.ParentStyleUsing.UseFont = False
        Me.XrLabel25.Size = New System.Drawing.Size(434, 63)
        Me.XrLabel25.Text = "XrLabel25"
        '
        'XrLabel24
        '
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel24.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel24.Location = New System.Drawing.Point(32, 529)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel24.ParentStyleUsing.UseFont = False
        Me.XrLabel24.ParentStyleUsing.UseForeColor = False
        Me.XrLabel24.Size = New System.Drawing.Size(424, 44)
        Me.XrLabel24.Text = "PART CODE"
        '
        'XrLabel23
        '
        Me.XrLabel23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.PART_CODE", "")})
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel23.Location = New System.Drawing.Point(32, 561)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel23.ParentStyleUsing.UseFont = False
        Me.XrLabel23.Size = New System.Drawing.Size(550, 64)
        Me.XrLabel23.Text = "XrLabel23"
        '
        'XrLabel22
        '
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.MAT_NO", "")})
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel22.Location = New System.Drawing.Point(32, 402)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel22.ParentStyleUsing.UseFont = False
        Me.XrLabel22.Size = New System.Drawing.Size(550, 64)
        Me.XrLabel22.Text = "XrLabel22"
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel21.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel21.Location = New System.Drawing.Point(32, 370)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel21.ParentStyleUsing.UseFont = False
        Me.XrLabel21.ParentStyleUsing.UseForeColor = False
        Me.XrLabel21.Size = New System.Drawing.Size(424, 43)
        Me.XrLabel21.Text = "MC#"
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel20.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel20.Location = New System.Drawing.Point(857, 318)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel20.ParentStyleUsing.UseFont = False
        Me.XrLabel20.ParentStyleUsing.UseForeColor = False
        Me.XrLabel20.Size = New System.Drawing.Size(106, 42)
        Me.XrLabel20.Text = "PCS"
        '
        'XrLabel19
        '
        Me.XrLabel19.Dpi = 254.0!
        Me.XrLabel19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel19.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel19.Location = New System.Drawing.Point(1323, 318)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel19.ParentStyleUsing.UseFont = False
        Me.XrLabel19.ParentStyleUsing.UseForeColor = False
        Me.XrLabel19.Size = New System.Drawing.Size(106, 42)
        Me.XrLabel19.Text = "KGS"
        '
        'lblContractNo
        '
        Me.lblContractNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.CONTRACT_NO", "")})
        Me.lblContractNo.Dpi = 254.0!
        Me.lblContractNo.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.lblContractNo.Location = New System.Drawing.Point(32, 487)
        Me.lblContractNo.Name = "lblContractNo"
        Me.lblContractNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblContractNo.ParentStyleUsing.UseFont = False
        Me.lblContractNo.Size = New System.Drawing.Size(550, 63)
        Me.lblContractNo.Text = "lblContractNo"
        '
        'XrLabel17
        '
        Me.XrLabel17.Dpi = 254.0!
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel17.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel17.Location = New System.Drawing.Point(32, 455)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel17.ParentStyleUsing.UseFont = False
        Me.XrLabel17.ParentStyleUsing.UseForeColor = False
        Me.XrLabel17.Size = New System.Drawing.Size(424, 43)
        Me.XrLabel17.Text = "PURCHASE NO (LORROZA)"
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel16.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel16.Location = New System.Drawing.Point(582, 370)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.ParentStyleUsing.UseFont = False
        Me.XrLabel16.ParentStyleUsing.UseForeColor = False
        Me.XrLabel16.Size = New System.Drawing.Size(318, 43)
        Me.XrLabel16.Text = "MATERIAL SPEC"
        '
        'XrLabel15
        '
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.MAT_SPEC", "")})
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel15.Location = New System.Drawing.Point(582, 402)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.ParentStyleUsing.UseFont = False
        Me.XrLabel15.Size = New System.Drawing.Size(603, 64)
        Me.XrLabel15.Text = "XrLabel15"
        '
        'XrLabel14
        '
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.REMAIN_WT", "")})
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel14.Location = New System.Drawing.Point(963, 307)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.ParentStyleUsing.UseFont = False
        Me.XrLabel14.Size = New System.Drawing.Size(360, 63)
        Me.XrLabel14.Text = "XrLabel14"
        '
        'XrLabel13
        '
        Me.XrLabel13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.REMAIN_QTY", "")})
        Me.XrLabel13.Dpi = 254.0!
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel13.Location = New System.Drawing.Point(582, 307)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel13.ParentStyleUsing.UseFont = False
        Me.XrLabel13.Size = New System.Drawing.Size(265, 63)
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel12
        '
        Me.XrLabel12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.SIZE", "")})
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel12.Location = New System.Drawing.Point(32, 307)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.ParentStyleUsing.UseFont = False
        Me.XrLabel12.Size = New System.Drawing.Size(550, 63)
        Me.XrLabel12.Text = "XrLabel12"
        '
        'XrLabel11
        '
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel11.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel11.Location = New System.Drawing.Point(963, 275)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.ParentStyleUsing.UseFont = False
        Me.XrLabel11.ParentStyleUsing.UseForeColor = False
        Me.XrLabel11.Size = New System.Drawing.Size(234, 41)
        Me.XrLabel11.Text = "WEIGHT"
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel10.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel10.Location = New System.Drawing.Point(582, 275)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.ParentStyleUsing.UseFont = False
        Me.XrLabel10.ParentStyleUsing.UseForeColor = False
        Me.XrLabel10.Size = New System.Drawing.Size(294, 41)
        Me.XrLabel10.Text = "QUANTITY"
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel9.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel9.Location = New System.Drawing.Point(32, 275)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.ParentStyleUsing.UseFont = False
        Me.XrLabel9.ParentStyleUsing.UseForeColor = False
        Me.XrLabel9.Size = New System.Drawing.Size(214, 41)
        Me.XrLabel9.Text = "SIZE"
        '
        'XrCustName
        '
        Me.XrCustName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.CUST_NAME", "")})
        Me.XrCustName.Dpi = 254.0!
        Me.XrCustName.Font = New System.Drawing.Font("Arial Narrow", 14.0!)
        Me.XrCustName.Location = New System.Drawing.Point(497, 222)
        Me.XrCustName.Name = "XrCustName"
        Me.XrCustName.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrCustName.ParentStyleUsing.UseFont = False
        Me.XrCustName.Size = New System.Drawing.Size(1482, 51)
        Me.XrCustName.Text = "XrCustName"
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.CUST_CODE", "")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.Location = New System.Drawing.Point(307, 222)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.ParentStyleUsing.UseFont = False
        Me.XrLabel7.Size = New System.Drawing.Size(180, 74)
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrBarCode1
        '
        Me.XrBarCode1.Alignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrBarCode1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.BARCODE", "")})
        Me.XrBarCode1.Dpi = 254.0!
        Me.XrBarCode1.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrBarCode1.Location = New System.Drawing.Point(931, 116)
        Me.XrBarCode1.Module = 2.6!
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.PaddingInfo = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.XrBarCode1.ParentStyleUsing.UseFont = False
        Me.XrBarCode1.Size = New System.Drawing.Size(1048, 106)
        Me.XrBarCode1.Symbology = XrCode1281
        Me.XrBarCode1.Text = "XrBarCode1"
        Me.XrBarCode1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'LblPackNo
        '
        Me.LblPackNo.CanGrow = False
        Me.LblPackNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.PACK_NO", "")})
        Me.LblPackNo.Dpi = 254.0!
        Me.LblPackNo.Font = New System.Drawing.Font("Arial Narrow", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPackNo.Location = New System.Drawing.Point(32, 116)
        Me.LblPackNo.Name = "LblPackNo"
        Me.LblPackNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblPackNo.ParentStyleUsing.UseFont = False
        Me.LblPackNo.Size = New System.Drawing.Size(899, 106)
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel5.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel5.Location = New System.Drawing.Point(32, 95)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.ParentStyleUsing.UseFont = False
        Me.XrLabel5.ParentStyleUsing.UseForeColor = False
        Me.XrLabel5.Size = New System.Drawing.Size(318, 43)
        Me.XrLabel5.Text = "PACK NO"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel4.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel4.Location = New System.Drawing.Point(32, 222)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.ParentStyleUsing.UseFont = False
        Me.XrLabel4.ParentStyleUsing.UseForeColor = False
        Me.XrLabel4.Size = New System.Drawing.Size(277, 40)
        Me.XrLabel4.Text = "CUSTOMER"
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(243, 21)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.ParentStyleUsing.UseFont = False
        Me.XrLabel1.Size = New System.Drawing.Size(973, 64)
        Me.XrLabel1.Text = "EXAMPLE METAL WORKS INC."
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Dpi = 254.0!
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.Location = New System.Drawing.Point(42, 11)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.Size = New System.Drawing.Size(191, 87)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrPictureBox1.Visible = False
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "HEAT_NO"
        '
        'XrLabel8
        '
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.HRB", "")})
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.XrLabel8.Location = New System.Drawing.Point(963, 487)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.ParentStyleUsing.UseFont = False
        Me.XrLabel8.Size = New System.Drawing.Size(328, 63)
        Me.XrLabel8.Text = "XrLabel8"
        '
        'CSR030B_PACK_LABEL_2D
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.DataSource = Me.DataSet1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 5)
        Me.PageHeight = 700
        Me.PageWidth = 2011
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblPackNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrCustName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContractNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPartName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblPartNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblBOI As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblRoHS As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox2 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox3 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBox5 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
End Class
