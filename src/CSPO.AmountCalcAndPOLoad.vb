' Lets a user look up a purchase order by PO number and fill the form from it, and works out item
' amounts as entries change. Leaving the PO No box runs three steps in turn on the shared
' `sqlconn`: the header query fills the form controls, the item query fills `DataTable1`, and the
' booked PO and invoice amounts are read. The later two steps run only when `SuccessFlag` shows
' the header loaded. The spec, material code and size boxes act as a chain: leaving one clears and
' refills the lists below it. `CalAmount` is rerun whenever weight, quantity, unit price or amount
' type changes.
Imports system.data.sqlclient
Imports system.Text
Partial Public Class CSPO
    Inherits System.Windows.Forms.Form

    'cnt17-26

    'New

    Private Sub GTbxSpec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSpec.Leave
        ' Material code and size depend on spec, so both are emptied before the new spec's
        ' material list is built; otherwise an old choice would stay paired with the new spec.
        GTbxMatCode.Text = ""
        GTbxMatCode.Properties.Items.Clear()
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        ' A spec of only spaces is set to blank and the chain stops, leaving both dependent lists
        ' empty.
        If GTbxSpec.Text.Trim = "" Then
            GTbxSpec.Text = ""
            Exit Sub
        End If
        GenMatCodeCbo(GTbxSpec.Text.Trim)
    End Sub

    Private Sub GTbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatCode.Leave
        ' Only the size depends on material code, so the spec is left as it is.
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        If GTbxMatCode.Text.Trim = "" Then
            GTbxMatCode.Text = ""
            Exit Sub
        End If
        GenSizeCbo(GTbxMatCode.Text.Trim)
    End Sub

    ''' <summary>
    ''' Picks the formula by the position of the amount type. At 0 it uses weight × price, at 1
    ''' quantity × price, and at 2 the unit price itself is the amount. At any other position the
    ''' amount box is left untouched. Val turns text it cannot read as a number into 0. Example:
    ''' quantity 4 and price 2.3456 give 9.3824, which is stored as 9.38.
    ''' </summary>
    Private Sub CalAmount()
        Dim Amount As Decimal = 0.0
        If CboAmountType.SelectedIndex = 0 Then
            Amount = Val(GTbxWt.EditValue) * Val(GTbxUnitPrice.EditValue)
            GTbxAmount.EditValue = Decimal.Round(Amount, 2)
        ElseIf CboAmountType.SelectedIndex = 1 Then
            Amount = Val(GTbxQty.EditValue) * Val(GTbxUnitPrice.EditValue)
            GTbxAmount.EditValue = Decimal.Round(Amount, 2)
        ElseIf CboAmountType.SelectedIndex = 2 Then
            Amount = Val(GTbxUnitPrice.EditValue)
            GTbxAmount.EditValue = Decimal.Round(Amount, 2)
        End If
    End Sub


    Private Sub CboAmountType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboAmountType.SelectedIndexChanged
        ' At positions 0 and 1 the amount is always computed, so the box is locked. At other
        ' positions the user may type it.
        If CboAmountType.SelectedIndex = 0 Or CboAmountType.SelectedIndex = 1 Then
            GTbxAmount.Enabled = False
        Else
            GTbxAmount.Enabled = True
        End If

        ' Position 3 drops the numeric mask so the amount box takes free text. `CalAmount` leaves
        ' that text alone.
        If CboAmountType.SelectedIndex = 3 Then
            GTbxAmount.Properties.Mask.EditMask = ""
            GTbxAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Else
            GTbxAmount.Properties.Mask.EditMask = "n".ToString
            GTbxAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        End If

        ' The amount is recomputed at once, so switching from quantity to weight pricing updates
        ' the figure without any other edit.
        CalAmount()
    End Sub

    Private Sub GTbxQty_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxQty.EditValueChanged
        CalAmount()
    End Sub

    Private Sub GTbxWt_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxWt.EditValueChanged
        CalAmount()
    End Sub

    Private Sub GTbxUnitPrice_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxUnitPrice.EditValueChanged
        CalAmount()
    End Sub

    Private Sub TbxPONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPONo.Leave, TbxSupplierPO.Leave
        'ประกาศตัวแปร
        Dim SuccessFlag As Boolean = False
        If sender Is TbxSupplierPO Then
            Exit Sub
        End If
        ' Runs before the empty check, so leaving a blank PO No still wipes the form. Leaving the
        ' supplier PO box returns above without clearing or reloading.
        ClearControl()
        If TbxPONo.Text.Trim = "" Then
            Exit Sub
        End If
        'Validation ว่าเคยบันทึก PO นี้หรือยัง 
        Try
            ' Joins the PO header to supplier and customer by code with left joins. A PO whose
            ' supplier or customer row is missing still loads, just with blank names. `ORDER_DATE`
            ' is converted with style 103 (dd/mm/yyyy); `DELI_DATE` is not converted.
            sqlconn.Open()
            Dim SQLCmd1 As SqlCommand = sqlconn.CreateCommand
            SQLCmd1.CommandText = " select P.PO_NO, convert(varchar(30),P.ORDER_DATE,103) ORDER_DATE " & _
                                    "   , P.DELI_DATE DELI_DATE, P.PO_REF_NO, P.DELI_PLACE  " & _
                                    "	, P.SUP_CODE, S.NAME_ENG, S.ADDRESS1, S.ADDRESS2, S.DOMESTIC, S.CREDIT, S.VAT VAT_PERCENT  " & _
                                    "	, P.CURRENCY_TYPE, P.MAX_COIL_WT, P.CUST_CODE, C.CUST_NAME  " & _
                                    "	, P.CONSIGNEE, P.CHECKED_BY, P.APPROVE_BY, P.SUBTOTAL, P.VAT, P.TOTAL  " & _
                                    "	, P.REMARKS, P.USER_ID, P.CANCEL_FLAG, P.LAMINATE, P.CUST_PO_NO, P.COMMODITY_NAME, P.SHIPPING_MARK, P.APPROVE_FLAG, P.BOOK_TYPE, P.PAYMONTH, P.PAYYEAR, P.SHIPMONTH, P.SHIPYEAR " & _
                                    "  , P.T_TOLERANCE_PLUS, P.T_TOLERANCE_MINUS, P.PO_ID, P.HV, P.LME, P.EX_RATE, P.RM, P.CER_OF_ORIGIN " & _
                                    " from CS_PO P LEFT JOIN CS_SUPPLY S ON P.SUP_CODE = S.SUP_CODE " & _
                                    "LEFT JOIN CS_CUSTOMER C ON P.CUST_CODE = C.CUST_CODE " & _
                                    " where P.PO_NO = @PO_NO "
            SQLCmd1.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            Dim SQLReader1 As SqlDataReader = SQLCmd1.ExecuteReader
            If SQLReader1.Read Then
                ' A cancelled PO leaves the form as `ClearControl` left it. It sends focus back to
                ' the PO box, and the `Finally` block still closes the connection.
                If SQLReader1.Item("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [PO No.] was Cancelled.")
                    TbxPONo.Focus()
                    Exit Sub
                End If
                TbxPONo.Text = SQLReader1.Item("PO_NO").ToString
                TbxSupplierPO.Text = SQLReader1.Item("CUST_PO_NO").ToString
                'cnt17-26
                LueBOOK_TYPE.EditValue = SQLReader1.Item("BOOK_TYPE").ToString

                CboDeliveryDate.Text = SQLReader1.Item("DELI_DATE").ToString
                TbxOrderDate.Text = SQLReader1.Item("ORDER_DATE").ToString
                CboSupplierCode.Text = SQLReader1.Item("SUP_CODE").ToString
                TbxSupplierName.Text = SQLReader1.Item("NAME_ENG").ToString
                TbxPORefNo.Text = SQLReader1.Item("PO_REF_NO").ToString
                TbxAddress1.Text = SQLReader1.Item("ADDRESS1").ToString
                TbxAddress2.Text = SQLReader1.Item("ADDRESS2").ToString
                TbxPayment.Text = SQLReader1.Item("CREDIT").ToString

                CbbDeliveryPlace.Text = SQLReader1.Item("DELI_PLACE").ToString
                ' cnt17-26
                TbxPaymonth.Text = SQLReader1.Item("PAYMONTH").ToString
                TbxPayYear.Text = SQLReader1.Item("PAYYEAR").ToString
                TbxShipmonth.Text = SQLReader1.Item("SHIPMONTH").ToString
                TbxShipYear.Text = SQLReader1.Item("SHIPYEAR").ToString
                'cnt17-26
                tbxTPlus.Text = SQLReader1.Item("T_TOLERANCE_PLUS").ToString
                tbxTMinus.Text = SQLReader1.Item("T_TOLERANCE_MINUS").ToString
                'New CNT30
                tbxHV.Text = SQLReader1.Item("HV").ToString
                tbxLME.Text = SQLReader1.Item("LME").ToString
                tbxEXRate.Text = SQLReader1.Item("EX_RATE").ToString
                tbxRM.Text = SQLReader1.Item("RM").ToString

                ' Lookup edits get the raw column values, not strings, so a database null reaches
                ' the control as is.
                LueID.EditValue = SQLReader1.Item("PO_ID")
                LueOrigin.EditValue = SQLReader1.Item("CER_OF_ORIGIN")
                If SQLReader1.Item("LAMINATE").ToString = "YES" Then
                    ChkLaminate.Checked = True
                Else
                    ChkLaminate.Checked = False
                End If
                ' VAT percent comes from the supplier row and VAT and total from the PO row; a
                ' missing value reads as 0 through Val.
                TbxVATpercent.EditValue = Val(SQLReader1.Item("VAT_PERCENT").ToString)
                TbxVAT.EditValue = Val(SQLReader1.Item("VAT"))
                TbxTotalAmount.EditValue = Val(SQLReader1.Item("TOTAL"))
                TbxMaxCoilWt.Text = SQLReader1.Item("MAX_COIL_WT").ToString
                TbxCustCode.Text = SQLReader1.Item("CUST_CODE").ToString
                TbxCustName.Text = SQLReader1.Item("CUST_NAME").ToString
                TbxConsignee.Text = SQLReader1.Item("CONSIGNEE").ToString
                TbxPurchasingBy.Text = SQLReader1.Item("USER_ID").ToString
                CboCheckBy.SelectedValue = SQLReader1.Item("CHECKED_BY").ToString
                CboApproveBy.SelectedValue = SQLReader1.Item("APPROVE_BY").ToString
                TbxRemark.Text = SQLReader1.Item("REMARKS").ToString
                TbxShippingmark.Text = SQLReader1.Item("SHIPPING_MARK").ToString
                TbxCommodityCode.Text = SQLReader1.Item("COMMODITY_NAME").ToString
                BtnCancel.Enabled = True

                ' An approved PO still loads in full for viewing, but Save and Cancel are turned
                ' off.
                If SQLReader1.Item("APPROVE_FLAG").ToString = "*" Then
                    MsgBox("This [PO No.] was already Approved. Unable to Edit.")
                    BtnSave.Enabled = False
                    BtnCancel.Enabled = False
                End If

                ' Currency types 1 and 3 select the second domestic option; every other value
                ' selects the first.
                If SQLReader1.Item("CURRENCY_TYPE").ToString = "1" Or SQLReader1.Item("CURRENCY_TYPE").ToString = "3" Then
                    RdoDomestic.SelectedIndex = 1
                Else
                    RdoDomestic.SelectedIndex = 0
                End If
                ' The unit price option is the currency type minus one: type 2 gives index 1, and
                ' type 1 gives index 0.
                RdoUnitPrice.SelectedIndex = CInt(Val(SQLReader1.Item("CURRENCY_TYPE")) - 1)
                ' Set only after every header field is filled. Any exception above leaves it
                ' False, so items and bookings are not loaded for a half-filled form.
                SuccessFlag = True
            Else
                MsgBox("This [PO No.] not Found.")
                TbxPONo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on every exit from the Try, including the `Exit Sub` paths for cancelled and
            ' unknown POs.
            sqlconn.Close()
        End Try

        ' Item rows go into the form-level `DataTable1` through a data adapter, which opens and
        ' closes the connection itself. The header connection must already be closed here.
        If SuccessFlag Then
            'โหลดสเปค
            Try
                Dim SQLDA1 As New SqlDataAdapter
                SQLDA1.SelectCommand = sqlconn.CreateCommand
                ' Joins each item to distinct mother coil rows whose `IN_NO` equals the PO number
                ' and whose lot number equals the item number, matching material code and size. An
                ' item with no coil keeps a blank `LOT_NO`.
                SQLDA1.SelectCommand.CommandText = " select MILL MILL_NO, SPEC, P.MAT_CODE, P.SIZE, PO_QTY QTY, PO_WT WT, PRICE UNIT_PRICE, PO_AMT AMOUNT, JIS, AMT_TYPE AMOUNT_TYPE, MC.LOT_NO " & _
                                                   "from CS_PO_ITEM P LEFT JOIN (SELECT DISTINCT MAT_CODE, SIZE, LOT_NO, IN_NO FROM CS_MOTHER_COIL) MC ON P.PO_NO = MC.IN_NO AND P.ITEM = MC.LOT_NO AND P.MAT_CODE = MC.MAT_CODE AND P.SIZE = MC.SIZE " & _
                                                   "where PO_NO = @PO_NO "
                SQLDA1.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPONo.Text)
                SQLDA1.Fill(DataTable1)

                ' Runs on the table just filled; a failed fill skips it and only shows the
                ' message.
                RearrangeItem(DataTable1, "ITEM")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            'หายอดจองบิลจัดซื้อ
            Try
                ' The connection was closed after the header query, so it is opened again for the
                ' two booking lookups, and `Finally` closes it after them.
                sqlconn.Open()
                Dim SQLCmd1 As SqlCommand = sqlconn.CreateCommand
                'ตรวจสอบจอง PO
                SQLCmd1.CommandText = "SELECT ISNULL(BOOK_AMOUNT,0) BOOK_AMT FROM CS_BOOK_PO WHERE BOOK_PO = @PO_NO "
                SQLCmd1.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
                Dim SQLReader As SqlDataReader = SQLCmd1.ExecuteReader
                ' With no booking row the box keeps whatever `ClearControl` left in it. ISNULL
                ' makes a row with a null amount show 0.
                If SQLReader.Read Then
                    TbxBookPO.EditValue = SQLReader.Item("BOOK_AMT")
                End If
                ' Each reader is closed before the next command runs on the same connection.
                SQLReader.Close()

                'ตรวจสอบจอง Inv
                Dim SQLCmd2 As SqlCommand = sqlconn.CreateCommand
                SQLCmd2.CommandText = "SELECT ISNULL(BOOK_AMOUNT,0) BOOK_AMT FROM CS_BOOK_INV WHERE BOOK_PO = @PO_NO "
                SQLCmd2.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
                Dim SQLReader2 As SqlDataReader = SQLCmd2.ExecuteReader
                If SQLReader2.Read Then
                    TbxBookInv.EditValue = SQLReader2.Item("BOOK_AMT")
                End If
                SQLReader2.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' The PO No is blanked here after `ClearControl`, and focus goes back to it for the next
        ' lookup.
        ClearControl()
        TbxPONo.Text = ""
        TbxPONo.Focus()
    End Sub

End Class
