' Saves a reroll job to the database and fills the delivery-date fields of the CSSMOS2 form from
' order sheet and stock data. Saving writes one order sheet header through a stored procedure and
' then up to three result item rows, all on one SqlTransaction over the form's shared sqlconn. It
' then copies the order sheet number the procedure hands back into the form. The delivery-date
' handlers run when the job, item and customer PO controls lose focus: the job handler reads the
' job's type and pallet, then takes size and quantity from coil or finished-goods stock for type
' id 3, or else from the cut and slit item tables, and the item handler repeats that cut/slit
' lookup. The save and both lookup handlers open sqlconn themselves and close it in Finally, so
' the connection has to be closed between calls, except when a caller gives AddRerollJob a
' transaction that is already open.
Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

#Region "Reroll"
    ''' <summary>
    ''' Returns True only after the header and every item call have run and the transaction has
    ''' committed. Any exception shows its message, leaves the result False and still closes sqlconn
    ''' in Finally. With no transaction passed it opens sqlconn and begins its own. A passed
    ''' transaction must already sit on an open sqlconn, and this method commits it and closes the
    ''' connection itself, so the caller cannot commit or use it afterwards.
    ''' </summary>
    Private Function AddRerollJob(ByVal JobNo As Integer, Optional ByVal transaction As SqlClient.SqlTransaction = Nothing) As Boolean

        AddRerollJob = False
        Dim OrderSheetNo As String


        Try
            ' Update Row passes the open transaction of its remove.
            If transaction Is Nothing Then
                sqlconn.Open()
                transaction = sqlconn.BeginTransaction
            End If
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand

            With SqlComm
                .Connection = sqlconn
                .Transaction = transaction
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[CS_ORDER_SHEET_REROLL_JOB]"
                ' Optional text fields that are blank after trimming go in as DBNull rather than
                ' as empty strings; the same IIf pattern repeats for the fields below.
                .Parameters.AddWithValue("@p_ORDER_SHEET_NO", IIf(TbxORDER_SHEET_NO.Text.Trim = "", DBNull.Value, TbxORDER_SHEET_NO.Text.Trim))
                .Parameters.AddWithValue("@p_JOB_NO", JobNo)
                .Parameters.AddWithValue("@p_ORDER_REF_NO", IIf(TbxOrderRefNo.Text.Trim = "", DBNull.Value, TbxOrderRefNo.Text.Trim))
                .Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)
                .Parameters.AddWithValue("@p_JOB_TYPE", CboJobType.SelectedValue)
                .Parameters.AddWithValue("@p_SALE_TYPE", CboSaleType.SelectedValue)
                .Parameters.AddWithValue("@p_DELIVERY_TYPE", CboDeliveryType.SelectedValue)
                .Parameters.AddWithValue("@p_HAND_TO", IIf(TbxHandTo.Text.Trim = "", DBNull.Value, TbxHandTo.Text.Trim))
                .Parameters.AddWithValue("@p_DELIVERY_TO", IIf(LueDeliveryPlace.EditValue Is Nothing, DBNull.Value, LueDeliveryPlace.EditValue))
                ' IIf evaluates both of its arguments, so ThDate2DBDate runs even when the
                ' delivery date box is blank; its result is then discarded in favour of DBNull.
                .Parameters.AddWithValue("@p_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
                .Parameters.AddWithValue("@p_DELIVERY_TIME", IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim))
                .Parameters.AddWithValue("@p_EYE", Reroll_CboEye.Text.Trim)
                .Parameters.AddWithValue("@p_SCRAP_TO", IIf(Reroll_TbxScrapTo.Text.Trim = "", DBNull.Value, Reroll_TbxScrapTo.Text.Trim))
                .Parameters.AddWithValue("@p_TRUCK_PRICE", IIf(Reroll_TbxTruckPrice.Text.Trim = "", DBNull.Value, Reroll_TbxTruckPrice.Text.Trim))
                .Parameters.AddWithValue("@p_REMARK", IIf(Reroll_TbxRemark.Text.Trim = "", DBNull.Value, Reroll_TbxRemark.Text.Trim))
                .Parameters.AddWithValue("@p_PALLETE_NO", IIf(Reroll_TbxPalleteNo.Text.Trim = "", DBNull.Value, Reroll_TbxPalleteNo.Text.Trim))
                .Parameters.AddWithValue("@p_USE_PC", IIf(Reroll_TbxUseQty.Text.Trim = "", DBNull.Value, Reroll_TbxUseQty.Text.Trim))
                .Parameters.AddWithValue("@p_USE_WT", IIf(Reroll_TbxUseWt.Text.Trim = "", DBNull.Value, Reroll_TbxUseWt.Text.Trim))
                .Parameters.AddWithValue("@p_USE_L", IIf(Reroll_TbxTotalUseL.Text.Trim = "", DBNull.Value, Reroll_TbxTotalUseL.Text.Trim))
                .Parameters.AddWithValue("@p_MAT_COST", IIf(Reroll_TbxMatCost.Text.Trim = "", DBNull.Value, Reroll_TbxMatCost.Text.Trim))
                .Parameters.AddWithValue("@p_SCRAP_RATIO", Reroll_SpnScrapRatio.EditValue.ToString)
                .Parameters.AddWithValue("@p_SELL_PRICE", IIf(Reroll_TbxSellPrice.Text.Trim = "", DBNull.Value, Reroll_TbxSellPrice.Text.Trim))
                .Parameters.AddWithValue("@p_RAW_PROFIT", IIf(Reroll_TbxRawProfit.Text.Trim = "", DBNull.Value, Reroll_TbxRawProfit.Text.Trim))
                .Parameters.AddWithValue("@p_USER_ID", LoginUser)
                ' The procedure reports the order sheet number through this output, and it is read
                ' right after ExecuteNonQuery. The item rows use this returned number rather than
                ' the text box, so they still get a sheet number when the box was blank and DBNull
                ' was sent.
                .Parameters.Add("@p_OUT_ORDER_SHEET_NO", SqlDbType.VarChar, 255)
                .Parameters("@p_OUT_ORDER_SHEET_NO").Direction = ParameterDirection.Output
                .ExecuteNonQuery()
                OrderSheetNo = .Parameters("@p_OUT_ORDER_SHEET_NO").Value

            End With '-- SQLComm

            ' This is set before the item rows are written and before commit, so the box shows
            ' JobNo even if a later step throws.
            TbxJobNo.Text = JobNo
            '--------- CS_ORDER_SHEET_REROLL_JOB_ITEM -------------
            Dim SqlComm2 As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The parameter set is built once and reused for all three result slots; each slot
            ' overwrites every per-item value before its own ExecuteNonQuery, so no value carries
            ' over from the previous slot.
            With SqlComm2
                .Connection = sqlconn
                .Transaction = transaction
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[CS_ORDER_SHEET_REROLL_JOB_ITEM]"
                .Parameters.AddWithValue("@p_ORDER_SHEET_NO", OrderSheetNo)
                .Parameters.AddWithValue("@p_JOB_NO", JobNo)
                .Parameters.Add("@p_ITEM", SqlDbType.VarChar)
                .Parameters.Add("@p_RESULT_TYPE", SqlDbType.VarChar)
                .Parameters.Add("@p_CUST_PO_NO", SqlDbType.VarChar)
                .Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)
                .Parameters.Add("@p_CUT_LENGTH", SqlDbType.VarChar)
                .Parameters.AddWithValue("@p_SPEC", Reroll_TbxMatSpec.Text.Trim)
                .Parameters.AddWithValue("@p_SIZE", Reroll_TbxMatSize.Text.Trim)
                .Parameters.Add("@p_QTY", SqlDbType.VarChar)
                .Parameters.Add("@p_COIL_WT", SqlDbType.VarChar)
                .Parameters.Add("@p_WT", SqlDbType.VarChar)
                .Parameters.Add("@p_ID", SqlDbType.VarChar)
                .Parameters.Add("@p_OD", SqlDbType.VarChar)
                .Parameters.Add("@p_SPOOL", SqlDbType.VarChar)
                .Parameters.Add("@p_UNIT_PRICE", SqlDbType.VarChar)
                .Parameters.Add("@p_UNIT_PRICE_TYPE", SqlDbType.VarChar)
                .Parameters.AddWithValue("@p_USER_ID", LoginUser)
                .Parameters.AddWithValue("@p_MAT_NO", Reroll_TbxPalleteNo.Text.Trim)

                ' A slot whose ResultAs is "NONE" writes no row. The item number comes from the
                ' slot position, not from a count of rows written: with slot 1 "NONE", slot 2
                ' filled and slot 3 "NONE", exactly one row is written, with @p_ITEM "2". When all
                ' three slots are "NONE", only the header row is saved.
                If RerollResultItem1.ResultAs <> "NONE" Then
                    .Parameters("@p_ITEM").Value = "1"
                    .Parameters("@p_RESULT_TYPE").Value = RerollResultItem1.ResultAs
                    .Parameters("@p_CUST_PO_NO").Value = RerollResultItem1.CustPoNo
                    .Parameters("@p_PART_CODE").Value = RerollResultItem1.PartCode
                    .Parameters("@p_CUT_LENGTH").Value = RerollResultItem1.CutLenght
                    .Parameters("@p_QTY").Value = RerollResultItem1.Qty
                    .Parameters("@p_COIL_WT").Value = RerollResultItem1.CoilWt
                    .Parameters("@p_WT").Value = RerollResultItem1.Wt
                    .Parameters("@p_ID").Value = RerollResultItem1.ID
                    .Parameters("@p_OD").Value = RerollResultItem1.OD
                    ' A missing spool is sent as DBNull; the other result fields are passed as the
                    ' control returns them.
                    .Parameters("@p_SPOOL").Value = IIf(RerollResultItem1.SPOOL Is Nothing, DBNull.Value, RerollResultItem1.SPOOL)
                    .Parameters("@p_UNIT_PRICE").Value = RerollResultItem1.Price
                    .Parameters("@p_UNIT_PRICE_TYPE").Value = RerollResultItem1.PriceType

                    .ExecuteNonQuery()
                End If
                If RerollResultItem2.ResultAs <> "NONE" Then
                    .Parameters("@p_ITEM").Value = "2"
                    .Parameters("@p_RESULT_TYPE").Value = RerollResultItem2.ResultAs
                    .Parameters("@p_CUST_PO_NO").Value = RerollResultItem2.CustPoNo
                    .Parameters("@p_PART_CODE").Value = RerollResultItem2.PartCode
                    .Parameters("@p_CUT_LENGTH").Value = RerollResultItem2.CutLenght
                    .Parameters("@p_QTY").Value = RerollResultItem2.Qty
                    .Parameters("@p_COIL_WT").Value = RerollResultItem2.CoilWt
                    .Parameters("@p_WT").Value = RerollResultItem2.Wt
                    .Parameters("@p_ID").Value = RerollResultItem2.ID
                    .Parameters("@p_OD").Value = RerollResultItem2.OD
                    .Parameters("@p_SPOOL").Value = IIf(RerollResultItem2.SPOOL Is Nothing, DBNull.Value, RerollResultItem2.SPOOL)
                    .Parameters("@p_UNIT_PRICE").Value = RerollResultItem2.Price
                    .Parameters("@p_UNIT_PRICE_TYPE").Value = RerollResultItem2.PriceType
                    .ExecuteNonQuery()
                End If
                If RerollResultItem3.ResultAs <> "NONE" Then
                    .Parameters("@p_ITEM").Value = "3"
                    .Parameters("@p_RESULT_TYPE").Value = RerollResultItem3.ResultAs
                    .Parameters("@p_CUST_PO_NO").Value = RerollResultItem3.CustPoNo
                    .Parameters("@p_PART_CODE").Value = RerollResultItem3.PartCode
                    .Parameters("@p_CUT_LENGTH").Value = RerollResultItem3.CutLenght
                    .Parameters("@p_QTY").Value = RerollResultItem3.Qty
                    .Parameters("@p_COIL_WT").Value = RerollResultItem3.CoilWt
                    .Parameters("@p_WT").Value = RerollResultItem3.Wt
                    .Parameters("@p_ID").Value = RerollResultItem3.ID
                    .Parameters("@p_OD").Value = RerollResultItem3.OD
                    .Parameters("@p_SPOOL").Value = IIf(RerollResultItem3.SPOOL Is Nothing, DBNull.Value, RerollResultItem3.SPOOL)
                    .Parameters("@p_UNIT_PRICE").Value = RerollResultItem3.Price
                    .Parameters("@p_UNIT_PRICE_TYPE").Value = RerollResultItem3.PriceType
                    .ExecuteNonQuery()
                End If

            End With

            ' The commit comes only after the header and every item call, so the header and its
            ' items are committed together.
            transaction.Commit()

            ' The returned sheet number reaches the form only on success, after the commit.
            TbxORDER_SHEET_NO.Text = OrderSheetNo

            MsgBox("Data Save Completed.")
            AddRerollJob = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        Finally
            ' This runs on success and on failure alike, including when the transaction came from
            ' the caller.
            sqlconn.Close()
        End Try

        Return AddRerollJob
    End Function
#End Region

#Region "Delivery Date"
    ''' <summary>
    ''' Refills the job type, size and gain quantity when the job number box loses focus. It first
    ''' resets the job type and unlocks the item number box, because only the type id 3 path locks
    ''' it again.
    ''' </summary>
    Private Sub DeliDate_JobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeliDate_JobNo.Leave
        DeliDate_JobType.Text = ""
        DeliDate_ItemNo.Properties.ReadOnly = False
        DeliDate_ItemNo.TabStop = True

        ' A blank job number clears size and gain and runs no query.
        If DeliDate_JobNo.Text.Trim = "" Then
            DeliDate_Size.Text = ""
            DeliDate_GainQty.Text = ""
            Exit Sub
        End If

        Dim JOB_TYPE_ID As String = ""
        Dim Pallete_No As String = ""
        Dim GainQty As String = "0"

        Try
            sqlconn.Open()

            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            SqlComm.CommandText = " select J.TYPE_ID, J.JOB_TYPE, OS.PALLETE_NO, OS.USE_PC from CS_ORDER_SHEET OS, CS_JOB_TYPE J  " & _
                                  "  where OS.JOB_TYPE = J.TYPE_ID  " & _
                                  "  and ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO"
            SqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
            SqlComm.Parameters.AddWithValue("@JOB_NO", DeliDate_JobNo.Text.Trim)


            Dim rdr As SqlClient.SqlDataReader
            rdr = SqlComm.ExecuteReader

            ' Only the first matching order sheet row is used. If none matches, Exit Sub still
            ' runs the Finally block and closes sqlconn, but size and gain keep their old values
            ' while the job type stays blank.
            If rdr.Read Then
                DeliDate_JobType.Text = rdr("JOB_TYPE").ToString
                JOB_TYPE_ID = rdr("TYPE_ID").ToString
                Pallete_No = rdr("PALLETE_NO").ToString
                GainQty = rdr("USE_PC").ToString
            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' After an error JOB_TYPE_ID stays empty, so the code falls through to the cut/slit
            ' lookup below.
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

        ' For type id 3 the size comes from stock found by the order's pallet number, and the gain
        ' quantity is the order's USE_PC rather than an item's GAIN_PC.
        If JOB_TYPE_ID = "3" Then
            Try
                sqlconn.Open()

                Dim SqlComm2 As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' The same pallet number is matched against MAT_NO in mother coils and PACK_NO in
                ' finished goods. UNION drops duplicate sizes, and only the first row read is
                ' shown.
                SqlComm2.CommandText = " select SIZE from CS_MOTHER_COIL where MAT_NO = @PALLETE_NO " & _
                                    " UNION " & _
                                    " select SIZE from CS_FINISH_GOODS where PACK_NO = @PALLETE_NO "
                SqlComm2.Parameters.AddWithValue("@PALLETE_NO", Pallete_No)

                Dim Reader As SqlClient.SqlDataReader
                Reader = SqlComm2.ExecuteReader

                If Reader.Read Then
                    DeliDate_Size.Text = Reader("SIZE").ToString
                    DeliDate_GainQty.Text = GainQty
                    ' The item number is locked and skipped by Tab on this path because the size
                    ' here does not depend on an item.
                    DeliDate_ItemNo.Properties.ReadOnly = True
                    DeliDate_ItemNo.TabStop = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message)

            Finally
                sqlconn.Close()
            End Try
            ' The method ends here whether or not a stock row was found, so the cut/slit lookup
            ' never runs for type id 3.
            Exit Sub
        End If

        '--------- Size & GainQty SLITTING ---------------
        Try
            sqlconn.Open()

            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The item's size and gain pieces can come from the cut table or the slit table; UNION
            ' merges both and drops rows that are identical in both.
            SqlComm.CommandText = " select [SIZE], GAIN_PC FROM CS_ORDER_SHEET_CUT_ITEM " & _
                                  "  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                  "  AND JOB_NO = @JOB_NO  " & _
                                  "  AND ITEM = @ITEM " & _
                                  " UNION " & _
                                  " select [SIZE], GAIN_PC FROM CS_ORDER_SHEET_SLIT_ITEM " & _
                                  "  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                  "  AND JOB_NO = @JOB_NO  " & _
                                  "  AND ITEM = @ITEM "

            SqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
            SqlComm.Parameters.AddWithValue("@JOB_NO", DeliDate_JobNo.Text.Trim)
            ' This uses whatever item number is currently in the box, which may be left over from
            ' an earlier job.
            SqlComm.Parameters.AddWithValue("@ITEM", DeliDate_ItemNo.Text.Trim)

            Dim rdr As SqlClient.SqlDataReader
            rdr = SqlComm.ExecuteReader

            ' Only the first row is shown; when no row matches, both fields are cleared.
            If rdr.Read Then
                DeliDate_Size.Text = rdr("SIZE").ToString
                DeliDate_GainQty.Text = rdr("GAIN_PC").ToString
            Else
                DeliDate_Size.Text = ""
                DeliDate_GainQty.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes size and gain when the item number box loses focus, using the same cut/slit query
    ''' as the job number handler, so the two query texts have to stay in step.
    ''' </summary>
    Private Sub DeliDate_ItemNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeliDate_ItemNo.Leave
        ' This compares the label text exactly, untrimmed. When it matches, the values already
        ' shown are kept and no query runs.
        If DeliDate_JobType.Text = "Packing & Delivery" Then Exit Sub
        ' A blank job type means the job lookup found nothing or was cleared. In that case, or
        ' when the item number is blank, both fields are emptied instead of queried.
        If DeliDate_JobType.Text.Trim = "" Or DeliDate_ItemNo.Text.Trim = "" Then
            DeliDate_Size.Text = ""
            DeliDate_GainQty.Text = ""
            Exit Sub
        End If

        '--------- Size & GainQty SLITTING ---------------
        Try
            sqlconn.Open()

            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            SqlComm.CommandText = " select [SIZE], GAIN_PC FROM CS_ORDER_SHEET_CUT_ITEM " & _
                                  "  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                  "  AND JOB_NO = @JOB_NO  " & _
                                  "  AND ITEM = @ITEM " & _
                                  " UNION " & _
                                  " select [SIZE], GAIN_PC FROM CS_ORDER_SHEET_SLIT_ITEM " & _
                                  "  WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                  "  AND JOB_NO = @JOB_NO  " & _
                                  "  AND ITEM = @ITEM "

            SqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim)
            SqlComm.Parameters.AddWithValue("@JOB_NO", DeliDate_JobNo.Text.Trim)
            SqlComm.Parameters.AddWithValue("@ITEM", DeliDate_ItemNo.Text.Trim)

            Dim rdr As SqlClient.SqlDataReader
            rdr = SqlComm.ExecuteReader

            If rdr.Read Then
                DeliDate_Size.Text = rdr("SIZE").ToString
                DeliDate_GainQty.Text = rdr("GAIN_PC").ToString
            Else
                DeliDate_Size.Text = ""
                DeliDate_GainQty.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Clears the part code lookup, including its data source, whenever the customer PO box loses
    ''' focus, so no part list from a previous PO stays selectable.
    ''' </summary>
    Private Sub DeliDate_CboCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeliDate_CboCustPoNo.Leave
        DeliDate_LuePartCode.Text = ""
        DeliDate_LuePartCode.Properties.DataSource = Nothing

        If DeliDate_CboCustPoNo.Text.Trim = "" Then
            Exit Sub
        End If

        ' With a non-blank PO, the trimmed PO number and the lookup control are handed to
        ' GenPartCodeLue to refill it.
        GenPartCodeLue(DeliDate_CboCustPoNo.Text.Trim, DeliDate_LuePartCode)
    End Sub
End Class
