' Provides the data-entry side of a sub-contract coil receiving form. On load it wires the lookup
' controls, report viewer and import-type list to one shared SqlConnection, sqlconn. A lot is
' chosen by entering an In No, which fills the lot list, then picking or creating a lot, which
' loads the header and rows. Coil rows are held in DataTable1, which backs GridView1, and are
' edited through the GTbx* fields with add, update and delete buttons. MAT_NO values of deleted
' rows are collected in DataTable2. Each handler that opens sqlconn closes it in a Finally block,
' so the next handler can open it again.
Imports System.Data.SqlClient

Partial Public Class CSP01_SUBCON
    Inherits System.Windows.Forms.Form

    Private Sub CSP01_SUBCON_Load(ByVal sender As Object, _
                                     ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set first, because every lookup control and query below is
        ' given or uses this same connection object.
        sqlconn.ConnectionString = GetSqlConnString()
        ReportViewerMini1.InitReport(New CSR001A_Report)

        'Init Data Header : Material Spec
        TbxMatSpec.InitControl(sqlconn, "MAT_SPEC", _
                               "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null " & _
                               "and MAT_SPEC like '@_KEY' + '%'", _
                               "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null " & _
                               "and MAT_SPEC = @KEY", _
                               New DevExpress.XtraEditors.Mask.MaskProperties, True)
        'Init Data Header : Customer
        TbxCustCode.InitControl(sqlconn, "cust_code", _
                               "select cust_code, cust_name from CS_Customer where cancel_flag is null " & _
                               "and cust_code like '@_KEY' + '%'", _
                               "select cust_code, cust_name from CS_Customer where cancel_flag is null " & _
                               "and cust_code = @KEY", _
                               New DevExpress.XtraEditors.Mask.MaskProperties, False)


        ' Load CboImportType
        Try
            ' Fill opens and closes sqlconn by itself when it is closed, so no explicit Open is
            ' needed here. Any failure only shows a message and leaves the combo unbound.
            Dim da As SqlDataAdapter = New SqlDataAdapter()
            da.SelectCommand = sqlconn.CreateCommand()
            da.SelectCommand.CommandText = "select IMPORT_TYPE, IMPORT_DESC from CS_IMPORT_TYPE"
            Dim dt As DataTable = New DataTable()

            da.Fill(dt)

            CboImportType.DataSource = dt

            CboImportType.DisplayMember = "IMPORT_DESC"
            CboImportType.ValueMember = "IMPORT_TYPE"
        Catch ex As Exception ' Handle Exception 
            MsgBox(ex.Message)
        End Try
        ' Runs whether or not the import types loaded, so the form always starts from a cleared
        ' state.
        ClearControl()
    End Sub

    Private Sub TbxInNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxInNo.Leave
        ' Clears the lot list before the query so lots from a previously entered In No do not
        ' remain selectable.
        ClearControl()
        CboLotNo.Text = ""
        CboLotNo.Properties.Items.Clear()

        If TbxInNo.Text.Trim = "" Then
            ' Text made only of spaces is reset to empty, and no query runs.
            TbxInNo.Text = ""
            Exit Sub
        End If
        Try
            ' Open throws if the connection is already open. This relies on every other handler
            ' closing it in its Finally block.
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " select distinct IN_NO, LOT_NO  from CS_MOTHER_COIL " & _
            "where IN_NO = @IN_NO and CANCEL_FLAG is null order by LOT_NO"
            cmd.Parameters.AddWithValue("@IN_NO", TbxInNo.Text.Trim)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            ' Lots arrive sorted by LOT_NO, so BtnNewLot_Click can take the last item as the
            ' highest existing lot.
            Do While rd.Read
                CboLotNo.Properties.Items.Add(rd("LOT_NO").ToString)
            Loop
            ' HasRows still reports whether the query returned anything after the loop has read
            ' every row, so this detects an unknown In No.
            If rd.HasRows = False Then
                MsgBox("This [In No.] not Found.")
                TbxInNo.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub CboLotNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboLotNo.Leave
        ClearControl()
        ' Header and rows load only when a lot is present. An empty lot leaves the form cleared.
        If CboLotNo.Text <> "" Then
            LoadHeader(TbxInNo.Text.Trim, CboLotNo.Text.Trim)
            LoadTable(TbxInNo.Text.Trim, CboLotNo.Text.Trim)
        End If
    End Sub

    Private Sub BtnNewLot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewLot.Click
        ClearControl()
        ' The new lot is one more than the last list item. For example, items "1","2","3" give
        ' "4". An empty list, such as an unknown In No, starts at "1". Val reads the leading
        ' number, so a non-numeric last item counts as 0 and gives "1".
        If CboLotNo.Properties.Items.Count > 0 Then
            Dim LOT As Integer = Val(CboLotNo.Properties.Items(CboLotNo.Properties.Items.Count - 1))
            CboLotNo.Properties.Items.Add((LOT + 1).ToString)
            CboLotNo.Text = (LOT + 1).ToString
        Else
            CboLotNo.Properties.Items.Add("1")
            CboLotNo.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Handles TbxCustCode.Leave despite its name. A match overwrites the typed code with the
    ''' stored CUST_CODE and fills the name. No match keeps the typed code, leaves the name as it
    ''' was and returns focus.
    ''' </summary>
    Private Sub TbxMakerCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            TbxCustName.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " select CUST_CODE, CUST_NAME from CS_CUSTOMER " & _
            " where CANCEL_FLAG is NULL and CUST_CODE = @CUST_CODE "
            cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            If rd.Read Then
                TbxCustCode.Text = rd("CUST_CODE").ToString
                TbxCustName.Text = rd("CUST_NAME").ToString
            Else
                MsgBox("This [Customer] not Found.")
                TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Function RowValidated() As Boolean
        ' Checks run in this order, and only the first failure is reported and focused. Coil No is
        ' compared untrimmed, while Sheet and Net Wt are trimmed.
        If GTbxCoilNo.Text = "" Then
            MsgBox("Please Fill [Coil No.] before Add.")
            GTbxCoilNo.Focus()
            Return False
        End If
        If GTbxSheet.Text.Trim = "" Then
            MsgBox("Please Fill [Sheet] before Add.")
            GTbxSheet.Focus()
            Return False
        End If
        If GTbxNetWT.Text.Trim = "" Then
            MsgBox("Please Fill [Net Wt] before Add.")
            GTbxNetWT.Focus()
            Return False
        End If
        ' Compares the displayed description text of the import type, not its IMPORT_TYPE value.
        If CboImportType.Text = "CSN SUB-CONTRACT" And Not GChkConsignment.Checked Then
            MsgBox("If Import Type is [CSN SUB-CONTRACT], Consingment must always Checked.")
            GChkConsignment.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If RowValidated() = False Then
            Exit Sub
        End If
        Dim dr As DataRow
        dr = DataTable1.NewRow
        ' ITEM is one more than what FindMaxItem returns for the ITEM column of DataTable1.
        dr.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
        dr.Item("HEAT_NO") = IIf(GTbxMillNo.Text.Trim = "", DBNull.Value, GTbxMillNo.Text.Trim)
        ' New rows never get a MAT_NO. Only rows that already carry one are recorded in DataTable2
        ' on delete.
        dr.Item("MAT_NO") = DBNull.Value
        dr.Item("COIL_NO") = IIf(GTbxCoilNo.Text.Trim = "", DBNull.Value, GTbxCoilNo.Text.Trim)
        dr.Item("OD") = IIf(GTbxOD.Text.Trim = "", DBNull.Value, GTbxOD.Text.Trim)
        dr.Item("ID") = IIf(GTbxID.Text.Trim = "", DBNull.Value, GTbxID.Text.Trim)
        dr.Item("HRB") = IIf(GTbxHRB.Text.Trim = "", DBNull.Value, GTbxHRB.Text.Trim)
        ' Sheet and Net Wt are stored as trimmed text without a null fallback, because
        ' RowValidated has already rejected blank values.
        dr.Item("IN_QTY") = GTbxSheet.Text.Trim
        dr.Item("IN_WT") = GTbxNetWT.Text.Trim
        dr.Item("GRADE") = IIf(GTbxGrade.Text.Trim = "", DBNull.Value, GTbxGrade.Text.Trim)
        ' The consignment flag is stored as "*" when checked and as DBNull otherwise. The grid
        ' handlers read it back by comparing with "*".
        dr.Item("CONSIGN_FLAG") = IIf(GChkConsignment.Checked, "*", DBNull.Value)
        DataTable1.Rows.Add(dr)
        GTbxMillNo.Focus()
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' A negative row handle means no data row has focus, so nothing is
        ' deleted.
        If GridView1.FocusedRowHandle >= 0 Then
            ' GetDataSourceRowIndex converts the grid's row handle into the DataTable row index,
            ' because sorting or filtering in the grid can make the two differ.
            If Not DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)) _
            .Item("MAT_NO").ToString = "" Then
                ' The MAT_NO is copied into DataTable2 before Delete, because a deleted row's
                ' values can no longer be read.
                Dim newr As DataRow = DataTable2.NewRow
                newr.Item("MAT_NO") = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("MAT_NO")
                DataTable2.Rows.Add(newr)
            End If
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from DataTable1 at once, so RearrangeItem then
            ' works only on the remaining rows.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
            BtnDel.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Both this handler and FocusedRowChanged copy the focused row into the entry fields. Rows
        ' whose IN_FLAG is "*" get their update and delete buttons hidden. When the table is
        ' empty, only the update button is hidden.
        If GridControl1.IsFocused Then ' This condition use to check , this event is raise by End User or not.
            If DataTable1.Rows.Count > 0 Then
                GTbxMillNo.Text = GridView1.GetFocusedRowCellValue("HEAT_NO").ToString
                GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                GTbxCoilNo.Text = GridView1.GetFocusedRowCellValue("COIL_NO").ToString
                GTbxOD.Text = GridView1.GetFocusedRowCellValue("OD").ToString
                GTbxID.Text = GridView1.GetFocusedRowCellValue("ID").ToString
                GTbxHRB.Text = GridView1.GetFocusedRowCellValue("HRB").ToString
                GTbxSheet.Text = GridView1.GetFocusedRowCellValue("IN_QTY").ToString
                GTbxNetWT.Text = GridView1.GetFocusedRowCellValue("IN_WT").ToString
                GTbxGrade.Text = GridView1.GetFocusedRowCellValue("GRADE").ToString
                GChkConsignment.Checked = _
                IIf(GridView1.GetFocusedRowCellValue("CONSIGN_FLAG").ToString = "*", True, False)
                If DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("IN_FLAG").ToString = "*" Then
                    BtnUpdateRow.Visible = False
                    BtnDel.Visible = False
                Else
                    BtnUpdateRow.Visible = True
                    BtnDel.Visible = True
                End If
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' The same copy as GridView1_Click, but run when focus moves between rows, for example
        ' with the keyboard. The IsFocused check skips focus changes made while the grid itself
        ' does not have focus.
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                GTbxMillNo.Text = GridView1.GetFocusedRowCellValue("HEAT_NO").ToString
                GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                GTbxCoilNo.Text = GridView1.GetFocusedRowCellValue("COIL_NO").ToString
                GTbxOD.Text = GridView1.GetFocusedRowCellValue("OD").ToString
                GTbxID.Text = GridView1.GetFocusedRowCellValue("ID").ToString
                GTbxHRB.Text = GridView1.GetFocusedRowCellValue("HRB").ToString
                GTbxSheet.Text = GridView1.GetFocusedRowCellValue("IN_QTY").ToString
                GTbxNetWT.Text = GridView1.GetFocusedRowCellValue("IN_WT").ToString
                GTbxGrade.Text = GridView1.GetFocusedRowCellValue("GRADE").ToString
                GChkConsignment.Checked = _
                IIf(GridView1.GetFocusedRowCellValue("CONSIGN_FLAG").ToString = "*", True, False)
                If DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Item("IN_FLAG").ToString = "*" Then
                    BtnUpdateRow.Visible = False
                    BtnDel.Visible = False
                Else
                    BtnUpdateRow.Visible = True
                    BtnDel.Visible = True
                End If
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If RowValidated() = False Then Exit Sub
        If GridView1.FocusedRowHandle >= 0 Then
            ' Unlike BtnAdd_Click, this also writes MAT_NO from its field, and it stores a blank
            ' Sheet or Net Wt as DBNull. RowValidated has already rejected those blanks.
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                .Item("HEAT_NO") = IIf(GTbxMillNo.Text.Trim = "", DBNull.Value, GTbxMillNo.Text.Trim)
                .Item("MAT_NO") = IIf(GTbxMatNo.Text.Trim = "", DBNull.Value, GTbxMatNo.Text.Trim)
                .Item("COIL_NO") = IIf(GTbxCoilNo.Text.Trim = "", DBNull.Value, GTbxCoilNo.Text.Trim)
                .Item("OD") = IIf(GTbxOD.Text.Trim = "", DBNull.Value, GTbxOD.Text.Trim)
                .Item("ID") = IIf(GTbxID.Text.Trim = "", DBNull.Value, GTbxID.Text.Trim)
                .Item("HRB") = IIf(GTbxHRB.Text.Trim = "", DBNull.Value, GTbxHRB.Text.Trim)
                .Item("IN_QTY") = IIf(GTbxSheet.Text.Trim = "", DBNull.Value, GTbxSheet.Text.Trim)
                .Item("IN_WT") = IIf(GTbxNetWT.Text.Trim = "", DBNull.Value, GTbxNetWT.Text.Trim)
                .Item("GRADE") = IIf(GTbxGrade.Text.Trim = "", DBNull.Value, GTbxGrade.Text.Trim)
                .Item("CONSIGN_FLAG") = IIf(GChkConsignment.Checked, "*", DBNull.Value)
                ' AcceptChanges marks the edit as unchanged in DataTable1, so the table keeps no
                ' record of it as a pending modification.
                DataTable1.AcceptChanges()
                BtnUpdateRow.Visible = False
            End With
        End If
    End Sub

End Class
