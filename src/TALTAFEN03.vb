' Imports stock-check rows from a text file into CS_CHECK_STOCK and lets the current table be
' edited, cleared and reloaded. Browse picks a file, and Open parses each line into the XLSds
' "xls" table. Open then rejects MAT_NO values repeated in the file (chk_file) or already staged
' (chk_key), and copies the rows into the DBset "DB_Check" staging table shown in GridCExcel. Add
' checks each staged row's quantity, weight and area (chk_area), then saves every row through a
' stored procedure. It finishes with load_data, which refills Chkset and GridCDB from the
' database. While rows are staged the form's MainMenu entry is disabled, and closing the form
' re-enables it.
Imports System.Data.SqlClient

Public Class TALTAFEN03

    Private Sub FrmExcelCoil_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry that Open disables once a file has been staged.
        MainMenu.NavTALTAFEN03.Enabled = True
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If OpenExcelFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            txtFilename.Text = OpenExcelFile.FileName
        Else
            ' A cancelled dialog also reaches this branch, so cancelling shows the same warning.
            MessageBox.Show("File not found", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub btnClearExl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearExl.Click
        Try
            ' Empties both the parsed rows and the staged rows, and resets the remembered file
            ' name so the same file can be opened again.
            XLSds.Clear()
            DBset.Clear()

            txtOldFile.Text = ""
            btnAdd.Enabled = False

            GridCExcel.DataSource = XLSds.Tables(0)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim rws As DataRow
        ' The filter on MAT_NO = '0' fills "DB_Check" with the CS_CHECK_STOCK columns, so staged
        ' rows can be built with NewRow.
        Dim sqlConAdp As New SqlClient.SqlDataAdapter("select MAT_NO,REMAIN_QTY,REMAIN_WT,ST_AREA from CS_CHECK_STOCK where MAT_NO = '0'", sqlconn)
        sqlConAdp.Fill(DBset, "DB_Check")
        Dim fn, ln As String
        Dim chk As String = ""
        ' Proceeds only when a file is chosen and it differs from the last file opened
        ' (txtOldFile).
        If txtFilename.Text <> "" And txtFilename.Text <> txtOldFile.Text.Trim Then

            Dim fl As String = txtFilename.Text
            ' The path actually read is the dialog's FileName, not the text box contents.
            fl = OpenExcelFile.FileName

            Dim fs As New System.IO.FileStream(fl, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim sr As New System.IO.StreamReader(fs)
            Try
                Dim i As Integer
                While sr.Peek() > -1
                    ln = (sr.ReadLine)
                    rws = XLSds.Tables("xls").NewRow
                    ' Everything before the first hyphen is the stock area. With no hyphen, InStr
                    ' returns 0 and Mid gets length -1 and throws, which the Catch below reports.
                    rws("ST_AREA") = Mid(ln, 1, InStr(ln, "-") - 1)
                    fn = Mid(ln, InStr(ln, "-") + 1)


                    ' Fixed-width split of the text after the hyphen. For fn = "00120005123XYZ",
                    ' REMAIN_QTY = "0012", REMAIN_WT = "0005" & "." & "123" = "0005.123", and
                    ' MAT_NO = "XYZ" (from character 12 on).
                    rws("MAT_NO") = Mid(fn, 12)
                    rws("REMAIN_QTY") = Mid(fn, 1, 4)
                    rws("REMAIN_WT") = Mid(fn, 5, 4) & "." & Mid(fn, 9, 3)

                    XLSds.Tables("xls").Rows.Add(rws)
                End While


                ' The file is checked for internal duplicates first, then against rows already
                ' staged from earlier files. Rows are staged only if both checks return "".
                chk = chk_file()
                If chk = "" Then
                    chk = chk_key()

                    If chk = "" Then

                        For i = 1 To XLSds.Tables("xls").Rows.Count
                            rws = DBset.Tables("DB_Check").NewRow
                            rws("MAT_NO") = XLSds.Tables("xls").Rows(i - 1)("MAT_NO")
                            rws("REMAIN_QTY") = XLSds.Tables("xls").Rows(i - 1)("REMAIN_QTY")
                            rws("REMAIN_WT") = XLSds.Tables("xls").Rows(i - 1)("REMAIN_WT")
                            rws("ST_AREA") = XLSds.Tables("xls").Rows(i - 1)("ST_AREA")
                            DBset.Tables("DB_Check").Rows.Add(rws)
                        Next
                    Else
                        MessageBox.Show("MAT_NO  " & chk & " is duplicate key", "Check PrimaryKey")
                    End If

                Else
                    MessageBox.Show("MAT_NO  " & chk & " is duplicate key", "Check PrimaryKey")
                End If


                ' These steps run whether or not the rows were copied, so the grid shows the
                ' staged table and the file name is remembered either way.
                GridCExcel.DataSource = DBset.Tables("DB_Check")

                MainMenu.NavTALTAFEN03.Enabled = False
                txtOldFile.Text = txtFilename.Text.Trim
                txtFilename.Text = ""
                btnAdd.Enabled = True
                btnUpdate.Enabled = True

            Catch ex As Exception

                MainMenu.NavTALTAFEN03.Enabled = True
                MessageBox.Show(ex.Message)

            Finally

                ' Clears the parsed rows on success or failure so they never leak into the next
                ' Open. Closing the reader also closes its FileStream.
                XLSds.Clear()
                sr.Close()
            End Try
        Else
            MessageBox.Show("This file already to add  or File not found.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim valid As Boolean
        Dim rws As DataRow
        Dim chk As String = ""

        Try
            ' The connection must be open here because chk_area runs ExecuteReader on sqlconn
            ' inside the loop.
            sqlconn.Open()
            Dim cmd As SqlCommand

            ' The validation pass stops at the first failing row. Adding the row count to i pushes
            ' it past the upper bound, so the For loop ends after the current iteration and valid
            ' stays False.
            For i As Integer = 1 To DBset.Tables("DB_Check").Rows.Count
                chk = DBset.Tables("DB_Check").Rows(i - 1)("MAT_NO").ToString.Trim
                ' Validated rows are added to Chkset only provisionally; load_data in the Finally
                ' block refills Chkset from the database and discards them.
                rws = Chkset.Tables("Check_stock").NewRow

                rws("MAT_NO") = DBset.Tables("DB_Check").Rows(i - 1)("MAT_NO").ToString.Trim

                ' Both conversions always run because And does not short-circuit. "0012" becomes
                ' 12 and "0005.123" becomes 5.123, so both must be positive.
                If Convert.ToInt32(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_QTY")) > 0 And Convert.ToDecimal(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_WT")) > 0 Then

                    rws("REMAIN_QTY") = Convert.ToInt32(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_QTY"))
                    rws("REMAIN_WT") = Convert.ToDecimal(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_WT"))

                    valid = True
                    If chk_area(DBset.Tables("DB_Check").Rows(i - 1)("ST_AREA").ToString.Trim) = True Then

                        rws("ST_AREA") = DBset.Tables("DB_Check").Rows(i - 1)("ST_AREA").ToString.Trim

                        Chkset.Tables("Check_stock").Rows.Add(rws)

                        valid = True
                    Else
                        i += DBset.Tables("DB_Check").Rows.Count

                        MessageBox.Show("MAT_NO  " & chk & " is wrong stock area", "Check Stock Area")

                        valid = False
                    End If

                Else

                    i += DBset.Tables("DB_Check").Rows.Count

                    MessageBox.Show("MAT_NO  " & chk & " is valide number", "Check Stock")

                    valid = False
                End If
            Next

            ' valid keeps its default False when DB_Check has no rows, so an empty staging table
            ' saves nothing.
            If valid = True Then

                For i As Integer = 1 To DBset.Tables("DB_Check").Rows.Count
                    cmd = sqlconn.CreateCommand
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "[Up_inventory_check_stock]" ' insert command
                    ' Every row goes through [Up_inventory_check_stock] with the key and area
                    ' trimmed and upper-cased. Blank quantity, weight or area text is sent as
                    ' DBNull.
                    cmd.Parameters.AddWithValue("@MAT_NO", DBset.Tables("DB_Check").Rows(i - 1)("MAT_NO").ToString.Trim.ToUpper)
                    cmd.Parameters.AddWithValue("@REMAIN_QTY", IIf(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_QTY").ToString.Trim = "", DBNull.Value, Convert.ToDouble(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_QTY"))))
                    cmd.Parameters.AddWithValue("@REMAIN_WT", IIf(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_WT").ToString.Trim = "", DBNull.Value, Convert.ToDecimal(DBset.Tables("DB_Check").Rows(i - 1)("REMAIN_WT"))))
                    cmd.Parameters.AddWithValue("@ST_AREA", IIf(DBset.Tables("DB_Check").Rows(i - 1)("ST_AREA").ToString.Trim = "", DBNull.Value, DBset.Tables("DB_Check").Rows(i - 1)("ST_AREA").ToString.Trim.ToUpper))
                    cmd.ExecuteNonQuery()
                Next

                ' Clears the staged rows only after every call succeeds, so the same rows are not
                ' saved twice. On an exception they remain staged.
                DBset.Clear()

                MsgBox("Save Data Completed.")
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MAT_NO  " & chk)
        Finally
            ' The connection is closed before load_data so its adapter can open and close it
            ' itself.
            sqlconn.Close()
            load_data()
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        Dim sqlConAdp As New SqlClient.SqlDataAdapter("select MAT_NO,REMAIN_QTY,REMAIN_WT,ST_AREA from CS_CHECK_STOCK ", sqlconn)
        ' The command builder derives the UPDATE statement from the SELECT above. That requires
        ' the SELECT to return a primary key or unique column of CS_CHECK_STOCK.
        Dim sqlConAdpGroup As New SqlClient.SqlCommandBuilder(sqlConAdp)

        Try

            sqlConAdpGroup.GetUpdateCommand()
            ' Writes back only the rows changed in GridCDB's bound table, which is Chkset's
            ' "Check_stock".
            sqlConAdp.Update(GridCDB.DataSource)
            MessageBox.Show("Update Complete", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub

    Private Sub TALTAFEN03_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before any Fill, since every adapter in this form uses
        ' sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        Dim sqlConAdp As New SqlClient.SqlDataAdapter("select MAT_NO,REMAIN_QTY,REMAIN_WT,ST_AREA from CS_CHECK_STOCK where MAT_NO = '0'", sqlconn)

        ' The lookup lists only areas not cancelled (CANCEL_FLAG Is NULL), sorted by name.
        Dim sqlConAdpArea As New SqlClient.SqlDataAdapter("SELECT  ST_AREA FROM CS_STOCK_AREA WHERE CANCEL_FLAG Is NULL ORDER BY ST_AREA", sqlconn)
        Dim Areads As New DataSet
        sqlConAdpArea.Fill(Areads, "Area")

        resArea.DataSource = Areads.Tables("Area")
        resArea.DisplayMember = "ST_AREA"
        resArea.ValueMember = "ST_AREA"

        ' UNION merges mother-coil MAT_NO and finished-goods PACK_NO values into one
        ' de-duplicated, sorted lookup list.
        Dim sqlConAdpMatNo As New SqlClient.SqlDataAdapter("SELECT MAT_NO from (SELECT MAT_NO  FROM CS_MOTHER_COIL UNION Select PACK_NO FROM CS_FINISH_GOODS ) as temptb order by MAT_NO", sqlconn)
        Dim MatNoDs As New DataSet
        sqlConAdpMatNo.Fill(MatNoDs, "MatNo")

        resMATNO.DataSource = MatNoDs.Tables("MatNo")
        resMATNO.DisplayMember = "MAT_NO"
        resMATNO.ValueMember = "MAT_NO"

        load_data()

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Try
            ' clear_data uses ExecuteNonQuery, which needs an open connection. load_data's adapter
            ' leaves the already-open connection open.
            sqlconn.Open()
            clear_data()
            load_data()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub GridVDB_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridVDB.ValidateRow
        ' Null cells count as 0 and are rejected. Quantity is tested first, so a row with both
        ' values wrong reports only the quantity.
        Dim rem_qty, rem_wt As Single

        If IsDBNull(GridVDB.GetRowCellValue(e.RowHandle, "REMAIN_QTY")) = False And IsDBNull(GridVDB.GetRowCellValue(e.RowHandle, "REMAIN_WT")) = False Then
            rem_qty = Convert.ToSingle(GridVDB.GetRowCellValue(e.RowHandle, "REMAIN_QTY"))
            rem_wt = Convert.ToSingle(GridVDB.GetRowCellValue(e.RowHandle, "REMAIN_WT"))
        Else
            rem_qty = "0"
            rem_wt = "0"
        End If

        If rem_qty <= 0 Then
            e.ErrorText = "REMAIN QTY value must be greater than 0." & vbCrLf
            e.Valid = False
        ElseIf rem_wt <= 0 Then
            e.ErrorText = "REMAIN WT value must be greater than 0." & vbCrLf
            e.Valid = False
        End If


    End Sub


#Region "Function"
    Private Function load_data() As Boolean

        Dim sqlConAdp As New SqlClient.SqlDataAdapter("select MAT_NO,REMAIN_QTY,REMAIN_WT,ST_AREA from CS_CHECK_STOCK ", sqlconn)

        ' Clearing first makes Fill rebuild the table from the database rather than merge into
        ' rows already in memory.
        Chkset.Clear()
        sqlConAdp.Fill(Chkset, "Check_stock")
        GridCDB.DataSource = Chkset.Tables("Check_stock")
        ' Marks MAT_NO as the key column of the refreshed table after each fill.
        Dim keys(1) As DataColumn
        keys(0) = Chkset.Tables("Check_stock").Columns("MAT_NO")
        Chkset.Tables("Check_stock").PrimaryKey = keys

    End Function

    Private Function clear_data() As Boolean
        ' Deletes every row in CS_CHECK_STOCK with no filter, and expects sqlconn to be open
        ' already.
        Dim cmd As New SqlClient.SqlCommand("delete from CS_CHECK_STOCK", sqlconn)
        cmd.ExecuteNonQuery()



    End Function

    Private Function chk_key() As String
        Dim chk_Set As String = ""

        For i As Integer = 1 To XLSds.Tables("xls").Rows.Count
            ' Doubling single quotes keeps a MAT_NO containing an apostrophe a valid RowFilter
            ' literal.
            DBset.Tables("DB_Check").DefaultView.RowFilter = "MAT_NO= '" & XLSds.Tables("xls").Rows(i - 1)("MAT_NO").ToString.Replace("'", "''") & "'"
            ' Any match means the MAT_NO was staged from an earlier file, since the new rows are
            ' not yet in DB_Check. The first match is returned by jumping i past the end.
            If DBset.Tables("DB_Check").DefaultView.Count > 0 Then
                chk_Set = XLSds.Tables("xls").Rows(i - 1)("MAT_NO").ToString

                i += XLSds.Tables("xls").Rows.Count
            Else

                chk_Set = ""

            End If

            ' The filter is reset after each test so the grid bound to this table is not left
            ' showing a filtered view.
            DBset.Tables("DB_Check").DefaultView.RowFilter = ""
        Next

        Return chk_Set
    End Function

    Private Function chk_file() As String
        Dim chk_Set As String = ""

        For i As Integer = 1 To XLSds.Tables("xls").Rows.Count
            XLSds.Tables("xls").DefaultView.RowFilter = "MAT_NO= '" & XLSds.Tables("xls").Rows(i - 1)("MAT_NO").ToString.Replace("'", "''") & "'"
            ' The count must exceed 1 because every row matches its own filter. Two rows sharing
            ' MAT_NO "XYZ" give a count of 2 and return "XYZ".
            If XLSds.Tables("xls").DefaultView.Count > 1 Then
                chk_Set = XLSds.Tables("xls").Rows(i - 1)("MAT_NO").ToString

                i += XLSds.Tables("xls").Rows.Count
            Else

                chk_Set = ""

            End If

            XLSds.Tables("xls").DefaultView.RowFilter = ""
        Next

        Return chk_Set

    End Function

    Private Function chk_area(ByVal area As String) As Boolean
        Dim cmd As SqlCommand = sqlconn.CreateCommand
        ' The parameter avoids quoting problems, and count(*) always returns one row, so the
        ' single Read has a value to convert.
        cmd.CommandText = "select count(*) as No from cs_stock_area where st_area= @area"
        cmd.Parameters.AddWithValue("@area", area.Trim)

        Dim rdrchk As SqlDataReader
        Dim no As Integer
        rdrchk = cmd.ExecuteReader
        rdrchk.Read()
        no = Convert.ToInt32(rdrchk.Item("No"))

        If no = 0 Then
            chk_area = False
        Else
            chk_area = True
        End If

        ' The reader is closed so the next command on the same open connection can run.
        rdrchk.Close()
    End Function
#End Region

End Class
