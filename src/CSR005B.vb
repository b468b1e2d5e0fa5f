''' <summary>
''' Loading opens CSR005B_Report in ReportViewer1, and closing re-enables NavCSR005B on the My.Forms
''' default MainMenu1.
''' </summary>
Public Class CSR005B
    Private Sub CSR005B_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR005B.Enabled = True
    End Sub

    Private Sub CSR005B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR005B")
        Dim hs As New Hashtable
        Dim rpt As New CSR005B_Report
        ' Both viewer calls share the "CSR005B" key, and the Hashtable goes in empty.
        ReportViewer1.InitReport(doc, rpt, "CSR005B", hs)
    End Sub
End Class
