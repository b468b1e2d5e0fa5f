Public Class CSR001C
    ''' <summary>
    ''' Re-enables both links that open this screen (NavCSR001C, NavCSR010C) on the My.Forms default
    ''' MainMenu1 instance only.
    ''' </summary>
    Private Sub CSR001C_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu1.NavCSR001C.Enabled = True
        My.Forms.MainMenu1.NavCSR010C.Enabled = True
    End Sub

    Private Sub CSR001C_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One report code keys both calls; keep them matching.
        Dim doc As DataTable
        doc = ReportViewer1.InitParameterTable("CSR001C")
        Dim hs As New Hashtable
        Dim rpt As New CS_MRS_Report
        ReportViewer1.InitReport(doc, rpt, "CSR001C", hs)
    End Sub
End Class
