' Handles the cut-job part of the CSSMOS2 form. It checks the pallet picked as cut material, works
' out the used weight and the gain and use-length totals of the three cut result items, and saves
' the job. Leaving the pallet box loads that pallet's material and resets the results. Leaving the
' use-quantity box recomputes the used weight and passes the quantity to each result item, whose
' GainWtChanged event refreshes the totals. AddCutJob writes one header row through a stored
' procedure, takes the order sheet number it returns, and writes one item row per result item not
' set to NONE, all on one transaction that is committed at the end.
Imports System.Data.SqlClient
Imports FenvoRix.ConnectDB
Imports FenvoRix.Configuration

Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums GainWt of the three result items into the total box and tints it MistyRose when that
    ''' total exceeds the used weight by more than 0.1. For example, gains of 10 + 5 + 0 = 15
    ''' against a used weight of 14.85 differ by 0.15, so the box is tinted, while a used weight of
    ''' 14.95 resets it. Val reads only the leading number of each text, so a non-numeric value
    ''' counts as 0.
    ''' </summary>
    Private Sub CalTotalCutGainWt()
        Dim mTotal As Decimal = 0

        mTotal += Val(CutResultItem1.GainWt.ToString)
        mTotal += Val(CutResultItem2.GainWt.ToString)
        mTotal += Val(CutResultItem3.GainWt.ToString)
        Cut_TbxTotalGainWt.EditValue = mTotal
        ' The comparison reads the displayed texts of both boxes, so the 0.1 tolerance applies to
        ' what the user sees.
        If Val(Cut_TbxTotalGainWt.Text.Trim) - Val(Cut_TbxUseWt.Text.Trim) > 0.1 Then
            Cut_TbxTotalGainWt.BackColor = Color.MistyRose
        Else
            ' Clears a warning colour left by an earlier call once the total is back within
            ' tolerance.
            Cut_TbxTotalGainWt.ResetBackColor()
        End If
    End Sub
    ''' <summary>
    ''' Sums UseL of the three result items in the same way as the gain total, with no check against
    ''' the pallet's length.
    ''' </summary>
    Private Sub CalTotalCutUseL()
        Dim mTotal As Decimal = 0

        mTotal += Val(CutResultItem1.UseL.ToString)
        mTotal += Val(CutResultItem2.UseL.ToString)
        mTotal += Val(CutResultItem3.UseL.ToString)
        Cut_TbxTotalUseL.EditValue = mTotal
    End Sub
    ''' <summary>
    ''' Runs when focus leaves the pallet box. It rejects pallets not yet received or already used,
    ''' ignores an unchanged pallet, and offers to keep the current results when the new pallet
    ''' matches the old one. Otherwise it reloads the material and clears the results.
    ''' </summary>
    Private Sub Cut_TbxPalleteNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cut_TbxPalleteNo.Leave
        'เช็คดูก่อนว่ามีการใส่ Pallete ในระบบ เป็น ของวัตถุดิบเข้าครบหรือยัง
        If Not IsInMat(Cut_TbxPalleteNo.Text) Then
            MessageBox.Show("Material is not yet received (RI2)")
            Exit Sub
        End If
        'เช็คดูก่อนว่าเป็นพาเลท ที่ตัดแล้วรึยัง
        If IsOutMat(Cut_TbxPalleteNo.Text) Then
            MessageBox.Show("Material is already used")
            Exit Sub
        End If
        'เลือกพาเลทเดิม
        If Cut_TbxPalleteNo.LastText = Cut_TbxPalleteNo.Text Then Exit Sub
        'กรณีเป็นการเปลี่ยน พาเลท = เช็คว่า select พาเลท ใหม่ ตรง กับ Input ใน ผลตัด 3 ช่อง เพื่อความ ไม่มึน (CS_ORDER_SHEET_CUT_JOB_M_USE )
        If IsPalleteContainSameData(Cut_TbxPalleteNo.LastText, Cut_TbxPalleteNo.Text.Trim) Then
            ' Answering Yes accepts the new pallet and keeps the three result items as they are,
            ' reloading only the material details and the remaining coil length. Answering No
            ' falls through to the full reset below.
            If MessageBox.Show("New Selected Pallete can Replace the Old Pallete without Conflict." & vbNewLine & _
                "Do you Want to Keep the Old Input?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Cut_TbxPalleteNo.LastText = Cut_TbxPalleteNo.Text
                GetMaterialDetail(Cut_TbxPalleteNo.Text.Trim, "2")
                Cut_TbxUseL.EditValue = PRemainCoilLength(Cut_TbxPalleteNo.Text.Trim)
                Exit Sub
            End If
        End If
        ' From here the pallet counts as new. Material-use fields are cleared before the box is
        ' examined, so an emptied box leaves both the use and result sections blank and LastText
        ' empty.
        ClearCutJob_MaterialUse()
        If Cut_TbxPalleteNo.Text.Trim = "" Then
            Cut_TbxPalleteNo.LastText = ""
            ClearCutJob_MaterialResult()
            Exit Sub
        End If
        ' LastText is recorded before loading, so the next Leave with the same text exits early.
        Cut_TbxPalleteNo.LastText = Cut_TbxPalleteNo.Text
        GetMaterialDetail(Cut_TbxPalleteNo.Text.Trim, "2")
        ' The use length starts as the pallet's remaining coil length.
        Cut_TbxUseL.EditValue = PRemainCoilLength(Cut_TbxPalleteNo.Text.Trim)
        ' Results are cleared after loading because they were entered against the previous pallet.
        ClearCutJob_MaterialResult()
        ' When the material size reads as COIL, the cut width and length spinners and their labels
        ' are hidden, and otherwise they are shown. Their values are still sent as @p_CUT_W and
        ' @p_CUT_L when the job is saved.
        If GlobalFunction.GetLength(Cut_TbxMatSize.Text.Trim) = "COIL" Then
            Cut_LblCutW.Visible = False
            Cut_LblCutL.Visible = False
            Cut_SpnCutW.Visible = False
            Cut_SpnCutL.Visible = False
        Else
            Cut_LblCutW.Visible = True
            Cut_LblCutL.Visible = True
            Cut_SpnCutW.Visible = True
            Cut_SpnCutL.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the used weight in proportion to the remaining stock, then passes the use
    ''' quantity to each result item.
    ''' </summary>
    Private Sub Cut_TbxUseQty_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cut_TbxUseQty.Leave
        ' The weight is reset first, so each early exit below leaves it at 0.
        Cut_TbxUseWt.EditValue = 0
        If Cut_TbxUseQty.Text.Trim = "" Then
            Cut_TbxUseQty.EditValue = 0
            Exit Sub
        ElseIf Val(Cut_TbxUseQty.Text.Trim) > Val(Cut_TbxMatRemainQty.Text.Trim) Then
            MsgBox("Use Qty Must not More than Remain Qty.")
            Cut_TbxUseQty.EditValue = Cut_TbxMatRemainQty.EditValue
            Cut_TbxUseQty.Focus()
            Exit Sub
        End If
        ' Guards the division below when the remaining quantity is empty or 0.
        If Cut_TbxMatRemainQty.Text.Trim = "" Or Val(Cut_TbxMatRemainQty.EditValue) = 0 Then
            Cut_TbxUseWt.EditValue = 0
        Else
            ' Used weight = use quantity × remaining weight / remaining quantity, shown with three
            ' decimals. For example, 4 of 10 pieces weighing 100 gives 40.000.
            Cut_TbxUseWt.Text = CDec((Val(Cut_TbxUseQty.Text.Trim) * Val(Cut_TbxMatRemainWt.Text.Trim)) / Val(Cut_TbxMatRemainQty.Text.Trim)).ToString("0.000")
        End If
        'คำนวณ Gain ใน ผลตัด
        CutResultItem1.ChangeGainPC(Cut_TbxUseQty.EditValue)
        CutResultItem2.ChangeGainPC(Cut_TbxUseQty.EditValue)
        CutResultItem3.ChangeGainPC(Cut_TbxUseQty.EditValue)
    End Sub
    ''' <summary>
    ''' One handler serves all three result items. In this file the use-length total is recalculated
    ''' only from here, alongside the gain total.
    ''' </summary>
    Private Sub CutResultItem1_GainWtChanged() Handles CutResultItem1.GainWtChanged _
        , CutResultItem2.GainWtChanged, CutResultItem3.GainWtChanged
        CalTotalCutGainWt()
        CalTotalCutUseL()
    End Sub
    ''' <summary>
    ''' Saves the cut job and returns True only after the commit. With no transaction passed, it
    ''' opens the connection and starts one. With a transaction passed, it uses that one, so the
    ''' connection must already be open. It commits either way and closes the connection in Finally.
    ''' On any exception it shows the message and returns False, leaving TbxORDER_SHEET_NO
    ''' unchanged.
    ''' </summary>
    Private Function AddCutJob(ByVal JobNo As Integer, Optional ByVal mTrans As SqlClient.SqlTransaction = Nothing) As Boolean

        Dim mReturn As Boolean = False
        Try
            Dim mOrderSheetNo As String
            Dim sqlcomm As SqlClient.SqlCommand
            ' Every command below must have its Transaction set to mTrans, or it will not run on
            ' this transaction. Update Row passes the open transaction of its remove.
            If mTrans Is Nothing Then
                ' This is the only place the method opens the connection.
                sqlconn.Open()
                mTrans = sqlconn.BeginTransaction
            End If
            '====================================   CS_ORDER_SHEET_CUT_JOB   ====================================
possDupKey_Cut:
            sqlcomm = sqlconn.CreateCommand
            sqlcomm.Connection = sqlconn
            sqlcomm.Transaction = mTrans
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CS_ORDER_SHEET_CUT_JOB]"

            ' An empty order sheet number is sent as DBNull. The item rows use the number returned
            ' through @p_OUT_ORDER_SHEET_NO, not this text.
            sqlcomm.Parameters.AddWithValue("@p_ORDER_SHEET_NO", IIf(TbxORDER_SHEET_NO.Text.Trim = "", DBNull.Value, TbxORDER_SHEET_NO.Text.Trim))          'nvarchar
            sqlcomm.Parameters.AddWithValue("@p_JOB_NO", JobNo)          'int

            sqlcomm.Parameters.AddWithValue("@p_ORDER_REF_NO", IIf(TbxOrderRefNo.Text.Trim = "", DBNull.Value, TbxOrderRefNo.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_JOB_TYPE", CboJobType.SelectedValue)
            sqlcomm.Parameters.AddWithValue("@p_SALE_TYPE", CboSaleType.SelectedValue)
            sqlcomm.Parameters.AddWithValue("@p_DELIVERY_TYPE", CboDeliveryType.SelectedValue)
            sqlcomm.Parameters.AddWithValue("@p_HAND_TO", IIf(TbxHandTo.Text.Trim = "", DBNull.Value, TbxHandTo.Text.Trim))
            ' An unset delivery-place lookup is sent as DBNull.
            sqlcomm.Parameters.AddWithValue("@p_DELIVERY_TO", IIf(LueDeliveryPlace.EditValue Is Nothing, DBNull.Value, LueDeliveryPlace.EditValue))
            ' The delivery date text passes through DateFunction.ThDate2DBDate before it is sent,
            ' and an empty date goes as DBNull.
            sqlcomm.Parameters.AddWithValue("@p_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            sqlcomm.Parameters.AddWithValue("@p_DELIVERY_TIME", IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_EYE", Cut_CboEye.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_SCRAP_TO", IIf(Cut_TbxScrapTo.Text.Trim = "", DBNull.Value, Cut_TbxScrapTo.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_TRUCK_PRICE", IIf(Cut_TbxTruckPrice.Text.Trim = "", DBNull.Value, Cut_TbxTruckPrice.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_REMARK", IIf(Cut_TbxRemark.Text.Trim = "", DBNull.Value, Cut_TbxRemark.Text.Trim))

            sqlcomm.Parameters.AddWithValue("@p_PALLETE_NO", IIf(Cut_TbxPalleteNo.Text.Trim = "", DBNull.Value, Cut_TbxPalleteNo.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_USE_PC", IIf(Cut_TbxUseQty.Text.Trim = "", DBNull.Value, Cut_TbxUseQty.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_USE_WT", IIf(Cut_TbxUseWt.Text.Trim = "", DBNull.Value, Cut_TbxUseWt.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_USE_L", IIf(Cut_TbxTotalUseL.Text.Trim = "", DBNull.Value, Cut_TbxTotalUseL.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_MAT_COST", IIf(Cut_TbxMatCost.Text.Trim = "", DBNull.Value, Cut_TbxMatCost.Text.Trim))
            ' Scrap ratio, sell price and raw profit are always sent as DBNull from this form.
            sqlcomm.Parameters.AddWithValue("@p_SCRAP_RATIO", DBNull.Value)
            sqlcomm.Parameters.AddWithValue("@p_SELL_PRICE", DBNull.Value)
            sqlcomm.Parameters.AddWithValue("@p_RAW_PROFIT", DBNull.Value)
            sqlcomm.Parameters.AddWithValue("@p_BEFORE_QTY", IIf(Cut_TbxMatRemainQty.Text.Trim = "", DBNull.Value, Cut_TbxMatRemainQty.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_BEFORE_WT", IIf(Cut_TbxMatRemainWt.Text.Trim = "", DBNull.Value, Cut_TbxMatRemainWt.Text.Trim))
            ' Remaining stock after the cut. For example, 10 pieces weighing 100, less 4 pieces
            ' weighing 40.000, leaves 6 and 60.000. CInt and CDec need numeric text in both boxes;
            ' otherwise the conversion throws, the Catch below handles it, and the commit is never
            ' reached.
            sqlcomm.Parameters.AddWithValue("@p_REMAIN_QTY", CInt(Cut_TbxMatRemainQty.Text) - CInt(Cut_TbxUseQty.Text))
            sqlcomm.Parameters.AddWithValue("@p_REMAIN_WT", CDec(Cut_TbxMatRemainWt.Text) - CDec(Cut_TbxUseWt.Text))
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            ' A variable-length output parameter needs an explicit size to receive a string, here
            ' 255.
            sqlcomm.Parameters.Add("@p_OUT_ORDER_SHEET_NO", SqlDbType.VarChar, 255)
            sqlcomm.Parameters("@p_OUT_ORDER_SHEET_NO").Direction = ParameterDirection.Output

            sqlcomm.ExecuteNonQuery()

            mOrderSheetNo = CType(sqlcomm.Parameters("@p_OUT_ORDER_SHEET_NO").Value, String)
            ' The job number is written to the form before the item rows, so it stays there even
            ' if a later step fails.
            TbxJobNo.Text = JobNo
            '====================================   CS_ORDER_SHEET_CUT_JOB_ITEM   ====================================

            sqlcomm = sqlconn.CreateCommand
            sqlcomm.Connection = sqlconn
            sqlcomm.Transaction = mTrans
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CS_ORDER_SHEET_CUT_JOB_ITEM]"

            ' Item rows are keyed by the order sheet number the header procedure returned.
            sqlcomm.Parameters.AddWithValue("@p_ORDER_SHEET_NO", mOrderSheetNo)          'nvarchar
            sqlcomm.Parameters.AddWithValue("@p_JOB_NO", JobNo)          'int
            ' The per-item parameters are created here without values and filled for each result
            ' item below. The same command runs up to three times, and only these values change
            ' between runs.
            sqlcomm.Parameters.Add("@p_ITEM", SqlDbType.VarChar)         'smallint
            sqlcomm.Parameters.Add("@p_RESULT_TYPE", SqlDbType.VarChar)    'varchar
            sqlcomm.Parameters.Add("@p_CUST_PO_NO", SqlDbType.VarChar)   'varchar
            sqlcomm.Parameters.Add("@p_PART_CODE", SqlDbType.VarChar)     'varchar
            sqlcomm.Parameters.Add("@p_TEMP_MAT_NO", SqlDbType.VarChar)  'varchar
            sqlcomm.Parameters.Add("@p_CUT_LENGTH", SqlDbType.VarChar) 'decimal
            ' The material spec goes to the procedure twice, as @p_SPEC and as @p_MAT_SPEC.
            sqlcomm.Parameters.AddWithValue("@p_SPEC", Cut_TbxMatSpec.Text.Trim)    'varchar
            sqlcomm.Parameters.Add("@p_SIZE", SqlDbType.VarChar)        'varchar
            sqlcomm.Parameters.Add("@p_SIZE_T", SqlDbType.VarChar)           'float
            sqlcomm.Parameters.Add("@p_SIZE_W", SqlDbType.VarChar)            'float
            sqlcomm.Parameters.Add("@p_SIZE_L", SqlDbType.VarChar)           'float
            sqlcomm.Parameters.Add("@p_GAIN_PC", SqlDbType.VarChar)           'int        not null 
            sqlcomm.Parameters.Add("@p_GAIN_WT", SqlDbType.VarChar)          'decimal
            sqlcomm.Parameters.Add("@p_USE_L", SqlDbType.VarChar)            'decimal
            sqlcomm.Parameters.Add("@p_DELI_PC", SqlDbType.VarChar)             'int       not null  = 0
            sqlcomm.Parameters.Add("@p_DELI_WT", SqlDbType.VarChar)        'decimal
            sqlcomm.Parameters.Add("@p_UNIT_PRICE", SqlDbType.VarChar)       'decimal
            sqlcomm.Parameters.Add("@p_UNIT_PRICE_TYPE", SqlDbType.VarChar)       'varchar

            sqlcomm.Parameters.AddWithValue("@p_MAT_SPEC", Cut_TbxMatSpec.Text.Trim)    'varchar
            sqlcomm.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)

            sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            'ต้อง เซ็ต ค่า เอง ภายหลัง

            sqlcomm.Parameters.AddWithValue("@p_IN_NO", Cut_TbxPoNo.Text.Trim)
            ' The pallet number is sent as @p_MAT_NO, next to Cut_TbxPoNo as @p_IN_NO.
            sqlcomm.Parameters.AddWithValue("@p_MAT_NO", Cut_TbxPalleteNo.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_CUT_W", Cut_SpnCutW.EditValue)
            sqlcomm.Parameters.AddWithValue("@p_CUT_L", Cut_SpnCutL.EditValue)


            ' The output is read after each execution to pick up a temp material number for that
            ' item.
            sqlcomm.Parameters.Add("@p_OUT_TEMP_MAT_NO", SqlDbType.VarChar, 255)
            sqlcomm.Parameters("@p_OUT_TEMP_MAT_NO").Direction = ParameterDirection.Output

            ' Result items set to NONE are skipped, and item numbers stay fixed by slot. If only
            ' the second and third slots are used, they are saved as items 2 and 3.
            If CutResultItem1.ResultAs <> "NONE" Then
                sqlcomm.Parameters("@p_ITEM").Value = "1"

                sqlcomm.Parameters("@p_RESULT_TYPE").Value = CutResultItem1.ResultAs
                sqlcomm.Parameters("@p_CUST_PO_NO").Value = CutResultItem1.CustPoNo
                sqlcomm.Parameters("@p_PART_CODE").Value = CutResultItem1.PartCode
                sqlcomm.Parameters("@p_TEMP_MAT_NO").Value = CutResultItem1.TempMatNo
                sqlcomm.Parameters("@p_CUT_LENGTH").Value = CutResultItem1.CutLenght
                sqlcomm.Parameters("@p_SIZE").Value = CutResultItem1.CutSize
                sqlcomm.Parameters("@p_SIZE_T").Value = CutResultItem1.CutSizeT
                sqlcomm.Parameters("@p_SIZE_W").Value = CutResultItem1.CutSizeW
                sqlcomm.Parameters("@p_SIZE_L").Value = CutResultItem1.CutSizeL
                sqlcomm.Parameters("@p_GAIN_PC").Value = CutResultItem1.GainPC
                sqlcomm.Parameters("@p_GAIN_WT").Value = CutResultItem1.GainWt
                sqlcomm.Parameters("@p_USE_L").Value = CutResultItem1.UseL
                sqlcomm.Parameters("@p_DELI_PC").Value = CutResultItem1.DeliveryPC
                sqlcomm.Parameters("@p_DELI_WT").Value = CutResultItem1.DeliveryWt
                sqlcomm.Parameters("@p_UNIT_PRICE").Value = CutResultItem1.Price
                sqlcomm.Parameters("@p_UNIT_PRICE_TYPE").Value = CutResultItem1.PriceType
                sqlcomm.ExecuteNonQuery()
                ' A returned temp material number is written back into the result item. When the
                ' output is DBNull, the item keeps its own value.
                If sqlcomm.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    CutResultItem1.TempMatNo = sqlcomm.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If

            ' The second slot follows the same steps as the first, saved as item 2.
            If CutResultItem2.ResultAs <> "NONE" Then
                sqlcomm.Parameters("@p_ITEM").Value = "2"

                sqlcomm.Parameters("@p_RESULT_TYPE").Value = CutResultItem2.ResultAs
                sqlcomm.Parameters("@p_CUST_PO_NO").Value = CutResultItem2.CustPoNo
                sqlcomm.Parameters("@p_PART_CODE").Value = CutResultItem2.PartCode
                sqlcomm.Parameters("@p_TEMP_MAT_NO").Value = CutResultItem2.TempMatNo
                sqlcomm.Parameters("@p_CUT_LENGTH").Value = CutResultItem2.CutLenght
                sqlcomm.Parameters("@p_SIZE").Value = CutResultItem2.CutSize
                sqlcomm.Parameters("@p_SIZE_T").Value = CutResultItem2.CutSizeT
                sqlcomm.Parameters("@p_SIZE_W").Value = CutResultItem2.CutSizeW
                sqlcomm.Parameters("@p_SIZE_L").Value = CutResultItem2.CutSizeL
                sqlcomm.Parameters("@p_GAIN_PC").Value = CutResultItem2.GainPC
                sqlcomm.Parameters("@p_GAIN_WT").Value = CutResultItem2.GainWt
                sqlcomm.Parameters("@p_USE_L").Value = CutResultItem2.UseL
                sqlcomm.Parameters("@p_DELI_PC").Value = CutResultItem2.DeliveryPC
                sqlcomm.Parameters("@p_DELI_WT").Value = CutResultItem2.DeliveryWt
                sqlcomm.Parameters("@p_UNIT_PRICE").Value = CutResultItem2.Price
                sqlcomm.Parameters("@p_UNIT_PRICE_TYPE").Value = CutResultItem2.PriceType
                sqlcomm.ExecuteNonQuery()
                If sqlcomm.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    CutResultItem2.TempMatNo = sqlcomm.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If

            ' The third slot follows the same steps, saved as item 3.
            If CutResultItem3.ResultAs <> "NONE" Then
                sqlcomm.Parameters("@p_ITEM").Value = "3"

                sqlcomm.Parameters("@p_RESULT_TYPE").Value = CutResultItem3.ResultAs
                sqlcomm.Parameters("@p_CUST_PO_NO").Value = CutResultItem3.CustPoNo
                sqlcomm.Parameters("@p_PART_CODE").Value = CutResultItem3.PartCode
                sqlcomm.Parameters("@p_TEMP_MAT_NO").Value = CutResultItem3.TempMatNo
                sqlcomm.Parameters("@p_CUT_LENGTH").Value = CutResultItem3.CutLenght
                sqlcomm.Parameters("@p_SIZE").Value = CutResultItem3.CutSize
                sqlcomm.Parameters("@p_SIZE_T").Value = CutResultItem3.CutSizeT
                sqlcomm.Parameters("@p_SIZE_W").Value = CutResultItem3.CutSizeW
                sqlcomm.Parameters("@p_SIZE_L").Value = CutResultItem3.CutSizeL
                sqlcomm.Parameters("@p_GAIN_PC").Value = CutResultItem3.GainPC
                sqlcomm.Parameters("@p_GAIN_WT").Value = CutResultItem3.GainWt
                sqlcomm.Parameters("@p_USE_L").Value = CutResultItem3.UseL
                sqlcomm.Parameters("@p_DELI_PC").Value = CutResultItem3.DeliveryPC
                sqlcomm.Parameters("@p_DELI_WT").Value = CutResultItem3.DeliveryWt
                sqlcomm.Parameters("@p_UNIT_PRICE").Value = CutResultItem3.Price
                sqlcomm.Parameters("@p_UNIT_PRICE_TYPE").Value = CutResultItem3.PriceType
                sqlcomm.ExecuteNonQuery()
                If sqlcomm.Parameters("@p_OUT_TEMP_MAT_NO").Value IsNot DBNull.Value Then
                    CutResultItem3.TempMatNo = sqlcomm.Parameters("@p_OUT_TEMP_MAT_NO").Value
                End If
            End If


            ' The commit comes after the header and every item row. Only then are the order sheet
            ' number shown and success reported.
            mTrans.Commit()
            TbxORDER_SHEET_NO.Text = mOrderSheetNo
            MsgBox("Data Save Completed.")
            mReturn = True
        Catch ex As Exception
            ' The exception is not rethrown, so the caller learns of the failure only through the
            ' False result.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' The connection is closed on every path, including when the caller supplied the
            ' transaction.
            sqlconn.Close()
        End Try
        Return mReturn

    End Function
End Class
