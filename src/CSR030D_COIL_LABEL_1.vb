''' <summary>
''' Slit-coil label, one per page, from COIL_LABEL_SELECT (or COIL_LABEL_UNP_SELECT / COIL_LABEL_PACK_SELECT):
''' COIL_NO with its BARCODE, CUST_CODE, CUST_NAME, SIZE, COIL_WT, PACK_NO, MAT_SPEC, ORDER_SHEET_NO, JOB_NO,
''' CONTRACT_NO, CUST_REF_NO, PART_NO, PART_NAME, HRB, IN_DATE, LOGO2.
''' </summary>
Public Class CSR030D_COIL_LABEL_1

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs for every row, so both branches set Visible.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub LblCoilNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblCoilNo.TextChanged
        ' The box cannot grow: numbers over 16 characters get a smaller font and a narrower barcode module.
        If LblCoilNo.Text.Length > 16 Then
            LblCoilNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
            XrBarCode1.Module = 2
        Else
            LblCoilNo.Font = New Font("Arial Narrow", 26, FontStyle.Bold)
            XrBarCode1.Module = 2.6
        End If
    End Sub
End Class
