''' <summary>
''' Pack label with only the pack number and its Code 128 barcode, one per page. CSR030B fills
''' DataSet1.Tables(0) (Table1, with the columns of its pack query) directly.
''' </summary>
Public Class CSR030B_PACK_LABEL_BARCODE_ONLY

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs for every row, so both branches set Visible.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub LblPackNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblPackNo.TextChanged
        ' The box cannot grow: numbers over 20 characters get a smaller font and a narrower barcode module.
        If LblPackNo.Text.Length > 20 Then
            LblPackNo.Font = New Font("Arial Narrow", 20, FontStyle.Bold)
            XrBarCode1.Module = 2
        Else
            LblPackNo.Font = New Font("Arial Narrow", 28, FontStyle.Bold)
            XrBarCode1.Module = 3
        End If
    End Sub
End Class
