' Resets the order-entry form's header, order, part-code, material and pricing controls to blank
' or default values, and keeps item numbers in a DataTable column in order. ClearControl clears
' the header fields, then calls ClearOrderDetail, which calls ClearPartCodeDetail and
' ClearMatDetail, and finally empties DataSet1. FindMaxItem and RearrangeItem read or rewrite the
' item column named by the caller.
Imports System.Data
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class CSSMOS
    Inherits System.Windows.Forms.Form

    Private Sub ClearPartCodeDetail()
        TbxSpec.Text = ""
        TbxAlloy.Text = ""
        TbxTemper.Text = ""
        TbxMaxID.Text = ""
        TbxMinID.Text = ""
        TbxSize.Text = ""
        TbxSpool.Text = ""
        TbxMaxWt.Text = ""
        TbxMaxOD.Text = ""
        TbxMinOD.Text = ""
        TbxT.Text = ""
        TbxW.Text = ""
    End Sub

    Private Sub ClearMatDetail()
        TbxPONo.Text = ""
        TbxCondition.Text = ""
        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxMatAlloy.Text = ""
        TbxTemper.Text = ""
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
    End Sub
    Private Sub ClearOrderDetail()
        TbxJobNo.Text = ""
        LuePartCode.Text = ""
        ' Removing the data source empties the lookup's list as well as its displayed text.
        LuePartCode.Properties.DataSource = Nothing
        ' Job and sale types are reset by value rather than by position.
        CboJobType.SelectedValue = "3"
        CboSaleType.SelectedValue = "4"
        CboDeliveryType.SelectedIndex = 0
        ClearPartCodeDetail()
        TbxGainPC.Text = ""
        TbxGainWT.Text = ""
        TbxDeliPC.Text = ""
        TbxDeliWT.Text = ""
        CboEYE.SelectedIndex = 0
        TbxScrap.Text = ""
        TbxSalePrice.EditValue = 0.0
        TbxTruck.EditValue = 0.0
        TbxLotPrice.EditValue = 0.0
        TbxPCPrice.EditValue = 0.0
        TbxRemark.Text = ""
        TbxPalleteNoSearch.Text = ""
        ClearMatDetail()
        TbxUsePC.Text = ""
        TbxUseWT.Text = ""
        TbxCutW.Text = ""
        TbxCutL.Text = ""
        TbxMatCost.EditValue = 0.0
        ' The scrap ratio resets to 1, while the money editors reset to 0.0.
        SpnScrapRatio.EditValue = 1
        TbxSellPrice.EditValue = 0.0
        TbxRawProfit.EditValue = 0.0
    End Sub
    Private Sub ClearControl()

        TbxDebitTo.Text = ""
        TbxCredit.Text = ""
        TbxHandTo.Text = ""
        TbxDeliveryTo.Text = ""
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        ClearOrderDetail()

        ' Runs after the controls are cleared, removing the rows of every table in the data set.
        DataSet1.Clear()
    End Sub

    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxNo As Integer = 0
        For Each Row As DataRow In DT.Rows
            ' Val reads leading numeric text, so empty or non-numeric cells count as 0, and an
            ' empty table returns 0.
            If MaxNo < Val(Row(ItemColName)) Then
                ' CInt rounds a fractional item, so "3.6" is stored as 4.
                MaxNo = CInt(Val(Row(ItemColName)))
            End If
        Next
        Return MaxNo
    End Function

    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        ' Renumbers rows 1 to N in their current order, so items 2, 5 and 9 become 1, 2 and 3.
        For Icount As Integer = 0 To DT.Rows.Count - 1 Step +1
            DT.Rows(Icount)(ItemColName) = (Icount + 1)
        Next
    End Sub

End Class
