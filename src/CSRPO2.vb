''' <summary>
''' On load, gets ReportViewer1's parameter table for code CSRPO2 and passes it, a new
''' CUST_PO_BALANCE_Report and an empty Hashtable, to InitReport; closing the form enables NavCSRPO2
''' on MainMenu1.
''' </summary>
Public Class CSRPO2
    Private Sub CSRPO2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSRPO2.Enabled = True
    End Sub

    Private Sub CSRPO2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSRPO2")
        Dim hs As New Hashtable
        Dim rpt As New CUST_PO_BALANCE_Report
        ReportViewer1.InitReport(doc, rpt, "CSRPO2", hs)
    End Sub
End Class
