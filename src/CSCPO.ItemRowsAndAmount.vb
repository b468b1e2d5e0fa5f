' Maintains the item lines of a customer P/O form and loads an existing P/O from SQL Server. Item
' rows live in DataTable1, which backs GridView1, and the editor controls are copied into it on
' add or update. Focusing a grid row copies that row back into the editors, and BtnUpdateRow is
' shown only while a row is loaded that way. The unit price type combo maps index 0, 1 and any
' other index to KGS, PCS and LOT in both directions, and it decides how CalAmount derives AMOUNT.
' The shared sqlconn is opened and closed inside each database step.
Imports System.Data.SqlClient
Imports System.Globalization

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class CSCPO
    Inherits System.Windows.Forms.Form

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click

        If RowValidated() = True Then

            ' The delivery date must fall between one month before today and six months after it.
            ' For example, if today is 15/3, the allowed dates run from 15/2 to 15/9 inclusive.
            Dim DDTime As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(GtbxDeliveryDate.Text), New System.Globalization.CultureInfo("en-US"))

            Dim TodayMonth As Integer = DateTime.Today.Month.ToString
            Dim TodayYear As Integer = DateTime.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
            Dim TodayDay As Integer = DateTime.Today.Day.ToString

            ' Today's date is rebuilt as day/month/year text so it goes through the same
            ' DateFunction.ThDate2DBDate conversion and en-US parse as the typed delivery date,
            ' which keeps both values comparable.
            Dim dateStr As String = TodayDay & "/" & TodayMonth & "/" & TodayYear

            Dim DateNow As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(dateStr), New System.Globalization.CultureInfo("en-US"))

            Dim addDate As DateTime = DateNow.AddMonths(-1)
            Dim addDateAfter As DateTime = DateNow.AddMonths(6)

            ' Both rejections leave the whole sub, so the part number update below is skipped as
            ' well.
            If Date.Compare(DDTime, addDate) = -1 Then
                MessageBox.Show("กรอก delivery date ย้อนหลังได้ไม่เกิน 1 เดือน")
                Exit Sub
            ElseIf Date.Compare(DDTime, addDateAfter) = 1 Then
                MessageBox.Show("กรอก delivery date ล่วงหน้าได้ไม่เกิน 6 เดือน")
                Exit Sub
            End If

            Try
                Dim dRow As DataRow = DataTable1.NewRow

                ' The new line number is one more than the value FindMaxItem returns for the ITEM
                ' column. If anything in this block throws, only the message is shown and no row
                ' is added.
                dRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                dRow("MAT_CODE") = GTbxMatCode.Text.Trim
                dRow("THICK") = GTbxThick.Text.Trim
                dRow("MAT_SPEC") = GTbxSpec.Text.Trim
                dRow("SIZE") = GTbxSize.Text.Trim

                dRow("PART_CODE") = GTbxPartCode.EditValue         '**** Gpart code
                dRow("PART_NO") = GTbxPartNo.Text.Trim

                dRow("QTY") = GTbxQty.Text.Trim
                dRow("WT") = GTbxWt.Text.Trim
                dRow("UNIT_PRICE") = GTbxUnitPrice.Text.Trim
                dRow("AMOUNT") = GTbxAmount.Text.Trim

                dRow("DELIVERY_DATE") = GtbxDeliveryDate.Text.Trim

                ' Index 0 is KGS and index 1 is PCS. Any other index, including -1 when nothing is
                ' selected, is stored as LOT.
                If GCboUnitPrice.SelectedIndex = 0 Then
                    dRow("UNIT_PRICE_TYPE") = "KGS"
                ElseIf GCboUnitPrice.SelectedIndex = 1 Then
                    dRow("UNIT_PRICE_TYPE") = "PCS"
                Else
                    dRow("UNIT_PRICE_TYPE") = "LOT"
                End If

                DataTable1.Rows.Add(dRow)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Runs even when RowValidated returns False or the row add failed. It writes the edited
        ' part number back to CS_PART_CODE whenever it differs from the PART_NO column of the
        ' selected part code lookup row.
        If GTbxPartCode.GetColumnValue("PART_NO") IsNot Nothing AndAlso GTbxPartNo.Text.Trim <> GTbxPartCode.GetColumnValue("PART_NO").ToString Then

            Try
                sqlconn.Open()

                Dim com As SqlCommand = sqlconn.CreateCommand
                com.Connection = sqlconn

                com.CommandText = " UPDATE CS_PART_CODE " & _
                           " SET PART_NO = @part_no " & _
                           " WHERE PART_CODE = @part_code "

                com.Parameters.AddWithValue("@part_code", GTbxPartCode.EditValue)
                com.Parameters.AddWithValue("@part_no", GTbxPartNo.Text.Trim)

                com.ExecuteNonQuery()

                ' Leaving the Try still runs Finally, so the connection is closed on both the
                ' success and the error paths.
                Exit Try

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If

    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' Without a focused row there is nothing to delete.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        Else
            ' Grid row handles are mapped to DataTable1 indexes because sorting or grouping in the
            ' view can make them differ.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from the table at once instead of leaving it
            ' in the Deleted state, so RearrangeItem then works only on the remaining rows.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")

            ' The focused row has changed, so any row loaded into the editors is no longer the one
            ' an update would target.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Editors are filled only while the grid itself has focus. Handling Click as well as
        ' FocusedRowChanged reloads a row that is clicked again after being edited, when no focus
        ' change occurs.
        If GridControl1.IsFocused = True Then
            If DataTable1.Rows.Count > 0 Then
                ' A DBNull cell becomes an empty string through ToString.
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxThick.Text = GridView1.GetFocusedRowCellValue("THICK").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCode.EditValue = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxPartNo.Text = GridView1.GetFocusedRowCellValue("PART_NO").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxUnitPrice.Text = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString
                GTbxAmount.Text = GridView1.GetFocusedRowCellValue("AMOUNT").ToString

                GtbxDeliveryDate.Text = GridView1.GetFocusedRowCellValue("DELIVERY_DATE").ToString

                ' Changing the combo index here can raise SelectedIndexChanged, which reruns
                ' CalAmount and replaces the loaded AMOUNT for KGS and PCS rows.
                If GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "KGS" Then
                    GCboUnitPrice.SelectedIndex = 0
                ElseIf GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "PCS" Then
                    GCboUnitPrice.SelectedIndex = 1
                Else
                    GCboUnitPrice.SelectedIndex = 2
                End If

                ' The dependent combos are rebuilt in chain order. Each call uses the spec,
                ' thickness, material code and size just copied from the row.
                GenThickCbo(GTbxSpec.Text.Trim)
                GenMatCodeCbo(GTbxSpec.Text.Trim, GTbxThick.Text.Trim)
                GenSizeCbo(GTbxMatCode.Text.Trim)
                GenPartCodeCbo(GTbxMatCode.Text.Trim, GTbxSize.Text.Trim)

                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Mirrors GridView1_Click for focus moves made with the keyboard or by navigation inside
        ' the grid.
        If GridControl1.IsFocused = True Then
            If Not (e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then

                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxThick.Text = GridView1.GetFocusedRowCellValue("THICK").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCode.EditValue = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxPartNo.Text = GridView1.GetFocusedRowCellValue("PART_NO").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxUnitPrice.Text = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString
                GTbxAmount.Text = GridView1.GetFocusedRowCellValue("AMOUNT").ToString

                GtbxDeliveryDate.Text = GridView1.GetFocusedRowCellValue("DELIVERY_DATE").ToString

                If GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "KGS" Then
                    GCboUnitPrice.SelectedIndex = 0
                ElseIf GridView1.GetFocusedRowCellValue("UNIT_PRICE_TYPE").ToString = "PCS" Then
                    GCboUnitPrice.SelectedIndex = 1
                Else
                    GCboUnitPrice.SelectedIndex = 2
                End If

                GenThickCbo(GTbxSpec.Text.Trim)
                GenMatCodeCbo(GTbxSpec.Text.Trim, GTbxThick.Text.Trim)
                GenSizeCbo(GTbxMatCode.Text.Trim)
                GenPartCodeCbo(GTbxMatCode.Text.Trim, GTbxSize.Text.Trim)

                BtnUpdateRow.Visible = True
            Else
                ' An invalid handle means no row is focused, so there is nothing to update.
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click

        If RowValidated() = True Then
            If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Exit Sub
            Else

                ' Blank editors are stored as DBNull rather than empty strings. PART_CODE becomes
                ' DBNull only when the lookup has no value at all.
                With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    !MAT_SPEC = IIf(GTbxSpec.Text.Trim = "", DBNull.Value, GTbxSpec.Text.Trim)
                    !THICK = IIf(GTbxThick.Text.Trim = "", DBNull.Value, GTbxThick.Text.Trim)
                    !MAT_CODE = IIf(GTbxMatCode.Text.Trim = "", DBNull.Value, GTbxMatCode.Text.Trim)
                    !SIZE = IIf(GTbxSize.Text.Trim = "", DBNull.Value, GTbxSize.Text.Trim)

                    !PART_CODE = IIf(GTbxPartCode.EditValue Is Nothing, DBNull.Value, GTbxPartCode.EditValue)         '**** Gpart code 
                    !PART_NO = IIf(GTbxPartNo.Text.Trim = "", DBNull.Value, GTbxPartNo.Text.Trim)

                    !QTY = IIf(GTbxQty.Text.Trim = "", DBNull.Value, GTbxQty.Text.Trim)
                    !WT = IIf(GTbxWt.Text.Trim = "", DBNull.Value, GTbxWt.Text.Trim)
                    !UNIT_PRICE = IIf(GTbxUnitPrice.Text.Trim = "", DBNull.Value, GTbxUnitPrice.Text.Trim)
                    !AMOUNT = IIf(GTbxAmount.Text.Trim = "", DBNull.Value, GTbxAmount.Text.Trim)
                    !DELIVERY_DATE = IIf(GtbxDeliveryDate.Text.Trim = "", DBNull.Value, GtbxDeliveryDate.Text.Trim)

                    ' Uses the same index-to-type mapping as BtnAdd_Click, so a row keeps the type
                    ' the combo showed.
                    If GCboUnitPrice.SelectedIndex = 0 Then
                        !UNIT_PRICE_TYPE = "KGS"
                    ElseIf GCboUnitPrice.SelectedIndex = 1 Then
                        !UNIT_PRICE_TYPE = "PCS"
                    Else
                        !UNIT_PRICE_TYPE = "LOT"
                    End If

                End With

                ' Hidden until another row is loaded into the editors.
                BtnUpdateRow.Visible = False

            End If
        End If
    End Sub

#Region "   Calculate Amount    "

    ''' <summary>
    ''' Val turns non-numeric or blank text into 0. KGS multiplies weight by unit price without
    ''' rounding, for example 12.5 × 40.125 = 501.5625. PCS multiplies quantity by unit price and
    ''' rounds to 2 places, for example 4 × 2.499 = 9.996, which rounds to 10.00. For LOT or no
    ''' selection, AMOUNT is left as typed.
    ''' </summary>
    Private Sub CalAmount()

        Dim Amount As Decimal = 0

        If GCboUnitPrice.SelectedIndex = 0 Then
            Amount = CDec(Val(GTbxWt.EditValue) * Val(GTbxUnitPrice.EditValue))
            GTbxAmount.EditValue = Amount

        ElseIf GCboUnitPrice.SelectedIndex = 1 Then
            Amount = CDec(Val(GTbxQty.EditValue) * Val(GTbxUnitPrice.EditValue))
            GTbxAmount.EditValue = Decimal.Round(Amount, 2)
        End If
    End Sub

    Private Sub GCboUnitPrice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GCboUnitPrice.SelectedIndexChanged
        ' AMOUNT is derived for KGS and PCS, so it is locked for them. It can be typed only for
        ' LOT or when nothing is selected.
        If GCboUnitPrice.SelectedIndex = 0 Or GCboUnitPrice.SelectedIndex = 1 Then
            GTbxAmount.Enabled = False
        Else
            GTbxAmount.Enabled = True
        End If

        CalAmount()
    End Sub

    ''' <summary>
    ''' Each input that CalAmount reads recalculates the amount as soon as it changes.
    ''' </summary>
    Private Sub GTbxQty_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTbxQty.EditValueChanged
        CalAmount()
    End Sub


    Private Sub GTbxWt_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTbxWt.EditValueChanged
        CalAmount()
    End Sub

    Private Sub GTbxUnitPrice_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTbxUnitPrice.EditValueChanged
        CalAmount()
    End Sub

#End Region


    Private Sub TbxCUST_PO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCUST_PO_NO.Leave

        ' ClearControl runs before any check, so the form is reset even when the P/O number is
        ' blank or is not found.
        ClearControl()
        If TbxCUST_PO_NO.Text.Trim = "" Then
            Exit Sub
        End If

        ' Set only when an active P/O header was found, and it gates the item load below.
        Dim sqlRead As Boolean = False

        Try
            sqlconn.Open()

            Dim com As SqlCommand = sqlconn.CreateCommand
            ' The *= join is an old-style left outer join, so a P/O whose customer code has no
            ' CS_CUSTOMER row still loads with empty customer fields. ORDER_DATE is converted with
            ' style 103 into dd/mm/yyyy text.
            com.CommandText = " select CP.CUST_PO_NO, CP.CUST_REF_NO, CP.QUOTATION_NO, CP.CUST_CODE " & _
                          " " & vbTab & ", C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT " & _
                          " " & vbTab & ", convert(varchar(30),CP.ORDER_DATE,103) ORDER_DATE " & _
                          " " & vbTab & ", CP.PLACE_DELEVERY, CP.CANCEL_FLAG, CP.USER_ID, CP.UPDATE_TIME " & _
                          " from CS_CUST_PO CP, CS_CUSTOMER C " & _
                          " where CP.CUST_CODE *= C.CUST_CODE " & _
                          "   and CP.CUST_PO_NO = @CUST_PO_NO "
            com.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text.Trim)

            Dim dr As SqlDataReader = com.ExecuteReader
            If dr.Read = True Then

                ' A CANCEL_FLAG of "*" marks a cancelled P/O. Exit Sub here still runs Finally,
                ' and because sqlRead stays False, no items are loaded.
                If dr("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [Cust P/O No.] was Cancelled.")
                    TbxCUST_PO_NO.Focus()
                    Exit Sub
                Else

                    TbxCUST_PO_NO.Text = dr("CUST_PO_NO").ToString
                    TbxCustPoRefNo.Text = dr("CUST_REF_NO").ToString
                    TbxQuotationNo.Text = dr("QUOTATION_NO").ToString
                    TbxOrderDate.Text = dr("ORDER_DATE").ToString
                    TbxCustCode.Text = dr("CUST_CODE").ToString
                    TbxCustName.Text = dr("CUST_NAME").ToString
                    TbxAddress1.Text = dr("ADDRESS1").ToString
                    TbxAddress2.Text = dr("ADDRESS2").ToString
                    TbxPaymentTerm.Text = dr("CREDIT").ToString
                    TbxDeliveryPlace.Text = dr("PLACE_DELEVERY").ToString

                    BtnCancel.Enabled = True

                    sqlRead = True
                End If
            Else
                MsgBox("This [Cust P/O No.] not Found.")
                TbxCUST_PO_NO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' SqlDataAdapter.Fill opens and closes the closed sqlconn by itself. Fill appends to the
        ' rows already in DataTable1.
        If sqlRead = True Then
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' DELIVERY_DATE uses style 103 so the loaded text matches the dd/mm/yyyy form that
                ' the add check parses.
                da.SelectCommand.CommandText = " select ITEM, MAT_SPEC, THICK, MAT_CODE, SIZE, PART_CODE, PART_NO" & _
                        ", QTY, WT, UNIT_PRICE, AMOUNT, CONVERT(VARCHAR(30),DELIVERY_DATE,103) DELIVERY_DATE, UNIT_PRICE_TYPE " & _
                        "from CS_CUST_PO_ITEM where CUST_PO_NO = @CUST_PO_NO "
                da.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text)
                da.Fill(DataTable1)

                RearrangeItem(DataTable1, "ITEM")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

End Class
