' Holds the order-entry form's helper routines: clearing the form for a new entry, checking header
' fields before saving, filling dropdown lists from the database, and deriving values from other
' fields. The lookup routines share the form's sqlconn connection; the query routines open it
' themselves and every lookup routine closes it in Finally. The derived routines read other fields
' and should run after those fields change. Delivery-date choices come from ship month and year,
' payment month and year from payment days plus the ship date, and VAT and the total from the
' AMOUNT summary in GridView1.
Partial Public Class CSPO
    Inherits System.Windows.Forms.Form

#Region "Declare Variable NEW"

#End Region

#Region "Function NEW"

    ''' <summary>
    ''' Resets the form for a new order. The order date becomes THDateNow(), Purchasing By becomes
    ''' LoginUser, the three selector combos go to their first entry, and Save is enabled while
    ''' Cancel is disabled. Delivery-date items are removed because GenDeliveryDateCbo rebuilds them
    ''' from the ship month and year.
    ''' </summary>
    Private Sub ClearControl()
        TbxSupplierPO.Text = ""
        CboDeliveryDate.Properties.Items.Clear()
        CboDeliveryDate.Text = ""
        TbxOrderDate.Text = THDateNow()
        CboSupplierCode.Text = ""
        TbxSupplierName.Text = ""
        TbxPORefNo.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPayment.Text = ""
        CbbDeliveryPlace.Text = ""
        RdoUnitPrice.SelectedIndex = 0
        RdoUnitPrice.Enabled = True
        ChkLaminate.Checked = False
        TbxCommodityCode.Text = ""
        ' "2" is one of the two values GenBookRateType offers when RdoUnitPrice is not at index 1.
        ' That matches the index 0 selected above.
        LueBOOK_TYPE.EditValue = "2"
        TbxBookPO_Sale.EditValue = Int32.Parse(0)
        TbxBookInv_Sale.EditValue = Int32.Parse(0)
        TbxBookPO.EditValue = Int32.Parse(0)
        TbxBookInv.EditValue = Int32.Parse(0)
        GtbxMill.Text = ""
        GTbxSpec.Text = ""
        GTbxMatCode.Text = ""
        GTbxSize.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxUnitPrice.Text = ""
        GTbxJIS.Text = ""
        GTbxAmount.Text = ""
        TbxVAT.EditValue = 0
        TbxVATpercent.EditValue = 0
        TbxTotalAmount.EditValue = 0
        ' Clear removes the rows from every table in DataSet1 but keeps their columns, so the item
        ' grid starts empty with its layout intact.
        DataSet1.Clear()
        BtnUpdateRow.Visible = False
        TbxMaxCoilWt.Text = ""

        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxConsignee.Text = ""
        TbxPurchasingBy.Text = LoginUser
        CboCheckBy.SelectedIndex = 0
        CboApproveBy.SelectedIndex = 0
        TbxRemark.Text = ""
        TbxShippingmark.Text = ""
        CboAmountType.SelectedIndex = 0

        TbxPaymonth.Text = ""
        TbxPayYear.Text = ""
        TbxShipmonth.Text = ""
        TbxShipYear.Text = ""

        tbxTPlus.Text = ""
        tbxTMinus.Text = ""
        tbxHV.Text = ""
        tbxLME.Text = ""
        tbxEXRate.Text = ""
        tbxRM.Text = ""
        LueID.EditValue = Nothing
        LueOrigin.EditValue = Nothing

        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub
    ''' <summary>
    ''' Returns the largest value in the given column over all rows, or 0 for an empty table. Val
    ''' turns text that does not start with a number into 0, so such rows never raise the result.
    ''' For example, items "1", "3", "2" give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0

        For Each tr As DataRow In DT.Rows
            If MaxItem < Val(tr(ItemColName)) Then
                MaxItem = Val(tr(ItemColName))
            End If
        Next
        Return MaxItem

    End Function

    ''' <summary>
    ''' Renumbers the given column 1..n in current row order, which closes any gaps. For example,
    ''' rows numbered 1, 3, 4 become 1, 2, 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    ''' <summary>
    ''' VAT is the grid's AMOUNT summary times the VAT percent over 100, and the total adds it back.
    ''' For example, an amount of 1000 at 7 gives VAT 70 and a total of 1070. The summary must
    ''' already reflect the current rows.
    ''' </summary>
    Private Sub CalTotalAmount()
        TbxVAT.EditValue = Val(GridView1.Columns.Item("AMOUNT").SummaryItem.SummaryValue) * Val(TbxVATpercent.EditValue) / 100
        TbxTotalAmount.EditValue = Val(TbxVAT.EditValue) + Val(GridView1.Columns.Item("AMOUNT").SummaryItem.SummaryValue)

    End Sub
    ''' <summary>
    ''' Checks the header fields in a fixed order and stops at the first one that fails. It shows a
    ''' message, moves focus to that control and returns False, so only one problem is reported per
    ''' attempt. True comes back only when all six checks pass.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If CboDeliveryDate.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Date] before Add.")
            CboDeliveryDate.Focus()
            Return False
        End If

        If TbxOrderDate.Text.Trim = "" Then
            MsgBox("Please Fill [Order Date] before Add.")
            TbxOrderDate.Focus()
            Return False
        End If

        If CboSupplierCode.Text.Trim = "" Then
            MsgBox("Please Fill [Supplier Code] before Add.")
            CboSupplierCode.Focus()
            Return False
        End If

        If CbbDeliveryPlace.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Condition] before Add.")
            CbbDeliveryPlace.Focus()
            Return False
        End If

        If CboCheckBy.SelectedValue = "" Then
            MsgBox("Please Fill [Check By] before Add.")
            CboCheckBy.Focus()
            Return False
        End If

        If CboApproveBy.SelectedValue = "" Then
            MsgBox("Please Fill [Approve By] before Add.")
            CboApproveBy.Focus()
            Return False
        End If


        Return True

    End Function

    ''' <summary>
    ''' Sets up two typed-lookup controls, each with a prefix search query and an exact-match query
    ''' keyed on the entered text. Only makers with a null cancel_flag are offered. For commodities,
    ''' min(commodity_code) grouped by name yields one code per distinct name.
    ''' </summary>
    Private Sub GenMillCbo()
        Try
            Dim TempSearchStr As Object
            Dim TempShowItemStr As Object
            TempSearchStr = "select maker_code, maker_name from CS_Maker where cancel_flag is null " _
                          & "and maker_code like '@_KEY' + '%' order by maker_code"
            TempShowItemStr = "select maker_code, maker_name from CS_Maker where cancel_flag is null " _
                            & "and maker_code = @KEY"
            GtbxMill.InitControl(sqlconn, "maker_code", TempSearchStr, TempShowItemStr, New DevExpress.XtraEditors.Mask.MaskProperties, False)



            Dim CmdTempSearchStr As String
            Dim CmdTempShowItemStr As String
            ' On the CSN_FACTORY_BOI database only commodity names containing SHEET are searchable
            ' or accepted; other databases get every commodity.
            If CFDatabase = "CSN_FACTORY_BOI" Then
                CmdTempSearchStr = "select min(commodity_code) commodity_code, commodity_name from CS_commodity " _
                                 & "where commodity_name like '@_KEY' + '%' AND COMMODITY_NAME LIKE '%SHEET%' " _
                                 & " group by commodity_name order by commodity_name"
                CmdTempShowItemStr = "select min(commodity_code) commodity_code, commodity_name from cs_commodity " _
                                   & "where commodity_name = @KEY AND COMMODITY_NAME LIKE '%SHEET%' " _
                                   & "group by commodity_name order by commodity_name"
            Else
                CmdTempSearchStr = "select min(commodity_code) commodity_code, commodity_name from CS_commodity " _
                                 & "where commodity_name like '@_KEY' + '%' " _
                                 & " group by commodity_name order by commodity_name"
                CmdTempShowItemStr = "select min(commodity_code) commodity_code, commodity_name from cs_commodity " _
                                   & "where commodity_name = @KEY " _
                                   & "group by commodity_name order by commodity_name"
            End If


            TbxCommodityCode.InitControl(sqlconn, "commodity_name", CmdTempSearchStr, CmdTempShowItemStr, New DevExpress.XtraEditors.Mask.MaskProperties, False)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs whether or not InitControl succeeded; closing a SqlConnection that is already
            ' closed does nothing.
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Lists the material codes whose spec exactly matches MatSpec and whose CANCEL_FLAG is null,
    ''' passed as a parameter. The old items are cleared only after the query has executed, so if
    ''' the query fails the previous list stays in place.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Try

            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            Dim RdSet As SqlClient.SqlDataReader

            cmd.CommandText = "select MAT_CODE, MAT_SPEC from CS_MATERIAL where MAT_SPEC = @MAT_SPEC AND CANCEL_FLAG IS NULL order by MAT_CODE"
            cmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            RdSet = cmd.ExecuteReader
            GTbxMatCode.Properties.Items.Clear()
            Do While RdSet.Read = True
                GTbxMatCode.Properties.Items.Add(RdSet("MAT_CODE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists the sizes recorded for MatCode in ascending order, using a parameterized query. Like
    ''' the material list, the old items are cleared only after the query has run.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try

            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            Dim RdSet As SqlClient.SqlDataReader

            cmd.CommandText = "select SIZE from CS_MAT_REF_SIZE where MAT_CODE = @MAT_CODE order by SIZE"
            cmd.Parameters.AddWithValue("@MAT_CODE", MatCode)
            RdSet = cmd.ExecuteReader
            GTbxSize.Properties.Items.Clear()
            Do While RdSet.Read = True
                GTbxSize.Properties.Items.Add(RdSet("SIZE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub GenBookRateType()
        ' Index 1 offers only Domestic and selects it. Otherwise types 1 and 2 are offered and the
        ' current value is kept, except that "0" from an earlier Domestic choice becomes "2".
        If RdoUnitPrice.SelectedIndex = 1 Then
            ' The one-row table makes Domestic ("0") the only choice, so the stored value is
            ' forced to it.
            Try

                Dim dtBookRatetype As New DataTable
                dtBookRatetype.Columns.Add("BOOK_TYPE")
                dtBookRatetype.Columns.Add("BOOK_TYPE_NAME")
                dtBookRatetype.Rows.Add("0", "Domestic")
                LueBOOK_TYPE.Properties.DataSource = dtBookRatetype
                LueBOOK_TYPE.Properties.DisplayMember = "BOOK_TYPE_NAME"
                LueBOOK_TYPE.Properties.ValueMember = "BOOK_TYPE"
                LueBOOK_TYPE.EditValue = "0"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                Dim dtBookRatetype As New DataTable
                dtBookRatetype.Columns.Add("BOOK_TYPE")
                dtBookRatetype.Columns.Add("BOOK_TYPE_NAME")
                dtBookRatetype.Rows.Add("1", "Book P/O")
                dtBookRatetype.Rows.Add("2", "Book Invoice")
                LueBOOK_TYPE.Properties.DataSource = dtBookRatetype
                LueBOOK_TYPE.Properties.DisplayMember = "BOOK_TYPE_NAME"
                LueBOOK_TYPE.Properties.ValueMember = "BOOK_TYPE"
                ' Convert.ToString turns a Nothing EditValue into an empty string, so an unset
                ' value is left alone here rather than being replaced.
                If Convert.ToString(LueBOOK_TYPE.EditValue) = "0" Then
                    LueBOOK_TYPE.EditValue = "2"
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clears the typed delivery date first, so an outdated date is never left showing. It then
    ''' rebuilds the three Top/Mid/End choices for the ship month and year. For example, month "3"
    ''' and year "2024" give Top/Mar/24, Mid/Mar/24 and End/Mar/24.
    ''' </summary>
    Private Sub GenDeliveryDateCbo()
        Dim MonthStr As String = ""
        CboDeliveryDate.Text = ""

        ' If either field is empty, the method exits before the items are cleared, so the list
        ' keeps its earlier entries.
        If TbxShipmonth.Text.Trim = "" Or TbxShipYear.Text.Trim = "" Then
            Exit Sub
        End If

        ' A month outside 1–12, or written like "010", matches no case and leaves MonthStr empty.
        ' Month "13" with year "2024" then gives "Top//24".
        Select Case TbxShipmonth.Text.Trim
            Case "1", "01"
                MonthStr = "Jan"
            Case "2", "02"
                MonthStr = "Feb"
            Case "3", "03"
                MonthStr = "Mar"
            Case "4", "04"
                MonthStr = "Apr"
            Case "5", "05"
                MonthStr = "May"
            Case "6", "06"
                MonthStr = "Jun"
            Case "7", "07"
                MonthStr = "Jul"
            Case "8", "08"
                MonthStr = "Aug"
            Case "9", "09"
                MonthStr = "Sep"
            Case "10"
                MonthStr = "Oct"
            Case "11"
                MonthStr = "Nov"
            Case "12"
                MonthStr = "Dec"
        End Select

        CboDeliveryDate.Properties.Items.Clear()
        ' Substring(2, 2) keeps the last two digits of a four-digit year, so "2024" gives "24". A
        ' year shorter than four characters is used as entered.
        Dim YearStr As String = TbxShipYear.Text
        If YearStr.Length >= 4 Then
            YearStr = YearStr.Substring(2, 2)
        End If
        CboDeliveryDate.Properties.Items.Add("Top/" & MonthStr & "/" & YearStr)
        CboDeliveryDate.Properties.Items.Add("Mid/" & MonthStr & "/" & YearStr)
        CboDeliveryDate.Properties.Items.Add("End/" & MonthStr & "/" & YearStr)

    End Sub

    ''' <summary>
    ''' Adds the payment term to the ship month and rolls into the next year past December. The
    ''' payment text is read as days and divided by 30. Assigning the Double to an Integer rounds
    ''' half to even, so 45 days gives 2 months and 75 days gives 2 months. For example, 60 days
    ''' from month 11 of 2024 gives 13, which is over 12, so month 1 of 2025.
    ''' </summary>
    Private Sub GenPaymentMonthYear()
        Dim MiPaymentMonth As Integer = 0
        Dim MiPayMonth As Integer
        Dim MiToDeliveryMonth As Integer = 0
        MiPayMonth = 0
        Dim MiPayYear As Integer = 0
        ' If any of the three fields is empty, no calculation runs and both result boxes show "0".
        If Not TbxPayment.Text.Trim = "" And Not TbxShipmonth.Text.Trim = "" And Not TbxShipYear.Text.Trim = "" Then
            MiPaymentMonth = Val(TbxPayment.Text.Trim) / 30
            MiToDeliveryMonth = Val(TbxShipmonth.Text.Trim) + MiPaymentMonth
            ' Only one year is subtracted, so a month total of 25 or more still yields a month
            ' above 12.
            If MiToDeliveryMonth > 12 Then
                MiPayMonth = MiToDeliveryMonth - 12
                MiPayYear = Val(TbxShipYear.Text.Trim) + 1
            Else
                MiPayMonth = MiToDeliveryMonth
                MiPayYear = Val(TbxShipYear.Text.Trim)
            End If
        End If
        TbxPaymonth.Text = MiPayMonth.ToString
        TbxPayYear.Text = MiPayYear.ToString


    End Sub
#End Region

End Class
