' Test for the XtraReport stand-in (stubs/DevExpress/Reports): the label designers bind
' "Table1.COL" while SqlDataAdapter.Fill(DataSet1) names its table "Table"; each detail row must
' still print its own row's value.
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports Xunit

Public Class LabelReportTests

    ''' <summary>
    ''' Shaped like the label designers' code: PackNo is bound to "Table1.PACK_NO" in DataSet1, and
    ''' every detail print appends PackNo's text to Printed, so the test can compare what each row
    ''' printed.
    ''' </summary>
    Private Class PackLabel
        Inherits XtraReport
        Public WithEvents Detail As New DetailBand
        Public ReadOnly PackNo As New XRLabel
        Public ReadOnly DataSet1 As New DataSet
        Public ReadOnly Printed As New List(Of String)

        Public Sub New()
            PackNo.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", DataSet1, "Table1.PACK_NO", "")})
            Detail.Controls.AddRange(New XRControl() {PackNo})
            Bands.AddRange(New Band() {Detail})
            DataSource = DataSet1
        End Sub

        Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
            Printed.Add(PackNo.Text)
        End Sub
    End Class

    <Fact>
    Public Sub EachDetailRowShowsItsOwnBoundValue()
        Dim rpt As New PackLabel
        ' The table is named "Table", as a fill by SqlDataAdapter names it, not "Table1", but the
        ' binding must still reach it.
        Dim t As DataTable = rpt.DataSet1.Tables.Add("Table")
        t.Columns.Add("BARCODE") : t.Columns.Add("PACK_NO")
        ' The third row's DBNull must print as an empty string, not as the value of the row
        ' before.
        t.Rows.Add("X1", "P001") : t.Rows.Add("X2", "P002") : t.Rows.Add("X3", DBNull.Value)
        rpt.ShowPreview()
        ' Goes backwards because each Close removes the form from Application.OpenForms.
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1 : Application.OpenForms(i).Close() : Next
        Assert.Equal(New String() {"P001", "P002", ""}, rpt.Printed.ToArray())
    End Sub

End Class
