''' <summary>
''' Loading opens CSR002_Report in ReportViewer1, and closing re-enables NavCSR002 on the My.Forms
''' default MainMenu1.
''' </summary>
Public Class CSR002
    Private Sub CSR002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR002.Enabled = True
    End Sub

    Private Sub CSR002_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR002")
        Dim hs As New Hashtable
        Dim rpt As New CSR002_Report
        ' The parameter table, the new report and the empty Hashtable all go to the viewer
        ' together.
        ReportViewer1.InitReport(doc, rpt, "CSR002", hs)
    End Sub
End Class
