''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSRM08 and passes it, a new CSRM08_Report
''' and an empty Hashtable to InitReport; closing the form enables NavCSRM08 on MainMenu1.
''' </summary>
Public Class CSRM08
    Private Sub CSRM08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSRM08.Enabled = True
    End Sub

    Private Sub CSRM08_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSRM08")
        Dim hs As New Hashtable
        Dim rpt As New CSRM08_Report
        ReportViewer1.InitReport(doc, rpt, "CSRM08", hs)
    End Sub
End Class
