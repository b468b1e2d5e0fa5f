''' <summary>
''' Loading passes ReportViewer1 the parameter table for ID "RFR011", a new RFR011_Report and an
''' empty Hashtable, so no caller values; closing enables MainMenu1's NavRFR011 again.
''' </summary>
Public Class RFR011
    Private Sub RFR011_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavRFR011.Enabled = True
    End Sub

    Private Sub RFR011_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("RFR011")
        Dim hs As New Hashtable
        Dim rpt As New RFR011_Report
        ReportViewer1.InitReport(doc, rpt, "RFR011", hs)
    End Sub
End Class
