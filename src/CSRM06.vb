''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSRM06 and passes it, a new CSRM06_Report
''' and an empty Hashtable to InitReport; closing the form enables NavCSRM06 on MainMenu1.
''' </summary>
Public Class CSRM06
    Private Sub CSRM06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSRM06.Enabled = True
    End Sub

    Private Sub CSRM06_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSRM06")
        Dim hs As New Hashtable
        Dim rpt As New CSRM06_Report
        ReportViewer1.InitReport(doc, rpt, "CSRM06", hs)
    End Sub
End Class
