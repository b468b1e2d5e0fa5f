' Manages the header-and-coil entry screen for incoming mother coils, backed by SQL Server through
' the shared sqlconn connection. When the user leaves the PO No. field, the PO is checked and its
' items are loaded into the Lot No. lookup. When the user leaves the Lot No. field, the material
' and maker are filled in, the sub-lot list is built, and the header and coil rows are loaded.
' Coil rows live in DataTable1, where the buttons add rows, delete rows and copy a row into the
' editors; MAT_NO values of deleted rows are kept in DataTable2. ValidatedSave and RowValidated
' guard saving and adding.
Imports System.Data.SqlClient

Partial Public Class CSP01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DataTable1 with the live (uncancelled) coils of one PO, lot and sub-lot. The adapter
    ''' opens and closes the connection itself when it is closed, so no Open or Close call is needed
    ''' here. Any error is only shown in a message box, which leaves the table empty.
    ''' </summary>
    Private Sub LoadTable(ByVal PONo As String, ByVal LotNo As String, ByVal SubLotNo As String)
        Try
            Dim oDA As New SqlDataAdapter
            oDA.SelectCommand = sqlconn.CreateCommand

            With oDA.SelectCommand
                .CommandText = " select HEAT_NO, MAT_NO, COIL_NO, OD, ID, HRB, IN_QTY, IN_WT, GRADE," & _
                    " CONSIGN_FLAG, IN_FLAG, CUST_CODE, REMARK, INDIRECT_CUST_CODE " & _
                    " from CS_MOTHER_COIL where IN_NO = @PO_NO" & _
                    " and LOT_NO = @LOT_NO and SUB_LOT_NO = @SUB_LOT_NO and CANCEL_FLAG is null"
                .Parameters.AddWithValue("@PO_NO", PONo)
                .Parameters.AddWithValue("@LOT_NO", LotNo)
                .Parameters.AddWithValue("@SUB_LOT_NO", SubLotNo)
            End With
            
            ' Fill adds rows to whatever the table already holds, so the data set is cleared first
            ' to keep an earlier selection's coils from mixing in.
            DataSet1.Clear()
            oDA.Fill(DataTable1)
            ' ITEM is not a selected column, so it is renumbered through RearrangeItem, the same
            ' call BtnDel makes after a delete.
            RearrangeItem(DataTable1, "ITEM")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the sub-lot drop-down from the distinct, uncancelled SUB_LOT_NO values of the PO
    ''' and lot, in ascending order. It opens sqlconn itself, so the caller must have closed it
    ''' first; the Finally block closes it again.
    ''' </summary>
    Private Sub GenSubLotCbo(ByVal PONo As String, ByVal LotNo As String)
        Try
            sqlconn.Open()
            Dim oCmd As SqlCommand = sqlconn.CreateCommand
            oCmd.CommandText = " select distinct SUB_LOT_NO FROM CS_MOTHER_COIL" & _
            "   WHERE IN_NO = @IN_NO AND LOT_NO = @LOT_NO " & _
            "   AND CANCEL_FLAG IS NULL " & _
            " ORDER BY SUB_LOT_NO "
            oCmd.Parameters.AddWithValue("@IN_NO", PONo)
            oCmd.Parameters.AddWithValue("@LOT_NO", LotNo)
            Dim dr As SqlDataReader
            dr = oCmd.ExecuteReader
            CboSubLotNo.Properties.Items.Clear()
            Do While dr.Read
                CboSubLotNo.Properties.Items.Add(dr.Item("SUB_LOT_NO"))
            Loop
            ' When no coil exists yet for this lot, "1" is offered so that a new lot starts at
            ' sub-lot 1.
            If CboSubLotNo.Properties.Items.Count = 0 Then
                CboSubLotNo.Properties.Items.Add("1")
            End If

            ' Selects the first entry so CboSubLotNo.Text has a value for the loads that follow.
            ' For example, with sub-lots 1, 2 and 3 the text becomes "1".
            CboSubLotNo.SelectedIndex = 0

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Checks the header fields in a fixed order and stops at the first one that is missing. It
    ''' shows one message, focuses that control and returns False. Text fields are trimmed, so a
    ''' field holding only spaces counts as empty. The import type is checked by EditValue rather
    ''' than by its text.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxInputDate.Text.Trim = "" Then
            MsgBox("Please Fill [Input Date] before Save.")
            TbxInputDate.Focus()
            Return False
        End If
        If TbxPONo.Text.Trim = "" Then
            MsgBox("Please Fill [PO No.] before Save.")
            TbxPONo.Focus()
            Return False
        End If
        If LueLotNo.Text.Trim = "" Then
            MsgBox("Please Fill [Lot No.] before Save.")
            LueLotNo.Focus()
            Return False
        End If
        If TbxMakerCode.Text.Trim = "" Then
            MsgBox("Please Fill [Maker] before Save.")
            TbxMakerCode.Focus()
            Return False
        End If

        If TbxOrderNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order No.] before Save.")
            TbxOrderNo.Focus()
            Return False
        End If

        If TbxContractNo.Text.Trim = "" Then
            MsgBox("Please Fill [Contract No.] before Save.")
            TbxContractNo.Focus()
            Return False
        End If

        If TbxLCNo.Text.Trim = "" Then
            MsgBox("Please Fill [L/C No.] before Save.")
            TbxLCNo.Focus()
            Return False
        End If
        If LueImportType.EditValue Is Nothing Then
            MsgBox("Please Select [Type of Imported] before Save.")
            LueImportType.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Re-enables the menu entry on MainMenu1 that points to this screen when the form closes.
    ''' </summary>
    Private Sub CSP01_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP01.Enabled = True
    End Sub

    Private Sub CSP01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before the InitControl calls and queries below,
        ' because they all use sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()

        ReportViewerMini1.InitReport(New CSR001A_Report)

        ' Initialize TbxCustomer
        GTbxCustomer.InitControl(sqlconn, "cust_code", _
                                  "select cust_code, cust_name from CS_Customer where cancel_flag is null and cust_code like '@_KEY' + '%' order by cust_code", _
                                  "select cust_code, cust_name from CS_Customer where cancel_flag is null and cust_code = @KEY", _
                                  New DevExpress.XtraEditors.Mask.MaskProperties, True)

        ' Initialize TbxMaker
        TbxMakerCode.InitControl(sqlconn, "maker_code", _
                                  "select maker_code, maker_name from CS_Maker where cancel_flag is null and maker_code like '@_KEY' + '%' order by maker_code", _
                                  "select maker_code, maker_name from CS_Maker where cancel_flag is null and maker_code = @KEY", _
                                  New DevExpress.XtraEditors.Mask.MaskProperties, False)

        ' Initialize TbxCommodity
        TbxCommodityCode.InitControl(sqlconn, "commodity_name", _
                                  "select min(commodity_code) commodity_code, commodity_name from CS_commodity where commodity_name like '@_KEY' + '%' " & _
                                  " group by commodity_name order by commodity_name", _
                                  "select min(commodity_code) commodity_code, commodity_name from cs_commodity where commodity_name = @KEY" & _
                                  " group by commodity_name order by commodity_name", _
                                  New DevExpress.XtraEditors.Mask.MaskProperties, False)

        ' Loads the import types into the lookup, which shows IMPORT_DESC and stores IMPORT_TYPE.
        ' RowValidated compares that stored value with "2".
        Try
            Dim oDA As New SqlDataAdapter
            oDA.SelectCommand = sqlconn.CreateCommand
            oDA.SelectCommand.CommandText = "select IMPORT_TYPE, IMPORT_DESC from CS_IMPORT_TYPE"
            Dim oDT As New DataTable
            oDA.Fill(oDT)
            LueImportType.Properties.DataSource = oDT
            LueImportType.Properties.DisplayMember = "IMPORT_DESC"
            LueImportType.Properties.ValueMember = "IMPORT_TYPE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim oDA As New SqlDataAdapter
            oDA.SelectCommand = sqlconn.CreateCommand
            oDA.SelectCommand.CommandText = "select CUST_CODE, CUST_NAME from CS_INDIRECT_CUSTOMER order by CUST_CODE"
            Dim oDT As New DataTable
            ' After the fill, an empty row is inserted at position 0, so the indirect customer can
            ' be set back to blank. BtnAdd reads this choice through EditValue.
            oDA.Fill(oDT)
            ' Add blank row
            Dim dr As DataRow = oDT.NewRow()
            dr("CUST_CODE") = ""
            dr("CUST_NAME") = ""
            oDT.Rows.InsertAt(dr, 0)

            GTbxIndirect.Properties.DataSource = oDT
            GTbxIndirect.Properties.DisplayMember = "CUST_CODE"
            GTbxIndirect.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Called last, after all lookups are bound.
        ClearControl()
    End Sub
    ''' <summary>
    ''' Leaving the PO field resets every field that depends on the lot. A blank PO stops here.
    ''' Otherwise the approval and cancel flags are checked first, and then the PO's uncancelled
    ''' items become the Lot No. choices.
    ''' </summary>
    Private Sub TbxPONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPONo.Leave
        ClearControl()
        CboSubLotNo.Properties.Items.Clear()
        CboSubLotNo.Text = ""
        LueLotNo.Text = ""
        If TbxPONo.Text.Trim = "" Then
            TbxPONo.Text = ""
            Exit Sub
        End If
        ' Maker is cleared because LueLotNo_Leave refills it from the chosen PO item.
        TbxMakerCode.Text = ""
        TbxMakerName.Text = ""
        ' Test for Approval
        Try
            sqlconn.Open()
            Dim oCmd As SqlCommand = sqlconn.CreateCommand
            oCmd.CommandText = " select PO_NO,cust_po_no, CANCEL_FLAG, APPROVE_FLAG " & _
                " from CS_PO where PO_NO = @PO_NO"
            oCmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            Dim dr As SqlDataReader
            dr = oCmd.ExecuteReader
            ' If no CS_PO row matches, this block does nothing. The item query below then reports
            ' "not Found" when it returns no rows.
            If dr.Read Then
                ' An empty APPROVE_FLAG, or a NULL one (ToString gives ""), means not approved.
                ' Exit Sub leaves the method before the item query, but the Finally block still
                ' closes the connection.
                If dr.Item("APPROVE_FLAG").ToString = "" Then
                    MsgBox("This [PO No.] was not Approve yet.")
                    TbxPONo.Focus()
                    Exit Sub
                End If
                If dr.Item("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [PO No.] was Cancelled.")
                    TbxPONo.Focus()
                    Exit Sub
                End If
                ' The order number is taken from the PO's cust_po_no column.
                TbxOrderNo.Text = dr.Item("cust_po_no").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            Dim oDA As New SqlDataAdapter
            oDA.SelectCommand = sqlconn.CreateCommand
            With oDA.SelectCommand
                .CommandText = " select PO_NO, ITEM, SPEC, SIZE " & _
                " from CS_PO_ITEM where PO_NO = @PO_NO and CANCEL_FLAG is null "
                .Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            End With
            Dim oDT As New DataTable
            oDA.Fill(oDT)
            ' Each PO item row is a lot choice. LueLotNo_Leave later uses the lookup text as the
            ' ITEM key.
            LueLotNo.Properties.DataSource = oDT
            If oDT.Rows.Count = 0 Then
                MsgBox("This [PO No.] not Found.")
                TbxPONo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lot text is used as the ITEM of CS_PO_ITEM to fill material, spec, size and maker. The
    ''' LEFT JOIN keeps the row even when MILL has no match in CS_MAKER, in which case the maker
    ''' name becomes "".
    ''' </summary>
    Private Sub LueLotNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueLotNo.Leave
        ClearControl()
        CboSubLotNo.Properties.Items.Clear()
        CboSubLotNo.Text = ""
        If LueLotNo.Text <> "" Then
            
            Try
                sqlconn.Open()
                Dim oCmd As SqlCommand = sqlconn.CreateCommand
                oCmd.CommandText = " select P.PO_NO, P.ITEM, P.MAT_CODE, P.SPEC," & _
                    " P.SIZE, P.MILL, M.MAKER_NAME " & _
                    " from CS_PO_ITEM P LEFT JOIN CS_MAKER M ON P.MILL = M.MAKER_CODE" & _
                    " where P.PO_NO = @PO_NO and P.ITEM = @ITEM and P.CANCEL_FLAG is null"
                oCmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
                oCmd.Parameters.AddWithValue("@ITEM", LueLotNo.Text.Trim)
                Dim dr As SqlDataReader
                dr = oCmd.ExecuteReader
                If dr.Read Then
                    TbxMatCode.Text = dr.Item("MAT_CODE").ToString
                    TbxMatSpec.Text = dr.Item("SPEC").ToString
                    TbxSize.Text = dr.Item("SIZE").ToString
                    TbxMakerCode.Text = dr.Item("MILL").ToString
                    TbxMakerName.Text = dr.Item("MAKER_NAME").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' The connection must be closed here, because GenSubLotCbo opens it again and Open
                ' fails on a connection that is already open.
                sqlconn.Close()
            End Try
            ' Order matters: GenSubLotCbo sets CboSubLotNo.Text, which LoadHeader and LoadTable
            ' then read as the sub-lot key.
            GenSubLotCbo(TbxPONo.Text.Trim, LueLotNo.Text.Trim)
            LoadHeader(TbxPONo.Text.Trim, LueLotNo.Text.Trim, CboSubLotNo.Text)
            LoadTable(TbxPONo.Text.Trim, LueLotNo.Text.Trim, CboSubLotNo.Text)
        Else
            TbxMatCode.Text = ""
            TbxMatSpec.Text = ""
            TbxSize.Text = ""
            TbxMatCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Checks a typed maker code against uncancelled makers. On a match, the stored code and name
    ''' replace the typed text. Otherwise a message is shown and focus returns to the field. A blank
    ''' entry clears both fields and skips the query.
    ''' </summary>
    Private Sub TbxMakerCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxMakerCode.Leave
        If TbxMakerCode.Text.Trim = "" Then
            TbxMakerCode.Text = ""
            TbxMakerName.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim oCmd As SqlCommand = sqlconn.CreateCommand
            oCmd.CommandText = " select MAKER_CODE, MAKER_NAME from CS_Maker " & _
            " where CANCEL_FLAG is NULL and MAKER_CODE = @MAKER_CODE "
            oCmd.Parameters.AddWithValue("@MAKER_CODE", TbxMakerCode.Text.Trim)
            Dim dr As SqlDataReader
            dr = oCmd.ExecuteReader
            If dr.Read Then
                TbxMakerCode.Text = dr.Item("MAKER_CODE").ToString
                TbxMakerName.Text = dr.Item("MAKER_NAME").ToString
            Else
                MsgBox("This [Maker] not Found.")
                TbxMakerCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the typed customer code against uncancelled customers and rewrites it with the stored
    ''' value. Focus returns to the field when no row matches. A blank entry is cleared without a
    ''' query.
    ''' </summary>
    Private Sub GTbxCustomer_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GTbxCustomer.Leave
        If GTbxCustomer.Text.Trim = "" Then
            GTbxCustomer.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim oCmd As SqlCommand = sqlconn.CreateCommand
            oCmd.CommandText = " select CUST_CODE from CS_CUSTOMER " & _
            " where CANCEL_FLAG is NULL and CUST_CODE = @CUST_CODE "
            oCmd.Parameters.AddWithValue("@CUST_CODE", GTbxCustomer.Text.Trim)
            Dim dr As SqlDataReader
            dr = oCmd.ExecuteReader
            If dr.Read Then
                GTbxCustomer.Text = dr.Item("CUST_CODE").ToString
            Else
                MsgBox("This [Customer] not Found.")
                GTbxCustomer.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Function RowValidated() As Boolean
        ' Only Sheet and Net Wt are trimmed here, so another field holding only spaces passes.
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
        If GTbxCustomer.Text = "" Then
            MsgBox("Please Fill [Customer] before Add.")
            GTbxCustomer.Focus()
            Return False
        End If
        If LueImportType.EditValue Is Nothing Then
            MsgBox("Please Select [Type of Imported] before Add.")
            LueImportType.Focus()
            Return False
        End If
        ' Import type "2" (shown in the message as CSN SUB-CONTRACT) requires the consignment box.
        ' For example, EditValue "2" with the box unchecked fails, while "2" with the box checked
        ' passes.
        If LueImportType.EditValue = "2" And GChkConsignment.Checked = False Then
            MsgBox("If Import Type is [CSN SUB-CONTRACT], Consingment must always Checked.")
            GChkConsignment.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Appends a new coil to DataTable1 after RowValidated passes, then moves focus back to the
    ''' first entry field for the next coil.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click

        If RowValidated() = False Then Exit Sub


        Dim dr As DataRow = DataTable1.NewRow
        ' The new ITEM is one above FindMaxItem's result, so 4 follows when the highest is 3.
        dr("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
        dr("HEAT_NO") = ParamText(GTbxMillNo.Text.Trim)
        ' A new row has no MAT_NO, so deleting it before saving adds nothing to DataTable2.
        dr("MAT_NO") = DBNull.Value
        dr("COIL_NO") = ParamText(GTbxCoilNo.Text.Trim)
        dr("OD") = ParamText(GTbxOD.Text.Trim)
        dr("ID") = ParamText(GTbxID.Text.Trim)
        dr("HRB") = ParamText(GTbxHRB.Text.Trim)
        dr("CUST_CODE") = GTbxCustomer.Text.Trim
        dr("INDIRECT_CUST_CODE") = ParamText(CStr(GTbxIndirect.EditValue))
        dr("IN_QTY") = GTbxSheet.Text.Trim
        dr("IN_WT") = GTbxNetWT.Text.Trim
        dr("GRADE") = ParamText(GTbxGrade.Text.Trim)
        dr("REMARK") = ParamText(GTbxRemark.Text.Trim)
        ' "*" marks consignment and DBNull means none; GridView1_Click reads the same "*".
        dr("CONSIGN_FLAG") = IIf(GChkConsignment.Checked, "*", DBNull.Value)
        DataTable1.Rows.Add(dr)
        GTbxMillNo.Focus()
    End Sub
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' GridControl.InvalidRowHandle means no row is focused, so there is
        ' nothing to delete.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Simpan dulu yang sudah di-save ke database
            If DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("MAT_NO").ToString <> "" Then
                ' AcceptChanges below removes the deleted row for good, so DataTable2 is the only
                ' place its MAT_NO is kept.
                Dim dr2 As DataRow = DataTable2.NewRow
                dr2("MAT_NO") = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("MAT_NO")

                DataTable2.Rows.Add(dr2)
            End If

            ' GetDataSourceRowIndex turns the grid's row handle into the DataTable1 index, since
            ' grid sorting can change the order in which rows are shown.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()

            ' Committing the delete removes the row from the table at once, so RearrangeItem then
            ' works only on the remaining rows.
            DataTable1.AcceptChanges()
            RearrangeItem(DataTable1, "ITEM")
            ' Both buttons are hidden because the focused row is gone. A new click in the grid
            ' shows them again.
            BtnUpdateRow.Visible = False
            BtnDel.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the entry controls. Clicks are ignored unless the grid
    ''' control itself has focus.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If Not GridControl1.IsFocused Then Exit Sub
        If DataTable1.Rows.Count > 0 Then
            GTbxMillNo.Text = GridView1.GetFocusedRowCellValue("HEAT_NO").ToString
            GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
            GTbxCoilNo.Text = GridView1.GetFocusedRowCellValue("COIL_NO").ToString
            GTbxOD.Text = GridView1.GetFocusedRowCellValue("OD").ToString
            GTbxID.Text = GridView1.GetFocusedRowCellValue("ID").ToString
            GTbxHRB.Text = GridView1.GetFocusedRowCellValue("HRB").ToString
            GTbxCustomer.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
            GTbxIndirect.EditValue = GridView1.GetFocusedRowCellValue("INDIRECT_CUST_CODE").ToString
            GTbxSheet.Text = GridView1.GetFocusedRowCellValue("IN_QTY").ToString
            GTbxNetWT.Text = GridView1.GetFocusedRowCellValue("IN_WT").ToString
            GTbxGrade.Text = GridView1.GetFocusedRowCellValue("GRADE").ToString
            GTbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
            ' A "*" consignment flag checks the box; anything else, NULL included, unchecks it.
            GChkConsignment.Checked = IIf(GridView1.GetFocusedRowCellValue("CONSIGN_FLAG").ToString = "*", True, False)
            ' Rows whose IN_FLAG is "*" cannot be updated or deleted, so both buttons are hidden.
            ' Other rows show both buttons.
            If DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))("IN_FLAG").ToString = "*" Then
                BtnUpdateRow.Visible = False
                BtnDel.Visible = False
            Else
                BtnUpdateRow.Visible = True
                BtnDel.Visible = True
            End If

        Else
            ' With no rows, only the update button is hidden here; BtnDel keeps its current
            ' visibility.
            BtnUpdateRow.Visible = False
        End If

    End Sub


End Class
