''' <summary>
''' Lays out a pack label report whose text fields shrink their font as their text grows, so longer
''' values still fit their printed boxes. Each TextChanged handler checks the new text length
''' against thresholds tested from largest to smallest and assigns a new Arial Narrow font. The
''' pack-number handler also lowers the barcode module along with the font. A BeforePrint handler on
''' the detail band shows or hides one label depending on a branch code. Each handler touches only
''' its own controls, so the order in which they fire does not matter.
''' </summary>
Public Class CSR030B_PACK_LABEL_2D

    Private Sub LblPackNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPackNo.TextChanged
        ' The first matching branch wins. For example, a 22-character pack number fails the >26
        ' and >24 tests, matches >20, and gets 22pt with module 2.2. In DevExpress, Module sets
        ' the width of the narrowest bar, so the barcode also gets narrower as the pack number
        ' gets longer.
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
            ' Lengths of 16 or fewer, including an empty string, get the largest font and the
            ' widest module.
            LblPackNo.Font = New Font("Arial Narrow", 28, FontStyle.Bold)
            XrBarCode1.Module = 3
        End If
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' This runs every time the detail band prints, so the label's visibility follows the value
        ' of CF_ACC_BRANCH_CODE at that moment.
        If CF_ACC_BRANCH_CODE = "CSNBOI" Then
            LblBOI.Visible = True
        Else
            LblBOI.Visible = False
        End If
    End Sub

    Private Sub lblContractNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblContractNo.TextChanged
        ' This uses the widest ladder of sizes, from 9pt to 18pt. A 28-character contract number
        ' fails >30, matches >26, and gets 10pt.
        If Me.lblContractNo.Text.Length > 30 Then
            Me.lblContractNo.Font = New Font("Arial Narrow", 9, FontStyle.Bold)
        ElseIf Me.lblContractNo.Text.Length > 26 Then
            Me.lblContractNo.Font = New Font("Arial Narrow", 10, FontStyle.Bold)
        ElseIf Me.lblContractNo.Text.Length > 24 Then
            Me.lblContractNo.Font = New Font("Arial Narrow", 12, FontStyle.Bold)
        ElseIf Me.lblContractNo.Text.Length > 20 Then
            Me.lblContractNo.Font = New Font("Arial Narrow", 14, FontStyle.Bold)
        ElseIf Me.lblContractNo.Text.Length > 16 Then
            Me.lblContractNo.Font = New Font("Arial Narrow", 16, FontStyle.Bold)
        Else
            Me.lblContractNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        End If
    End Sub

    Private Sub LblPartNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblPartNo.TextChanged
        ' Part number and part name use the same thresholds and sizes, so changing one without the
        ' other will make them render differently.
        If Me.LblPartNo.Text.Length > 26 Then
            Me.LblPartNo.Font = New Font("Arial Narrow", 10, FontStyle.Bold)
        ElseIf Me.LblPartNo.Text.Length > 24 Then
            Me.LblPartNo.Font = New Font("Arial Narrow", 12, FontStyle.Bold)
        ElseIf Me.LblPartNo.Text.Length > 20 Then
            Me.LblPartNo.Font = New Font("Arial Narrow", 14, FontStyle.Bold)
        ElseIf Me.LblPartNo.Text.Length > 16 Then
            Me.LblPartNo.Font = New Font("Arial Narrow", 16, FontStyle.Bold)
        Else
            Me.LblPartNo.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        End If
    End Sub

    Private Sub XrLabel8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrLabel8.TextChanged
        ' This uses regular weight and smaller sizes than the bold fields. An 18-character value
        ' matches >16 and gets 13pt.
        If Me.XrLabel8.Text.Length > 30 Then
            Me.XrLabel8.Font = New Font("Arial Narrow", 7, FontStyle.Regular)
        ElseIf Me.XrLabel8.Text.Length > 26 Then
            Me.XrLabel8.Font = New Font("Arial Narrow", 8, FontStyle.Regular)
        ElseIf Me.XrLabel8.Text.Length > 24 Then
            Me.XrLabel8.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        ElseIf Me.XrLabel8.Text.Length > 20 Then
            Me.XrLabel8.Font = New Font("Arial Narrow", 12, FontStyle.Regular)
        ElseIf Me.XrLabel8.Text.Length > 16 Then
            Me.XrLabel8.Font = New Font("Arial Narrow", 13, FontStyle.Regular)
        Else
            Me.XrLabel8.Font = New Font("Arial Narrow", 14, FontStyle.Regular)
        End If
    End Sub

    Private Sub lblPartName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPartName.TextChanged
        If Me.lblPartName.Text.Length > 26 Then
            Me.lblPartName.Font = New Font("Arial Narrow", 10, FontStyle.Bold)
        ElseIf Me.lblPartName.Text.Length > 24 Then
            Me.lblPartName.Font = New Font("Arial Narrow", 12, FontStyle.Bold)
        ElseIf Me.lblPartName.Text.Length > 20 Then
            Me.lblPartName.Font = New Font("Arial Narrow", 14, FontStyle.Bold)
        ElseIf Me.lblPartName.Text.Length > 16 Then
            Me.lblPartName.Font = New Font("Arial Narrow", 16, FontStyle.Bold)
        Else
            Me.lblPartName.Font = New Font("Arial Narrow", 18, FontStyle.Bold)
        End If
    End Sub

    Private Sub XrCustName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrCustName.TextChanged
        ' There are only two break points, and the tests are strictly greater-than. A name of
        ' exactly 45 characters stays at 14pt, while a 47-character name gets 12pt.
        If Me.XrCustName.Text.Length > 50 Then
            Me.XrCustName.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        ElseIf Me.XrCustName.Text.Length > 45 Then
            Me.XrCustName.Font = New Font("Arial Narrow", 12, FontStyle.Regular)
        Else
            Me.XrCustName.Font = New Font("Arial Narrow", 14, FontStyle.Regular)
        End If
    End Sub

    Private Sub XrLabel15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles XrLabel15.TextChanged
        ' Text of up to 40 characters stays at 14pt, 41 to 60 characters get 12pt, and longer text
        ' gets 10pt.
        If Me.XrLabel15.Text.Length > 60 Then
            Me.XrLabel15.Font = New Font("Arial Narrow", 10, FontStyle.Regular)
        ElseIf Me.XrLabel15.Text.Length > 40 Then
            Me.XrLabel15.Font = New Font("Arial Narrow", 12, FontStyle.Regular)
        Else
            Me.XrLabel15.Font = New Font("Arial Narrow", 14, FontStyle.Regular)
        End If
    End Sub

End Class
