''' <summary>
''' Sets the visibility of two marker labels before each detail band prints, and resizes four
''' labels' fonts whenever their text changes. The BOI label is shown only when the configured
''' branch code is "CSNBOI". The subcontract label follows the current data row. Each TextChanged
''' handler picks a smaller font for longer text by checking its length against fixed thresholds.
''' </summary>
Public Class CSR030F_TEMP_FG_LABEL

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Both branches assign Visible, so the BOI label is set afresh on every detail band.
        If Configuration.CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If

        ' With no rows, LblSubcon keeps its previous visibility. The current row's CONSIGN_FLAG
        ' decides; "*" after trimming means subcontracted.
        If Me.DataTable1.Rows.Count > 0 Then
            If Convert.ToString(Me.GetCurrentColumnValue("CONSIGN_FLAG")).Trim = "*" Then
                LblSubcon.Visible = True
            Else
                LblSubcon.Visible = False
            End If
        End If
    End Sub

    Private Sub lblContractNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblContractNo.TextChanged
        ' Thresholds are strict: 21 or more characters gives 10pt, 17 to 20 gives 12pt, and 16 or
        ' fewer gives 14pt.
        If lblContractNo.Text.Length > 20 Then
            lblContractNo.Font = New Font("Arial", 10, FontStyle.Bold)
        ElseIf lblContractNo.Text.Length > 16 Then
            lblContractNo.Font = New Font("Arial", 12, FontStyle.Bold)
        Else
            lblContractNo.Font = New Font("Arial", 14, FontStyle.Bold)
        End If
    End Sub

    Private Sub XrLabel25_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrLabel25.TextChanged
        ' Uses the same thresholds and bold Arial sizes as lblContractNo.
        If XrLabel25.Text.Length > 20 Then
            XrLabel25.Font = New Font("Arial", 10, FontStyle.Bold)
        ElseIf XrLabel25.Text.Length > 16 Then
            XrLabel25.Font = New Font("Arial", 12, FontStyle.Bold)
        Else
            XrLabel25.Font = New Font("Arial", 14, FontStyle.Bold)
        End If
    End Sub

    Private Sub XrLabel6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrLabel6.TextChanged
        ' For example, a 16-character value gives 20pt, while a 15-character value stays at 30pt.
        If XrLabel6.Text.Length > 15 Then
            XrLabel6.Font = New Font("Arial", 20, FontStyle.Bold)
        Else
            XrLabel6.Font = New Font("Arial", 30, FontStyle.Bold)
        End If
    End Sub

    Private Sub XrLabel15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrLabel15.TextChanged
        ' Regular Arial Narrow: 41 or more characters gives 9pt, 31 to 40 gives 10pt, and anything
        ' shorter gives 14pt.
        If XrLabel15.Text.Length > 40 Then
            XrLabel15.Font = New Font("Arial Narrow", 9, FontStyle.Regular)
        ElseIf XrLabel15.Text.Length > 30 Then
            XrLabel15.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        Else
            XrLabel15.Font = New Font("Arial Narrow", 14, FontStyle.Regular)
        End If
    End Sub
End Class
