Public Class CSR038
    Private Sub CSR038_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSR038.Enabled = True
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        Dim Report As New CSR038_Report

        ReportViewerMini1.InitReport(Report)

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Trim drops only leading and trailing spaces, so " A1 " is sent as "A1".
            ReportViewerMini1.AddParameterWithValue("@MAT_NO", TbxMatNo.Text.Trim)

            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            ' Finally restores the default cursor on both the success and the error path.
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
