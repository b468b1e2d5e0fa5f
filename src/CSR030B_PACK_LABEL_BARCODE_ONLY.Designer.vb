<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSR030B_PACK_LABEL_BARCODE_ONLY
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
        Dim XrCode128Generator1 As DevExpress.XtraReports.UI.BarCode.XRCode128Generator = New DevExpress.XtraReports.UI.BarCode.XRCode128Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblBOI = New DevExpress.XtraReports.UI.XRLabel()
        Me.LblPackNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.LblBOI, Me.LblPackNo, Me.XrBarCode1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 360
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.Detail.ParentStyleUsing.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel1.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel1.Location = New System.Drawing.Point(32, 21)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.ParentStyleUsing.UseFont = False
        Me.XrLabel1.ParentStyleUsing.UseForeColor = False
        Me.XrLabel1.Size = New System.Drawing.Size(420, 42)
        Me.XrLabel1.Text = "PACK NO"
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
        'LblPackNo
        '
        Me.LblPackNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.PACK_NO", "")})
        Me.LblPackNo.Dpi = 254.0!
        Me.LblPackNo.Font = New System.Drawing.Font("Arial Narrow", 28.0!, System.Drawing.FontStyle.Bold)
        Me.LblPackNo.Location = New System.Drawing.Point(32, 63)
        Me.LblPackNo.Name = "LblPackNo"
        Me.LblPackNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.LblPackNo.ParentStyleUsing.UseFont = False
        Me.LblPackNo.Size = New System.Drawing.Size(1650, 106)
        Me.LblPackNo.Text = "LblPackNo"
        '
        'XrBarCode1
        '
        Me.XrBarCode1.Alignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrBarCode1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DataSet1, "Table1.BARCODE", "")})
        Me.XrBarCode1.Dpi = 254.0!
        Me.XrBarCode1.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.XrBarCode1.Location = New System.Drawing.Point(32, 180)
        Me.XrBarCode1.Module = 3!
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.PaddingInfo = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.XrBarCode1.ParentStyleUsing.UseFont = False
        Me.XrBarCode1.Size = New System.Drawing.Size(1949, 160)
        Me.XrBarCode1.Symbology = XrCode128Generator1
        Me.XrBarCode1.Text = "XrBarCode1"
        Me.XrBarCode1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "BARCODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "PACK_NO"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MAT_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CUST_CODE"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "SIZE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "CONTRACT_NO"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "ORDER_NO"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "REMAIN_QTY"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMAIN_WT"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "PART_CODE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "PART_NO"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "PART_NAME"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "IN_NO"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "MAT_NO"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "ST_AREA"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "MAT_SPEC"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "CUST_NAME"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "CUST_REF_NO"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "HRB"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "LOGO2"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "in_date"
        '
        'CSR030B_PACK_LABEL_BARCODE_ONLY
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail})
        Me.DataSource = Me.DataSet1
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 5)
        Me.PageHeight = 400
        Me.PageWidth = 2011
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblBOI As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LblPackNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBarCode1 As DevExpress.XtraReports.UI.XRBarCode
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
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
End Class
