''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSRM20 and passes it, a new CSRM20_Report
''' and an empty Hashtable to InitReport; closing the form enables NavCSRM20 on MainMenu1.
''' </summary>
Public Class CSRM20
    Private Sub CSRM20_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSRM20.Enabled = True
    End Sub

    Private Sub CSRM20_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSRM20")
        Dim hs As New Hashtable
        Dim rpt As New CSRM20_Report
        ReportViewer1.InitReport(doc, rpt, "CSRM20", hs)
    End Sub
End Class
