' Numbers items, totals weights, lists certificate numbers and derives claim amounts from the live
' rows of a detail DataTable, writing each result into an editor on the form. The weight totals go
' to tbxEClaim and tbxFinalClaimWT, and the two amount methods read those editors, so CalTotalWT
' must run before CalTotalAmount and CalFinalClaimWT before CalFinalClaimAmount. Rows marked
' Deleted are skipped throughout, because reading their current values throws.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Partial Public Class CSNSC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the largest value in the item column, or 0 for an empty table; Val turns text it
    ''' cannot parse into 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim ItemNo As Integer = 0

        For Each DR As DataRow In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If ItemNo < Val(DR(ItemColName)) Then
                    ItemNo = Val(DR(ItemColName))
                End If
            End If
        Next
        Return ItemNo
    End Function

    ''' <summary>
    ''' Renumbers live rows in table order so deleted rows leave no gaps; for example, live rows at
    ''' positions 0, 2 and 3 get 1, 2 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim LNo As Integer = 1

        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = LNo
                LNo = LNo + 1
            End If
        Next
    End Sub

    Private Sub CalTotalWT(ByVal DT As DataTable)
        Dim TotalWT As Decimal = 0

        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                ' A DBNull weight makes CDec throw here.
                TotalWT = TotalWT + CDec(DT.Rows(i)("WT"))
            End If
        Next
        tbxEClaim.EditValue = TotalWT
    End Sub

    Private Sub CalFinalClaimWT(ByVal DT As DataTable)
        Dim TotalWT As Decimal = 0

        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                ' Only a flag whose text is "True" counts, so false and null flags add no weight.
                If DT.Rows(i)("CLAIM_FLAG").ToString = "True" Then
                    TotalWT = TotalWT + CDec(DT.Rows(i)("WT"))
                End If
            End If
        Next
        tbxFinalClaimWT.EditValue = TotalWT

    End Sub

    Private Sub UpdateCoilNo(ByVal DT As DataTable)
        Dim CoilNoAll As String = ""
        Dim CoilNoDat As String = ""

        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                If CoilNoAll = "" Then
                    CoilNoAll = DT.Rows(i)("CERT_NO").ToString
                    CoilNoDat = DT.Rows(i)("CERT_NO").ToString
                Else
                    ' Only back-to-back repeats are skipped, so certificates A, A, B, A give
                    ' "A,B,A".
                    If CoilNoDat = DT.Rows(i)("CERT_NO").ToString Then Continue For
                    CoilNoAll = CoilNoAll & "," & DT.Rows(i)("CERT_NO").ToString
                    CoilNoDat = DT.Rows(i)("CERT_NO").ToString
                End If
            End If
        Next
        tbxCoilNo.Text = CoilNoAll
    End Sub

    Private Sub CalTotalAmount()
        Dim TotalEstimatingAmount As Decimal = 0
        If (tbxAUnitPrice.EditValue IsNot Nothing) And (tbxEClaim.EditValue IsNot Nothing) Then
            ' The per-unit cost A + B + C − D is multiplied by the claim weight and rounded to 2
            ' places, with halves going away from zero. For example, (10 + 2 + 1 − 3) × 0.1235 =
            ' 1.235, which becomes 1.24.
            TotalEstimatingAmount = Math.Round((CDec(tbxAUnitPrice.EditValue) + CDec(tbxBImportDuty.EditValue) + CDec(tbxCOther.EditValue) - CDec(tbxDScrap.EditValue)) * CDec(tbxEClaim.EditValue), 2, MidpointRounding.AwayFromZero)
        End If
        tbxClaimAmount.EditValue = TotalEstimatingAmount
    End Sub

    Private Sub CalFinalClaimAmount()
        Dim TotalEstimatingAmount As Decimal = 0
        ' This is the same formula applied to the final claim weight. A DBNull weight also leaves
        ' the amount at 0.
        If (tbxAUnitPrice.EditValue IsNot Nothing) And (tbxFinalClaimWT.EditValue IsNot Nothing) AndAlso Not IsDBNull(tbxFinalClaimWT.EditValue) Then
            TotalEstimatingAmount = Math.Round((CDec(tbxAUnitPrice.EditValue) + CDec(tbxBImportDuty.EditValue) + CDec(tbxCOther.EditValue) - CDec(tbxDScrap.EditValue)) * CDec(tbxFinalClaimWT.EditValue), 2, MidpointRounding.AwayFromZero)
        End If
        tbxFinalClaimAmount.EditValue = TotalEstimatingAmount
    End Sub

    Private Function ValidateRow() As Boolean
        Return True
    End Function

End Class
