''' <summary>
''' Loading opens CSR001A_Report in ReportViewer1, and closing re-enables NavCSR001A on the My.Forms
''' default MainMenu1.
''' </summary>
Public Class CSR001A
    Private Sub CSR001A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR001A.Enabled = True
    End Sub

    Private Sub CSR001A_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR001A")
        Dim hs As New Hashtable
        Dim rpt As New CSR001A_Report
        ' The key string here must match the one given to InitParameterTable above.
        ReportViewer1.InitReport(doc, rpt, "CSR001A", hs)
    End Sub
End Class
