' Loads and shows one outsourced purchase order on this form. It also fills the supplier, customer
' and material lookups and checks the header before a save. LoadForm sets the connection string on
' the shared sqlconn, and InitLookUpEditOneTime must then fill the lookups, because every query
' here goes through that connection. LoadData copies the header row into the controls and fills
' DataTable1 with the item rows. ValidatedSave reads that same table to require at least one live
' item.
Imports System.Data.SqlClient
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class CSP34
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the header for a new entry, and DataSet1.Clear also empties every table in it, the
    ''' item rows included.
    ''' </summary>
    Private Sub ClearControl()
        TbxPPONO.EditValue = Nothing
        tbxSupPONo.EditValue = Nothing
        TbxOrderDate.EditValue = Nothing
        ChkCancel.Checked = False
        lueCustomer.EditValue = Nothing
        LueSupplier.EditValue = Nothing
        TbxCustomerName.EditValue = Nothing
        CboDeliveryPlace.EditValue = Nothing
        TbxSupplierName.EditValue = Nothing
        TbxAddress1.EditValue = Nothing
        TbxAddress2.EditValue = Nothing
        TbxCredit.EditValue = Nothing
        TbxCostPerKG.EditValue = Nothing
        TbxRemark.EditValue = Nothing
        tbxDueDate.EditValue = Nothing
        chkCloseFlag.Checked = False

        DataSet1.Clear()

        TbxOrderDate.Text = THDateNow()

        BtnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Finds the highest item number among the live rows, reading each value through Val. Deleted
    ''' rows are skipped because their values cannot be read. For items 1, 3 and 2 it returns 3; an
    ''' empty table returns 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each Row As DataRow In DT.Rows
            If Row.RowState <> DataRowState.Deleted Then
                If MaxItem < Val(Row(ItemColName)) Then
                    MaxItem = CInt(Val(Row(ItemColName)))
                End If
            End If
        Next
        FindMaxItem = MaxItem
    End Function

    ''' <summary>
    ''' Numbers each row from its position in Rows. A deleted row keeps its position but is not
    ''' written, so with position 1 deleted out of three, the remaining rows get 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i).Item(ItemColName) = i + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds up a column over the rows that are not deleted. A DBNull value gives an empty string
    ''' after ToString, and Val turns that, or any text that does not start with a number, into 0.
    ''' </summary>
    Private Function GetSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        Dim Total As Decimal = 0
        For Each Row As DataRow In Dt.Rows
            If Row.RowState <> DataRowState.Deleted Then
                Total += Val(Row(ColumnName).ToString)
            End If
        Next
        GetSummaryColumn = Total
    End Function

    ''' <summary>
    ''' Searches MainView from row handle 0 for the first cell in ColumnName that equals SearchText.
    ''' It returns that handle, or InvalidRowHandle when nothing matches. The focus is moved on the
    ''' separate GridViewCtr argument, not on MainView.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim Gv As DevExpress.XtraGrid.Views.Base.ColumnView
        Gv = GridCtr.MainView
        FindGridRow = 0
        Try
            Dim Col As DevExpress.XtraGrid.Columns.GridColumn = Gv.Columns.Item(ColumnName)
            FindGridRow = Gv.LocateByValue(0, Col, SearchText)
            ' Tag holds "FINDING" only while the focused row changes. An exception before the next
            ' reset leaves it set.
            GridCtr.Tag = "FINDING"
            If FindGridRow <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                GridViewCtr.FocusedRowHandle = FindGridRow
            End If
            GridCtr.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Each lookup is filled in its own Try, so one failed query shows its message and the
    ''' remaining lookups still load. Fill opens and closes the closed connection by itself.
    ''' </summary>
    Private Sub InitLookUpEditOneTime()

        Try
            Dim Com As New SqlDataAdapter
            Com.SelectCommand = sqlconn.CreateCommand
            ' ADDRESS1, ADDRESS2 and CREDIT are carried in the list so
            ' LueSupplier_EditValueChanged can copy them without another query. Cancelled
            ' suppliers are left out.
            Com.SelectCommand.CommandText = _
                "SELECT SUP_CODE, NAME_ENG, ADDRESS1, ADDRESS2, CREDIT " & _
                "FROM CS_SUPPLY WHERE CANCEL_FLAG IS NULL ORDER BY SUP_CODE"

            Dim dt As New DataTable
            Com.Fill(dt)

            LueSupplier.Properties.DataSource = dt
            LueSupplier.Properties.DisplayMember = "SUP_CODE"
            LueSupplier.Properties.ValueMember = "SUP_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim Com As New SqlDataAdapter
            Com.SelectCommand = sqlconn.CreateCommand
            Com.SelectCommand.CommandText = _
                "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE "

            Dim dt As New DataTable

            Com.Fill(dt)

            lueCustomer.Properties.DataSource = dt
            lueCustomer.Properties.DisplayMember = "CUST_CODE"
            lueCustomer.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim Com As New SqlDataAdapter
            Com.SelectCommand = sqlconn.CreateCommand
            ' Unlike the other lookups, this list has no cancel filter.
            Com.SelectCommand.CommandText = "SELECT MAT_SPEC FROM CS_MATERIAL_SPEC "

            Dim dt As New DataTable
            Com.Fill(dt)

            RepoMatSpec.DataSource = dt
            RepoMatSpec.DisplayMember = "MAT_SPEC"
            RepoMatSpec.ValueMember = "MAT_SPEC"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim Com As New SqlDataAdapter
            Com.SelectCommand = sqlconn.CreateCommand
            Com.SelectCommand.CommandText = "SELECT MAT_CODE, MAT_SPEC FROM CS_MATERIAL WHERE CANCEL_FLAG IS NULL "

            Dim dt As New DataTable
            Com.Fill(dt)

            RepNewMatCode.DataSource = dt
            RepNewMatCode.DisplayMember = "MAT_CODE"
            RepNewMatCode.ValueMember = "MAT_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadData()

        ' With an empty PO number the controls are left as they are.
        If TbxPPONO.Text.Trim = "" Then Exit Sub

        Dim Found As Boolean = False
        Try

            ' The connection is opened here for the reader and closed in Finally, so the item
            ' query below runs on a closed connection, which its Fill opens again.
            sqlconn.Open()
            Dim Com As SqlCommand = sqlconn.CreateCommand
            ' Style 103 gives the dates as dd/mm/yyyy text. The flags become the strings 'TRUE' or
            ' 'FALSE'. The joins mean a PO whose customer or supplier row is missing reads as not
            ' found.
            Com.CommandText = _
                " SELECT P.PO_NO, P.SUP_PO_NO, CONVERT(VARCHAR(10), P.PO_DATE, 103) PO_DATE" & _
                ", CONVERT(VARCHAR(10), P.DUE_DATE, 103) DUE_DATE, P.CUST_CODE, C.CUST_NAME " & _
                ", P.SUPPLIER_CODE, S.NAME_ENG, S.NAME_THA, S.ADDRESS1, S.ADDRESS2, S.CREDIT, P.REMARK, P.DELIVERY_PLACE " & _
                ", CASE WHEN P.CLOSE_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END CLOSE_FLAG  " & _
                ", CASE WHEN P.CANCEL_FLAG IS NULL THEN 'FALSE' ELSE 'TRUE' END CANCEL_FLAG, P.VAT_PERCENT " & _
                "FROM CS_PO_OUTSOURCE P, CS_CUSTOMER C, CS_SUPPLY S " & _
                "WHERE P.CUST_CODE = C.CUST_CODE " & _
                "AND P.SUPPLIER_CODE = S.SUP_CODE " & _
                "AND P.PO_NO = @PPO_NO "


            Com.Parameters.AddWithValue("@PPO_NO", TbxPPONO.Text.Trim)

            Dim Dr As SqlDataReader = Com.ExecuteReader()
            If Dr.Read Then

                tbxSupPONo.EditValue = Dr.Item("SUP_PO_NO")
                TbxOrderDate.EditValue = Dr.Item("PO_DATE")
                tbxDueDate.EditValue = Dr.Item("DUE_DATE")
                ' Setting the lookup value raises its EditValueChanged handler. If the code is not
                ' in the active list, that handler exits, and the names set directly here stay.
                lueCustomer.EditValue = Dr.Item("CUST_CODE")
                TbxCustomerName.EditValue = Dr.Item("CUST_NAME")
                CboDeliveryPlace.EditValue = Dr.Item("DELIVERY_PLACE")
                LueSupplier.EditValue = Dr.Item("SUPPLIER_CODE")
                TbxSupplierName.EditValue = Dr.Item("NAME_ENG")
                TbxAddress1.EditValue = Dr.Item("ADDRESS1")
                TbxAddress2.EditValue = Dr.Item("ADDRESS2")
                TbxCredit.EditValue = Dr.Item("CREDIT")
                TbxRemark.EditValue = Dr.Item("REMARK")
                CboVat.EditValue = Dr.Item("VAT_PERCENT")

                If Dr.Item("CLOSE_FLAG").ToString = "TRUE" Then
                    chkCloseFlag.Checked = True
                    BtnCancel.Enabled = True
                Else
                    chkCloseFlag.Checked = False
                    BtnCancel.Enabled = True
                End If

                ' A cancelled PO cannot be saved again, but BtnCancel stays enabled in every
                ' branch.
                If Dr.Item("CANCEL_FLAG").ToString = "TRUE" Then
                    ChkCancel.Checked = True
                    BtnSave.Enabled = False
                    BtnCancel.Enabled = True
                Else
                    ChkCancel.Checked = False
                    BtnSave.Enabled = True
                    BtnCancel.Enabled = True
                End If

                Found = True
            Else
                MsgBox("This [PO No.] is not Found.")
                TbxPPONO.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If Found Then
            Try
                Dim Adp As New SqlDataAdapter
                Adp.SelectCommand = sqlconn.CreateCommand
                ' MAT_WT is returned as MC_WT, so Fill puts it into the column of that name in
                ' DataTable1.
                Adp.SelectCommand.CommandText = " SELECT PO_NO, ITEM, ORDER_SHEET_NO, JOB_NO, MAT_SPEC, CUT_SIZE, " & _
                                                "T, W, L, LIMIT_THICK, LIMIT_WIDTH, " & _
                                                "PO_QTY, PO_WT, UNIT_PRICE_TYPE, UNIT_PRICE, AMOUNT, " & _
                                                "SPOOL, ID, LIMIT_BURR, LIMIT_CAMBER, LIMIT_FLATNESS, OTHER, MAT_NO, MAT_SIZE, MAT_WT MC_WT " & _
                                                "  FROM CS_PO_OUTSOURCE_ITEM WHERE PO_NO = @PO_NO"
                Adp.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPPONO.Text)
                ' The table is cleared first, because Fill would otherwise add to the rows of the
                ' previous PO.
                DataTable1.Clear()
                Adp.Fill(DataTable1)
                ' No ORDER BY is given, so ITEM is renumbered 1..n in the order the server returns
                ' the rows.
                RearrangeItem(DataTable1, "ITEM")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first one that fails shows its message and returns False.
    ''' Only the order date check moves the focus.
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

        ' An empty filter with CurrentRows counts added, modified and unchanged rows. If every
        ' item was deleted, the count is 0 and the save is refused.
        If DataTable1.Select("", "", DataViewRowState.CurrentRows).Length = 0 Then
            MsgBox("Please Choose Material before save")
            Return False
        End If
        Return True
    End Function

    Private Sub CSP34_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before InitLookUpEditOneTime, since every adapter
        ' there uses sqlconn.
        sqlconn.ConnectionString = CStr(GetSqlConnString())
        InitLookUpEditOneTime()
        ' The search popup stays open when focus leaves it or the user clicks outside it.
        PopupContainerSearch.PopupContainerProperties.CloseOnLostFocus = False
        PopupContainerSearch.PopupContainerProperties.CloseOnOuterMouseClick = False
        TbxOrderDate.Text = THDateNow()
    End Sub

    Private Sub LueSupplier_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueSupplier.EditValueChanged

        ' GetColumnValue reads from the list row that matches EditValue and returns Nothing when
        ' there is no match. The fields are then left untouched.
        If LueSupplier.EditValue Is Nothing OrElse LueSupplier.GetColumnValue("NAME_ENG") Is Nothing Then
            Exit Sub
        End If
        ' A DBNull column comes out as an empty string through ToString.
        TbxSupplierName.Text = LueSupplier.GetColumnValue("NAME_ENG").ToString
        TbxAddress1.Text = LueSupplier.GetColumnValue("ADDRESS1").ToString
        TbxAddress2.Text = LueSupplier.GetColumnValue("ADDRESS2").ToString
        TbxCredit.Text = LueSupplier.GetColumnValue("CREDIT").ToString

    End Sub

    Private Sub lueCustomer_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lueCustomer.EditValueChanged

        ' Same rule as the supplier handler: if the code is not in the list of uncancelled
        ' customers, the name is not replaced.
        If lueCustomer.EditValue Is Nothing OrElse lueCustomer.GetColumnValue("CUST_NAME") Is Nothing Then
            Exit Sub
        End If
        TbxCustomerName.Text = lueCustomer.GetColumnValue("CUST_NAME").ToString
    End Sub
End Class
