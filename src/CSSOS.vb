' Resets the order-entry form and keeps item-number columns in DataTables. ClearControl blanks the
' header fields, calls ClearOrderDetail for the detail fields and lookups, then empties every
' table in DataSet1, while FindMaxItem and RearrangeItem read or rewrite an item-number column.
Partial Public Class CSSOS
    Inherits System.Windows.Forms.Form

#Region " Private Method "
    Private Sub ClearOrderDetail()
        TbxJobNo.Text = ""
        CboPartCode.Text = ""
        CboPartCode.Properties.Items.Clear()
        ' Index 0 picks the first list entry instead of leaving the combo blank.
        CboProcess.SelectedIndex = 0 'EDIT 5 March'
        CboDelivery.SelectedIndex = 0 'EDIT 5 March'
        TbxQty.Text = ""
        TbxWt.Text = ""
        TbxScrap.Text = ""
        TbxEye.Text = ""
        TbxTruck.Text = ""
        TbxRemark.Text = ""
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

        TbxPONo.Text = ""
        LueLotNo.Text = ""
        ' Dropping the data source leaves the lot lookup with no rows until it is bound again.
        LueLotNo.Properties.DataSource = Nothing
        CboMatNo.Text = ""
        CboMatNo.Properties.Items.Clear()
        ' The scrap ratio resets to 1, while the money fields reset to zero.
        SpnScrapRatio.EditValue = 1
        TbxUnitPrice.EditValue = 0.0
        TbxMatCost.EditValue = 0.0
        TbxSellPrice.EditValue = 0.0
        TbxRawProfit.EditValue = 0.0
    End Sub

    Private Sub ClearControl()
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxDebitTo.Text = ""
        TbxCredit.Text = ""
        TbxHandTo.Text = ""

        'Clear tampilan detil'
        ClearOrderDetail()

        'Semua record di dataset akan di-delete' 
        DataSet1.Clear()
    End Sub

    Private Function FindMaxItem(ByVal DT As System.Data.DataTable, ByVal ItemColName As String) As Integer
        Dim i As Integer = 0, DR As DataRow

        ' Val reads only the leading number, so "12a" counts as 12. An empty table returns 0, and
        ' negative values never replace the starting 0.
        For Each DR In DT.Rows
            If i < Val(DR(ItemColName)) Then
                i = Val(DR(ItemColName))
            End If
        Next

        FindMaxItem = i
    End Function

    Private Sub RearrangeItem(ByVal DT As System.Data.DataTable, ByVal ItemColName As String)
        Dim i As Integer

        ' Renumbers the rows as 1 to n in their current order, so items 2, 5 and 9 become 1, 2 and
        ' 3.
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next
    End Sub
#End Region

End Class
