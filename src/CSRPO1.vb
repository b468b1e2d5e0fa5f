''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSRPO1 and passes it, a new
''' PO_BALANCE_Report and an empty Hashtable to InitReport; closing the form enables NavCSRPO1 on
''' MainMenu1.
''' </summary>
Public Class CSRPO1
    Private Sub CSRPO1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSRPO1.Enabled = True
    End Sub

    Private Sub CSRPO1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSRPO1")
        Dim hs As New Hashtable
        Dim rpt As New PO_BALANCE_Report
        ReportViewer1.InitReport(doc, rpt, "CSRPO1", hs)
    End Sub
End Class
