''' <summary>
''' Loading passes ReportViewer1 the parameter table for ID "RFR012", a new RFR012_Report and an
''' empty Hashtable, so no caller values; closing enables MainMenu1's NavRFR012 again.
''' </summary>
Public Class RFR012
    Private Sub RFR012_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavRFR012.Enabled = True
    End Sub

    Private Sub RFR012_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("RFR012")
        Dim hs As New Hashtable
        Dim rpt As New RFR012_Report
        ReportViewer1.InitReport(doc, rpt, "RFR012", hs)
    End Sub
End Class
