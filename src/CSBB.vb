''' <summary>
''' Shows CSBB_REPORT in ReportViewer1 when the form loads, and turns the NavCSBB link back on when
''' it closes.
''' </summary>
Public Class CSBB
    Private Sub CSBB_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSBB.Enabled = True
    End Sub

    Private Sub CSBB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSBB")
        Dim hs As New Hashtable
        Dim rpt As New CSBB_REPORT
        ' The Hashtable goes in empty, and both viewer calls take the same "CSBB" key.
        ReportViewer1.InitReport(doc, rpt, "CSBB", hs)
    End Sub
End Class
