''' <summary>
''' Loading opens CSR005_Report in ReportViewer1, and closing re-enables NavCSR005 on the My.Forms
''' default MainMenu1.
''' </summary>
Public Class CSR005
    Private Sub CSR005_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR005.Enabled = True
    End Sub

    Private Sub CSR005_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR005")
        Dim hs As New Hashtable
        Dim rpt As New CSR005_Report
        ' The same "CSR005" key is used for both the parameter table and the report setup.
        ReportViewer1.InitReport(doc, rpt, "CSR005", hs)
    End Sub
End Class
