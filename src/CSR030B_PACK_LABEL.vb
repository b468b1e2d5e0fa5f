''' <summary>
''' Shrinks the fonts on a pack label so that long values fit their boxes. Each TextChanged handler
''' counts the characters in its own label and steps down through fixed Arial Narrow sizes as the
''' text grows. The pack-number handler also narrows the barcode's bar module along with its font,
''' so the barcode and its caption shrink together. The handlers share no state, and each size
''' follows the text set last. The detail band's BeforePrint handler shows or hides LblBOI by the
''' branch code for each printed row.
''' </summary>
Public Class CSR030B_PACK_LABEL 
    Private Sub LblPackNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblPackNo.TextChanged

        ' The thresholds are tested from longest to shortest with strict greater-than, so the
        ' first match wins. 27 or more characters gets 16pt and module 2. 25–26 gets 18pt and
        ' module 2. 21–24 gets 22pt and 2.2. 17–20 gets 24pt and 2.6. 16 or fewer, including
        ' empty, gets 28pt and 3.
        If LblPackNo.Text.Length > 26 Then
            LblPackNo.Font = New Font("Arial Narrow", 16, FontStyle.Bold)
            XrBarCode1.Module = 2
        ElseIf LblPackNo.Text.Length > 24 Then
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
        ' Visibility is set on both branches, so no row keeps the previous row's state. Only an
        ' exact match to this code shows LblBOI.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub lblContractNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblContractNo.TextChanged
        ' The same ladder as the part fields, plus an extra top step. A 31-character contract
        ' number drops to 9pt, and a 28-character one lands at 10pt.
        If lblContractNo.Text.Length > 30 Then
            lblContractNo.Font = New Font("Arial Narrow", 9, FontStyle.Bold)
        ElseIf lblContractNo.Text.Length > 26 Then
            lblContractNo.Font = New Font("Arial Narrow", 10, FontStyle.Bold)
        ElseIf lblContractNo.Text.Length > 24 Then
            lblContractNo.Font = New Font("Arial Narrow", 12, FontStyle.Bold)
        ElseIf lblContractNo.Text.Length > 20 Then
            lblContractNo.Font = New Font("Arial Narrow", 14, FontStyle.Bold)
        ElseIf lblContractNo.Text.Length > 16 Then
            lblContractNo.Font = New Font("Arial Narrow", 16, FontStyle.Bold)
        Else
            lblContractNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        End If
    End Sub

    Private Sub LblPartNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblPartNo.TextChanged
        ' Uses the same thresholds and sizes as lblPartName. For example, a 22-character part
        ' number gets 14pt.
        If LblPartNo.Text.Length > 26 Then
            LblPartNo.Font = New Font("Arial Narrow", 10, FontStyle.Bold)
        ElseIf LblPartNo.Text.Length > 24 Then
            LblPartNo.Font = New Font("Arial Narrow", 12, FontStyle.Bold)
        ElseIf LblPartNo.Text.Length > 20 Then
            LblPartNo.Font = New Font("Arial Narrow", 14, FontStyle.Bold)
        ElseIf LblPartNo.Text.Length > 16 Then
            LblPartNo.Font = New Font("Arial Narrow", 16, FontStyle.Bold)
        Else
            LblPartNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        End If
    End Sub

    Private Sub XrLabel28_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrLabel28.TextChanged
        ' Regular style, with 7pt as the smallest step above 30 characters. A 25-character value
        ' gets 10pt.
        If XrLabel28.Text.Length > 30 Then
            XrLabel28.Font = New Font("Arial Narrow", 7, FontStyle.Regular)
        ElseIf XrLabel28.Text.Length > 26 Then
            XrLabel28.Font = New Font("Arial Narrow", 8, FontStyle.Regular)
        ElseIf XrLabel28.Text.Length > 24 Then
            XrLabel28.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        ElseIf XrLabel28.Text.Length > 20 Then
            XrLabel28.Font = New Font("Arial Narrow", 12, FontStyle.Regular)
        ElseIf XrLabel28.Text.Length > 16 Then
            XrLabel28.Font = New Font("Arial Narrow", 16, FontStyle.Regular)
        Else
            XrLabel28.Font = New Font("Arial Narrow", 18, FontStyle.Regular)
        End If
    End Sub

    Private Sub lblPartName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPartName.TextChanged
        If lblPartName.Text.Length > 26 Then
            lblPartName.Font = New Font("Arial Narrow", 10, FontStyle.Bold)
        ElseIf lblPartName.Text.Length > 24 Then
            lblPartName.Font = New Font("Arial Narrow", 12, FontStyle.Bold)
        ElseIf lblPartName.Text.Length > 20 Then
            lblPartName.Font = New Font("Arial Narrow", 14, FontStyle.Bold)
        ElseIf lblPartName.Text.Length > 16 Then
            lblPartName.Font = New Font("Arial Narrow", 16, FontStyle.Bold)
        Else
            lblPartName.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        End If
    End Sub

    Private Sub XrLabel8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrCustName.TextChanged
        ' Three steps only. 46–50 characters gives 12pt, 51 or more gives 10pt, and 45 or fewer
        ' keeps 14pt.
        If XrCustName.Text.Length > 50 Then
            XrCustName.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        ElseIf XrCustName.Text.Length > 45 Then
            XrCustName.Font = New Font("Arial Narrow", 12, FontStyle.Regular)
        Else
            XrCustName.Font = New Font("Arial Narrow", 14, FontStyle.Regular)
        End If
    End Sub

    Private Sub XrLabel15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrLabel15.TextChanged
        ' 41–60 characters gives 12pt, more than 60 gives 10pt, and 40 or fewer keeps 14pt.
        If XrLabel15.Text.Length > 60 Then
            XrLabel15.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        ElseIf XrLabel15.Text.Length > 40 Then
            XrLabel15.Font = New Font("Arial Narrow", 12, FontStyle.Regular)
        Else
            XrLabel15.Font = New Font("Arial Narrow", 14, FontStyle.Regular)
        End If
    End Sub
End Class
