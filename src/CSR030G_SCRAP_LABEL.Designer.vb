<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR030G_SCRAP_LABEL
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblBOI = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblSubcon = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblConsignFlag = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblScrapNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DataSet1 = New System.Data.DataSet()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.LblBOI, Me.LblSubcon, Me.LblConsignFlag, Me.XrLabel2, Me.LblScrapNo, Me.XrLabel3, Me.XrLabel4, Me.XrLine5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 648
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.Detail.ParentStyleUsing.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.Location = New System.Drawing.Point(32, 11)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.ParentStyleUsing.UseFont = False
        Me.XrLabel1.Size = New System.Drawing.Size(1360, 64)
        Me.XrLabel1.Text = "EXAMPLE METALS LIMITED  -  SCRAP LABEL"
        '
        'LblBOI
        '
        Me.LblBOI.Dpi = 254.0!
        Me.LblBOI.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LblBOI.Location = New System.Drawing.Point(1725, 11)
        Me.LblBOI.Name = "LblBOI"
        Me.LblBOI.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblBOI.ParentStyleUsing.UseFont = False
        Me.LblBOI.Size = New System.Drawing.Size(254, 64)
        Me.LblBOI.Text = "(BOI)"
        Me.LblBOI.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'LblSubcon
        '
        Me.LblSubcon.Dpi = 254.0!
        Me.LblSubcon.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.LblSubcon.Location = New System.Drawing.Point(1400, 11)
        Me.LblSubcon.Name = "LblSubcon"
        Me.LblSubcon.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblSubcon.ParentStyleUsing.UseFont = False
        Me.LblSubcon.Size = New System.Drawing.Size(320, 64)
        Me.LblSubcon.Text = "SUBCON"
        Me.LblSubcon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'LblConsignFlag
        '
        Me.LblConsignFlag.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.CONSIGN_FLAG", "")})
        Me.LblConsignFlag.Dpi = 254.0!
        Me.LblConsignFlag.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.LblConsignFlag.Location = New System.Drawing.Point(1400, 11)
        Me.LblConsignFlag.Name = "LblConsignFlag"
        Me.LblConsignFlag.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblConsignFlag.ParentStyleUsing.UseFont = False
        Me.LblConsignFlag.Size = New System.Drawing.Size(50, 40)
        Me.LblConsignFlag.Text = "LblConsignFlag"
        Me.LblConsignFlag.Visible = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel2.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel2.Location = New System.Drawing.Point(32, 95)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.ParentStyleUsing.UseFont = False
        Me.XrLabel2.ParentStyleUsing.UseForeColor = False
        Me.XrLabel2.Size = New System.Drawing.Size(420, 42)
        Me.XrLabel2.Text = "SCRAP NO"
        '
        'LblScrapNo
        '
        Me.LblScrapNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.ORDER_SHEET_NO", "")})
        Me.LblScrapNo.Dpi = 254.0!
        Me.LblScrapNo.Font = New System.Drawing.Font("Arial Narrow", 26.0!, System.Drawing.FontStyle.Bold)
        Me.LblScrapNo.Location = New System.Drawing.Point(32, 120)
        Me.LblScrapNo.Name = "LblScrapNo"
        Me.LblScrapNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblScrapNo.ParentStyleUsing.UseFont = False
        Me.LblScrapNo.Size = New System.Drawing.Size(1300, 118)
        Me.LblScrapNo.Text = "LblScrapNo"
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel3.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel3.Location = New System.Drawing.Point(1400, 95)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.ParentStyleUsing.UseFont = False
        Me.XrLabel3.ParentStyleUsing.UseForeColor = False
        Me.XrLabel3.Size = New System.Drawing.Size(579, 42)
        Me.XrLabel3.Text = "JOB NO"
        '
        'XrLabel4
        '
        Me.XrLabel4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.JOB_NO", "")})
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.Location = New System.Drawing.Point(1400, 127)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.ParentStyleUsing.UseFont = False
        Me.XrLabel4.Size = New System.Drawing.Size(579, 100)
        Me.XrLabel4.Text = "XrLabel4"
        '
        'XrLine5
        '
        Me.XrLine5.Dpi = 254.0!
        Me.XrLine5.ForeColor = System.Drawing.Color.Gray
        Me.XrLine5.LineWidth = 3
        Me.XrLine5.Location = New System.Drawing.Point(32, 250)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.ParentStyleUsing.UseForeColor = False
        Me.XrLine5.Size = New System.Drawing.Size(1949, 20)
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel6.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel6.Location = New System.Drawing.Point(32, 275)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.ParentStyleUsing.UseFont = False
        Me.XrLabel6.ParentStyleUsing.UseForeColor = False
        Me.XrLabel6.Size = New System.Drawing.Size(600, 42)
        Me.XrLabel6.Text = "MATERIAL SPEC"
        '
        'XrLabel7
        '
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.MAT_SPEC", "")})
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 18.0!)
        Me.XrLabel7.Location = New System.Drawing.Point(32, 307)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.ParentStyleUsing.UseFont = False
        Me.XrLabel7.Size = New System.Drawing.Size(1300, 90)
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel8.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel8.Location = New System.Drawing.Point(32, 410)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.ParentStyleUsing.UseFont = False
        Me.XrLabel8.ParentStyleUsing.UseForeColor = False
        Me.XrLabel8.Size = New System.Drawing.Size(600, 42)
        Me.XrLabel8.Text = "PACK NO"
        '
        'XrLabel9
        '
        Me.XrLabel9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.PACK_NO", "")})
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.Location = New System.Drawing.Point(32, 442)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.ParentStyleUsing.UseFont = False
        Me.XrLabel9.Size = New System.Drawing.Size(1300, 90)
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel10.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel10.Location = New System.Drawing.Point(1400, 410)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.ParentStyleUsing.UseFont = False
        Me.XrLabel10.ParentStyleUsing.UseForeColor = False
        Me.XrLabel10.Size = New System.Drawing.Size(579, 42)
        Me.XrLabel10.Text = "WEIGHT (KGS)"
        '
        'XrLabel11
        '
        Me.XrLabel11.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.IN_WT", "")})
        Me.XrLabel11.Dpi = 254.0!
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.Location = New System.Drawing.Point(1400, 442)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel11.ParentStyleUsing.UseFont = False
        Me.XrLabel11.Size = New System.Drawing.Size(579, 90)
        Me.XrLabel11.Text = "XrLabel11"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        '
        'CSR030G_SCRAP_LABEL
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
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblBOI As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblSubcon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblConsignFlag As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblScrapNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DataSet1 As System.Data.DataSet
End Class
