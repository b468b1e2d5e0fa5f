' Drives the Pack and Reroll tabs of the order-sheet form: a pallet number is checked against the
' received and already-used states, its material detail is loaded, and the dependent fields below
' it are then refilled or cleared. On the Pack tab, leaving the pallet box loads open customer POs
' for the material spec, leaving the PO box loads part codes, and leaving the part-code box loads
' part detail. Each step clears the results of the steps after it. AddPackJob sends the filled
' Pack fields to a stored procedure inside a transaction and writes the returned order sheet
' number back to the form. On the Reroll tab, use quantity is converted to weight, and the three
' result items are totalled whenever one of their lengths changes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient

Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

#Region "Pack Tab"

    ''' <summary>
    ''' The received check runs before anything is cleared, so a rejected pallet leaves the previous
    ''' fields in place. The Leave handler clears first and checks both the already-used and received states.
    ''' </summary>
    Private Sub Pack_TbxPalleteNo_KeyChange(ByVal key As String) Handles Pack_TbxPalleteNo.KeyChange
        'Material Check IN
        If Not IsInMat(Pack_TbxPalleteNo.Text) Then
            MessageBox.Show("Material is not yet received (RI2)")
            Exit Sub
        End If

        ' Clearing happens only after the received check has passed, so a blank pallet number
        ' reaches this point and is then cleared before the early exit below.
        ClearPackJob_MaterialUse()
        If Pack_TbxPalleteNo.Text.Trim = "" Then Exit Sub

        GetMaterialDetail(Pack_TbxPalleteNo.Text.Trim, "3") 'ใน ClearPackJob_MaterialUse ข้างบน ทำหน้าที่ reset แค่ Compo ที่อยู่ใน Pack Job ไม่ได้ Reset ทุกอย่างที่ Bind อยู่ใน Datagrid
        ClearPackJob_MaterialResult() 'ทำหน้าที่ reset แค่ Compo ที่อยู่ใน Pack Job ไม่ได้ Reset ทุกอย่างที่ Bind อยู่ใน Datagrid

        Try
            'Get CUST PO from MAT_SPEC
            Dim SDA_CUST_PO_NO As New SqlDataAdapter
            SDA_CUST_PO_NO.SelectCommand = sqlconn.CreateCommand
            ' DISTINCT collapses a PO that has several items with the same spec into one row.
            ' Style 103 formats the dates as dd/mm/yyyy. Only POs with neither a cancel flag nor a
            ' close flag are listed.
            SDA_CUST_PO_NO.SelectCommand.CommandText = " select DISTINCT PO.CUST_PO_NO, PO.CUST_CODE, convert(varchar(30),PO.ORDER_DATE,103) ORDER_DATE " & _
            "  " & vbTab & ", convert(varchar(30),PO.DUE_DATE,103) DUE_DATE, PO.PLACE_DELEVERY " & _
            "  from CS_CUST_PO PO LEFT JOIN CS_CUST_PO_ITEM POI ON PO.CUST_PO_NO = POI.CUST_PO_NO " & _
            " where PO.CANCEL_FLAG is NULL AND PO.CLOSE_FLAG IS NULL  " & _
            " AND POI.MAT_SPEC = @MAT_SPEC  "
            ' The spec is read from Pack_TbxMatSpec at this point, after GetMaterialDetail has
            ' run, so whatever that call left in the box decides which POs are listed.
            SDA_CUST_PO_NO.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", Pack_TbxMatSpec.Text.Trim)

            ' The shared table is emptied before Fill so that POs from a previous pallet do not
            ' remain alongside the new ones.
            DataTable_CustPoNo.Clear()
            SDA_CUST_PO_NO.Fill(DataTable_CustPoNo)

            GenCustPoNoCbo(Pack_CboCustPoNo)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pack_TbxPalleteNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pack_TbxPalleteNo.Leave
        ClearPackJob_MaterialUse()
        ' This used-material check exists only in this Leave path; the KeyChange handler above
        ' tests the received state alone.
        If IsOutMat(Pack_TbxPalleteNo.Text) Then
            MessageBox.Show("Material is already used")
            Exit Sub
        End If
        If Pack_TbxPalleteNo.Text.Trim = "" Then Exit Sub
        'Material Check IN
        If Not IsInMat(Pack_TbxPalleteNo.Text) Then
            MessageBox.Show("Material is not yet received (RI2)")
            Exit Sub
        End If

        GetMaterialDetail(Pack_TbxPalleteNo.Text.Trim, "3")
        ClearPackJob_MaterialResult()

        Try
            'Get CUST PO from MAT_SPEC
            Dim SDA_CUST_PO_NO As New SqlDataAdapter
            SDA_CUST_PO_NO.SelectCommand = sqlconn.CreateCommand
            SDA_CUST_PO_NO.SelectCommand.CommandText = " select DISTINCT PO.CUST_PO_NO, PO.CUST_CODE, convert(varchar(30),PO.ORDER_DATE,103) ORDER_DATE " & _
            "  " & vbTab & ", convert(varchar(30),PO.DUE_DATE,103) DUE_DATE, PO.PLACE_DELEVERY " & _
            "  from CS_CUST_PO PO LEFT JOIN CS_CUST_PO_ITEM POI ON PO.CUST_PO_NO = POI.CUST_PO_NO " & _
            " where PO.CANCEL_FLAG is NULL AND PO.CLOSE_FLAG IS NULL  " & _
            " AND POI.MAT_SPEC = @MAT_SPEC  "
            SDA_CUST_PO_NO.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", Pack_TbxMatSpec.Text.Trim)

            DataTable_CustPoNo.Clear()
            SDA_CUST_PO_NO.Fill(DataTable_CustPoNo)

            GenCustPoNoCbo(Pack_CboCustPoNo)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Pack_TbxUseQty_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pack_TbxUseQty.Leave
        ' The weight is reset first, so every exit path below leaves either zero or the freshly
        ' computed value.
        Pack_TbxUseWt.EditValue = 0
        If Pack_TbxUseQty.Text.Trim = "" Then
            Pack_TbxUseQty.EditValue = 0
            Exit Sub
        End If
        ' Skipping the division when the remaining quantity is blank or zero avoids a
        ' divide-by-zero that CDec could not convert.
        If Pack_TbxMatRemainQty.Text.Trim = "" Or Val(Pack_TbxMatRemainQty.EditValue) = 0 Then
            Pack_TbxUseWt.EditValue = 0
        Else
            ' Weight is taken in proportion to the remaining stock. For example, using 10 of 50
            ' remaining pieces that weigh 500 gives 10 * 500 / 50 = 100.000.
            Pack_TbxUseWt.Text = CDec(Val(Pack_TbxUseQty.Text.Trim) * Val(Pack_TbxMatRemainWt.Text.Trim) / Val(Pack_TbxMatRemainQty.Text.Trim)).ToString("0.000")

        End If
    End Sub

    Private Sub Pack_CboCustPoNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pack_CboCustPoNo.Leave
        'Clear PART CODE

        Pack_LuePartCode.Text = ""
        ' The part-code list depends on the chosen PO, so its data source is dropped before it is
        ' rebuilt for the new PO or left empty.
        Pack_LuePartCode.Properties.DataSource = Nothing
        ClearPackJob_MaterialResult()

        If Pack_CboCustPoNo.Text.Trim = "" Then Exit Sub

        GenPartCodeLueForPACK(Pack_CboCustPoNo.Text.Trim, Pack_LuePartCode)

    End Sub

    Private Sub Pack_LuePartCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pack_LuePartCode.Leave
        ClearPackJob_MaterialResult()

        If Pack_LuePartCode.Text.Trim = "" Then Exit Sub

        ' Part detail is looked up per job type, so the job type combo must have a selection
        ' before this runs.
        GetPartCodeDetail(Pack_LuePartCode.Text.Trim, CboJobType.SelectedValue.ToString)
    End Sub

    Private Sub Pack_ChkKeepStock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pack_ChkKeepStock.CheckedChanged
        ' Toggling keep-stock empties the PO and the part code, so a previously chosen PO cannot
        ' travel with a keep-stock job.
        Pack_CboCustPoNo.Text = ""
        Pack_LuePartCode.Text = ""
        Pack_LuePartCode.Properties.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Returns True only after a successful commit; any exception shows a message and leaves the
    ''' result False.
    ''' </summary>
    Private Function AddPackJob(ByVal JobNo As Integer, Optional ByVal Tran As SqlTransaction = Nothing) As Boolean
        AddPackJob = False
        Try
            ' Unless Update Row passes the open transaction of its remove, the connection is opened
            ' here, so it must be closed when this is called, or Open throws. It is closed here.
            If Tran Is Nothing Then
                sqlconn.Open()
                Tran = sqlconn.BeginTransaction
            End If
            Dim Command As SqlCommand = sqlconn.CreateCommand
            Command.Connection = sqlconn
            Command.Transaction = Tran
            Command.CommandType = CommandType.StoredProcedure
            Command.CommandText = "[CS_ORDER_SHEET_PACK_JOB]"

            ' An empty order sheet number is sent as DBNull, and the number the procedure returns
            ' is shown in TbxORDER_SHEET_NO for later saves.
            Command.Parameters.AddWithValue("@p_ORDER_SHEET_NO", IIf(TbxORDER_SHEET_NO.Text.Trim = "", DBNull.Value, TbxORDER_SHEET_NO.Text.Trim))
            Command.Parameters.AddWithValue("@p_JOB_NO", JobNo)
            Command.Parameters.AddWithValue("@p_ORDER_REF_NO", IIf(TbxOrderRefNo.Text.Trim = "", DBNull.Value, TbxOrderRefNo.Text.Trim))
            Command.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)
            Command.Parameters.AddWithValue("@p_JOB_TYPE", CboJobType.SelectedValue)
            Command.Parameters.AddWithValue("@p_SALE_TYPE", CboSaleType.SelectedValue)
            Command.Parameters.AddWithValue("@p_DELIVERY_TYPE", CboDeliveryType.SelectedValue)

            Command.Parameters.AddWithValue("@p_CUST_PO_NO", IIf(Pack_CboCustPoNo.Text.Trim = "", DBNull.Value, Pack_CboCustPoNo.Text.Trim))
            Command.Parameters.AddWithValue("@p_PART_CODE", IIf(Pack_LuePartCode.Text.Trim = "", DBNull.Value, Pack_LuePartCode.Text.Trim))

            Command.Parameters.AddWithValue("@p_UNIT_PRICE", IIf(Pack_TbxUnitPrice.Text.Trim = "", DBNull.Value, Pack_TbxUnitPrice.EditValue))
            ' The price unit is taken from the label's exact text; any other label text sends
            ' DBNull.
            If Pack_LblUnitPriceType.Text = "Sale Price @ KGS" Then
                Command.Parameters.AddWithValue("@p_UNIT_PRICE_TYPE", "KGS")
            ElseIf Pack_LblUnitPriceType.Text = "Sale Price @ LOT" Then
                Command.Parameters.AddWithValue("@p_UNIT_PRICE_TYPE", "LOT")
            ElseIf Pack_LblUnitPriceType.Text = "Sale Price @ PCS" Then
                Command.Parameters.AddWithValue("@p_UNIT_PRICE_TYPE", "PCS")
            Else
                Command.Parameters.AddWithValue("@p_UNIT_PRICE_TYPE", DBNull.Value)
            End If

            Command.Parameters.AddWithValue("@p_HAND_TO", IIf(TbxHandTo.Text.Trim = "", DBNull.Value, TbxHandTo.Text.Trim))
            Command.Parameters.AddWithValue("@p_DELIVERY_TO", IIf(LueDeliveryPlace.EditValue Is Nothing, DBNull.Value, LueDeliveryPlace.EditValue))
            Command.Parameters.AddWithValue("@p_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            Command.Parameters.AddWithValue("@p_DELIVERY_TIME", IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim))
            Command.Parameters.AddWithValue("@p_EYE", DBNull.Value)
            Command.Parameters.AddWithValue("@p_SCRAP_TO", DBNull.Value)
            Command.Parameters.AddWithValue("@p_TRUCK_PRICE", IIf(Pack_TbxTruckPrice.Text.Trim = "", DBNull.Value, Pack_TbxTruckPrice.Text.Trim))
            Command.Parameters.AddWithValue("@p_REMARK", IIf(Pack_TbxRemark.Text.Trim = "", DBNull.Value, Pack_TbxRemark.Text.Trim))

            Command.Parameters.AddWithValue("@p_PALLETE_NO", IIf(Pack_TbxPalleteNo.Text.Trim = "", DBNull.Value, Pack_TbxPalleteNo.Text.Trim))
            Command.Parameters.AddWithValue("@p_USE_PC", IIf(Pack_TbxUseQty.Text.Trim = "", DBNull.Value, Pack_TbxUseQty.Text.Trim))
            Command.Parameters.AddWithValue("@p_USE_WT", IIf(Pack_TbxUseWt.Text.Trim = "", DBNull.Value, Pack_TbxUseWt.Text.Trim))
            Command.Parameters.AddWithValue("@p_BEFORE_QTY", IIf(Pack_TbxMatRemainQty.Text.Trim = "", DBNull.Value, Pack_TbxMatRemainQty.Text.Trim))
            Command.Parameters.AddWithValue("@p_BEFORE_WT", IIf(Pack_TbxMatRemainWt.Text.Trim = "", DBNull.Value, Pack_TbxMatRemainWt.Text.Trim))
            ' Remaining stock is the figure before use minus the amount used, e.g. 50 - 10 = 40
            ' pieces and 500.000 - 100.000 = 400.000. A blank or non-numeric box makes CInt or
            ' CDec throw, so nothing is committed.
            Command.Parameters.AddWithValue("@p_REMAIN_QTY", CInt(Pack_TbxMatRemainQty.Text) - CInt(Pack_TbxUseQty.Text))
            Command.Parameters.AddWithValue("@p_REMAIN_WT", CDec(Pack_TbxMatRemainWt.Text) - CDec(Pack_TbxUseWt.Text))
            Command.Parameters.AddWithValue("@p_CUT_W", DBNull.Value)
            Command.Parameters.AddWithValue("@p_CUT_L", DBNull.Value)
            Command.Parameters.AddWithValue("@p_MAT_COST", IIf(Pack_TbxMatCost.Text.Trim = "", DBNull.Value, Pack_TbxMatCost.Text.Trim))
            Command.Parameters.AddWithValue("@p_SCRAP_RATIO", DBNull.Value)
            Command.Parameters.AddWithValue("@p_SELL_PRICE", DBNull.Value)
            Command.Parameters.AddWithValue("@p_RAW_PROFIT", DBNull.Value)
            ' Keep-stock is stored as "*" when checked and as DBNull otherwise.
            Command.Parameters.AddWithValue("@p_KEEP_STOCK", IIf(Pack_ChkKeepStock.Checked, "*", DBNull.Value))

            Command.Parameters.AddWithValue("@p_USER_ID", LoginUser)


            Command.Parameters.Add("@p_OUT_ORDER_SHEET_NO", SqlDbType.VarChar, 255)
            Command.Parameters("@p_OUT_ORDER_SHEET_NO").Direction = ParameterDirection.Output

            Command.ExecuteNonQuery()

            ' The output parameter is read after ExecuteNonQuery, because its value is filled in
            ' only once the procedure has run.
            TbxORDER_SHEET_NO.Text = Command.Parameters("@p_OUT_ORDER_SHEET_NO").Value
            TbxJobNo.Text = JobNo

            Tran.Commit()

            MsgBox("Data Save Completed.")

            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        Finally
            ' The connection is closed on every path. After an error this also discards the
            ' uncommitted transaction, because SqlClient rolls back any transaction still open
            ' when its connection closes.
            sqlconn.Close()
        End Try
    End Function

#End Region

#Region "Reroll Tab"

    ''' <summary>
    ''' Each item's weight goes through Val, so a blank or non-numeric value counts as zero. For
    ''' example, 120.5 + 80 + blank gives 200.5.
    ''' </summary>
    Private Sub CalTotalRerollWt()
        Dim tempWt As Decimal = 0D
        tempWt += Val(RerollResultItem1.Wt.ToString)
        tempWt += Val(RerollResultItem2.Wt.ToString)
        tempWt += Val(RerollResultItem3.Wt.ToString)
        Reroll_TbxTotalGainWt.EditValue = tempWt
    End Sub
    ''' <summary>
    ''' Sums the three result items' used lengths the same way, with blank values counting as zero.
    ''' </summary>
    Private Sub CalTotalRerollLength()
        Dim tempL As Decimal = 0
        tempL += Val(RerollResultItem1.UseL.ToString)
        tempL += Val(RerollResultItem2.UseL.ToString)
        tempL += Val(RerollResultItem3.UseL.ToString)
        Reroll_TbxTotalUseL.EditValue = tempL
    End Sub
    ''' <summary>
    ''' Both checks run before anything is cleared, so a rejected pallet leaves the previous fields
    ''' and LastText unchanged.
    ''' </summary>
    Private Sub Reroll_TbxPalleteNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reroll_TbxPalleteNo.Leave
        'Material Check IN
        If Not IsInMat(Reroll_TbxPalleteNo.Text) Then
            MessageBox.Show("Material is not yet received (RI2)")
            Exit Sub
        End If

        If IsOutMat(Reroll_TbxPalleteNo.Text) Then
            System.Windows.Forms.MessageBox.Show("Material is already used")
            Exit Sub
        End If

        ClearRerollJob_MaterialUse()
        If Reroll_TbxPalleteNo.Text.Trim = "" Then
            ' LastText records the last pallet number this handler accepted, and it is set to
            ' empty when the box is blank.
            Reroll_TbxPalleteNo.LastText = ""
            ClearRerollJob_MaterialResult()
            Exit Sub
        End If

        Reroll_TbxPalleteNo.LastText = Reroll_TbxPalleteNo.Text
        GetMaterialDetail(Reroll_TbxPalleteNo.Text.Trim, "6")
        ' The use length starts at the coil's full remaining length. The results are cleared
        ' afterwards, so the totals are recomputed against the new material.
        Reroll_TbxUseL.EditValue = PRemainCoilLength(Reroll_TbxPalleteNo.Text.Trim)
        ClearRerollJob_MaterialResult()
    End Sub
    Private Sub Reroll_TbxUseQty_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reroll_TbxUseQty.Leave
        Reroll_TbxUseWt.EditValue = 0
        If Reroll_TbxUseQty.Text.Trim = "" Then
            Reroll_TbxUseQty.EditValue = 0
            Exit Sub
        ElseIf Val(Reroll_TbxUseQty.Text.Trim) > Val(Reroll_TbxMatRemainQty.Text.Trim) Then
            MsgBox("Use Qty Must not More than Remain Qty.")
            Reroll_TbxUseQty.EditValue = Reroll_TbxMatRemainQty.EditValue
            Reroll_TbxUseQty.Focus()
            Exit Sub
        End If

        If Reroll_TbxMatRemainQty.Text.Trim = "" Or Val(Reroll_TbxMatRemainQty.EditValue) = 0 Then
            Reroll_TbxUseWt.EditValue = 0
        Else
            Reroll_TbxUseWt.Text = CDec(Val(Reroll_TbxUseQty.Text.Trim) * Val(Reroll_TbxMatRemainWt.Text.Trim) / Val(Reroll_TbxMatRemainQty.Text.Trim)).ToString("0.000")
        End If
    End Sub
    ''' <summary>
    ''' One handler serves all three result items, so a length change in any of them recomputes both
    ''' the total weight and the total length.
    ''' </summary>
    Private Sub RerollResultItem1_LengthChanged() Handles RerollResultItem1.LengthChanged, RerollResultItem2.LengthChanged, RerollResultItem3.LengthChanged
        CalTotalRerollWt()
        CalTotalRerollLength()
    End Sub

#End Region

End Class
