''' <summary>
''' Loading opens CSR007A_Report in ReportViewer1, and closing re-enables NavCSR007A on the My.Forms
''' default MainMenu1.
''' </summary>
Public Class CSR007A
    Private Sub CSR007A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR007A.Enabled = True
    End Sub

    Private Sub CSR007A_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR007A")
        Dim hs As New Hashtable
        Dim rpt As New CSR007A_Report
        ' The same "CSR007A" key ties this call to the parameter table, and hs is empty.
        ReportViewer1.InitReport(doc, rpt, "CSR007A", hs)
    End Sub
End Class
