''' <summary>
''' Loading passes ReportViewer1 the parameter table for ID "RFR003A", a new RFR003A_Report and an
''' empty Hashtable, so no caller values; closing enables MainMenu1's NavRFR003A again.
''' </summary>
Public Class RFR003A
    Private Sub RFR003A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavRFR003A.Enabled = True
    End Sub

    Private Sub RFR003A_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("RFR003A")
        Dim hs As New Hashtable
        Dim rpt As New RFR003A_Report
        ReportViewer1.InitReport(doc, rpt, "RFR003A", hs)
    End Sub
End Class
