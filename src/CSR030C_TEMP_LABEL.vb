''' <summary>
''' Temp-material label, one per page, from TMP_MAT_LABEL_SELECT or CSR030C's own query:
''' TEMP_MAT_NO with its BARCODE, ORDER_SHEET_NO, JOB_NO, CUST_CODE, NEXT_PROCESS, MAT_CODE, MAT_SPEC, MAT_SIZE,
''' REMAIN_QTY, REMAIN_WT, CONSIGN_FLAG.
''' </summary>
Public Class CSR030C_TEMP_LABEL

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs for every row, so both branches set Visible.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub LblTempMatNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblTempMatNo.TextChanged
        ' The box cannot grow: numbers over 16 characters get a smaller font and a narrower barcode module.
        If LblTempMatNo.Text.Length > 16 Then
            LblTempMatNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
            XrBarCode1.Module = 2
        Else
            LblTempMatNo.Font = New Font("Arial Narrow", 26, FontStyle.Bold)
            XrBarCode1.Module = 2.6
        End If
    End Sub

    Private Sub LblSubcon_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles LblSubcon.BeforePrint
        ' SUBCON shows only on rows whose CONSIGN_FLAG is "*" (read through the hidden bound label).
        e.Cancel = LblConsignFlag.Text.Trim <> "*"
    End Sub
End Class
