' Resets the input controls of the form's job tabs (slit, cut, pack, delivery-only, delivery-date
' and reroll), saves a delivery-only job through a stored procedure, and works out a remaining
' length from stock data. The Clear* routines nest: ClearControl calls the per-job Clear routines,
' and each of those calls its section clears (material use, result, cost, sale price) in a fixed
' order. The material-use clears reset the shared MatDensity field and the source fields, and the
' result clears then pass those values into the result item controls. PRemainCoilLength and
' CoilLength open the shared sqlconn, look a number up in three stock tables, and turn weight into
' length from width, thickness and density.
Imports System.Data.SqlClient
Imports FenvoRix.DateFunction
Imports FenvoRix.Configuration
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel


Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cost and sale figure boxes are blanked as text rather than set to zero, so they show nothing
    ''' until a new calculation fills them.
    ''' </summary>
    Private Sub ClearSlitJob_MaterialCost()
        Slit_TbxMatCostUnit.Text = ""
        Slit_TbxMatCostUseWt.Text = ""
        Slit_TbxMatCost.Text = ""
        Slit_TbxSalePriceUnit.Text = ""
        Slit_TbxSalePrice.Text = ""
        Slit_TbxSalePriceQty.Text = ""
        Slit_TbxSalePriceWt.Text = ""
        Slit_TbxSalePriceRawProfit.Text = ""
    End Sub
    ''' <summary>
    ''' The truck price is a numeric editor, so it goes back to 0, while the free-text remark is
    ''' emptied.
    ''' </summary>
    Private Sub ClearSlitJob_SalePrice()
        Slit_TbxTruck.EditValue = 0
        Slit_TbxRemark.Text = ""
    End Sub
    ''' <summary>
    ''' Order matters: material use is cleared first, then the pallet number, so
    ''' ClearCutJob_MaterialResult passes empty spec and size, zero density and zero use quantity,
    ''' and PRemainCoilLength gets an empty pallet number and returns 0 without touching the
    ''' database.
    ''' </summary>
    Private Sub ClearCutJob()
        ClearCutJob_MaterialUse()
        Cut_TbxPalleteNo.Text = ""
        ClearCutJob_MaterialResult()
        ClearCutJob_MaterialCost()
        ClearCutJob_SalePrice()
    End Sub

    ''' <summary>
    ''' Remaining and used quantities, weights and length are numeric editors reset to 0;
    ''' descriptive fields are emptied.
    ''' </summary>
    Private Sub ClearCutJob_MaterialUse()
        Cut_TbxPoNo.Text = ""
        Cut_TbxCondition.Text = ""
        Cut_TbxMatSpec.Text = ""
        Cut_TbxMatSize.Text = ""
        Cut_TbxMatAlloy.Text = ""
        Cut_TbxMatTemper.Text = ""
        Cut_TbxMatRemainQty.EditValue = 0
        Cut_TbxMatRemainWt.EditValue = 0
        Cut_TbxUseQty.EditValue = 0
        Cut_TbxUseWt.EditValue = 0
        Cut_TbxUseL.EditValue = 0
        Cut_TbxScrapTo.Text = ""
        ' The eye combo is put back to its default "SKY" instead of being blanked.
        Cut_CboEye.Text = "SKY"
        Cut_TbxMatID.Text = ""
        Cut_TbxMatOD.Text = ""
        ' MatDensity is a form-level field shared by the cut, pack and reroll clears; whichever
        ' clear runs last leaves it at 0 for the next material lookup.
        MatDensity = 0
    End Sub
    Private Sub ClearCutJob_MaterialResult()
        ' Each of the three result items is re-initialised with the same customer code, spec,
        ' density, size, use quantity and remaining length, so all three start from identical
        ' inputs.
        CutResultItem1.InitControl(sqlconn, TbxOrderCustCode.Text.Trim(), Cut_TbxMatSpec.Text.Trim, _
                                    MatDensity, Cut_TbxMatSize.Text.Trim, Cut_TbxUseQty.EditValue, _
                                    PRemainCoilLength(Cut_TbxPalleteNo.Text.Trim))
        CutResultItem2.InitControl(sqlconn, TbxOrderCustCode.Text.Trim(), Cut_TbxMatSpec.Text.Trim, _
                                    MatDensity, Cut_TbxMatSize.Text.Trim, Cut_TbxUseQty.EditValue, _
                                    PRemainCoilLength(Cut_TbxPalleteNo.Text.Trim))
        CutResultItem3.InitControl(sqlconn, TbxOrderCustCode.Text.Trim(), Cut_TbxMatSpec.Text.Trim, _
                                    MatDensity, Cut_TbxMatSize.Text.Trim, Cut_TbxUseQty.EditValue, _
                                    PRemainCoilLength(Cut_TbxPalleteNo.Text.Trim))
        ' "NONE" puts every result slot back to no result type before the user picks one.
        CutResultItem1.ResultAs = "NONE" ' 20100401
        CutResultItem2.ResultAs = "NONE"
        CutResultItem3.ResultAs = "NONE"

        Cut_TbxTotalUseL.Text = ""                   '=========== 20111125 ================
        Cut_TbxTotalGainWt.Text = ""                 '=========== 20111125 ================
        ' The width and length multipliers are set to 1, a neutral factor, before they are hidden,
        ' so any calculation that still reads them is not scaled.
        Cut_SpnCutW.EditValue = 1                    '=========== 20111125 ================
        Cut_SpnCutL.EditValue = 1                    '=========== 20111125 ================
        ' 20101125   ให้ตัวคูณความกว้าง และความยาดหาย ทำงานแบบ ให้อยู่ที่ สลิท สตัฟ เท่านั้น
        Cut_SpnCutW.Visible = False                  '=========== 20111125 ================
        Cut_SpnCutL.Visible = False                  '=========== 20111125 ================
        Cut_LblCutW.Visible = False                  '=========== 20111125 ================
        Cut_LblCutL.Visible = False                  '=========== 20111125 ================
    End Sub
    Private Sub ClearCutJob_MaterialCost()
        Cut_TbxMatCostUnit.Text = ""
        Cut_TbxMatCostUseWt.Text = ""
        Cut_TbxMatCost.Text = ""
        Cut_TbxSalePriceUnit.Text = ""
        Cut_TbxSalePrice.Text = ""
        Cut_TbxSalePriceQty.Text = ""
        Cut_TbxSalePriceWt.Text = ""
        Cut_TbxSalePriceRawProfit.Text = ""
    End Sub
    Private Sub ClearCutJob_SalePrice()
        Cut_TbxTruckPrice.EditValue = 0
        Cut_TbxRemark.Text = ""
    End Sub
    ''' <summary>
    ''' The pack tab follows the same order as the cut tab: material use, then pallet number, then
    ''' result, customer PO and part code, cost and sale price.
    ''' </summary>
    Private Sub ClearPackJob()
        ClearPackJob_MaterialUse()
        Pack_TbxPalleteNo.Text = ""
        ClearPackJob_MaterialResult()
        Pack_CboCustPoNo.Text = ""
        Pack_LuePartCode.Text = ""
        ' Setting DataSource to Nothing empties the part-code lookup's list as well as its text,
        ' so stale parts from the previous PO cannot be picked.
        Pack_LuePartCode.Properties.DataSource = Nothing
        ClearPackJob_MaterialCost()
        ClearPackJob_SalePrice()
    End Sub
    Private Sub ClearPackJob_MaterialUse()
        Pack_TbxPoNo.Text = ""
        Pack_TbxCondition.Text = ""
        Pack_TbxMatSpec.Text = ""
        Pack_TbxMatSize.Text = ""
        Pack_TbxMatAlloy.Text = ""
        Pack_TbxMatTemper.Text = ""
        Pack_TbxMatRemainQty.EditValue = 0
        Pack_TbxMatRemainWt.EditValue = 0
        Pack_TbxUseQty.EditValue = 0
        Pack_TbxUseWt.EditValue = 0
        MatDensity = 0
    End Sub
    Private Sub ClearPackJob_MaterialResult()
        Pack_ChkKeepStock.Checked = False
        Pack_TbxItemSpec.Text = ""
        Pack_TbxItemSize.Text = ""
        Pack_TbxItemAlloy.Text = ""

        Pack_TbxItemSpool.Text = ""
        Pack_TbxItemTemper.Text = ""
        Pack_TbxItemMaxWt.Text = ""
        Pack_TbxItemMaxID.Text = ""
        Pack_TbxItemMaxOD.Text = ""
        Pack_TbxItemMinID.Text = ""
        Pack_TbxItemMinOD.Text = ""
        Pack_TbxItemT.Text = ""
        Pack_TbxItemW.Text = ""
    End Sub
    Private Sub ClearPackJob_MaterialCost()
        Pack_TbxMatCostUnit.Text = ""
        Pack_TbxMatCostUseWt.Text = ""
        Pack_TbxMatCost.Text = ""
        Pack_TbxSalePriceUnit.Text = ""
        Pack_TbxSalePrice.Text = ""
        Pack_TbxSalePriceQty.Text = ""
        Pack_TbxSalePriceWt.Text = ""
        Pack_TbxSalePriceRawProfit.Text = ""
    End Sub
    Private Sub ClearPackJob_SalePrice()
        ' Restores the default caption of the unit-price label, together with zero unit and truck
        ' prices.
        Pack_LblUnitPriceType.Text = "Sale Price @"
        Pack_TbxUnitPrice.EditValue = 0
        Pack_TbxTruckPrice.EditValue = 0
        Pack_TbxRemark.Text = ""
    End Sub
    ''' <summary>
    ''' Clears material use, the finished-goods search box, the PO result fields, the PO number and
    ''' the part-code lookup with its list.
    ''' </summary>
    Private Sub ClearDeliOnlyJob()
        ClearDeliOnly_MaterialUse()
        DeliOnly_TbxSearchMatFG.Text = ""
        ClearDeliOnlyJob_MaterialResult()
        DeliOnly_CboPoNo.Text = ""
        DeliOnly_LuePartCode.Text = ""
        DeliOnly_LuePartCode.Properties.DataSource = Nothing
    End Sub
    Private Sub ClearDeliOnly_MaterialUse()
        DeliOnly_TbxPurchaseNo.Text = ""
        DeliOnly_TbxCondition.Text = ""
        DeliOnly_TbxMatSpec.Text = ""
        DeliOnly_TbxSize.Text = ""
        DeliOnly_TbxAlloy.Text = ""
        DeliOnly_TbxTamper.Text = ""
        DeliOnly_TbxRemainQty.EditValue = 0
        DeliOnly_TbxRemainWt.EditValue = 0
    End Sub
    Private Sub ClearDeliOnlyJob_MaterialResult()
        DeliOnly_TbxPOSpec.Text = ""
        DeliOnly_TbxPOSize.Text = ""
        DeliOnly_TbxPOAlloy.Text = ""
        DeliOnly_POSpool.Text = ""
        DeliOnly_POTemper.Text = ""
        DeliOnly_TbxPOMaxWt.Text = ""
        DeliOnly_POMaxID.Text = ""
        DeliOnly_TbxPOMaxOD.Text = ""
        DeliOnly_TbxPOMinID.Text = ""
        DeliOnly_TbxPOMinOD.Text = ""
        DeliOnly_TbxPOT.Text = ""
        DeliOnly_TbxPOW.Text = ""
    End Sub

    ''' <summary>
    ''' Returns True only after the stored procedure has run and the transaction has committed; any
    ''' exception shows a message box and leaves the result False.
    ''' </summary>
    Private Function AddDeliOnlyJob(ByVal JobNo As Integer) As Boolean
        AddDeliOnlyJob = False
        Try
            sqlconn.Open()
            Dim sqlTran As SqlTransaction
            ' The command is bound to this transaction, so nothing the procedure writes is kept
            ' unless Commit is reached.
            sqlTran = sqlconn.BeginTransaction()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqlTran
            sqlcmd.CommandType = CommandType.StoredProcedure

            ' For the optional inputs below, trimmed text that is empty is sent as DBNull. When
            ' the order sheet box is empty, DBNull is sent here and the procedure's output
            ' parameter supplies the number afterwards.
            sqlcmd.CommandText = "[CS_ORDER_SHEET_DELIONLY_JOB]"

            ' Input Params
            sqlcmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", IIf(TbxORDER_SHEET_NO.Text.Trim = "", DBNull.Value, TbxORDER_SHEET_NO.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_JOB_NO", JobNo)
            sqlcmd.Parameters.AddWithValue("@p_ORDER_REF_NO", IIf(TbxOrderRefNo.Text.Trim = "", DBNull.Value, TbxOrderRefNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_CUST_CODE", TbxOrderCustCode.Text.Trim)
            ' Job, sale and delivery type go through as the combos' SelectedValue, not their
            ' display text.
            sqlcmd.Parameters.AddWithValue("@p_JOB_TYPE", CboJobType.SelectedValue)
            sqlcmd.Parameters.AddWithValue("@p_SALE_TYPE", CboSaleType.SelectedValue)
            sqlcmd.Parameters.AddWithValue("@p_DELIVERY_TYPE", CboDeliveryType.SelectedValue)
            sqlcmd.Parameters.AddWithValue("@p_CUST_PO_NO", IIf(DeliOnly_CboPoNo.Text.Trim = "", DBNull.Value, DeliOnly_CboPoNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_PART_CODE", IIf(DeliOnly_LuePartCode.Text.Trim = "", DBNull.Value, DeliOnly_LuePartCode.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_HAND_TO", IIf(TbxHandTo.Text.Trim = "", DBNull.Value, TbxHandTo.Text.Trim))
            ' The delivery place lookup is tested for Nothing rather than empty text, since its
            ' EditValue is what is sent.
            sqlcmd.Parameters.AddWithValue("@p_DELIVERY_TO", IIf(LueDeliveryPlace.EditValue Is Nothing, DBNull.Value, LueDeliveryPlace.EditValue))
            ' The delivery date text is converted by ThDate2DBDate before it is sent.
            sqlcmd.Parameters.AddWithValue("@p_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
            sqlcmd.Parameters.AddWithValue("@p_DELIVERY_TIME", IIf(TbxDeliveryTime.Text.Trim = "", DBNull.Value, TbxDeliveryTime.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_PALLETE_NO", IIf(DeliOnly_TbxSearchMatFG.Text.Trim = "", DBNull.Value, DeliOnly_TbxSearchMatFG.Text.Trim))
            ' Use and before-values both come from the remaining quantity and weight of the
            ' selected stock, and the remaining values are fixed at 0. A delivery-only job
            ' therefore consumes the whole balance: with 5 pieces and 120 weight remaining, it
            ' sends use 5/120, before 5/120 and remain 0/0.
            sqlcmd.Parameters.AddWithValue("@p_USE_PC", IIf(DeliOnly_TbxRemainQty.Text.Trim = "", DBNull.Value, DeliOnly_TbxRemainQty.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_USE_WT", IIf(DeliOnly_TbxRemainWt.Text.Trim = "", DBNull.Value, DeliOnly_TbxRemainWt.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_BEFORE_QTY", IIf(DeliOnly_TbxRemainQty.Text.Trim = "", DBNull.Value, DeliOnly_TbxRemainQty.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_BEFORE_WT", IIf(DeliOnly_TbxRemainWt.Text.Trim = "", DBNull.Value, DeliOnly_TbxRemainWt.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_REMAIN_QTY", 0)
            sqlcmd.Parameters.AddWithValue("@p_REMAIN_WT", 0)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            ' Output Params
            sqlcmd.Parameters.Add("@p_OUT_ORDER_SHEET_NO", SqlDbType.VarChar, 255)
            ' Declared as a VarChar(255) output so the procedure can return the order sheet number
            ' it used or created.
            sqlcmd.Parameters("@p_OUT_ORDER_SHEET_NO").Direction = ParameterDirection.Output

            ' Execute
            sqlcmd.ExecuteNonQuery()

            ' Commit
            TbxORDER_SHEET_NO.Text = CStr(sqlcmd.Parameters("@p_OUT_ORDER_SHEET_NO").Value)
            ' Writing the returned number and the job number back to the header means later saves
            ' from this form send that order sheet number instead of DBNull.
            TbxJobNo.Text = CStr(JobNo)
            sqlTran.Commit()
            MsgBox("Data Save Completed.", MsgBoxStyle.OkOnly)
            AddDeliOnlyJob = True
        Catch ex As Exception
            ' On failure Commit is never called; closing the connection in Finally ends the open
            ' transaction without committing it.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Resets the delivery-date tab and also clears the part-code lookup's list.
    ''' </summary>
    Private Sub ClearDeliDateJob()
        DeliDate_JobNo.Text = ""
        DeliDate_JobType.Text = ""
        DeliDate_ItemNo.Text = ""
        ' The item number is made editable and reachable by Tab again, for the case where another
        ' routine locked it.
        DeliDate_ItemNo.Properties.ReadOnly = False
        DeliDate_ItemNo.TabStop = True
        DeliDate_Size.Text = ""
        DeliDate_GainQty.Text = ""
        DeliDate_DeliQty.Text = ""
        DeliDate_DeliDate.Text = ""
        DeliDate_CboCustPoNo.Text = ""
        DeliDate_LuePartCode.Text = ""
        DeliDate_LuePartCode.Properties.DataSource = Nothing
    End Sub
    ''' <summary>
    ''' Clears only material use, the pallet number and the result items, in the same order as the
    ''' cut tab, so PRemainCoilLength again gets an empty pallet number.
    ''' </summary>
    Private Sub ClearRerollJob()
        ClearRerollJob_MaterialUse()
        Reroll_TbxPalleteNo.Text = ""
        ClearRerollJob_MaterialResult()
    End Sub
    Private Sub ClearRerollJob_MaterialUse()
        Reroll_TbxPoNo.Text = ""
        Reroll_TbxCondition.Text = ""
        Reroll_TbxMatSpec.Text = ""
        Reroll_TbxMatSize.Text = ""
        Reroll_TbxMatAlloy.Text = ""
        Reroll_TbxMatTemper.Text = ""
        Reroll_TbxMatRemainQty.EditValue = 0
        Reroll_TbxMatRemainWt.EditValue = 0
        Reroll_TbxUseQty.EditValue = 0
        Reroll_TbxUseWt.EditValue = 0
        Reroll_TbxUseL.EditValue = 0
        Reroll_TbxScrapTo.Text = ""
        Reroll_CboEye.Text = "SKY"
        Reroll_TbxMatID.Text = ""
        Reroll_TbxMatOD.Text = ""
        MatDensity = 0
    End Sub
    Private Sub ClearRerollJob_MaterialResult()
        ' Same set-up as the cut result items, fed from the reroll fields that
        ' ClearRerollJob_MaterialUse has just emptied.
        RerollResultItem1.InitControl(sqlconn, TbxOrderCustCode.Text.Trim(), Reroll_TbxMatSpec.Text.Trim, _
                                    MatDensity, Reroll_TbxMatSize.Text.Trim, Reroll_TbxUseQty.EditValue, _
                                    PRemainCoilLength(Reroll_TbxPalleteNo.Text.Trim))
        RerollResultItem2.InitControl(sqlconn, TbxOrderCustCode.Text.Trim(), Reroll_TbxMatSpec.Text.Trim, _
                                    MatDensity, Reroll_TbxMatSize.Text.Trim, Reroll_TbxUseQty.EditValue, _
                                    PRemainCoilLength(Reroll_TbxPalleteNo.Text.Trim))
        RerollResultItem3.InitControl(sqlconn, TbxOrderCustCode.Text.Trim(), Reroll_TbxMatSpec.Text.Trim, _
                                    MatDensity, Reroll_TbxMatSize.Text.Trim, Reroll_TbxUseQty.EditValue, _
                                    PRemainCoilLength(Reroll_TbxPalleteNo.Text.Trim))
        RerollResultItem1.ResultAs = "NONE" ' 20100401
        RerollResultItem2.ResultAs = "NONE"
        RerollResultItem3.ResultAs = "NONE"

        Reroll_TbxTotalUseL.Text = ""
        Reroll_TbxTotalGainWt.Text = ""
    End Sub
    ''' <summary>
    ''' The reroll cost fields, unlike the other tabs' text boxes, are numeric editors and are set
    ''' to 0.
    ''' </summary>
    Private Sub ClearRerollJob_MaterialCost()
        Reroll_TbxMatCost.EditValue = 0
        Reroll_SpnScrapRatio.EditValue = 0
        Reroll_TbxSellPrice.EditValue = 0
        Reroll_TbxRawProfit.EditValue = 0

    End Sub

    Private Sub ClearRerollJob_SalePrice()
        Reroll_TbxTruckPrice.EditValue = 0
        Reroll_TbxRemark.Text = ""
    End Sub
    ''' <summary>
    ''' Brings the whole form back to a blank new-entry state: header and job tabs cleared, Add
    ''' enabled, Delete disabled, update-row and reverse buttons hidden.
    ''' </summary>
    Private Sub ClearControl()
        ClearHeader()
        ' The tab control stays hidden while its pages are reset and is shown again afterwards.
        XtraTabControl1.Visible = False
        ClearSlitJob()
        ClearCutJob()
        ClearPackJob()
        ClearDeliDateJob()
        ClearRerollJob()
        XtraTabControl1.Visible = True
        BtnUpdateRow.Visible = False
        BtnReverse.Visible = False
        BtnAdd.Enabled = True
        BtnDel.Enabled = False
        ' Puts the group box back on the skin style with a transparent background, undoing any
        ' colour set for a loaded record.
        GroupControl1.LookAndFeel.SetStyle(LookAndFeelStyle.Skin, False, True)
        GroupControl1.BackColor = Color.Transparent
        ' The temporary-material and job remaining indicators are hidden until a record needs
        ' them.
        LblTempRemain.Visible = False
        LblJobRemain.Visible = False
        TbxTempMatRemain.Visible = False
        TbxJobNoRemain.Visible = False
    End Sub
    ' เพื่อดึง ความหนากับน้ำหนักมาคำนวณด้วย ความยาดหายใน 1 แผ่น
    Private Function PRemainCoilLength(ByVal CoilNo As String) As Decimal
        ' Works locals start at 0, so a number that is not found, or an error, falls through to
        ' the zero guard and returns 0.
        Dim nRCoil As Integer = 0
        Dim nRCoilLength As Decimal = 0
        Dim oneWt As Decimal = 0
        Dim W As Decimal = 0
        Dim T As Decimal = 0
        Dim density As Decimal = 0
        PRemainCoilLength = 0

        ' An empty number returns 0 at once, without opening the connection.
        If CoilNo = "" Then Return 0

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The number is searched as a mother coil number, a finished goods pack number and a
            ' temporary material number. Each branch joins to the material spec table to get the
            ' density.
            sqlcmd.CommandText = " " & _
                                " SELECT 'MOTHER_COIL' TYPE, MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.W, MC.T, MC.L, MS.DENSITY " & _
                                " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                " WHERE MC.MAT_CODE = M.MAT_CODE AND M.MAT_SPEC = MS.MAT_SPEC AND MC.MAT_NO = @PALLETE_NO " & _
                                " union " & _
                                " SELECT 'FINISH_GOODS' TYPE, FG.P_REMAIN_QTY, FG.P_REMAIN_WT, FG.W, FG.T, FG.L, MS.DENSITY " & _
                                " FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                " WHERE FG.MAT_CODE = M.MAT_CODE and M.MAT_SPEC = MS.MAT_SPEC AND FG.PACK_NO = @PALLETE_NO " & _
                                " union " & _
                                " SELECT 'TEMP_MATERIAL' TYPE, TM.P_REMAIN_QTY, TM.P_REMAIN_WT, TM.W, TM.T, TM.L, MS.DENSITY " & _
                                " FROM CS_TEMP_MATERIAL TM, CS_MATERIAL_SPEC MS " & _
                                " WHERE TM.MAT_SPEC = MS.MAT_SPEC AND TM.TEMP_MAT_NO = @PALLETE_NO "

            sqlcmd.Parameters.AddWithValue("@PALLETE_NO", CoilNo)
            Dim sqlDR As SqlDataReader = sqlcmd.ExecuteReader
            ' Only the first row is read. UNION gives no order, so if the number exists in more
            ' than one source, this query does not fix which row is used.
            If sqlDR.Read Then
                ' An L value other than the text "COIL" is treated as a sheet length and returned
                ' directly, with no density calculation.
                If sqlDR("L").ToString <> "COIL" Then
                    ' Case Cut Sheet
                    PRemainCoilLength = Val(sqlDR("L")) ' p_Remain_Length
                    ' Leaving from inside the Try still runs Finally, so the connection is closed
                    ' on this path too.
                    Exit Function
                Else
                    ' Case Coil
                    nRCoil = Val(sqlDR("P_REMAIN_QTY").ToString)
                    ' Val turns text or empty values into numbers, and an empty field becomes 0.
                    ' The remaining quantity is stored in an Integer.
                    nRCoilLength = Val(sqlDR("P_REMAIN_WT").ToString)
                    W = Val(sqlDR("W").ToString)
                    T = Val(sqlDR("T").ToString)
                    density = Val(sqlDR("DENSITY").ToString)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Guards the divisions below; missing quantity, width, thickness or density gives 0
        ' instead of a division by zero.
        If nRCoil = 0 Or W = 0 Or T = 0 Or density = 0 Then Return 0

        ' Mother Length
        oneWt = nRCoilLength / nRCoil
        ' The remaining weight is split evenly per piece, then divided by width, thickness and
        ' density and scaled by 1000000. With remaining weight 1000, quantity 2, W 1000, T 1 and
        ' density 2.7, oneWt is 500, and 500/1000/1/2.7*1000000 ≈ 185185.19.
        PRemainCoilLength = (oneWt / W) / T / density * 1000000
        ' Rounded to a whole number, so the example gives 185185.
        PRemainCoilLength = Math.Round(PRemainCoilLength, 0)
    End Function


    ''' <summary>
    ''' Uses the same lookup as PRemainCoilLength, but the weight comes from the caller instead of
    ''' the stock's remaining weight per piece, and the stored quantity and weight are ignored.
    ''' </summary>
    Private Function CoilLength(ByVal CoilNo As String, ByVal CoilWt As Decimal) As Decimal
        Dim CoilWidth As Decimal = 0
        Dim CoilThick As Decimal = 0
        CoilLength = 0

        Dim density As Decimal = 0

        ' An empty number returns 0 without a query.
        If CoilNo = "" Then Return 0

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " " & _
                                " SELECT 'MOTHER_COIL' TYPE, MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.W, MC.T, MC.L, MS.DENSITY " & _
                                " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                " WHERE MC.MAT_CODE = M.MAT_CODE AND M.MAT_SPEC = MS.MAT_SPEC AND MC.MAT_NO = @PALLETE_NO " & _
                                " union " & _
                                " SELECT 'FINISH_GOODS' TYPE, FG.P_REMAIN_QTY, FG.P_REMAIN_WT, FG.W, FG.T, FG.L, MS.DENSITY " & _
                                " FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                " WHERE FG.MAT_CODE = M.MAT_CODE and M.MAT_SPEC = MS.MAT_SPEC AND FG.PACK_NO = @PALLETE_NO " & _
                                " union " & _
                                " SELECT 'TEMP_MATERIAL' TYPE, TM.P_REMAIN_QTY, TM.P_REMAIN_WT, TM.W, TM.T, TM.L, MS.DENSITY " & _
                                " FROM CS_TEMP_MATERIAL TM, CS_MATERIAL_SPEC MS " & _
                                " WHERE TM.MAT_SPEC = MS.MAT_SPEC AND TM.TEMP_MAT_NO = @PALLETE_NO "

            sqlcmd.Parameters.AddWithValue("@PALLETE_NO", CoilNo)
            Dim sqlDR As SqlDataReader = sqlcmd.ExecuteReader
            If sqlDR.Read Then
                ' As in PRemainCoilLength, a non-"COIL" L is returned as the length whatever
                ' CoilWt is.
                If sqlDR("L").ToString <> "COIL" Then
                    ' Case Cut Sheet
                    CoilLength = Val(sqlDR("L")) ' p_Remain_Length
                    Exit Function
                Else
                    ' Case Coil
                    CoilWidth = Val(sqlDR("W").ToString)
                    CoilThick = Val(sqlDR("T").ToString)
                    density = Val(sqlDR("DENSITY").ToString)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' A zero weight passed in also returns 0, as do missing width, thickness or density.
        If CoilWt = 0 Or CoilWidth = 0 Or CoilThick = 0 Or density = 0 Then Return 0
        ' With CoilWt 270, width 1000, thickness 1 and density 2.7: 270/1000 = 0.27, then /1/2.7 =
        ' 0.1, and times 1000000 gives 100000.
        CoilLength = (CoilWt / CoilWidth) / CoilThick / density * 1000000

        ' Rounded to a whole length before it is returned.
        CoilLength = Math.Round(CoilLength, 0)
    End Function

End Class
