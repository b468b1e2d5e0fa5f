' Loads sale, cost and material details from SQL Server into the job-type panels of this form
' (slitting, cutting, repacking, delivery-only and rerolling fields) and provides small helpers
' for item tables and lookup lists. Each database method opens the shared form connection sqlconn,
' reads at most one row, writes the values into that panel's text boxes, and closes the connection
' in a Finally block. Because SqlConnection.Open fails on a connection that is already open, these
' methods must run one after another and never be nested. The job type is a string code, "1" to
' "6", that picks both the query and the panel to fill. GenPartCodeLueForPACK reads the repack
' material spec and size fields, so GetMaterialDetail must fill them first.
Imports System.Data.SqlClient
Imports System.Math
Imports FenvoRix.Util
Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the cost and sale figures of the panel chosen by CboJobType with one row from a stored
    ''' procedure keyed by order sheet and job number; if no row comes back, the boxes keep their
    ''' old values.
    ''' </summary>
    Private Sub GetSaleDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand

            sqlcomm.CommandType = CommandType.StoredProcedure

            ' Only the codes "1", "2" and "3" have a procedure here; any other selected value just
            ' opens and closes the connection without changing anything.
            If Me.CboJobType.SelectedValue = "1" Then
                sqlcomm.CommandText = "[GET_SLIT_RAW_PROFIT]"
                sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                sqlcomm.Parameters.AddWithValue("@JOB_NO", JobNo)
                Dim dr As SqlDataReader = sqlcomm.ExecuteReader

                If dr.Read = True Then
                    ' Cost columns go straight through CDec, so a NULL cost throws; the exception
                    ' is caught below and any boxes filled before it keep their new values.
                    ' Decimal.Round uses banker's rounding: 12.345 becomes 12.34 and 12.355
                    ' becomes 12.36.
                    Me.Slit_TbxMatCostUnit.Text = Decimal.Round(CDec(dr("COST_UNIT_PRICE")), 2).ToString
                    Me.Slit_TbxMatCostUseWt.Text = dr("USE_WT").ToString
                    Me.Slit_TbxMatCost.Text = Decimal.Round(CDec(dr("COST_PRICE")), 2).ToString

                    ' Sale columns go through Val(ToString) first, so a NULL becomes 0 instead of
                    ' throwing. Val stops at the first character it cannot parse, so a value like
                    ' "1,200" reads as 1.
                    Me.Slit_TbxSalePriceUnit.Text = Decimal.Round(CDec(Val(dr("SELL_UNIT_PRICE").ToString)), 2).ToString
                    Me.Slit_TbxSalePrice.Text = Decimal.Round(CDec(Val(dr("SELL_PRICE").ToString)), 2).ToString
                    ' USE_WT is shown both as the material weight used and as the sale weight, so
                    ' the two boxes always show the same value.
                    Me.Slit_TbxSalePriceQty.Text = dr("USE_PC").ToString
                    Me.Slit_TbxSalePriceWt.Text = dr("USE_WT").ToString
                    Me.Slit_TbxSalePriceRawProfit.Text = Decimal.Round(CDec(Val(dr("RAW_PROFIT").ToString)), 2).ToString
                End If
            ElseIf Me.CboJobType.SelectedValue = "2" Then
                sqlcomm.CommandText = "[GET_CUT_RAW_PROFIT]"
                sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                sqlcomm.Parameters.AddWithValue("@JOB_NO", JobNo)
                Dim dr As SqlDataReader = sqlcomm.ExecuteReader

                If dr.Read = True Then
                    Me.Cut_TbxMatCostUnit.Text = Decimal.Round(CDec(dr("COST_UNIT_PRICE")), 2).ToString
                    Me.Cut_TbxMatCostUseWt.Text = dr("USE_WT").ToString
                    Me.Cut_TbxMatCost.Text = Decimal.Round(CDec(dr("COST_PRICE")), 2).ToString

                    Me.Cut_TbxSalePriceUnit.Text = Decimal.Round(CDec(Val(dr("SELL_UNIT_PRICE").ToString)), 2).ToString
                    Me.Cut_TbxSalePrice.Text = Decimal.Round(CDec(Val(dr("SELL_PRICE").ToString)), 2).ToString
                    Me.Cut_TbxSalePriceQty.Text = dr("USE_PC").ToString
                    Me.Cut_TbxSalePriceWt.Text = dr("USE_WT").ToString
                    Me.Cut_TbxSalePriceRawProfit.Text = Decimal.Round(CDec(Val(dr("RAW_PROFIT").ToString)), 2).ToString
                End If
            ElseIf Me.CboJobType.SelectedValue = "3" Then
                sqlcomm.CommandText = "[GET_REPACK_RAW_PROFIT]"
                sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                sqlcomm.Parameters.AddWithValue("@JOB_NO", JobNo)
                Dim dr As SqlDataReader = sqlcomm.ExecuteReader

                If dr.Read = True Then
                    Me.Pack_TbxMatCostUnit.Text = Decimal.Round(CDec(dr("COST_UNIT_PRICE")), 2).ToString
                    Me.Pack_TbxMatCostUseWt.Text = dr("USE_WT").ToString
                    Me.Pack_TbxMatCost.Text = Decimal.Round(CDec(dr("COST_PRICE")), 2).ToString

                    Me.Pack_TbxSalePriceUnit.Text = Decimal.Round(CDec(Val(dr("SELL_UNIT_PRICE").ToString)), 2).ToString
                    Me.Pack_TbxSalePrice.Text = Decimal.Round(CDec(Val(dr("SELL_PRICE").ToString)), 2).ToString
                    Me.Pack_TbxSalePriceQty.Text = dr("USE_PC").ToString
                    Me.Pack_TbxSalePriceWt.Text = dr("USE_WT").ToString
                    Me.Pack_TbxSalePriceRawProfit.Text = Decimal.Round(CDec(Val(dr("RAW_PROFIT").ToString)), 2).ToString
                End If
            End If

        Catch ex As Exception
            ' Errors, including a failed Open or a missing procedure, are only shown to the user;
            ' the caller cannot tell that nothing was loaded.
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends the open data reader, which is never closed on its
            ' own, so the next method can open sqlconn again.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the order sheet's total material weight in the slitting panel, whatever the current
    ''' job type. ISNULL makes a NULL total show as "0", and no matching row leaves the box
    ''' unchanged.
    ''' </summary>
    Private Sub GetTotalMatWt(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT ISNULL(TOTAL_MAT_WT, 0) TOTAL_MAT_WT " & _
                                  " FROM CS_ORDER_SHEET " & _
                                  " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                  " AND JOB_NO = @JOB_NO "
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcomm.Parameters.AddWithValue("@JOB_NO", JobNo)

            Dim dr As SqlDataReader = sqlcomm.ExecuteReader

            If dr.Read = True Then
                Me.Slit_TbxTotalMatWt.Text = dr("TOTAL_MAT_WT").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Looks up a pallet, coil or pack number in three stock tables in turn (mother coils, then
    ''' finished goods, then temporary material) and copies the first accepted match into the panel
    ''' for JobType. Each lookup runs only while MatNoExist is still False. A row that is found but
    ''' rejected as already used does not set MatNoExist, so the next table is searched too and a
    ''' second message may appear.
    ''' </summary>
    Private Sub GetMaterialDetail(ByVal PalleteNo As String, ByVal JobType As String)

        Dim MatInNo As String = ""
        Dim MatSpec As String = ""
        Dim MatSize As String = ""
        Dim MatAlloy As String = ""
        Dim MatTemper As String = ""
        Dim MatCode As String = ""
        Dim MatRemainQty As Decimal = 0
        Dim MatRemainWt As Decimal = 0
        Dim MatID As String = ""
        Dim MatOD As String = ""
        Dim MatDensity As Decimal = 0
        ' Becomes True only when a row is accepted; it decides whether later tables are searched
        ' and whether the panel is filled or its search box cleared.
        Dim MatNoExist As Boolean = False

        'ค้นจาก MOTHER COIL ก่อน
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' The *= join keeps the coil even when its material has no spec row; ALLOY and TEMPER
            ' then come back as empty text and DENSITY as 0 through Val.
            sqlcomm.CommandText = " select MC.IN_NO, MC.SIZE, M.MAT_SPEC, MS.ALLOY, MS.TEMPER, MS.DENSITY, MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.ID, MC.OD, MC.OUT_FLAG " & _
                                  " from CS_MOTHER_COIL MC, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                  " where MC.MAT_CODE = M.MAT_CODE " & _
                                  "   and M.MAT_SPEC *= MS.MAT_SPEC " & _
                                  "   and MC.MAT_NO = @MAT_NO "
            sqlcomm.Parameters.AddWithValue("@MAT_NO", PalleteNo)

            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            If dr.Read = True Then
                ' The used-material check applies only when no order sheet number is loaded, that
                ' is, while a new sheet is being made. When an existing sheet is open, a coil with
                ' zero remaining weight or OUT_FLAG "*" is still accepted. VB's And evaluates both
                ' sides, but both reads are safe here.
                If Me.TbxORDER_SHEET_NO.Text = "" And (Val(dr("P_REMAIN_WT").ToString) = 0 Or dr("OUT_FLAG").ToString = "*") Then
                    MessageBox.Show("MAT NO นี้ถูกนำไปใช้แล้ว", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MatInNo = dr("IN_NO").ToString
                    MatSpec = dr("MAT_SPEC").ToString
                    MatSize = dr("SIZE").ToString
                    MatAlloy = dr("ALLOY").ToString
                    MatTemper = dr("TEMPER").ToString
                    MatRemainQty = Val(dr("P_REMAIN_QTY").ToString)
                    MatRemainWt = Val(dr("P_REMAIN_WT").ToString)
                    MatID = dr("ID").ToString
                    MatOD = dr("OD").ToString
                    MatDensity = Val(dr("DENSITY").ToString)

                    MatNoExist = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        'ค้นจาก Finish Good ต่อ
        If MatNoExist = False Then
            ' Finished goods are matched on PACK_NO rather than MAT_NO, and they use a plain join,
            ' so a pack whose material has no spec row is not found.
            Try
                sqlconn.Open()

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = " select FG.IN_NO, FG.SIZE, M.MAT_SPEC, MS.ALLOY, MS.TEMPER, MS.DENSITY, FG.P_REMAIN_QTY, FG.P_REMAIN_WT, FG.ID, FG.OD, FG.OUT_NO " & _
                                      " from CS_FINISH_GOODS FG, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                      " where FG.MAT_CODE = M.MAT_CODE " & _
                                      "   and M.MAT_SPEC = MS.MAT_SPEC " & _
                                      "   and FG.PACK_NO = @PACK_NO "
                sqlcomm.Parameters.AddWithValue("@PACK_NO", PalleteNo)

                Dim dr As SqlDataReader = sqlcomm.ExecuteReader
                If dr.Read = True Then
                    ' A finished good counts as used when any OUT_NO is set, not only when its
                    ' remaining weight is zero.
                    If Me.TbxORDER_SHEET_NO.Text = "" And (Val(dr("P_REMAIN_WT").ToString) = 0 Or dr("OUT_NO").ToString <> "") Then
                        MessageBox.Show("FINISH GOODS นี้ถูกนำไปใช้แล้ว", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        MatInNo = dr("IN_NO").ToString
                        MatSpec = dr("MAT_SPEC").ToString
                        MatSize = dr("SIZE").ToString
                        MatAlloy = dr("ALLOY").ToString
                        MatTemper = dr("TEMPER").ToString
                        MatRemainQty = Val(dr("P_REMAIN_QTY").ToString)
                        MatRemainWt = Val(dr("P_REMAIN_WT").ToString)
                        MatID = dr("ID").ToString
                        MatOD = dr("OD").ToString
                        MatDensity = Val(dr("DENSITY").ToString)

                        MatNoExist = True
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        If MatNoExist = False Then
            Try
                sqlconn.Open()

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                ' MAT_SIZE is aliased to SIZE so the field-copy code below matches the other two
                ' queries.
                sqlcomm.CommandText = " select TM.IN_NO, TM.MAT_SIZE SIZE, TM.MAT_SPEC, MS.ALLOY, MS.TEMPER, MS.DENSITY, TM.P_REMAIN_QTY, TM.P_REMAIN_WT, TM.ID, TM.OD " & _
                                      " from CS_TEMP_MATERIAL TM, CS_MATERIAL_SPEC MS " & _
                                      " where TM.MAT_SPEC = MS.MAT_SPEC " & _
                                      "   and TM.TEMP_MAT_NO = @TEMP_MAT_NO "
                sqlcomm.Parameters.AddWithValue("@TEMP_MAT_NO", PalleteNo)

                Dim dr As SqlDataReader = sqlcomm.ExecuteReader
                If dr.Read = True Then
                    ' Temporary material has no out flag or out number, so only a zero remaining
                    ' weight marks it as used.
                    If Me.TbxORDER_SHEET_NO.Text = "" And Val(dr("P_REMAIN_WT").ToString) = 0 Then
                        MessageBox.Show("MAT NO นี้ถูกนำไปใช้แล้ว", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        MatInNo = dr("IN_NO").ToString
                        MatSpec = dr("MAT_SPEC").ToString
                        MatSize = dr("SIZE").ToString
                        MatAlloy = dr("ALLOY").ToString
                        MatTemper = dr("TEMPER").ToString
                        MatRemainQty = Val(dr("P_REMAIN_QTY").ToString)
                        MatRemainWt = Val(dr("P_REMAIN_WT").ToString)
                        MatID = dr("ID").ToString
                        MatOD = dr("OD").ToString
                        MatDensity = Val(dr("DENSITY").ToString)

                        MatNoExist = True
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        'Fill Material Detail

        If JobType = "1" And MatNoExist = True Then
            ' Remaining quantity and weight go to EditValue as Decimal, not Text, so the editors
            ' get numbers. Codes "3" and "4" do not show ID or OD.
            Me.Slit_TbxPONo.Text = MatInNo
            Me.Slit_TbxMatSpec.Text = MatSpec
            Me.Slit_TbxMatSize.Text = MatSize
            Me.Slit_TbxMatAlloy.Text = MatAlloy
            Me.Slit_TbxMatTemper.Text = MatTemper
            Me.Slit_TbxMatRemainQty.EditValue = MatRemainQty
            Me.Slit_TbxMatRemainWt.EditValue = MatRemainWt
            Me.Slit_TbxMatID.Text = MatID
            Me.Slit_TbxMatOD.Text = MatOD

        ElseIf JobType = "1" And MatNoExist = False Then
            ' When nothing was accepted, clearing the search box makes the user enter the number
            ' again. Code "4" has no such branch, so a failed delivery-only lookup leaves its
            ' fields as they were.
            Me.Slit_TbxPalleteNoSearch.Text = ""

        ElseIf JobType = "2" And MatNoExist = True Then
            Me.Cut_TbxPoNo.Text = MatInNo
            Me.Cut_TbxMatSpec.Text = MatSpec
            Me.Cut_TbxMatSize.Text = MatSize
            Me.Cut_TbxMatAlloy.Text = MatAlloy
            Me.Cut_TbxMatTemper.Text = MatTemper
            Me.Cut_TbxMatRemainQty.EditValue = MatRemainQty
            Me.Cut_TbxMatRemainWt.EditValue = MatRemainWt
            Me.Cut_TbxMatID.Text = MatID
            Me.Cut_TbxMatOD.Text = MatOD

        ElseIf JobType = "2" And MatNoExist = False Then
            Me.Cut_TbxPalleteNo.Text = ""

        ElseIf JobType = "3" And MatNoExist = True Then
            Me.Pack_TbxPoNo.Text = MatInNo
            Me.Pack_TbxMatSpec.Text = MatSpec
            Me.Pack_TbxMatSize.Text = MatSize
            Me.Pack_TbxMatAlloy.Text = MatAlloy
            Me.Pack_TbxMatTemper.Text = MatTemper
            Me.Pack_TbxMatRemainQty.EditValue = MatRemainQty
            Me.Pack_TbxMatRemainWt.EditValue = MatRemainWt

        ElseIf JobType = "3" And MatNoExist = False Then
            Me.Pack_TbxPalleteNo.Text = ""

        ElseIf JobType = "4" And MatNoExist = True Then
            Me.DeliOnly_TbxPurchaseNo.Text = MatInNo
            Me.DeliOnly_TbxMatSpec.Text = MatSpec
            Me.DeliOnly_TbxSize.Text = MatSize
            Me.DeliOnly_TbxAlloy.Text = MatAlloy
            Me.DeliOnly_TbxTamper.Text = MatTemper
            Me.DeliOnly_TbxRemainQty.EditValue = MatRemainQty
            Me.DeliOnly_TbxRemainWt.EditValue = MatRemainWt

        ElseIf JobType = "6" And MatNoExist = True Then
            Me.Reroll_TbxPoNo.Text = MatInNo
            Me.Reroll_TbxMatSpec.Text = MatSpec
            Me.Reroll_TbxMatSize.Text = MatSize
            Me.Reroll_TbxMatAlloy.Text = MatAlloy
            Me.Reroll_TbxMatTemper.Text = MatTemper
            Me.Reroll_TbxMatRemainQty.EditValue = MatRemainQty
            Me.Reroll_TbxMatRemainWt.EditValue = MatRemainWt
            Me.Reroll_TbxMatID.Text = MatID
            Me.Reroll_TbxMatOD.Text = MatOD

        ElseIf JobType = "6" And MatNoExist = False Then
            Me.Reroll_TbxPalleteNo.Text = ""

        End If

        ' Set even when no material was found, in which case the stored density is reset to 0.
        Me.MatDensity = MatDensity
    End Sub
    ''' <summary>
    ''' Returns True when the part code exists on the customer PO shown in the repack PO combo box,
    ''' whatever JobType is. Only JobType "3" also fills the repack item fields, so other callers
    ''' get just the True or False answer.
    ''' </summary>
    Private Function GetPartCodeDetail(ByVal PartCode As String, ByVal JobType As String) As Boolean
        Dim PartCodeExist As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Both *= joins keep the PO item when its part code or spec row is missing; the spool,
            ' size-limit, alloy and temper boxes then show empty text.
            sqlcomm.CommandText = " select CPI.CUST_PO_NO, CPI.ITEM, CPI.MAT_SPEC, CPI.SIZE, CPI.UNIT_PRICE, CPI.UNIT_PRICE_TYPE, MS.ALLOY, MS.TEMPER " & _
                                  " 	,P.SPOOL, P.MAX_WT, P.MIN_ID, P.MAX_ID, P.MIN_OD, P.MAX_OD, P.LIMIT_WIDTH, P.LIMIT_THICK " & _
                                  " from CS_CUST_PO_ITEM CPI, CS_PART_CODE P, CS_MATERIAL_SPEC MS " & _
                                  " where CPI.PART_CODE *= P.PART_CODE " & _
                                  "   and CPI.MAT_SPEC *= MS.MAT_SPEC " & _
                                  "   and CPI.PART_CODE = @PART_CODE " & _
                                  "   and CPI.CUST_PO_NO = @CUST_PO_NO "
            sqlcomm.Parameters.AddWithValue("@PART_CODE", PartCode)
            ' The PO number always comes from the repack combo box, so that box must hold the
            ' intended PO before this is called for any job type.
            sqlcomm.Parameters.AddWithValue("@CUST_PO_NO", Me.Pack_CboCustPoNo.Text.Trim)

            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            If dr.Read = True Then
                If JobType = "3" Then
                    Me.Pack_TbxItemSize.Text = dr("SIZE").ToString
                    Me.Pack_TbxItemSpec.Text = dr("MAT_SPEC").ToString
                    Me.Pack_TbxItemAlloy.Text = dr("ALLOY").ToString
                    Me.Pack_TbxItemTemper.Text = dr("TEMPER").ToString
                    Me.Pack_TbxItemSpool.Text = dr("SPOOL").ToString
                    Me.Pack_TbxItemMaxWt.Text = dr("MAX_WT").ToString
                    Me.Pack_TbxItemMinID.Text = dr("MIN_ID").ToString
                    Me.Pack_TbxItemMaxID.Text = dr("MAX_ID").ToString
                    Me.Pack_TbxItemMinOD.Text = dr("MIN_OD").ToString
                    Me.Pack_TbxItemMaxOD.Text = dr("MAX_OD").ToString
                    Me.Pack_TbxItemT.Text = dr("LIMIT_THICK").ToString
                    Me.Pack_TbxItemW.Text = dr("LIMIT_WIDTH").ToString

                    Me.Pack_LblUnitPriceType.Text = "Sale Price @ " & dr("UNIT_PRICE_TYPE").ToString
                    ' UNIT_PRICE is assigned as the raw column value, so a NULL price reaches the
                    ' editor as DBNull, not 0.
                    Me.Pack_TbxUnitPrice.EditValue = dr("UNIT_PRICE")
                End If
                PartCodeExist = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return PartCodeExist
    End Function

    ''' <summary>
    ''' Returns the largest numeric value in a column, for example 3 for items 1, 3 and 2. The
    ''' result starts at 0, so an empty table, or a column of only negative or non-numeric values,
    ''' gives 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As System.Data.DataTable, ByVal ItemColName As String) As Integer
        Dim T As Integer = 0
        For Each row As DataRow In DT.Rows
            ' Val returns a Double, which is then stored in an Integer, so a fractional item value
            ' is rounded.
            If T < Val(row(ItemColName)) Then T = Val(row(ItemColName))
        Next
        Return T
    End Function

    ''' <summary>
    ''' Renumbers the item column 1, 2, 3 ... in the table's current row order, so after a delete,
    ''' items 1, 3, 4 become 1, 2, 3. Rows are read in their stored order, so any sorting must
    ''' happen before this call.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As System.Data.DataTable, ByVal ItemColName As String)
        For T As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(T).Item(ItemColName) = T + 1
        Next
    End Sub

    ''' <summary>
    ''' Adds up a column as Decimal. ToString turns DBNull into empty text, which Val reads as 0, so
    ''' NULL cells add nothing, and an empty table gives 0.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As System.Data.DataTable, ByVal ItemColName As String) As Decimal
        Dim T As Decimal = 0D
        For Each row As DataRow In DT.Rows
            T = T + Val(row(ItemColName).ToString)
        Next
        Return T
    End Function

    ''' <summary>
    ''' Rebuilds a combo box's list from the customer PO numbers already loaded into
    ''' DataTable_CustPoNo, so that table must be filled first.
    ''' </summary>
    Private Sub GenCustPoNoCbo(ByVal CustPoNoCbo As DevExpress.XtraEditors.ComboBoxEdit)
        ' Clearing first keeps repeated calls from adding the same PO numbers again.
        CustPoNoCbo.Properties.Items.Clear()
        For Each row As DataRow In DataTable_CustPoNo.Rows
            CustPoNoCbo.Properties.Items.Add(row("CUST_PO_NO"))
        Next
    End Sub

    ''' <summary>
    ''' Binds a lookup editor to the items of one customer PO, joined to their part codes. Items
    ''' whose part code has no CS_PART_CODE row are left out. Only the PO number filters the rows,
    ''' because the spec condition sits after "--" and SQL Server treats it as a comment.
    ''' </summary>
    Private Sub GenPartCodeLue(ByVal CustPONo As String, ByVal ItemLue As DevExpress.XtraEditors.LookUpEdit)
        Try
            Dim da As New SqlDataAdapter
            ' Open is not called here: SqlDataAdapter.Fill opens a closed connection itself and
            ' closes it again afterwards.
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select CS.ITEM, CS.PART_CODE, CS.MAT_SPEC, CS.SIZE, P.LAST_ID, P.PART_NO, P.SPOOL " & _
                                           " from CS_CUST_PO_ITEM CS, CS_PART_CODE P " & _
                                           " WHERE(CS.PART_CODE = P.PART_CODE) " & _
                                           " AND CUST_PO_NO = @CUST_PO_NO --AND MAT_SPEC = @SPEC"
            da.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
            da.SelectCommand.Parameters.AddWithValue("@SPEC", Me.Pack_TbxMatSpec.Text.Trim)
            Dim DT As New DataTable
            da.Fill(DT)

            ' A new DataTable replaces the data source on each call, so the list reflects the
            ' latest PO chosen.
            ItemLue.Properties.DataSource = DT
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same lookup as GenPartCodeLue but narrowed to the repack material. It reads spec and size
    ''' from the repack material fields, so GetMaterialDetail must have filled them for job type "3"
    ''' first; empty fields match no items.
    ''' </summary>
    Private Sub GenPartCodeLueForPACK(ByVal CustPONo As String, ByVal ItemLue As DevExpress.XtraEditors.LookUpEdit)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The part's LAST_SIZE and the material size go through the same database function
            ' UTIL_GETSIZE_T, so they are compared by that function's result, not by their raw
            ' text.
            da.SelectCommand.CommandText = " select CS.ITEM, CS.PART_CODE, CS.MAT_SPEC, CS.SIZE, P.LAST_ID, P.PART_NO, P.SPOOL " & _
                                           " from CS_CUST_PO_ITEM CS, CS_PART_CODE P " & _
                                           " WHERE(CS.PART_CODE = P.PART_CODE) " & _
                                           " AND CUST_PO_NO = @CUST_PO_NO AND MAT_SPEC = @SPEC AND DBO.UTIL_GETSIZE_T(P.LAST_SIZE) = DBO.UTIL_GETSIZE_T(@SIZE) "
            da.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
            da.SelectCommand.Parameters.AddWithValue("@SPEC", Me.Pack_TbxMatSpec.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@SIZE", Me.Pack_TbxMatSize.Text.Trim)
            Dim DT As New DataTable
            da.Fill(DT)

            ' If Fill fails, the message is shown and the editor keeps its previous data source.
            ItemLue.Properties.DataSource = DT
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
