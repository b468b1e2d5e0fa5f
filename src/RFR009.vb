''' <summary>
''' Loading passes ReportViewer1 the parameter table for ID "RFR009", a new RFR009_Report and an
''' empty Hashtable, so no caller values; closing enables MainMenu1's NavRFR009 again.
''' </summary>
Public Class RFR009
    Private Sub RFR009_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavRFR009.Enabled = True
    End Sub

    Private Sub RFR009_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("RFR009")
        Dim hs As New Hashtable
        Dim rpt As New RFR009_Report
        ReportViewer1.InitReport(doc, rpt, "RFR009", hs)
    End Sub
End Class
