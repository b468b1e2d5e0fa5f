''' <summary>
''' Shrinks fonts as text grows so the pack number and customer name fit, narrows the barcode's
''' module along with the pack number, and shows LblBOI only for branch code "CSNBOI". Each handler
''' reacts independently to its own control's event.
''' </summary>
Public Class CSR030B_PACK_LABEL_A4

    Private Sub LblPackNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblPackNo.TextChanged
        ' Longest threshold is checked first: a 22-character pack number skips >24, matches >20,
        ' and gets 22pt with module 2.2.
        If LblPackNo.Text.Length > 24 Then
            LblPackNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
            XrBarCode1.Module = 2
        ElseIf LblPackNo.Text.Length > 20 Then
            LblPackNo.Font = New Font("Arial Narrow", 22, FontStyle.Bold)
            XrBarCode1.Module = 2.2
        ElseIf LblPackNo.Text.Length > 16 Then
            LblPackNo.Font = New Font("Arial Narrow", 24, FontStyle.Bold)
            XrBarCode1.Module = 2.6
        Else
            LblPackNo.Font = New Font("Arial Narrow", 28, FontStyle.Bold)
            XrBarCode1.Module = 3
        End If
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Evaluated on each Detail print, so visibility follows CF_ACC_BRANCH_CODE's value at
        ' print time.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub XrCustName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrCustName.TextChanged
        ' A 48-character name gets 12pt, and one of 45 or fewer characters keeps 14pt.
        If XrCustName.Text.Length > 50 Then
            XrCustName.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        ElseIf XrCustName.Text.Length > 45 Then
            XrCustName.Font = New Font("Arial Narrow", 12, FontStyle.Regular)
        Else
            XrCustName.Font = New Font("Arial Narrow", 14, FontStyle.Regular)
        End If
    End Sub

End Class
