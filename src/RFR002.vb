''' <summary>
''' Loads RFR002_Report into ReportViewer1 with the parameter table built for the RFR002 code and no
''' extra values. When closed, it turns the default MainMenu1's NavRFR002 link back on.
''' </summary>
Public Class RFR002

    Private Sub RFR002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavRFR002.Enabled = True
    End Sub

    Private Sub RFR002_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("RFR002")
        Dim hs As New Hashtable
        Dim rpt As New RFR002_Report
        ReportViewer1.InitReport(doc, rpt, "RFR002", hs)
    End Sub
End Class
