''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSRM13 and passes it, a new CSRM13_Report
''' and an empty Hashtable to InitReport; closing the form enables NavCSRM13 on MainMenu1.
''' </summary>
Public Class CSRM13
    Private Sub CSRM13_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSRM13.Enabled = True
    End Sub

    Private Sub CSRM13_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSRM13")
        Dim hs As New Hashtable
        Dim rpt As New CSRM13_Report
        ReportViewer1.InitReport(doc, rpt, "CSRM13", hs)
    End Sub
End Class
