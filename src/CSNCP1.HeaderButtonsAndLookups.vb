' Implements the NCP entry form's detail grid, header buttons and lookup boxes. Moving the focus
' in GridView1 fills the job and pallet lookups and copies the focused row into the editors.
' Leaving the order sheet box, then the job box, then the pallet box runs a chain of lookups:
' order sheet fills the job list, order sheet plus job fills the pallet list, and the pallet value
' fills the material fields. Every query shares the one sqlconn, opening it itself and closing it
' in Finally, so the connection must be closed whenever a handler starts. The buttons hand off to
' ValidateSave, SaveData, LoadDetail, ClearTextbox and ClearGData, and the DataTable1 events keep
' the ITEM column numbered through FindMaxItem and RearrangeItem.
Imports System.Data.SqlClient

Partial Public Class CSNCP1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the focused detail row into the editors. A GridView1.Tag that is not Nothing turns
    ''' the handler off, and it also does nothing unless GridControl1 has focus, so focus changes
    ''' the user did not make through the grid leave the editors alone.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If (GridView1.Tag = Nothing AndAlso GridControl1.IsFocused = True) Then
            ' When DataTable1 has no rows, the Else branch below puts the buttons in add mode
            ' instead of loading anything.
            If DataTable1.Rows.Count > 0 Then
                ' A DBNull cell turns into "" through ToString, so a row with no order sheet skips
                ' the job lookup.
                If GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString <> "" Then
                    'Load Job No.
                    Try
                        ' Open throws if sqlconn is already open, so every block here depends on
                        ' the Finally of the block before it having closed the connection.
                        sqlconn.Open()
                        Dim dr As DataRow
                        Dim da As New SqlDataAdapter
                        da.SelectCommand = sqlconn.CreateCommand
                        ' convert(int) sorts job numbers as numbers, so 2 comes before 10. A
                        ' JOB_NO that cannot be converted makes the query fail, and the Catch
                        ' shows the error.
                        da.SelectCommand.CommandText = "SELECT JOB_NO FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND CANCEL_FLAG IS NULL ORDER BY convert(int,JOB_NO) "
                        da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString)
                        Dim dt As New DataTable
                        da.Fill(dt)
                        ' A blank JOB_NO row is put at index 0 so an empty job can be picked. Fill
                        ' has already built the JOB_NO column, even when no rows came back.
                        dr = dt.NewRow
                        dr("JOB_NO") = ""
                        dt.Rows.InsertAt(dr, 0)
                        GLueJobNo.Properties.DataSource = dt
                        ' Assumes the lookup editor already has at least one column defined, and
                        ' binds that first column to JOB_NO.
                        GLueJobNo.Properties.Columns(0).FieldName = "JOB_NO"
                        GLueJobNo.Properties.DisplayMember = "JOB_NO"
                        ' The display and value members are both JOB_NO, so the string assigned to
                        ' EditValue further down matches a row in this list.
                        GLueJobNo.Properties.ValueMember = "JOB_NO"
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try
                End If

                'PALLET NO.
                If GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString <> "" _
                        And GridView1.GetFocusedRowCellValue("JOB_NO").ToString <> "" Then
                    ' Unlike GLueJobNo_Leave, this pallet query does not filter on IN_FLAG or on
                    ' packs already in CS_NCP_ITEM, so a pack that is already recorded can still
                    ' appear in the list. The condition joins with And, so both
                    ' GetFocusedRowCellValue calls always run.
                    Try
                        sqlconn.Open()
                        Dim PALLET_HEADER As SqlCommand
                        Dim PALLET_HEADERReader As SqlDataReader
                        PALLET_HEADER = sqlconn.CreateCommand
                        PALLET_HEADER.CommandText = " SELECT F.PACK_NO " _
                                                  & vbCrLf & " FROM CS_FINISH_GOODS F " _
                                                  & vbCrLf & " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                                  & " AND JOB_NO = @JOB_NO ORDER BY F.PACK_NO "
                        PALLET_HEADER.Parameters.AddWithValue("@ORDER_SHEET_NO", GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString)
                        PALLET_HEADER.Parameters.AddWithValue("@JOB_NO", GridView1.GetFocusedRowCellValue("JOB_NO").ToString)
                        PALLET_HEADERReader = PALLET_HEADER.ExecuteReader()
                        ' The list is cleared only after ExecuteReader has succeeded, so a failed
                        ' query leaves the previous pallet items in place.
                        GCboPalletNo.Properties.Items.Clear()

                        While PALLET_HEADERReader.Read
                            GCboPalletNo.Properties.Items.Add(PALLET_HEADERReader.Item("PACK_NO").ToString)
                        End While
                        ' The reader is closed before Finally closes the connection.
                        PALLET_HEADERReader.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try
                End If

                ' Runs after both lookups, so JOB_NO can be selected from the job list that was
                ' just bound. The pallet box gets its Text set directly, which works even when the
                ' pack is not one of its items.
                GTbxITEM.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString()
                GtbxOSNO.Text = GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString()
                GLueJobNo.EditValue = GridView1.GetFocusedRowCellValue("JOB_NO").ToString()
                GCboPalletNo.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString()
                GTbxCoilNo.Text = GridView1.GetFocusedRowCellValue("COIL_NO").ToString()
                GTbxMatNO.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString()
                GtbxOrderNo.Text = GridView1.GetFocusedRowCellValue("ORDER_NO").ToString()
                GTbxHeatNo.Text = GridView1.GetFocusedRowCellValue("HEAT_NO").ToString()
                GTbxMaker.Text = GridView1.GetFocusedRowCellValue("MAKER_CODE").ToString()
                GtbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString()
                GTbxMatSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString()
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString()
                GTbxQTY.Text = GridView1.GetFocusedRowCellValue("QTY").ToString()
                GTbxWT.Text = GridView1.GetFocusedRowCellValue("WT").ToString()
                GTbxDetail.Text = GridView1.GetFocusedRowCellValue("DETAIL").ToString()
                CboStatus.Text = GridView1.GetFocusedRowCellValue("STATUS").ToString()
                CboCauseby.Text = GridView1.GetFocusedRowCellValue("CAUSE_BY").ToString()
                ' With a row selected the form is in edit mode: Update Row and Delete are shown
                ' and Add is hidden.
                BtnUpdateRow.Visible = True
                BtnAdd.Visible = False
                BtnDelete.Visible = True
            Else
                ' With an empty table the form goes back to add mode.
                BtnUpdateRow.Visible = False
                BtnAdd.Visible = True
                BtnDelete.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Every new row gets the value FindMaxItem returns for ITEM plus one. For example, if it
    ''' returns 3, the new row's ITEM is 4.
    ''' </summary>
    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        'Set ค่าของ Field item
        e.Row("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    ''' <summary>
    ''' Runs once for each deleted row, so RearrangeItem renumbers ITEM after every single removal.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        'จัดเรียง item ใหม่
        RearrangeItem(DataTable1, "ITEM")
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearTextbox()
        ClearGData()
        TbxNCPNO.Text = ""
    End Sub

    ''' <summary>
    ''' Saves only after ValidateSave passes. The detail is reloaded only when SaveData reports
    ''' success, so a failed save keeps the user's entries on screen.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            If SaveData() Then LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Deletes in four steps: check the header exists, refuse if a supplier claim uses the NCP, ask
    ''' for confirmation, then delete header and items in one transaction.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        'ถ้าพบรหัสที่ต้องการ Delete ยืนยันลบข้อมูล
        'ถ้ายืนยันลบ ข้อมูลก็จะถูกลบ
        Dim Found As Boolean = False

        'เช็คว่ามีบรรทัดนี้อยู่ใน table หรือไม่
        Try
            ' If this check throws, Found stays False, so no confirmation is shown and nothing is
            ' deleted.
            sqlconn.Open()
            Dim sqlcomm As SqlCommand
            Dim sqlread As SqlDataReader
            sqlcomm = sqlconn.CreateCommand
            ' The checks and both deletes all use the same trimmed TbxNCPNO value.
            sqlcomm.CommandText = "Select NCP_NO From CS_NCP_HEADER  WHERE [NCP_NO] = @NCPNO "
            'ถ้าพิมพ์รหัส
            sqlcomm.Parameters.AddWithValue("@NCPNO", TbxNCPNO.Text.Trim)
            sqlread = sqlcomm.ExecuteReader()
            ' Read the first record
            If sqlread.Read() Then
                'พบข้อมูล
                Found = True
            Else
                'ไม่พบข้อมูล
                Found = False
            End If
            sqlread.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' check data in supplier claim ...
        Try
            ' Blocks the delete when any supplier claim that is not cancelled has an item pointing
            ' at this NCP number.
            Dim SQLSC As SqlCommand
            Dim SQLSCReader As SqlDataReader
            sqlconn.Open()
            SQLSC = sqlconn.CreateCommand
            SQLSC.CommandText = "SELECT C.SCF_NO FROM CS_SUPPLIER_CLAIM C, CS_SUPPLIER_CLAIM_ITEM I WHERE C.SCF_NO = I.SCF_NO" _
                              & " AND C.CANCEL_FLAG IS NULL AND I.NCP_NO = @NCP_NO  "
            SQLSC.Parameters.AddWithValue("@NCP_NO", TbxNCPNO.Text.Trim)
            SQLSCReader = SQLSC.ExecuteReader
            If SQLSCReader.Read Then
                MsgBox("NCP No. is already issued Supplier Cliam No." + SQLSCReader.Item("SCF_NO").ToString)
                ' Exit Sub leaves before the reader is closed, but Finally still runs and closes
                ' the connection.
                Exit Sub
            End If
            SQLSCReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        'ถามเพื่อยืนยันการลบ
        If Found = True AndAlso MessageBox.Show("ต้องการยกเลิกข้อมูล  " _
                                                     & TbxNCPNO.Text.Trim _
                                                     & " หรือไม่?", "Warning!", _
                                                     MessageBoxButtons.YesNo, _
                                                     MessageBoxIcon.Question, _
                                                     MessageBoxDefaultButton.Button1) _
                                      = Windows.Forms.DialogResult.Yes Then
            ' Delete NCP
            sqlconn.Open()
            ' Both deletes run inside this transaction, so they commit together. If either throws,
            ' Commit is never reached, and closing the connection in Finally discards the
            ' uncommitted work.
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Try
                'Delete header
                Dim DeleteSQLHeader As SqlCommand
                DeleteSQLHeader = sqlconn.CreateCommand
                DeleteSQLHeader.CommandText = " DELETE FROM CS_NCP_HEADER  WHERE [NCP_NO] = @NCPNO "
                DeleteSQLHeader.Connection = sqlconn
                ' Because the connection has a pending transaction, each command must have
                ' Transaction set before it can execute.
                DeleteSQLHeader.Transaction = sqlTran
                DeleteSQLHeader.Parameters.AddWithValue("@NCPNO", TbxNCPNO.Text.Trim)
                DeleteSQLHeader.ExecuteNonQuery()

                Dim DeleteSQLDetail As SqlCommand
                DeleteSQLDetail = sqlconn.CreateCommand
                DeleteSQLDetail.CommandText = " DELETE FROM CS_NCP_ITEM  WHERE [NCP_NO] = @NCPNO "
                DeleteSQLDetail.Connection = sqlconn
                DeleteSQLDetail.Transaction = sqlTran
                DeleteSQLDetail.Parameters.AddWithValue("@NCPNO", TbxNCPNO.Text.Trim)
                DeleteSQLDetail.ExecuteNonQuery()

                ' Commit runs only after both ExecuteNonQuery calls have succeeded.
                sqlTran.Commit()

                MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' Runs whether or not the delete committed, because the Catch does not rethrow; the
            ' editors are cleared and LoadDetail is called either way.
            ClearTextbox()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' The key argument is not used. The editors are cleared first, so emptying the box leaves the
    ''' form blank without reloading.
    ''' </summary>
    Private Sub TbxNCPNO_KeyChange(ByVal key As String) Handles TbxNCPNO.KeyChange
        ClearTextbox()
        If TbxNCPNO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Unlike KeyChange, a blank box leaves here without clearing the editors. Any non-blank value
    ''' is reloaded every time the box loses focus.
    ''' </summary>
    Private Sub TbxNCPNO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxNCPNO.Leave
        If TbxNCPNO.Text.Trim = "" Then
            Exit Sub
        End If
        ClearTextbox()
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Passes the trimmed NCP number to ReportViewerMini1 as the NCPNO parameter and then renders
    ''' the report, with a wait cursor shown meanwhile.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Try
            Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("NCPNO", TbxNCPNO.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            ' The cursor is reset in both Catch and Finally, so it is back to normal before and
            ' after the error message.
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
        ' This is outside the Try, so the report tab is selected even when ViewReport has thrown.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub


    ''' <summary>
    ''' Builds the same job list as the grid handler, but keyed on the typed order sheet. A blank
    ''' box leaves the previous job list bound.
    ''' </summary>
    Private Sub GtbxOSNO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GtbxOSNO.Leave
        'Load Job No.
        If GtbxOSNO.Text.Trim <> "" Then
            Try
                sqlconn.Open()
                Dim dr As DataRow
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' Cancelled order sheets are left out, and jobs are ordered by their numeric
                ' value.
                da.SelectCommand.CommandText = "SELECT JOB_NO FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND CANCEL_FLAG IS NULL ORDER BY convert(int,JOB_NO) "
                da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", GtbxOSNO.Text.Trim)
                Dim dt As New DataTable
                da.Fill(dt)
                dr = dt.NewRow
                dr("JOB_NO") = ""
                dt.Rows.InsertAt(dr, 0)
                GLueJobNo.Properties.DataSource = dt
                GLueJobNo.Properties.Columns(0).FieldName = "JOB_NO"
                GLueJobNo.Properties.DisplayMember = "JOB_NO"
                GLueJobNo.Properties.ValueMember = "JOB_NO"
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the pallet list for manual entry. It leaves out packs that already appear in any
    ''' CS_NCP_ITEM row and packs whose IN_FLAG is NULL. The job's Text is used, which matches its
    ''' value because display and value are the same column.
    ''' </summary>
    Private Sub GLueJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GLueJobNo.Leave
        'PALLET NO.
        If GtbxOSNO.Text.Trim <> "" And GLueJobNo.Text.Trim <> "" Then
            Try
                sqlconn.Open()
                Dim PALLET_HEADER As SqlCommand
                Dim PALLET_HEADERReader As SqlDataReader
                PALLET_HEADER = sqlconn.CreateCommand
                PALLET_HEADER.CommandText = " SELECT F.PACK_NO " _
                                          & vbCrLf & " FROM CS_FINISH_GOODS F " _
                                          & vbCrLf & " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                          & " AND F.PACK_NO NOT IN (SELECT PACK_NO FROM CS_NCP_ITEM) " _
                                          & " AND JOB_NO = @JOB_NO AND F.IN_FLAG IS NOT NULL ORDER BY F.PACK_NO "

                PALLET_HEADER.Parameters.AddWithValue("@ORDER_SHEET_NO", GtbxOSNO.Text.Trim)
                PALLET_HEADER.Parameters.AddWithValue("@JOB_NO", GLueJobNo.Text.Trim)
                PALLET_HEADERReader = PALLET_HEADER.ExecuteReader()
                ' As in the grid handler, the list is cleared only after the reader opens.
                GCboPalletNo.Properties.Items.Clear()
                While PALLET_HEADERReader.Read
                    GCboPalletNo.Properties.Items.Add(PALLET_HEADERReader.Item("PACK_NO").ToString)
                End While
                PALLET_HEADERReader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the material editors from the pallet value, trying four lookups in turn. Each later
    ''' lookup runs only while FOUND_PACK is False, so the first match wins. When none match, the
    ''' editors keep their earlier values and no message is shown.
    ''' </summary>
    Private Sub GCboPalletNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GCboPalletNo.Leave
        Dim FOUND_PACK As Boolean = False
        If GCboPalletNo.Text <> "" Then
            ' Upper-casing first means every lookup below uses the upper-cased text as its
            ' parameter.
            GCboPalletNo.Text = GCboPalletNo.Text.ToUpper
        End If

        'หาข้อมูลจาก FINISH_GOODS
        If GtbxOSNO.Text.Trim <> "" And GLueJobNo.Text.Trim <> "" And GCboPalletNo.Text.Trim <> "" Then
            ' The first lookup needs order sheet, job and pack all filled in. Its inner joins to
            ' CS_MOTHER_COIL (through COIL_NO = M.MAT_NO) and to CS_MATERIAL mean a pack with no
            ' matching coil or material code is not found here.
            Try
                sqlconn.Open()
                Dim FINISH As SqlCommand
                Dim FINISHReader As SqlDataReader
                FINISH = sqlconn.CreateCommand
                ' The last line of the query text is a T-SQL comment, so packs already in
                ' CS_NCP_ITEM are not excluded and an existing NCP pack can be loaded again.
                FINISH.CommandText = " SELECT F.PACK_NO, F.COIL_NO, F.MAT_NO, F.ORDER_NO, M.HEAT_NO, M.MAKER_CODE, F.MAT_CODE, S.MAT_SPEC, F.[SIZE], F.IN_QTY, F.IN_WT " _
                                   & vbCrLf & " FROM CS_FINISH_GOODS F, CS_MOTHER_COIL M, CS_MATERIAL S " _
                                   & vbCrLf & " WHERE F.COIL_NO = M.MAT_NO  " _
                                   & vbCrLf & " AND F.MAT_CODE = S.MAT_CODE " _
                                   & vbCrLf & " AND ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                   & vbCrLf & " AND JOB_NO = @JOB_NO  AND F.PACK_NO = @PACK_NO " _
                                   & vbCrLf & " --AND F.PACK_NO NOT IN (SELECT PACK_NO FROM CS_NCP_ITEM) "

                FINISH.Parameters.AddWithValue("@ORDER_SHEET_NO", GtbxOSNO.Text.Trim)
                FINISH.Parameters.AddWithValue("@JOB_NO", GLueJobNo.Text.Trim)
                FINISH.Parameters.AddWithValue("@PACK_NO", GCboPalletNo.Text.Trim)
                FINISHReader = FINISH.ExecuteReader()

                If FINISHReader.Read Then
                    ' PACK_NO is written back from the database, so the box shows the stored
                    ' value.
                    GCboPalletNo.Text = FINISHReader.Item("PACK_NO").ToString
                    GTbxCoilNo.Text = FINISHReader.Item("COIL_NO").ToString
                    GTbxMatNO.Text = FINISHReader.Item("MAT_NO").ToString
                    GtbxOrderNo.Text = FINISHReader.Item("ORDER_NO").ToString
                    GTbxHeatNo.Text = FINISHReader.Item("HEAT_NO").ToString
                    GTbxMaker.Text = FINISHReader.Item("MAKER_CODE").ToString
                    GtbxMatCode.Text = FINISHReader.Item("MAT_CODE").ToString
                    GTbxMatSpec.Text = FINISHReader.Item("MAT_SPEC").ToString
                    GTbxSize.Text = FINISHReader.Item("SIZE").ToString
                    GTbxQTY.Text = FINISHReader.Item("IN_QTY").ToString
                    GTbxWT.Text = FINISHReader.Item("IN_WT").ToString
                    FOUND_PACK = True
                End If
                FINISHReader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        'หาข้อมูลจาก FINISH_GOODS ด้วย PACK_NO อย่างเดียว
        If FOUND_PACK = False Then
            ' The second lookup matches on pack number alone. It runs whenever the first found
            ' nothing, including when the first was skipped because the order sheet or job was
            ' blank.
            Try
                sqlconn.Open()
                Dim FINISH As SqlCommand
                Dim FINISHReader As SqlDataReader
                FINISH = sqlconn.CreateCommand
                FINISH.CommandText = " SELECT F.PACK_NO, F.COIL_NO, F.MAT_NO, F.ORDER_NO, M.HEAT_NO, M.MAKER_CODE, F.MAT_CODE, S.MAT_SPEC, F.[SIZE], F.IN_QTY, F.IN_WT " _
                                    & vbCrLf & " FROM CS_FINISH_GOODS F, CS_MOTHER_COIL M, CS_MATERIAL S  " _
                                    & vbCrLf & " WHERE F.COIL_NO = M.MAT_NO   " _
                                    & vbCrLf & " AND F.MAT_CODE = S.MAT_CODE  " _
                                    & vbCrLf & " AND F.PACK_NO = @PACK_NO " _
                                    & vbCrLf & " --AND F.PACK_NO NOT IN (SELECT PACK_NO FROM CS_NCP_ITEM) "
                FINISH.Parameters.AddWithValue("@PACK_NO", GCboPalletNo.Text.Trim)
                FINISHReader = FINISH.ExecuteReader
                ' This reader has no explicit Close; it ends when Finally closes the connection.
                If FINISHReader.Read Then
                    GCboPalletNo.Text = FINISHReader.Item("PACK_NO").ToString
                    GTbxCoilNo.Text = FINISHReader.Item("COIL_NO").ToString
                    GTbxMatNO.Text = FINISHReader.Item("MAT_NO").ToString
                    GtbxOrderNo.Text = FINISHReader.Item("ORDER_NO").ToString
                    GTbxHeatNo.Text = FINISHReader.Item("HEAT_NO").ToString
                    GTbxMaker.Text = FINISHReader.Item("MAKER_CODE").ToString
                    GtbxMatCode.Text = FINISHReader.Item("MAT_CODE").ToString
                    GTbxMatSpec.Text = FINISHReader.Item("MAT_SPEC").ToString
                    GTbxSize.Text = FINISHReader.Item("SIZE").ToString
                    GTbxQTY.Text = FINISHReader.Item("IN_QTY").ToString
                    GTbxWT.Text = FINISHReader.Item("IN_WT").ToString
                    FOUND_PACK = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        'หาข้อมูลจาก MOTHER_COIL
        If FOUND_PACK = False Then
            ' The third lookup treats the entered text as a mother coil MAT_NO. It aliases that
            ' column to PACK_NO so the pallet box shows the coil number.
            Try
                sqlconn.Open()
                Dim FINISH As SqlCommand
                Dim FINISHReader As SqlDataReader
                FINISH = sqlconn.CreateCommand
                FINISH.CommandText = " SELECT M.MAT_NO PACK_NO, M.COIL_NO, M.ORDER_NO, M.HEAT_NO, M.MAKER_CODE, M.MAT_CODE, S.MAT_SPEC, M.[SIZE], M.IN_QTY, M.IN_WT " _
                                    & vbCrLf & " FROM CS_MOTHER_COIL M, CS_MATERIAL S  " _
                                    & vbCrLf & " WHERE M.MAT_CODE = S.MAT_CODE  " _
                                    & vbCrLf & " AND M.MAT_NO = @MAT_NO " _
                                    & vbCrLf & " --AND M.MAT_NO NOT IN (SELECT PACK_NO FROM CS_NCP_ITEM) "
                FINISH.Parameters.AddWithValue("@MAT_NO", GCboPalletNo.Text.Trim)
                FINISHReader = FINISH.ExecuteReader
                If FINISHReader.Read Then
                    ' This branch does not set GTbxMatNO, so that box keeps whatever it already
                    ' held.
                    GCboPalletNo.Text = FINISHReader.Item("PACK_NO").ToString
                    GTbxCoilNo.Text = FINISHReader.Item("COIL_NO").ToString
                    GtbxOrderNo.Text = FINISHReader.Item("ORDER_NO").ToString
                    GTbxHeatNo.Text = FINISHReader.Item("HEAT_NO").ToString
                    GTbxMaker.Text = FINISHReader.Item("MAKER_CODE").ToString
                    GtbxMatCode.Text = FINISHReader.Item("MAT_CODE").ToString
                    GTbxMatSpec.Text = FINISHReader.Item("MAT_SPEC").ToString
                    GTbxSize.Text = FINISHReader.Item("SIZE").ToString
                    GTbxQTY.Text = FINISHReader.Item("IN_QTY").ToString
                    GTbxWT.Text = FINISHReader.Item("IN_WT").ToString
                    FOUND_PACK = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        'หาข้อมูลจาก TEMP
        If FOUND_PACK = False Then
            ' The fourth lookup goes through CS_TEMP_MATERIAL: the finish goods MAT_NO must equal
            ' TEMP_MAT_NO, and the mother coil is reached through the temp row's COIL_NO instead
            ' of the finish goods COIL_NO. Like the first lookup, it needs order sheet, job and
            ' pack.
            Try
                sqlconn.Open()
                Dim FINISH As SqlCommand
                Dim FINISHReader As SqlDataReader
                FINISH = sqlconn.CreateCommand
                ' Quantity and weight come from the temp row, and ISNULL turns a missing value
                ' into 0. For example, a NULL IN_WT shows as 0 in GTbxWT.
                FINISH.CommandText = " SELECT F.PACK_NO, F.COIL_NO, F.MAT_NO, F.ORDER_NO, M.HEAT_NO, M.MAKER_CODE, F.MAT_CODE, S.MAT_SPEC, F.[SIZE] , ISNULL(T.IN_QTY, 0) IN_QTY, ISNULL(T.IN_WT, 0) IN_WT " _
                                     & vbCrLf & " FROM CS_FINISH_GOODS F, dbo.CS_TEMP_MATERIAL T, CS_MOTHER_COIL M, CS_MATERIAL S  " _
                                     & vbCrLf & " WHERE F.MAT_NO = T.TEMP_MAT_NO " _
                                     & vbCrLf & " AND T.COIL_NO = M.MAT_NO   " _
                                     & vbCrLf & " AND F.MAT_CODE = S.MAT_CODE  " _
                                     & vbCrLf & " AND F.ORDER_SHEET_NO = @ORDER_SHEET_NO " _
                                     & vbCrLf & " AND F.JOB_NO = @JOB_NO  AND F.PACK_NO = @PACK_NO " _
                                     & vbCrLf & " --AND F.PACK_NO NOT IN (SELECT PACK_NO FROM CS_NCP_ITEM) "

                FINISH.Parameters.AddWithValue("@ORDER_SHEET_NO", GtbxOSNO.Text.Trim)
                FINISH.Parameters.AddWithValue("@JOB_NO", GLueJobNo.Text.Trim)
                FINISH.Parameters.AddWithValue("@PACK_NO", GCboPalletNo.Text.Trim)
                FINISHReader = FINISH.ExecuteReader()

                If FINISHReader.Read Then
                    GCboPalletNo.Text = FINISHReader.Item("PACK_NO").ToString
                    GTbxCoilNo.Text = FINISHReader.Item("COIL_NO").ToString
                    GTbxMatNO.Text = FINISHReader.Item("MAT_NO").ToString
                    GtbxOrderNo.Text = FINISHReader.Item("ORDER_NO").ToString
                    GTbxHeatNo.Text = FINISHReader.Item("HEAT_NO").ToString
                    GTbxMaker.Text = FINISHReader.Item("MAKER_CODE").ToString
                    GtbxMatCode.Text = FINISHReader.Item("MAT_CODE").ToString
                    GTbxMatSpec.Text = FINISHReader.Item("MAT_SPEC").ToString
                    GTbxSize.Text = FINISHReader.Item("SIZE").ToString
                    GTbxQTY.Text = FINISHReader.Item("IN_QTY").ToString
                    GTbxWT.Text = FINISHReader.Item("IN_WT").ToString
                    ' Nothing runs after this flag is set, so this is the last lookup tried.
                    FOUND_PACK = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If


    End Sub

End Class
