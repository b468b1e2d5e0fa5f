''' <summary>
''' Report label code that fits variable-length values into fixed label areas by re-picking a font
''' whenever a label's text changes, and shows the LblBOI marker only for one branch code. Each
''' TextChanged handler checks text length against its own descending thresholds, and longer text
''' gets a smaller font. The handlers share no state.
''' </summary>
Public Class CSR030_MAT_LABEL

    ''' <summary>
    ''' XrLabel1 has one cutoff: a 16-character value prints at 18 pt, and 15 or fewer prints at 24
    ''' pt.
    ''' </summary>
    Private Sub LblMatNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XrLabel1.TextChanged
        If XrLabel1.Text.Length > 15 Then
            XrLabel1.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        Else
            XrLabel1.Font = New Font("Arial Narrow", 24, FontStyle.Bold)
        End If
    End Sub

    ''' <summary>
    ''' The thresholds are tested from longest to shortest, so the first match wins. For example, 18
    ''' characters fails "&gt; 20", passes "&gt; 16", and prints at 15 pt.
    ''' </summary>
    Private Sub LblPoNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XrLabel18.TextChanged
        If XrLabel18.Text.Length > 20 Then
            XrLabel18.Font = New Font("Arial Narrow", 12, FontStyle.Bold)
        ElseIf XrLabel18.Text.Length > 16 Then
            XrLabel18.Font = New Font("Arial Narrow", 15, FontStyle.Bold)
        ElseIf XrLabel18.Text.Length > 12 Then
            XrLabel18.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        Else
            XrLabel18.Font = New Font("Arial Narrow", 24, FontStyle.Bold)
        End If
    End Sub

    ''' <summary>
    ''' This runs before each detail band prints. Setting Visible in both branches keeps the marker
    ''' matched to the current CF_ACC_BRANCH_CODE value instead of a value left from an earlier
    ''' print.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else : LblBOI.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The font family changes as well as the size. Text of up to 24 characters uses Arial Narrow
    ''' 20, and anything longer falls back to Arial.
    ''' </summary>
    Private Sub XrLabel5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XrLabel5.TextChanged
        If XrLabel5.Text.Length > 35 Then
            XrLabel5.Font = New Font("Arial", 14, FontStyle.Regular)
        ElseIf XrLabel5.Text.Length > 24 Then
            XrLabel5.Font = New Font("Arial", 18, FontStyle.Regular)
        Else
            XrLabel5.Font = New Font("Arial Narrow", 20, FontStyle.Regular)
        End If
    End Sub

    Private Sub TbxHeatNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxHeatNo.TextChanged
        If TbxHeatNo.Text.Length > 25 Then
            TbxHeatNo.Font = New Font("Arial", 8, FontStyle.Regular)
        ElseIf TbxHeatNo.Text.Length > 18 Then
            TbxHeatNo.Font = New Font("Arial", 12, FontStyle.Regular)
        Else
            TbxHeatNo.Font = New Font("Arial", 16, FontStyle.Regular)
        End If
    End Sub

    ''' <summary>
    ''' Four tiers: 16 or 17 characters give 14 pt, and 18 or more give 12 pt.
    ''' </summary>
    Private Sub lblCoilNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCoilNo.TextChanged
        If lblCoilNo.Text.Length > 17 Then
            lblCoilNo.Font = New Font("Arial", 12, FontStyle.Regular)
        ElseIf lblCoilNo.Text.Length > 15 Then
            lblCoilNo.Font = New Font("Arial", 14, FontStyle.Regular)
        ElseIf lblCoilNo.Text.Length > 12 Then
            lblCoilNo.Font = New Font("Arial", 16, FontStyle.Regular)
        Else
            lblCoilNo.Font = New Font("Arial", 20, FontStyle.Regular)
        End If
    End Sub

    Private Sub tbxHRB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxHRB.TextChanged
        If tbxHRB.Text.Length > 13 Then
            tbxHRB.Font = New Font("Arial", 10, FontStyle.Regular)
        ElseIf tbxHRB.Text.Length > 10 Then
            tbxHRB.Font = New Font("Arial", 12, FontStyle.Regular)
        Else
            tbxHRB.Font = New Font("Arial", 14, FontStyle.Regular)
        End If
    End Sub

End Class
