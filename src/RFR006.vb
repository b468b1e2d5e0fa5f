''' <summary>
''' Loading passes ReportViewer1 the parameter table for ID "RFR006", a new RFR006_Report and an
''' empty Hashtable, so no caller values; closing enables MainMenu1's NavRFR006 again.
''' </summary>
Public Class RFR006
    Private Sub RFR006_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavRFR006.Enabled = True
    End Sub

    Private Sub RFR006_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("RFR006")
        Dim hs As New Hashtable
        Dim rpt As New RFR006_Report
        ReportViewer1.InitReport(doc, rpt, "RFR006", hs)
    End Sub
End Class
