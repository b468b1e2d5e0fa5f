''' <summary>
''' Loading opens CSR001B_Report in ReportViewer1, and closing re-enables NavCSR001B on the My.Forms
''' default MainMenu1.
''' </summary>
Public Class CSR001B
    Private Sub CSR001B_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR001B.Enabled = True
    End Sub

    Private Sub CSR001B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR001B")
        Dim hs As New Hashtable
        Dim rpt As New CSR001B_Report
        ' The hs table stays empty, and "CSR001B" keys both viewer calls alike.
        ReportViewer1.InitReport(doc, rpt, "CSR001B", hs)
    End Sub
End Class
