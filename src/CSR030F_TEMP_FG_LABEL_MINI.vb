''' <summary>
''' Small finished-goods label, one pack per page, with the columns of CSR030F's pack query. CSR030F
''' fills DataSet1, so the rows come in table "Table".
''' </summary>
Public Class CSR030F_TEMP_FG_LABEL_MINI

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs for every row, so both branches set Visible.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub
End Class
