''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSR033 and passes it, a new CSR033_Report
''' and an empty Hashtable to InitReport; closing the form enables NavCSR033 on MainMenu1.
''' </summary>
Public Class CSR033
    Private Sub CSR033_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR033.Enabled = True
    End Sub

    Private Sub CSR033_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR033")
        Dim hs As New Hashtable
        Dim rpt As New CSR033_Report
        ReportViewer1.InitReport(doc, rpt, "CSR033", hs)
    End Sub
End Class
