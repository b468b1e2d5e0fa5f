' Supports a plating-order entry form that loads an existing order by its PPO number and searches
' stock to add materials to the order's item table. The form's load step fills all lookup lists
' once, and the supplier and customer change handlers then copy columns from those lists into the
' text boxes. LoadData resets the form, reads the order header, then reads its items only if the
' header was found, and disables saving for cancelled orders or orders with received items. The
' stock search fills DataTable2, and the add-pack button copies chosen rows into DataTable1 and
' renumbers them. ValidatedSave checks the header and items before a save.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Public Class CSP31
    Inherits System.Windows.Forms.Form

#Region "Function Clear Control"
    ''' <summary>
    ''' Resets the header to a blank new order. It is called at the start of LoadData, so a failed
    ''' or empty lookup leaves a cleared form.
    ''' </summary>
    Private Sub ClearControl()
        TbxOrderDate.EditValue = Nothing
        ChkResult.Checked = False
        ChkCancel.Checked = False

        lueCustomer.EditValue = Nothing
        LueSupplier.EditValue = Nothing
        TbxCustomerName.EditValue = Nothing
        tbxDeliveryPlace.EditValue = Nothing
        TbxSupplierName.EditValue = Nothing
        TbxAddress1.EditValue = Nothing
        TbxAddress2.EditValue = Nothing
        TbxCredit.EditValue = Nothing
        TbxCostPerKG.EditValue = Nothing
        TbxRemark.EditValue = Nothing
        tbxDueDate.EditValue = Nothing

        chkCloseFlag.Checked = False
        ChkApprove.Checked = False

        ' Removes the rows of every table in DataSet1. The order date is set again afterwards, so
        ' it is never left blank.
        DataSet1.Clear()
        TbxOrderDate.Text = THDateNow()
        BtnSave.Enabled = True
    End Sub
#End Region

#Region "Function Method"
    ''' <summary>
    ''' Returns the highest item number among rows that are not deleted, and 0 for an empty table.
    ''' Val turns empty or non-numeric cells into 0, so those cells never raise the maximum. For
    ''' example, items 1, 4 and "x" give 4.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxNo As Integer = 0
        For Each row As DataRow In DT.Rows
            If row.RowState <> DataRowState.Deleted Then
                If MaxNo < Val(row(ItemColName)) Then
                    MaxNo = CInt(Val(row(ItemColName)))
                End If
            End If
        Next
        Return MaxNo
    End Function

    ''' <summary>
    ''' Numbers each row as its index plus one. Deleted rows are skipped but still take up a
    ''' position, so for three rows with the second one deleted the items become 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = i + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds up the column over rows that are not deleted, reading each cell as text through Val.
    ''' Empty or non-numeric cells add 0, so an empty table returns 0.
    ''' </summary>
    Private Function GetSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        GetSummaryColumn = New Decimal(0)
        For Each Row As DataRow In Dt.Rows
            If Row.RowState <> DataRowState.Deleted Then
                GetSummaryColumn = GetSummaryColumn + Val(Row(ColumnName).ToString)
            End If
        Next
    End Function

    ''' <summary>
    ''' Looks up the first row of GridCtr's main view whose column value equals SearchText, starting
    ''' at row handle 0, and moves the focus of GridViewCtr to that row. The handle is returned. If
    ''' an exception occurs, its message is shown and the result stays at 0 as set on entry.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As GridControl, ByVal GridViewCtr As GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim GridView As ColumnView
        Dim Column As GridColumn
        GridView = GridCtr.MainView
        FindGridRow = 0
        Try
            Column = GridView.Columns(ColumnName)
            ' LocateByValue returns GridControl.InvalidRowHandle when nothing matches; the
            ' focus is left as it was then.
            FindGridRow = GridView.LocateByValue(0, Column, SearchText)
            ' While the focused row changes, Tag holds "FINDING". It is reset to Nothing right
            ' after the focus moves.
            GridCtr.Tag = "FINDING"
            If FindGridRow <> GridControl.InvalidRowHandle Then GridViewCtr.FocusedRowHandle = FindGridRow
            GridCtr.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Loads the data source of each lookup and repository editor from the database. Each load has
    ''' its own Try, so one failing query shows its message and the rest still load.
    ''' </summary>
    Private Sub InitLookUpEditOneTime()
        '========================Supply========================
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The supplier list carries NAME_ENG, ADDRESS1, ADDRESS2 and CREDIT because
            ' LueSupplier_EditValueChanged reads them with GetColumnValue. Cancelled suppliers are
            ' left out.
            da.SelectCommand.CommandText = "SELECT SUP_CODE, NAME_ENG, ADDRESS1, ADDRESS2, CREDIT" & _
                                            " FROM CS_SUPPLY" & _
                                            " WHERE CANCEL_FLAG IS NULL" & _
                                            " ORDER BY SUP_CODE"

            Dim dt As New DataTable
            da.Fill(dt)

            LueSupplier.Properties.DataSource = dt
            LueSupplier.Properties.DisplayMember = "SUP_CODE"
            LueSupplier.Properties.ValueMember = "SUP_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '========================Customer========================
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' CUST_NAME is kept in the list for lueCustomer_EditValueChanged. Cancelled customers
            ' are left out.
            da.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME" & _
                                            " FROM CS_CUSTOMER" & _
                                            " WHERE CANCEL_FLAG IS NULL" & _
                                            " ORDER BY CUST_CODE "

            Dim dt As New DataTable
            da.Fill(dt)

            lueCustomer.Properties.DataSource = dt
            lueCustomer.Properties.DisplayMember = "CUST_CODE"
            lueCustomer.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '========================Material Spec========================
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT MAT_SPEC" & _
                                            " FROM CS_MATERIAL_SPEC "


            Dim dt As New DataTable
            da.Fill(dt)

            LueMatSpec.Properties.DataSource = dt
            LueMatSpec.Properties.DisplayMember = "MAT_SPEC"
            LueMatSpec.Properties.ValueMember = "MAT_SPEC"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '========================Material Spec========================
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The alias NEW_MAT_SPEC is used as both the display and value member of RepoMatSpec,
            ' so the alias and those member names must stay the same.
            da.SelectCommand.CommandText = "SELECT MAT_SPEC NEW_MAT_SPEC" & _
                                           " FROM CS_MATERIAL_SPEC "

            Dim dt As New DataTable
            da.Fill(dt)

            RepoMatSpec.DataSource = dt
            RepoMatSpec.DisplayMember = "NEW_MAT_SPEC"
            RepoMatSpec.ValueMember = "NEW_MAT_SPEC"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        '========================Material Spec========================

        Try
            ' Unlike the adapter loads, this reader needs an open connection, so the connection is
            ' opened here and closed in Finally even if the read fails.
            sqlconn.Open()
            Dim command As SqlCommand = sqlconn.CreateCommand
            command.CommandText = " SELECT MAT_SPEC NEW_MAT_SPEC FROM CS_MATERIAL_SPEC "
            Dim reader As SqlDataReader = command.ExecuteReader
            RepNewMatSpec.Items.Clear()
            While reader.Read = True
                RepNewMatSpec.Items.Add(reader("NEW_MAT_SPEC").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        '========================Material Code========================
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' MAT_SPEC and PLATING_SPEC come along with MAT_CODE, so they are available as extra
            ' columns of the RepNewMatCode list.
            da.SelectCommand.CommandText = "SELECT MAT_CODE, MAT_SPEC, PLATING_SPEC" & _
                                            " FROM CS_MATERIAL" & _
                                            " WHERE CANCEL_FLAG IS NULL "

            Dim dt As New DataTable
            da.Fill(dt)

            RepNewMatCode.DataSource = dt
            RepNewMatCode.DisplayMember = "MAT_CODE"
            RepNewMatCode.ValueMember = "MAT_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Function LoadData"
    ''' <summary>
    ''' Shows the order whose number is in TbxPPONO. Items are read only after the header row is
    ''' found. A blank number leaves the form cleared by ClearControl.
    ''' </summary>
    Private Sub LoadData()
        ClearControl()

        If TbxPPONO.Text.Trim = "" Then Exit Sub

        Dim LoadSuccess As Boolean = False

        '============Read Order Data=============
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The inner joins to the customer and supplier tables mean an order is reported as not
            ' found when either code has no match. Style 103 formats dates as dd/mm/yyyy. Each
            ' flag becomes the text 'TRUE' when set and 'FALSE' when null, and a null VAT becomes
            ' 0.
            cmd.CommandText = " SELECT P.PPO_NO, CONVERT(VARCHAR(10), P.PPO_DATE, 103) PPO_DATE, CONVERT(VARCHAR(10), P.DUE_DATE, 103) DUE_DATE, P.CUST_CODE, C.CUST_NAME " & _
                              "			, P.SUPPLIER_CODE, S.NAME_ENG, S.NAME_THA, S.ADDRESS1, S.ADDRESS2, S.CREDIT, P.REMARK, P.DELIVERY_PLACE " & _
                              "			, CASE WHEN P.CLOSE_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END CLOSE_FLAG  " & _
                              "			, CASE WHEN P.CANCEL_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END CANCEL_FLAG " & _
                              "			, CASE WHEN P.APPROVE_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END APPROVE_FLAG, ISNULL(P.VAT_PERCENT, 0) VAT_PERCENT " & _
                              "	FROM CS_PLATING_ORDER P, CS_CUSTOMER C, CS_SUPPLY S " & _
                              "	WHERE P.CUST_CODE = C.CUST_CODE " & _
                              "	AND P.SUPPLIER_CODE = S.SUP_CODE " & _
                              "	AND P.PPO_NO = @PPO_NO "
            cmd.Parameters.AddWithValue("@PPO_NO", TbxPPONO.Text.Trim)
            Dim reader As SqlDataReader = cmd.ExecuteReader
            If reader.Read Then
                TbxOrderDate.EditValue = reader.Item("PPO_DATE")
                tbxDueDate.EditValue = reader.Item("DUE_DATE")
                ' Setting the lookups can run their change handlers, which fill the name, address
                ' and credit boxes from the lookup lists. The lines after each lookup then write
                ' the order's own joined values, so those values are what stay on screen.
                lueCustomer.EditValue = reader.Item("CUST_CODE")
                TbxCustomerName.EditValue = reader.Item("CUST_NAME")
                tbxDeliveryPlace.EditValue = reader.Item("DELIVERY_PLACE")
                LueSupplier.EditValue = reader.Item("SUPPLIER_CODE")
                TbxSupplierName.EditValue = reader.Item("NAME_ENG")
                TbxAddress1.EditValue = reader.Item("ADDRESS1")
                TbxAddress2.EditValue = reader.Item("ADDRESS2")
                TbxCredit.EditValue = reader.Item("CREDIT")
                TbxRemark.EditValue = reader.Item("REMARK")
                CboVat.EditValue = reader.Item("VAT_PERCENT")
                If reader.Item("CLOSE_FLAG").ToString = "TRUE" Then
                    chkCloseFlag.Checked = True
                Else
                    chkCloseFlag.Checked = False
                End If
                If reader.Item("APPROVE_FLAG").ToString = "TRUE" Then
                    ChkApprove.Checked = True
                Else
                    ChkApprove.Checked = False
                End If
                ' A cancelled order can't be saved. The cancel button is enabled in both branches.
                If reader.Item("CANCEL_FLAG").ToString = "TRUE" Then
                    ChkCancel.Checked = True
                    BtnSave.Enabled = False
                    BtnCancel.Enabled = True
                Else
                    ChkCancel.Checked = False
                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                End If
                LoadSuccess = True
            Else
                MsgBox("This [PPO No.] is not Found.")
                TbxPPONO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        '============Read Item Data=============
        If LoadSuccess Then
            Try
                Dim da As New SqlClient.SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' The columns are aliased (QTY, WT, COST) to the names that the stock search in
                ' btnSearch_Click also produces, so rows from either source share one layout in
                ' DataTable1.
                da.SelectCommand.CommandText = "SELECT I.ITEM, I.MAT_NO, I.MAT_CODE, I.MAT_SPEC" & _
                                                    ", I.NEW_MAT_CODE, I.NEW_MAT_SPEC, I.SIZE, I.PO_QTY QTY, I.PO_WT WT, I.COST_AMOUNT COST, I.T, I.W, I.L " & _
                                                    " , CASE WHEN I.RCV_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END RCV_FLAG " & _
                                                    " , S_UNDER, S_UNDER_MIN, S_UNDER_MAX, S_TOP1, S_TOP1_MIN, S_TOP1_MAX, S_TOP2, S_TOP2_MIN, S_TOP2_MAX, S_FINISH, S_SIDE, I.COST_PER_KGS  " & _
                                              " FROM CS_PLATING_ITEM I" & _
                                            " WHERE I.PPO_NO = @PPO_NO "

                da.SelectCommand.Parameters.AddWithValue("@PPO_NO", TbxPPONO.Text.Trim)
                da.Fill(DataTable1)
                ' The query has no ORDER BY, so item numbers 1 to n follow the order in which the
                ' rows are returned, not the ITEM values stored.
                RearrangeItem(DataTable1, "ITEM")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            'For Setting Btn Save Enable
            For Each Row As DataRow In DataTable1.Rows
                If Row("RCV_FLAG").ToString = "TRUE" Then
                    ChkResult.Checked = True
                    BtnSave.Enabled = False
                End If
            Next
        End If
    End Sub
#End Region

#Region "Function ValidateSave"
    ''' <summary>
    ''' Runs the checks in order and stops at the first one that fails, showing its message and
    ''' returning False.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxOrderDate.Text = "" Then
            MsgBox("Please input Order Date before save")
            TbxOrderDate.Focus()
            Return False
        End If

        If lueCustomer.EditValue Is Nothing Then
            MsgBox("Please input Customer before save")
            Return False
        End If

        If LueSupplier.EditValue Is Nothing Then
            MsgBox("Please input Supplier before save")
            Return False
        End If

        ' CurrentRows counts added, modified and unchanged rows but not deleted ones, so an order
        ' whose items were all deleted fails this check.
        If DataTable1.Select("", "", DataViewRowState.CurrentRows).Length = 0 Then
            MsgBox("Please Choose Material before save")
            Return False
        End If

        If ChkResult.Checked Then
            MsgBox("Order is already input result, can not save")
            Return False
        End If
        Return True
    End Function
#End Region

    Private Sub CSP31_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitLookUpEditOneTime, because every load there
        ' uses sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        InitLookUpEditOneTime()
        ' The search popup stays open when it loses focus or the user clicks outside it. It closes
        ' through BtnAddPackSMTL_Click.
        PopupContainerSearch.PopupContainerProperties.CloseOnLostFocus = False
        PopupContainerSearch.PopupContainerProperties.CloseOnOuterMouseClick = False
        TbxOrderDate.Text = THDateNow()
    End Sub

    Private Sub LueSupplier_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueSupplier.EditValueChanged
        If LueSupplier.EditValue IsNot Nothing Then
            TbxSupplierName.Text = Convert.ToString(LueSupplier.GetColumnValue("NAME_ENG"))
            TbxAddress1.Text = Convert.ToString(LueSupplier.GetColumnValue("ADDRESS1"))
            TbxAddress2.Text = Convert.ToString(LueSupplier.GetColumnValue("ADDRESS2"))
            TbxCredit.Text = Convert.ToString(LueSupplier.GetColumnValue("CREDIT"))
        End If
    End Sub

    Private Sub lueCustomer_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lueCustomer.EditValueChanged
        If lueCustomer.EditValue IsNot Nothing Then
            TbxCustomerName.Text = Convert.ToString(lueCustomer.GetColumnValue("CUST_NAME"))
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        DataTable2.Clear()
        Try
            Using daStockSuitable As New SqlClient.SqlDataAdapter
                daStockSuitable.SelectCommand = sqlconn.CreateCommand
                daStockSuitable.SelectCommand.CommandType = CommandType.Text
                ' Lists stock that is in but not yet out, both mother coils and finished goods,
                ' for the chosen spec and a size prefix. Finished goods show their pack number as
                ' MAT_NO and take the unit cost of their mother coil through the left join, so
                ' COST is null when no coil matches. Every row starts with CHOOSE set to 'FALSE'.
                daStockSuitable.SelectCommand.CommandText = "	SELECT MC.MAT_NO, MC.MAT_CODE, M.MAT_SPEC, MC.T, MC.W, MC.L, MC.SIZE, MC.REMAIN_QTY QTY, MC.REMAIN_WT WT, MC.UNIT_PRICE_THB COST, 'FALSE' CHOOSE " & _
                                                            "	FROM CS_MOTHER_COIL MC, CS_MATERIAL M " & _
                                                            "	WHERE MC.MAT_CODE = M.MAT_CODE " & _
                                                            "	AND M.MAT_SPEC = @MAT_SPEC " & _
                                                            "	AND MC.IN_FLAG IS NOT NULL " & _
                                                            "	AND MC.OUT_FLAG IS NULL " & _
                                                            "	AND MC.SIZE LIKE @SIZE + '%' " & _
                                                            "	UNION ALL " & _
                                                            "	SELECT FG.PACK_NO, FG.MAT_CODE, M.MAT_SPEC, FG.T, FG.W, FG.L, FG.SIZE, FG.REMAIN_QTY QTY, FG.REMAIN_WT WT, MC.UNIT_PRICE_THB COST, 'FALSE' CHOOSE " & _
                                                            "	FROM CS_FINISH_GOODS FG LEFT JOIN CS_MOTHER_COIL MC ON FG.COIL_NO = MC.MAT_NO, CS_MATERIAL M " & _
                                                            "	WHERE FG.MAT_CODE = M.MAT_CODE " & _
                                                            "	AND M.MAT_SPEC = @MAT_SPEC " & _
                                                            "	AND FG.IN_FLAG IS NOT NULL " & _
                                                            "	AND FG.OUT_FLAG IS NULL " & _
                                                            "	AND FG.SIZE LIKE @SIZE + '%' "
                ' A missing spec is sent as "", which matches only materials whose spec is an
                ' empty string.
                daStockSuitable.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", IIf(LueMatSpec.EditValue Is Nothing, "", IIf(LueMatSpec.EditValue Is String.Empty, "", LueMatSpec.EditValue)))
                ' An empty size gives the pattern '%', which matches any non-null size. "1.2"
                ' matches sizes beginning with 1.2, such as "1.2x100".
                daStockSuitable.SelectCommand.Parameters.AddWithValue("@SIZE", IIf(tbxSearchSize.Text.Trim = "", "", tbxSearchSize.Text.Trim))
                daStockSuitable.Fill(DataTable2)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LueMatSpec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueMatSpec.Click
        If PopupSearch.IsPopupOpen = False Then PopupSearch.ShowPopup()
    End Sub

    ''' <summary>
    ''' Copies the ticked search rows into the order's items. All chosen rows are checked first, so
    ''' one duplicate stops the whole add before any row is copied.
    ''' </summary>
    Private Sub BtnAddPackSMTL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddPackSMTL.Click
        Dim SelectCount As Integer = 0

        For Each row As DataRow In DataTable2.Rows
            ' Only rows whose CHOOSE reads exactly "True" count, and the search sets every row to
            ' 'FALSE' at first.
            If row("CHOOSE").ToString = "True" Then
                SelectCount = SelectCount + 1
                ' Rows.Find looks up DataTable1 by its primary key, using MAT_NO as the key value.
                ' Find needs DataTable1 to have a primary key.
                If DataTable1.Rows.Find(row("MAT_NO").ToString) IsNot Nothing Then
                    MsgBox("มี Mat No.[" & row("MAT_NO").ToString & "] นี้แล้ว")
                    Exit Sub
                End If
            End If
        Next

        For Each Row As DataRow In DataTable2.Rows
            If Row("CHOOSE").ToString = "True" Then
                ' ImportRow copies values by matching column names. Item columns that DataTable2
                ' lacks keep their defaults.
                DataTable1.ImportRow(Row)
            End If
        Next

        ' Imported rows keep their search-time values, so renumbering gives the new rows item
        ' numbers that follow on after the existing ones.
        RearrangeItem(DataTable1, "ITEM")
        PopupSearch.ClosePopup()
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
    End Sub

End Class
