''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSR034 and passes it, a new CSR034_Report
''' and an empty Hashtable to InitReport; closing the form enables NavCSR034 on MainMenu1.
''' </summary>
Public Class CSR034
    Private Sub CSR034_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR034.Enabled = True
    End Sub

    Private Sub CSR034_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR034")
        Dim hs As New Hashtable
        Dim rpt As New CSR034_Report
        ReportViewer1.InitReport(doc, rpt, "CSR034", hs)
    End Sub
End Class
