''' <summary>
''' Mother-coil label with a DataMatrix picture of QR_CODE (the Byte[] column barcode2d added by
''' CSR030) and the TISI logo and QR pictures; otherwise the columns of CSR030_MAT_LABEL.
''' </summary>
Public Class CSR030_MAT_LABEL_2D

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs for every row, so both branches set Visible.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub LblMatNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblMatNo.TextChanged
        ' The box cannot grow: numbers over 15 characters get a smaller font and a narrower barcode module.
        If LblMatNo.Text.Length > 15 Then
            LblMatNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
            XrBarCode1.Module = 2
        Else
            LblMatNo.Font = New Font("Arial Narrow", 24, FontStyle.Bold)
            XrBarCode1.Module = 2.6
        End If
    End Sub
End Class
