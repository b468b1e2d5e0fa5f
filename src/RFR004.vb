''' <summary>
''' Loading passes ReportViewer1 the parameter table for ID "RFR004", a new RFR004_Report and an
''' empty Hashtable, so no caller values; closing enables MainMenu1's NavRFR004 again.
''' </summary>
Public Class RFR004
    Private Sub RFR004_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavRFR004.Enabled = True
    End Sub

    Private Sub RFR004_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("RFR004")
        Dim hs As New Hashtable
        Dim rpt As New RFR004_Report
        ReportViewer1.InitReport(doc, rpt, "RFR004", hs)
    End Sub
End Class
