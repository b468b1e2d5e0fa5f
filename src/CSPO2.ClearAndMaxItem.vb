' Resets the purchase order form to its blank defaults, and finds the highest item number in a
' data table, where an empty table or non-numeric values give 0.
Partial Public Class CSPO2
    Inherits System.Windows.Forms.Form

    Private Sub ClearControl()
        TbxSupplierPO.Text = ""
        CboDeliveryDate.Properties.Items.Clear()
        CboDeliveryDate.Text = ""
        TbxOrderDate.Text = THDateNow()
        CboSupplierCode.Text = ""
        TbxSupplierName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPayment.Text = ""
        CbbDeliveryPlace.Text = ""
        RdoUnitPrice.SelectedIndex = 0
        RdoUnitPrice.Enabled = True
        LueBOOK_TYPE.EditValue = "2"
        TbxBookPO_Sale.EditValue = 0
        TbxBookInv_Sale.EditValue = 0
        TbxBookPO.EditValue = 0
        TbxBookInv.EditValue = 0
        TbxVAT.EditValue = 0
        TbxVATpercent.EditValue = 0
        TbxTotalAmount.EditValue = 0
        ' Removes all rows from every table in DataSet1 while keeping the table structure.
        DataSet1.Clear()
        TbxPurchasingBy.Text = LoginUser
        CboCheckBy.SelectedIndex = 0
        CboApproveBy.SelectedIndex = 0
        TbxPaymonth.Text = ""
        TbxPayYear.Text = ""
        TbxShipmonth.Text = ""
        TbxShipYear.Text = ""
        ' After a reset, saving is allowed and cancelling is not.
        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxNo As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            ' Val reads leading digits, so "12A" counts as 12 and blank text counts as 0; with
            ' items 1, 3 and 2 the result is 3.
            If MaxNo < Val(DR(ItemColName)) Then
                MaxNo = CInt(Val(DR(ItemColName)))
            End If
        Next
        Return MaxNo
    End Function
End Class
