''' <summary>
''' Scrap / return label: ORDER_SHEET_NO, JOB_NO, MAT_SPEC, PACK_NO, IN_WT, CONSIGN_FLAG. Callers rewrite
''' the first row's ORDER_SHEET_NO into the label number (SCR...-job or RTN...-job).
''' </summary>
Public Class CSR030G_SCRAP_LABEL

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs for every row, so both branches set Visible.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub LblScrapNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblScrapNo.TextChanged
        ' The box cannot grow: numbers over 18 characters get a smaller font.
        If LblScrapNo.Text.Length > 18 Then
            LblScrapNo.Font = New Font("Arial Narrow", 20, FontStyle.Bold)
        Else
            LblScrapNo.Font = New Font("Arial Narrow", 28, FontStyle.Bold)
        End If
    End Sub

    Private Sub LblSubcon_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles LblSubcon.BeforePrint
        ' SUBCON shows only on rows whose CONSIGN_FLAG is "*" (read through the hidden bound label).
        e.Cancel = LblConsignFlag.Text.Trim <> "*"
    End Sub
End Class
