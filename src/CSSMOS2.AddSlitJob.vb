' Persists a slitting job from the form. One stored-procedure call writes the job header from the
' form's text boxes and combos. A second procedure runs once for each of the five result slots
' whose ResultAs is not NONE, and a third optionally records the leftover coil. All three run on
' the shared sqlconn under one SqlTransaction, either opened here or supplied by the caller, and
' the header call must come first because the items and remaining coil are keyed by the sheet
' number it returns. Temp material numbers returned by the item calls are written back into the
' SlitResultItem objects, and the sheet number is written into the form after the commit.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls

Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the header, up to five result items and, optionally, the remaining coil, all in one
    ''' transaction. It returns True only after the commit. Any exception is shown to the user and
    ''' the function returns False. Update Row passes the open transaction of its remove, which
    ''' commits or drops with these rows.
    ''' </summary>
    Private Function AddSlitJob(ByVal JobNo As Integer, Optional ByVal sqlTran As SqlTransaction = Nothing) As Boolean

        ' Stays False unless the commit line is reached. The Catch never changes it, so any
        ' failure before or during the commit returns False.
        Dim Result As Boolean = False
        ' Only one header command and one item command are built. The item command is reused for
        ' every result slot by overwriting its parameter values.
        Dim SQLCmd As SqlCommand
        Dim SQLCmdItem As SqlCommand

        'Save Material Item
        Try
            ' Without a transaction passed in, the connection is opened here, so it must be closed
            ' on entry; it is closed in Finally either way.
            ' Every command below must be given this transaction. SqlClient refuses to run a
            ' command on a connection with a pending transaction unless the command is enlisted in
            ' it.
            If sqlTran Is Nothing Then
                sqlconn.Open()
                sqlTran = sqlconn.BeginTransaction
            End If

            SQLCmd = sqlconn.CreateCommand
            SQLCmd.Connection = sqlconn
            SQLCmd.Transaction = sqlTran
            SQLCmd.CommandType = CommandType.StoredProcedure
            SQLCmd.CommandText = "[CS_ORDER_SHEET_SLIT_JOB]"

            ' Blank optional text boxes go to the procedure as DBNull rather than as empty
            ' strings. A blank sheet number is sent as NULL, and the number used for everything
            ' afterwards is the one the procedure returns in @p_OUT_ORDER_SHEET_NO.
            SQLCmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", IIf(TbxORDER_SHEET_NO.Text.Trim = "", DBNull.Value, TbxORDER_SHEET_NO.Text.Trim))
            SQLCmd.Parameters.AddWithValue("@p_JOB_NO", JobNo)
            SQLCmd.Parameters.AddWithValue("@p_ORDER_REF_NO", IIf(TbxOrderRefNo.Text.Trim = "", DBNull.Value, TbxOrderRefNo.Text.Trim))
            ' Fields without the IIf wrapper, such as the customer code, are sent as trimmed text
            ' even when empty, so an empty box reaches the procedure as '' rather than NULL.
            SQLCmd.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)
            ' The three combo values are passed exactly as SelectedValue holds them, with no
            ' mapping to DBNull.
            SQLCmd.Parameters.AddWithValue("@p_JOB_TYPE", CboJobType.SelectedValue)
            SQLCmd.Parameters.AddWithValue("@p_SALE_TYPE", CboSaleType.SelectedValue)
            SQLCmd.Parameters.AddWithValue("@p_DELIVERY_TYPE", CboDeliveryType.SelectedValue)
            SQLCmd.Parameters.AddWithValue("@p_HAND_TO", IIf(TbxHandTo.Text.Trim = "", DBNull.Value, TbxHandTo.Text.Trim))
            ' Only Nothing is mapped to DBNull here; an EditValue that is already DBNull, or any
            ' other value, passes through unchanged.
            SQLCmd.Parameters.AddWithValue("@p_DELIVERY_TO", IIf(LueDeliveryPlace.EditValue Is Nothing, DBNull.Value, LueDeliveryPlace.EditValue))
            ' IIf is an ordinary function, so both arguments are evaluated. ThDate2DBDate is
            ' called on the trimmed text even when it is empty, and the blank check only decides
            ' which result is kept.
            SQLCmd.Parameters.AddWithValue("@p_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            SQLCmd.Parameters.AddWithValue("@p_DELIVERY_TIME", IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim))
            SQLCmd.Parameters.AddWithValue("@p_EYE", Slit_CboEYE.Text.Trim)
            SQLCmd.Parameters.AddWithValue("@p_SCRAP_TO", IIf(Slit_TbxScrapTo.Text.Trim = "", DBNull.Value, Slit_TbxScrapTo.Text.Trim))

            SQLCmd.Parameters.AddWithValue("@p_TRUCK_PRICE", IIf(Slit_TbxTruck.Text.Trim = "", DBNull.Value, Slit_TbxTruck.Text.Trim))
            SQLCmd.Parameters.AddWithValue("@p_REMARK", IIf(Slit_TbxRemark.Text.Trim = "", DBNull.Value, Slit_TbxRemark.Text.Trim))
            ' The pallet search box supplies the material number for the header, for every item
            ' row as @p_MAT_NO, and for the remaining-coil record, so all three refer to the same
            ' source coil.
            SQLCmd.Parameters.AddWithValue("@p_PALLETE_NO", IIf(Slit_TbxPalleteNoSearch.Text.Trim() = "", DBNull.Value, Slit_TbxPalleteNoSearch.Text.Trim()))
            SQLCmd.Parameters.AddWithValue("@p_USE_PC", IIf(Slit_TbxUseQty.Text.Trim() = "", DBNull.Value, Slit_TbxUseQty.Text.Trim()))
            SQLCmd.Parameters.AddWithValue("@p_USE_WT", IIf(Slit_TbxUseWt.Text.Trim() = "", DBNull.Value, Slit_TbxUseWt.Text.Trim()))
            ' The cut count is sent as the spin editor's EditValue converted to text; a Nothing
            ' EditValue throws here and the save ends in the Catch.
            SQLCmd.Parameters.AddWithValue("@p_CUT_L", Slit_SpnCutL.EditValue.ToString)
            ' Header used length is slot 1's UseL times the cut count read from the spin editor's
            ' text; for example, UseL 1200 and text "3" give 3600. It is always read from slot 1,
            ' whatever that slot's ResultAs, and CInt throws on text that is not a number, ending
            ' the save in the Catch.
            SQLCmd.Parameters.AddWithValue("@p_USE_L", CDec(SlitResultItem1.UseL) * CInt(Slit_SpnCutL.Text.Trim))

            SQLCmd.Parameters.AddWithValue("@p_MAT_COST", IIf(Slit_TbxMatCostUnit.Text.Trim = "", DBNull.Value, Slit_TbxMatCostUnit.Text.Trim))
            SQLCmd.Parameters.AddWithValue("@p_SCRAP_RATIO", Slit_tbxScrapRatio.Text.Trim)
            ' Sell price and raw profit are always sent as NULL from this method.
            SQLCmd.Parameters.AddWithValue("@p_SELL_PRICE", DBNull.Value)
            SQLCmd.Parameters.AddWithValue("@p_RAW_PROFIT", DBNull.Value)
            SQLCmd.Parameters.AddWithValue("@p_TOTAL_MAT_WT", Slit_TbxTotalMatWt.Text.Trim())
            SQLCmd.Parameters.AddWithValue("@p_TOTAL_GAIN_WT", Slit_TbxTotalGainWt.Text.Trim())
            SQLCmd.Parameters.AddWithValue("@p_TOTAL_WIDTH", Slit_TbxTotalWidth.Text.Trim())
            SQLCmd.Parameters.AddWithValue("@p_TOTAL_GAIN_W", Slit_TbxUseWidth.Text.Trim())

            SQLCmd.Parameters.AddWithValue("@p_W_RATIO", Slit_tbxWidthRatio.Text.Trim())
            SQLCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            ' Declared as an output with a 255-character size so SqlClient can hold the returned
            ' sheet number; its value is only meaningful after ExecuteNonQuery returns.
            SQLCmd.Parameters.Add("@p_OUT_ORDER_SHEET_NO", SqlDbType.VarChar, 255)
            SQLCmd.Parameters("@p_OUT_ORDER_SHEET_NO").Direction = ParameterDirection.Output
            ' After this call the returned sheet number is captured and TbxJobNo is set. That box
            ' update happens before the commit, so it remains even if a later step fails and the
            ' transaction is dropped.
            SQLCmd.ExecuteNonQuery()

            'Get OUT_ORDER_SHEET_NO
            Dim OutOrderSheetNo As String = SQLCmd.Parameters("@p_OUT_ORDER_SHEET_NO").Value

            'Update To Front End 
            TbxJobNo.Text = JobNo

            'Save Each Material Item
            SQLCmdItem = sqlconn.CreateCommand
            ' The item command shares the header's connection and transaction, so item rows commit
            ' or vanish together with the header. Fixed values (sheet number, job number, spec,
            ' customer, user, material) are set once below; per-slot parameters are declared with
            ' a type but no value and filled inside each slot block.
            SQLCmdItem.Connection = sqlconn
            SQLCmdItem.Transaction = sqlTran
            SQLCmdItem.CommandType = CommandType.StoredProcedure
            SQLCmdItem.CommandText = "[CS_ORDER_SHEET_SLIT_JOB_ITEM]"
            SQLCmdItem.Parameters.AddWithValue("@p_ORDER_SHEET_NO", OutOrderSheetNo)
            SQLCmdItem.Parameters.AddWithValue("@p_JOB_NO", JobNo)

            ' These VarChar parameters have no size, so SqlClient infers one from each assigned
            ' value. Every slot block below sets all twenty of them, so no value carries over from
            ' a previous slot.
            SQLCmdItem.Parameters.Add("@p_ITEM", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_RESULT_TYPE", SqlDbType.VarChar)

            SQLCmdItem.Parameters.Add("@p_CUST_PO_NO", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)

            SQLCmdItem.Parameters.Add("@p_TEMP_MAT_NO", SqlDbType.VarChar)

            SQLCmdItem.Parameters.Add("@p_SLIT_WIDTH", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_CUT_W", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_USE_L", SqlDbType.VarChar)

            ' The same material spec text is sent twice, as @p_SPEC here and as @p_MAT_SPEC
            ' further down.
            SQLCmdItem.Parameters.AddWithValue("@p_SPEC", Slit_TbxMatSpec.Text.Trim)
            SQLCmdItem.Parameters.Add("@p_SIZE", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_SIZE_T", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_SIZE_W", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_SIZE_L", SqlDbType.VarChar)

            SQLCmdItem.Parameters.Add("@p_ID", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_OD", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_GAIN_PC", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_GAIN_WT", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_DELI_PC", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_DELI_WT", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_UNIT_PRICE", SqlDbType.VarChar)
            SQLCmdItem.Parameters.Add("@p_UNIT_PRICE_TYPE", SqlDbType.VarChar)

            SQLCmdItem.Parameters.AddWithValue("@p_MAT_SPEC", Slit_TbxMatSpec.Text.Trim)
            SQLCmdItem.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim())
            SQLCmdItem.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            ' @p_IN_NO is taken from the PO number box, not from a slot.
            SQLCmdItem.Parameters.AddWithValue("@p_IN_NO", Slit_TbxPONo.Text.Trim)
            SQLCmdItem.Parameters.AddWithValue("@p_MAT_NO", Slit_TbxPalleteNoSearch.Text.Trim)

            SQLCmdItem.Parameters.Add("@p_OUT_TEMP_MAT_NO", SqlDbType.VarChar, 255)
            ' Output only, so any incoming value is ignored. After each execute it holds the temp
            ' material number the procedure returned for that slot.
            SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Direction = ParameterDirection.Output

            'SLIT ITEM 1 
            If SlitResultItem1.ResultAs <> "NONE" Then
                SQLCmdItem.Parameters("@p_ITEM").Value = "1"
                SQLCmdItem.Parameters("@p_RESULT_TYPE").Value = SlitResultItem1.ResultAs
                SQLCmdItem.Parameters("@p_CUST_PO_NO").Value = SlitResultItem1.CustPoNo
                SQLCmdItem.Parameters("@p_PART_CODE").Value = SlitResultItem1.PartCode
                ' The slot's current TempMatNo is sent in, so a resave passes back a number issued
                ' by an earlier save.
                SQLCmdItem.Parameters("@p_TEMP_MAT_NO").Value = SlitResultItem1.TempMatNo

                SQLCmdItem.Parameters("@p_SLIT_WIDTH").Value = SlitResultItem1.SlitWidth
                SQLCmdItem.Parameters("@p_CUT_W").Value = SlitResultItem1.CutW
                SQLCmdItem.Parameters("@p_USE_L").Value = SlitResultItem1.UseL

                SQLCmdItem.Parameters("@p_SIZE").Value = SlitResultItem1.SlitSize
                SQLCmdItem.Parameters("@p_SIZE_T").Value = SlitResultItem1.SlitSizeT
                SQLCmdItem.Parameters("@p_SIZE_W").Value = SlitResultItem1.SlitSizeW
                SQLCmdItem.Parameters("@p_SIZE_L").Value = SlitResultItem1.SlitSizeL

                SQLCmdItem.Parameters("@p_ID").Value = SlitResultItem1.ID
                SQLCmdItem.Parameters("@p_OD").Value = SlitResultItem1.FinalOD
                SQLCmdItem.Parameters("@p_GAIN_PC").Value = SlitResultItem1.GainPC
                SQLCmdItem.Parameters("@p_GAIN_WT").Value = SlitResultItem1.GainWt
                SQLCmdItem.Parameters("@p_DELI_PC").Value = SlitResultItem1.DeliveryPC
                SQLCmdItem.Parameters("@p_DELI_WT").Value = SlitResultItem1.DeliveryWt

                SQLCmdItem.Parameters("@p_UNIT_PRICE").Value = SlitResultItem1.Price
                SQLCmdItem.Parameters("@p_UNIT_PRICE_TYPE").Value = SlitResultItem1.PriceType

                SQLCmdItem.ExecuteNonQuery()

                ' Only a non-null output overwrites the slot's TempMatNo. This in-memory write
                ' happens before the commit, so the new number stays on the item even if a later
                ' step drops the transaction.
                If SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    SlitResultItem1.TempMatNo = SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If

            'SLIT ITEM 2 
            If SlitResultItem2.ResultAs <> "NONE" Then
                ' Slot 2 repeats the slot 1 steps with SlitResultItem2. Any new item parameter
                ' must be assigned in every slot block because the command is shared.
                SQLCmdItem.Parameters("@p_ITEM").Value = "2"
                SQLCmdItem.Parameters("@p_RESULT_TYPE").Value = SlitResultItem2.ResultAs
                SQLCmdItem.Parameters("@p_CUST_PO_NO").Value = SlitResultItem2.CustPoNo
                SQLCmdItem.Parameters("@p_PART_CODE").Value = SlitResultItem2.PartCode
                SQLCmdItem.Parameters("@p_TEMP_MAT_NO").Value = SlitResultItem2.TempMatNo

                SQLCmdItem.Parameters("@p_SLIT_WIDTH").Value = SlitResultItem2.SlitWidth
                SQLCmdItem.Parameters("@p_CUT_W").Value = SlitResultItem2.CutW
                SQLCmdItem.Parameters("@p_USE_L").Value = SlitResultItem2.UseL

                SQLCmdItem.Parameters("@p_SIZE").Value = SlitResultItem2.SlitSize
                SQLCmdItem.Parameters("@p_SIZE_T").Value = SlitResultItem2.SlitSizeT
                SQLCmdItem.Parameters("@p_SIZE_W").Value = SlitResultItem2.SlitSizeW
                SQLCmdItem.Parameters("@p_SIZE_L").Value = SlitResultItem2.SlitSizeL

                SQLCmdItem.Parameters("@p_ID").Value = SlitResultItem2.ID
                SQLCmdItem.Parameters("@p_OD").Value = SlitResultItem2.FinalOD
                SQLCmdItem.Parameters("@p_GAIN_PC").Value = SlitResultItem2.GainPC
                SQLCmdItem.Parameters("@p_GAIN_WT").Value = SlitResultItem2.GainWt
                SQLCmdItem.Parameters("@p_DELI_PC").Value = SlitResultItem2.DeliveryPC
                SQLCmdItem.Parameters("@p_DELI_WT").Value = SlitResultItem2.DeliveryWt

                SQLCmdItem.Parameters("@p_UNIT_PRICE").Value = SlitResultItem2.Price
                SQLCmdItem.Parameters("@p_UNIT_PRICE_TYPE").Value = SlitResultItem2.PriceType

                SQLCmdItem.ExecuteNonQuery()

                If SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    SlitResultItem2.TempMatNo = SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If

            'SLIT ITEM 3 
            If SlitResultItem3.ResultAs <> "NONE" Then
                ' Slot 3 follows the same pattern; its ITEM value is the fixed slot number, not a
                ' running count.
                SQLCmdItem.Parameters("@p_ITEM").Value = "3"
                SQLCmdItem.Parameters("@p_RESULT_TYPE").Value = SlitResultItem3.ResultAs
                SQLCmdItem.Parameters("@p_CUST_PO_NO").Value = SlitResultItem3.CustPoNo
                SQLCmdItem.Parameters("@p_PART_CODE").Value = SlitResultItem3.PartCode
                SQLCmdItem.Parameters("@p_TEMP_MAT_NO").Value = SlitResultItem3.TempMatNo

                SQLCmdItem.Parameters("@p_SLIT_WIDTH").Value = SlitResultItem3.SlitWidth
                SQLCmdItem.Parameters("@p_CUT_W").Value = SlitResultItem3.CutW
                SQLCmdItem.Parameters("@p_USE_L").Value = SlitResultItem3.UseL

                SQLCmdItem.Parameters("@p_SIZE").Value = SlitResultItem3.SlitSize
                SQLCmdItem.Parameters("@p_SIZE_T").Value = SlitResultItem3.SlitSizeT
                SQLCmdItem.Parameters("@p_SIZE_W").Value = SlitResultItem3.SlitSizeW
                SQLCmdItem.Parameters("@p_SIZE_L").Value = SlitResultItem3.SlitSizeL

                SQLCmdItem.Parameters("@p_ID").Value = SlitResultItem3.ID
                SQLCmdItem.Parameters("@p_OD").Value = SlitResultItem3.FinalOD
                SQLCmdItem.Parameters("@p_GAIN_PC").Value = SlitResultItem3.GainPC
                SQLCmdItem.Parameters("@p_GAIN_WT").Value = SlitResultItem3.GainWt
                SQLCmdItem.Parameters("@p_DELI_PC").Value = SlitResultItem3.DeliveryPC
                SQLCmdItem.Parameters("@p_DELI_WT").Value = SlitResultItem3.DeliveryWt

                SQLCmdItem.Parameters("@p_UNIT_PRICE").Value = SlitResultItem3.Price
                SQLCmdItem.Parameters("@p_UNIT_PRICE_TYPE").Value = SlitResultItem3.PriceType

                SQLCmdItem.ExecuteNonQuery()

                If SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    SlitResultItem3.TempMatNo = SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If

            'SLIT ITEM 4 
            If SlitResultItem4.ResultAs <> "NONE" Then
                ' Slot 4 follows the same pattern and also reads back its own temp material
                ' number.
                SQLCmdItem.Parameters("@p_ITEM").Value = "4"
                SQLCmdItem.Parameters("@p_RESULT_TYPE").Value = SlitResultItem4.ResultAs
                SQLCmdItem.Parameters("@p_CUST_PO_NO").Value = SlitResultItem4.CustPoNo
                SQLCmdItem.Parameters("@p_PART_CODE").Value = SlitResultItem4.PartCode
                SQLCmdItem.Parameters("@p_TEMP_MAT_NO").Value = SlitResultItem4.TempMatNo

                SQLCmdItem.Parameters("@p_SLIT_WIDTH").Value = SlitResultItem4.SlitWidth
                SQLCmdItem.Parameters("@p_CUT_W").Value = SlitResultItem4.CutW
                SQLCmdItem.Parameters("@p_USE_L").Value = SlitResultItem4.UseL

                SQLCmdItem.Parameters("@p_SIZE").Value = SlitResultItem4.SlitSize
                SQLCmdItem.Parameters("@p_SIZE_T").Value = SlitResultItem4.SlitSizeT
                SQLCmdItem.Parameters("@p_SIZE_W").Value = SlitResultItem4.SlitSizeW
                SQLCmdItem.Parameters("@p_SIZE_L").Value = SlitResultItem4.SlitSizeL

                SQLCmdItem.Parameters("@p_ID").Value = SlitResultItem4.ID
                SQLCmdItem.Parameters("@p_OD").Value = SlitResultItem4.FinalOD
                SQLCmdItem.Parameters("@p_GAIN_PC").Value = SlitResultItem4.GainPC
                SQLCmdItem.Parameters("@p_GAIN_WT").Value = SlitResultItem4.GainWt
                SQLCmdItem.Parameters("@p_DELI_PC").Value = SlitResultItem4.DeliveryPC
                SQLCmdItem.Parameters("@p_DELI_WT").Value = SlitResultItem4.DeliveryWt

                SQLCmdItem.Parameters("@p_UNIT_PRICE").Value = SlitResultItem4.Price
                SQLCmdItem.Parameters("@p_UNIT_PRICE_TYPE").Value = SlitResultItem4.PriceType

                SQLCmdItem.ExecuteNonQuery()

                If SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    SlitResultItem4.TempMatNo = SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If


            'SLIT ITEM 5 
            If SlitResultItem5.ResultAs <> "NONE" Then
                ' Slot 5 is the last slot; there is no loop, so adding a sixth slot means another
                ' block like these.
                SQLCmdItem.Parameters("@p_ITEM").Value = "5"
                SQLCmdItem.Parameters("@p_RESULT_TYPE").Value = SlitResultItem5.ResultAs
                SQLCmdItem.Parameters("@p_CUST_PO_NO").Value = SlitResultItem5.CustPoNo
                SQLCmdItem.Parameters("@p_PART_CODE").Value = SlitResultItem5.PartCode
                SQLCmdItem.Parameters("@p_TEMP_MAT_NO").Value = SlitResultItem5.TempMatNo

                SQLCmdItem.Parameters("@p_SLIT_WIDTH").Value = SlitResultItem5.SlitWidth
                SQLCmdItem.Parameters("@p_CUT_W").Value = SlitResultItem5.CutW
                SQLCmdItem.Parameters("@p_USE_L").Value = SlitResultItem5.UseL

                SQLCmdItem.Parameters("@p_SIZE").Value = SlitResultItem5.SlitSize
                SQLCmdItem.Parameters("@p_SIZE_T").Value = SlitResultItem5.SlitSizeT
                SQLCmdItem.Parameters("@p_SIZE_W").Value = SlitResultItem5.SlitSizeW
                SQLCmdItem.Parameters("@p_SIZE_L").Value = SlitResultItem5.SlitSizeL

                SQLCmdItem.Parameters("@p_ID").Value = SlitResultItem5.ID
                SQLCmdItem.Parameters("@p_OD").Value = SlitResultItem5.FinalOD
                SQLCmdItem.Parameters("@p_GAIN_PC").Value = SlitResultItem5.GainPC
                SQLCmdItem.Parameters("@p_GAIN_WT").Value = SlitResultItem5.GainWt
                SQLCmdItem.Parameters("@p_DELI_PC").Value = SlitResultItem5.DeliveryPC
                SQLCmdItem.Parameters("@p_DELI_WT").Value = SlitResultItem5.DeliveryWt

                SQLCmdItem.Parameters("@p_UNIT_PRICE").Value = SlitResultItem5.Price
                SQLCmdItem.Parameters("@p_UNIT_PRICE_TYPE").Value = SlitResultItem5.PriceType

                SQLCmdItem.ExecuteNonQuery()

                If SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    SlitResultItem5.TempMatNo = SQLCmdItem.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If

            'If Keep To Remaining
            If Slit_ChkKeepCoilToTM.Checked = True Then
                Dim SQLCmdKeepToTM As SqlCommand
                SQLCmdKeepToTM = sqlconn.CreateCommand
                SQLCmdKeepToTM.Connection = sqlconn
                SQLCmdKeepToTM.Transaction = sqlTran
                SQLCmdKeepToTM.CommandType = CommandType.StoredProcedure
                SQLCmdKeepToTM.CommandText = "[CS_ORDER_SHEET_SAVE_REMAINCOIL_FOR_NEXTJOB]"
                SQLCmdKeepToTM.Parameters.AddWithValue("@p_ORDER_SHEET_NO", OutOrderSheetNo)
                SQLCmdKeepToTM.Parameters.AddWithValue("@p_JOB_NO", JobNo)
                SQLCmdKeepToTM.Parameters.AddWithValue("@p_MAT_NO", Slit_TbxPalleteNoSearch.Text.Trim)
                ' Val reads only leading numeric characters and returns 0 for text that does not
                ' start with a number, so these lines never throw; for example, "1,200" reads as
                ' 1.
                SQLCmdKeepToTM.Parameters.AddWithValue("@p_QTY", Val(Slit_TbxUseQty.Text.Trim))
                ' Kept weight is used weight minus total gained weight; for example, a use of 5000
                ' and a gain of 4200 keep 800. A gain larger than the use gives a negative value,
                ' which is sent as it is.
                SQLCmdKeepToTM.Parameters.AddWithValue("@p_WT", Val(Slit_TbxUseWt.Text.Trim) - Val(Slit_TbxTotalGainWt.Text.Trim))
                SQLCmdKeepToTM.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)
                SQLCmdKeepToTM.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                SQLCmdKeepToTM.ExecuteNonQuery()
            End If

            ' Commits whichever transaction is in use, including one passed in by the caller, so
            ' the caller must not commit it again. The lines after this run only once all rows are
            ' committed.
            sqlTran.Commit()

            ' The sheet number box receives the procedure's returned number only after the commit,
            ' so a failed save leaves its old text in place.
            TbxORDER_SHEET_NO.Text = OutOrderSheetNo
            MsgBox("Data Save Completed.")
            Result = True

        Catch ex As Exception
            ' The transaction is not rolled back here. It is left uncommitted, and closing the
            ' connection in Finally ends it, after which SQL Server rolls it back.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs in every outcome, even when the caller opened the connection and passed its
            ' transaction, so the caller always gets the connection back closed.
            sqlconn.Close()
        End Try

        Return Result

    End Function


End Class
