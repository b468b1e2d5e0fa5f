' Drives a sales order entry form. Leaving the customer P/O box looks the P/O up, then loads its
' part codes and its stored order lines into DataTable1, the grid's source. Each line is edited in
' the editors below the grid, where leaving a field runs the next lookup in a chain (part code
' fills spec and size, P/O fills lots, lot fills coils, coil fills unit price), and CalMatCost
' recomputes cost and profit. Add, update and delete change only DataTable1; nothing reaches the
' database until Save replaces all of the P/O's lines at once. Every query shares the one sqlconn,
' opened and closed around each query, either explicitly or by the adapter during Fill.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraGrid

Partial Public Class CSSOS
    Inherits Form

    ''' <summary>
    ''' Material cost is weight times scrap ratio times unit price, and raw profit is sell price
    ''' minus that cost. For example, weight 100, ratio 1.05 and price 80 give a cost of 8400, and a
    ''' sell price of 9000 then gives a raw profit of 600. Val yields 0 for an empty weight text,
    ''' which makes the cost 0.
    ''' </summary>
    Private Sub CalMatCost()
        Dim MatCost As Decimal = (Val(TbxWt.Text.Trim()) * Val(SpnScrapRatio.EditValue) * Val(TbxUnitPrice.EditValue))
        TbxMatCost.EditValue = MatCost
        TbxRawProfit.EditValue = Val(TbxSellPrice.EditValue) - Convert.ToDouble(MatCost)
    End Sub

    ''' <summary>
    ''' Save needs only a customer P/O number, since that number is the key under which all the
    ''' grid's lines are written.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxCUST_PO_NO.Text.Trim() = "" Then
            MsgBox("Please Fill [Cust P/O No.] before Add.")
            TbxCUST_PO_NO.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Fills the part code drop-down with the distinct part codes on the given customer P/O's
    ''' items. The list is cleared before reading, so an empty result or a failed read leaves it
    ''' empty or partly filled rather than holding the previous P/O's codes.
    ''' </summary>
    Private Sub GenPartCodeCbo(ByVal CustPONo As String)
        Try
            sqlconn.Open()
            Dim sqlcmd1 As SqlCommand = sqlconn.CreateCommand()
            sqlcmd1.CommandText = "select distinct PART_CODE from CS_CUST_PO_ITEM where CUST_PO_NO = @CUST_PO_NO"
            sqlcmd1.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
            Dim sqlread As SqlDataReader = sqlcmd1.ExecuteReader()
            CboPartCode.Properties.Items.Clear()
            Do While sqlread.Read()
                CboPartCode.Properties.Items.Add(sqlread("PART_CODE").ToString())
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the part's size, spec, alloy, temper, spool and weight and diameter limits into the
    ''' read-only boxes, returning True only when the part exists. The *= outer join keeps a part
    ''' that has no material row, in which case the material columns come back as DBNull and show as
    ''' empty text. When no part matches, the boxes keep whatever they held before.
    ''' </summary>
    Private Function GetPartCodeDetail(ByVal PartCode As String) As Boolean
        GetPartCodeDetail = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand()
            sqlcmd.CommandText = " select P.PART_CODE, M.MAT_SPEC, M.ALLOY, M.TEMPER, P.LAST_SIZE " & _
            " " & vbTab & ",P.SPOOL, P.MAX_WT, P.MIN_ID, P.MAX_ID, P.MIN_OD, P.MAX_OD " & _
            " from CS_PART_CODE P, CS_MATERIAL M " & _
            " where P.MAT_CODE *= M.MAT_CODE   " & _
            " and P.PART_CODE = @PART_CODE "
            sqlcmd.Parameters.AddWithValue("@PART_CODE", PartCode)
            Dim sqlread As SqlDataReader = sqlcmd.ExecuteReader()
            ' RowValidated later compares TbxSpec and TbxSize, set here, against the chosen lot's
            ' SPEC and SIZE, so this lookup must have run for the current part before a line is
            ' added or updated.
            If sqlread.Read() Then
                TbxSize.Text = sqlread("LAST_SIZE").ToString()
                TbxSpec.Text = sqlread("MAT_SPEC").ToString()
                TbxAlloy.Text = sqlread("ALLOY").ToString()
                TbxTemper.Text = sqlread("TEMPER").ToString()
                TbxSpool.Text = sqlread("SPOOL").ToString()
                TbxMaxWt.Text = sqlread("MAX_WT").ToString()
                TbxMinID.Text = sqlread("MIN_ID").ToString()
                TbxMaxID.Text = sqlread("MAX_ID").ToString()
                TbxMinOD.Text = sqlread("MIN_OD").ToString()
                TbxMaxOD.Text = sqlread("MAX_OD").ToString()
                GetPartCodeDetail = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Binds the lot lookup to the material P/O's items that are not cancelled; a new DataTable
    ''' replaces the old source on each call. Fill opens and closes the closed connection itself,
    ''' which is why there is no Open or Finally here.
    ''' </summary>
    Private Sub GenLotNoLue(ByVal PONo As String)
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand()
            da.SelectCommand.CommandText = " select PO_NO, ITEM, SPEC, SIZE " & _
            " from CS_PO_ITEM where PO_NO = @PO_NO and CANCEL_FLAG is null "
            da.SelectCommand.Parameters.AddWithValue("@PO_NO", PONo)
            Dim dt As New DataTable
            da.Fill(dt)
            ' The SPEC and SIZE columns in this source are what RowValidated reads back through
            ' GetDataSourceRowByDisplayValue.
            LueLotNo.Properties.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Lists the mother coils whose IN_NO equals the material P/O and whose LOT_NO equals the
    ''' chosen lot, clearing the drop-down first just as GenPartCodeCbo does.
    ''' </summary>
    Private Sub GenMatNoCbo(ByVal PONo As String, ByVal LotNo As String)
        Try
            sqlconn.Open()
            Dim sqlcmd1 As SqlCommand = sqlconn.CreateCommand()
            sqlcmd1.CommandText = "select MAT_NO from CS_MOTHER_COIL where IN_NO = @PO_NO and LOT_NO = @LOT_NO"
            sqlcmd1.Parameters.AddWithValue("@PO_NO", PONo)
            sqlcmd1.Parameters.AddWithValue("@LOT_NO", LotNo)
            Dim sqlread As SqlDataReader = sqlcmd1.ExecuteReader()
            CboMatNo.Properties.Items.Clear()
            Do While sqlread.Read()
                CboMatNo.Properties.Items.Add(sqlread("MAT_NO").ToString())
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CSSOS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the main menu's NavCSSOS entry again once this form is gone.
        MainMenu1.NavCSSOS.Enabled = True
    End Sub

    Private Sub CSSOS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any handler opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        ClearControl()
    End Sub


    ''' <summary>
    ''' Leaving the P/O box always resets the form first, so a blank or unknown P/O leaves nothing
    ''' from an earlier one.
    ''' </summary>
    Private Sub TbxCUST_PO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCUST_PO_NO.Leave
        ClearControl()
        If TbxCUST_PO_NO.Text.Trim() = "" Then Exit Sub
        Dim Pass As Boolean = False
        Try
            sqlconn.Open()
            Dim SqlCmd As SqlCommand = sqlconn.CreateCommand()
            ' Style 103 formats the due date as dd/mm/yyyy text. The *= join keeps the P/O even
            ' when its customer row is missing, leaving CREDIT empty.
            SqlCmd.CommandText = " select CP.CUST_PO_NO, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE, C.CREDIT, CP.CUST_CODE, CP.CANCEL_FLAG " & _
            " from CS_CUST_PO CP, CS_CUSTOMER C " & _
            " where CP.CUST_CODE *= C.CUST_CODE and CUST_PO_NO = @CUST_PO_NO "
            SqlCmd.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text.Trim())
            Dim SqlRd As SqlDataReader = SqlCmd.ExecuteReader()
            If SqlRd.Read Then
                ' Exit Sub inside Try still runs Finally, which closes the connection, and Pass
                ' stays False, so a cancelled P/O loads no part codes or lines.
                If SqlRd("CANCEL_FLAG").ToString() = "*" Then
                    MsgBox("This [Cust P/O No.] was Cancelled.")
                    TbxCUST_PO_NO.Focus()
                    Exit Sub
                End If
                TbxCUST_PO_NO.Text = SqlRd("CUST_PO_NO").ToString()
                TbxDeliveryDate.Text = SqlRd("DUE_DATE").ToString()
                ' The customer code becomes both the debit-to and the hand-to value.
                TbxDebitTo.Text = SqlRd("CUST_CODE").ToString()
                TbxHandTo.Text = SqlRd("CUST_CODE").ToString()
                TbxCredit.Text = SqlRd("CREDIT").ToString()
                Pass = True
            Else
                MsgBox("This [Cust P/O No.] not Found.")
                TbxCUST_PO_NO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' The dependent loads wait until the connection has been closed, because GenPartCodeCbo
        ' opens it again and Fill needs it closed so that it can manage it itself.
        If Pass Then
            GenPartCodeCbo(TbxCUST_PO_NO.Text.Trim())
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand()
                ' The aliases (JOBNO, PO_NO, LOT_NO, SCRAP_RATIO, UNIT_PRICE) rename the stored
                ' columns to the names DataTable1's rows, the grid handler and BtnSave use.
                da.SelectCommand.CommandText = " select CUST_PO_NO, JOB_NO JOBNO, DELIVERY_TIME, HAND_TO, PART_CODE, QTY, WT " & _
                " " & vbTab & ", PROCESS, DELIVERY, SCRAP, EYE, TRUCK, REMARK " & _
                " " & vbTab & ", MAT_PO_NO PO_NO, MAT_LOT_NO LOT_NO, MAT_NO, MAT_SCRAP_RATIO SCRAP_RATIO, MAT_UNIT_PRICE UNIT_PRICE, MAT_COST, SELL_PRICE, CANCEL_FALG " & _
                " from CS_SALE_ORDER " & _
                " where CUST_PO_NO = @CUST_PO_NO order by JOB_NO"
                da.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text)
                da.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub


#Region " Btn Add - Update - Del "
    ''' <summary>
    ''' Checks the required line fields in screen order, reporting and focusing only the first empty
    ''' one. It then checks that the lot text matches a row in the lot lookup and that this lot's
    ''' spec and size equal the part's. For example, a lot with spec and size equal to the part's
    ''' passes, while a lot from the same P/O with a different size stops here.
    ''' </summary>
    Private Function RowValidated() As Boolean

        If TbxJobNo.Text = "" Then
            MsgBox("Please Fill [Job No.] before Add.")
            TbxJobNo.Focus()
            Return False
        End If
        If CboPartCode.Text = "" Then
            MsgBox("Please Fill [Part Code] before Add.")
            CboPartCode.Focus()
            Return False
        End If
        If CboProcess.Text = "" Then
            MsgBox("Please Fill [Process] before Add.")
            CboProcess.Focus()
            Return False
        End If
        If CboDelivery.Text = "" Then
            MsgBox("Please Fill [Delivery] before Add.")
            CboDelivery.Focus()
            Return False
        End If
        If TbxQty.Text = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            TbxQty.Focus()
            Return False
        End If
        If TbxWt.Text = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            TbxWt.Focus()
            Return False
        End If
        If TbxPONo.Text = "" Then
            MsgBox("Please Fill [P/O No.] before Add.")
            TbxPONo.Focus()
            Return False
        End If
        If LueLotNo.Text = "" Then
            MsgBox("Please Fill [Lot No.] before Add.")
            LueLotNo.Focus()
            Return False
        End If
        If CboMatNo.Text = "" Then
            MsgBox("Please Fill [Mat No.] before Add.")
            CboMatNo.Focus()
            Return False
        End If
        If SpnScrapRatio.Text = "" Then
            MsgBox("Please Fill [Scrap Ratio] before Add.")
            SpnScrapRatio.Focus()
            Return False
        End If
        If TbxSellPrice.Text = "" Then
            MsgBox("Please Fill [Sell Price] before Add.")
            TbxSellPrice.Focus()
            Return False
        End If

        ' GetDataSourceRowByDisplayValue gives Nothing when the typed lot text is not one of the
        ' lookup's rows, for instance when it belongs to a cancelled item or another P/O.
        Dim RowDate As DataRowView = LueLotNo.Properties.GetDataSourceRowByDisplayValue(LueLotNo.Text.Trim())
        If RowDate Is Nothing Then
            MsgBox("Please Select Correct [Lot No.] to This Sheet Order.")
            LueLotNo.Focus()
            Return False
        End If
        Dim LotSpec As String = RowDate.Row.Item("SPEC").ToString()
        Dim LotSize As String = RowDate.Row.Item("SIZE").ToString()
        If Not LotSpec = TbxSpec.Text.Trim() Then
            MsgBox("Please Select Correct Material Spec to This Sheet Order.")
            LueLotNo.Focus()
            Return False
        End If
        If Not LotSize = TbxSize.Text.Trim() Then
            MsgBox("Please Select Correct Material Size to This Sheet Order.")
            LueLotNo.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAdd.Click

        If RowValidated() Then
            ' Rows.Find searches DataTable1's primary key, so the typed job number is checked
            ' against the key values of the lines already in the grid.
            If DataTable1.Rows.Find(TbxJobNo.Text.Trim()) IsNot Nothing Then
                MsgBox("This [Job No.] Was Aready Use.")
                TbxJobNo.Focus()
                Exit Sub
            End If
            Try
                ' Values go in as trimmed text and DataTable1 converts each to its column's type.
                ' A failed conversion throws before Rows.Add, so the message shows and no row is
                ' added. CUST_PO_NO is not set here; BtnSave takes it from the P/O box.
                Dim row As DataRow = DataTable1.NewRow()
                row.Item("JOBNO") = TbxJobNo.Text.Trim()
                row.Item("PROCESS") = CboProcess.Text.Trim()
                row.Item("PART_CODE") = CboPartCode.Text.Trim()
                row.Item("QTY") = TbxQty.Text.Trim()
                row.Item("WT") = TbxWt.Text.Trim()
                row.Item("DELIVERY") = CboDelivery.Text.Trim()
                row.Item("SCRAP") = TbxScrap.Text.Trim()
                row.Item("EYE") = TbxEye.Text.Trim()
                row.Item("TRUCK") = TbxTruck.Text.Trim()
                row.Item("PO_NO") = TbxPONo.Text.Trim()
                row.Item("LOT_NO") = LueLotNo.Text.Trim()
                row.Item("MAT_NO") = CboMatNo.Text.Trim()
                row.Item("SCRAP_RATIO") = SpnScrapRatio.Text.Trim()
                row.Item("UNIT_PRICE") = TbxUnitPrice.Text.Trim()
                row.Item("MAT_COST") = TbxMatCost.Text.Trim()
                row.Item("SELL_PRICE") = TbxSellPrice.Text.Trim()
                row.Item("REMARK") = TbxRemark.Text.Trim()
                row.Item("DELIVERY_TIME") = TbxDeliveryTime.Text.Trim()
                row.Item("HAND_TO") = TbxHandTo.Text.Trim()

                DataTable1.Rows.Add(row)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() Then
            If GridView1.FocusedRowHandle = GridControl.InvalidRowHandle Then
                Exit Sub
            End If
            ' The focused handle is turned into a data source index because the grid's sorting or
            ' grouping can order rows differently from DataTable1. Between BeginEdit and EndEdit
            ' the new values are held as a proposed version, so CancelEdit in the Catch restores
            ' the whole row if any assignment fails.
            Dim EditRow As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            EditRow.BeginEdit()
            Try
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("JOBNO") = TbxJobNo.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("PROCESS") = CboProcess.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("PART_CODE") = CboPartCode.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("QTY") = TbxQty.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("WT") = TbxWt.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("DELIVERY") = CboDelivery.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("SCRAP") = TbxScrap.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("EYE") = TbxEye.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("TRUCK") = TbxTruck.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("PO_NO") = TbxPONo.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("LOT_NO") = LueLotNo.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("MAT_NO") = CboMatNo.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("SCRAP_RATIO") = SpnScrapRatio.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("UNIT_PRICE") = TbxUnitPrice.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("MAT_COST") = TbxMatCost.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("SELL_PRICE") = TbxSellPrice.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("REMARK") = TbxRemark.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("DELIVERY_TIME") = TbxDeliveryTime.Text.Trim()
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("HAND_TO") = TbxHandTo.Text.Trim()
                EditRow.EndEdit()
            Catch ex As Exception
                EditRow.CancelEdit()
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ' The update button is hidden only after a successful edit; a failed edit leaves it
            ' visible so the user can retry.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle = GridControl.InvalidRowHandle Then
            Exit Sub
        End If
        ' AcceptChanges removes the deleted row from Rows at once, so BtnSave's loop, which reads
        ' every row's values, never meets a row in the Deleted state, whose current values cannot
        ' be read.
        DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
        DataTable1.AcceptChanges()
        BtnUpdateRow.Visible = False
    End Sub

#End Region

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click, GridView1.FocusedRowChanged
        ' Clicks and row changes count only while the grid has focus and no fill holds the connection (a fill focuses its first row).
        If Not GridControl1.IsFocused OrElse sqlconn.State <> ConnectionState.Closed Then Exit Sub
        ' Fills every editor from the focused grid row so that Update can write it back, and shows
        ' the Update button only while there is a row to edit.
        If DataTable1.Rows.Count > 0 Then
            TbxJobNo.Text = GridView1.GetFocusedRowCellValue("JOBNO").ToString()
            CboProcess.Text = GridView1.GetFocusedRowCellValue("PROCESS").ToString()
            CboPartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString()
            TbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString()
            TbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString()
            CboDelivery.Text = GridView1.GetFocusedRowCellValue("DELIVERY").ToString()
            TbxScrap.Text = GridView1.GetFocusedRowCellValue("SCRAP").ToString()
            TbxEye.Text = GridView1.GetFocusedRowCellValue("EYE").ToString()
            TbxTruck.Text = GridView1.GetFocusedRowCellValue("TRUCK").ToString()
            TbxPONo.Text = GridView1.GetFocusedRowCellValue("PO_NO").ToString()
            ' The lot lookup is bound to this P/O's lots before LueLotNo.Text is set, so that the
            ' lot text resolves to a row of the new source.
            GenLotNoLue(TbxPONo.Text.Trim())
            LueLotNo.Text = GridView1.GetFocusedRowCellValue("LOT_NO").ToString()
            CboMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString()
            SpnScrapRatio.Text = GridView1.GetFocusedRowCellValue("SCRAP_RATIO").ToString()
            TbxUnitPrice.Text = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString()
            TbxMatCost.Text = GridView1.GetFocusedRowCellValue("MAT_COST").ToString()
            TbxSellPrice.Text = GridView1.GetFocusedRowCellValue("SELL_PRICE").ToString()
            TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString()
            TbxDeliveryTime.Text = GridView1.GetFocusedRowCellValue("DELIVERY_TIME").ToString()
            TbxHandTo.Text = GridView1.GetFocusedRowCellValue("HAND_TO").ToString()
            ' The drop-downs and part details are rebuilt for the loaded line. GetPartCodeDetail
            ' restores the spec and size that RowValidated compares, and CalMatCost recomputes
            ' cost and profit from the loaded weight, ratio and prices.
            GenPartCodeCbo(TbxCUST_PO_NO.Text.Trim())
            GenMatNoCbo(TbxPONo.Text.Trim(), LueLotNo.Text.Trim())
            GetPartCodeDetail(CboPartCode.Text.Trim())
            CalMatCost()
            BtnUpdateRow.Visible = True
        Else
            BtnUpdateRow.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Clearing the P/O box and focusing it means the next time focus leaves it,
    ''' TbxCUST_PO_NO_Leave runs again and reloads.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxCUST_PO_NO.Text = ""
        TbxCUST_PO_NO.Focus()
    End Sub

    ' The lines are written back where TbxCUST_PO_NO_Leave reads them (CS_SALE_ORDER): the P/O's
    ' lines are replaced by the grid's, in one transaction.
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' No line-level checks run here; each grid row passed RowValidated when it was added or
        ' updated.
        If Not ValidatedSave() Then Exit Sub
        Try
            sqlconn.Open()
            Dim tran As SqlTransaction = sqlconn.BeginTransaction
            Dim del As SqlCommand = sqlconn.CreateCommand
            del.Transaction = tran
            del.CommandText = "delete from CS_SALE_ORDER where CUST_PO_NO = @CUST_PO_NO"
            del.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text.Trim())
            del.ExecuteNonQuery()
            ' Every grid row is inserted again, so after Commit the table holds exactly the grid's
            ' rows for this P/O. Any failure jumps to the Catch before Commit, so neither the
            ' delete nor the inserts are committed.
            For Each r As DataRow In DataTable1.Rows
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.Transaction = tran
                cmd.CommandText = "insert into CS_SALE_ORDER (CUST_PO_NO, JOB_NO, DELIVERY_TIME, HAND_TO, PART_CODE, QTY, WT, PROCESS, DELIVERY, SCRAP, EYE, TRUCK, REMARK" & _
                    ", MAT_PO_NO, MAT_LOT_NO, MAT_NO, MAT_SCRAP_RATIO, MAT_UNIT_PRICE, MAT_COST, SELL_PRICE) values (@CUST_PO_NO, @JOB_NO, @DELIVERY_TIME, @HAND_TO, @PART_CODE" & _
                    ", @QTY, @WT, @PROCESS, @DELIVERY, @SCRAP, @EYE, @TRUCK, @REMARK, @PO_NO, @LOT_NO, @MAT_NO, @SCRAP_RATIO, @UNIT_PRICE, @MAT_COST, @SELL_PRICE)"
                cmd.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text.Trim())
                cmd.Parameters.AddWithValue("@JOB_NO", r("JOBNO"))
                ' Each name serves as the parameter name (after "@"), as a DataTable1 column, and
                ' as a placeholder in the insert, so all three must stay in step. Blank or
                ' all-space values are stored as NULL; for example, a remark of "  " becomes
                ' DBNull.Value.
                For Each col As String In New String() {"DELIVERY_TIME", "HAND_TO", "PART_CODE", "QTY", "WT", "PROCESS", "DELIVERY", "SCRAP", "EYE", "TRUCK", "REMARK", "PO_NO", "LOT_NO", "MAT_NO", "SCRAP_RATIO", "UNIT_PRICE", "MAT_COST", "SELL_PRICE"}
                    cmd.Parameters.AddWithValue("@" & col, IIf(r(col).ToString().Trim() = "", DBNull.Value, r(col)))
                Next
                cmd.ExecuteNonQuery()
            Next
            tran.Commit()
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CboPartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboPartCode.Leave
        ' A blank part code skips the lookup, so the detail boxes keep their earlier values.
        If CboPartCode.Text.Trim() = "" Then Exit Sub
        GetPartCodeDetail(CboPartCode.Text.Trim())
    End Sub

    Private Sub TbxPONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPONo.Leave
        ' Leaving the material P/O box always rebinds the lot lookup, even when the box is blank.
        GenLotNoLue(TbxPONo.Text.Trim())
    End Sub

    Private Sub LueLotNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueLotNo.Leave
        ' The coil list depends on both the P/O and the lot, so it is rebuilt whenever the lot box
        ' is left.
        GenMatNoCbo(TbxPONo.Text.Trim(), LueLotNo.Text.Trim())
    End Sub

    ' The unit price of the chosen coil feeds the material cost.
    Private Sub CboMatNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboMatNo.Leave
        If CboMatNo.Text.Trim() = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            cmd.CommandText = "select UNIT_PRICE_THB from CS_MOTHER_COIL where MAT_NO = @MAT_NO"
            cmd.Parameters.AddWithValue("@MAT_NO", CboMatNo.Text.Trim())
            ' ExecuteScalar gives Nothing when no coil matches, and If turns that into "". Val("")
            ' is 0, so an unknown coil or a NULL price sets the unit price to 0.
            TbxUnitPrice.EditValue = Val(If(cmd.ExecuteScalar(), "").ToString())
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' CalMatCost runs after Finally, so the cost is recomputed even when the price lookup
        ' failed.
        CalMatCost()
    End Sub

    ''' <summary>
    ''' Cost and profit are recomputed whenever one of their inputs is left, and on the scrap ratio
    ''' spinner's button clicks.
    ''' </summary>
    Private Sub CalMatCost_Event(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWt.Leave, TbxSellPrice.Leave, SpnScrapRatio.Leave, SpnScrapRatio.ButtonClick
        CalMatCost()
    End Sub
End Class
