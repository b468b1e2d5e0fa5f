' A Windows form for stock checking that loads scanned check-stock records from an XML file or
' from manual entry into DT_CheckStockXML, then inserts them into CS_CHECKSTOCK in one
' transaction. It shows record counts from the check-stock tables, exports the active stock areas
' to an XML file, and runs stored procedures that prepare MC/FG data and update stock areas. All
' database work goes through one shared connection, which each method opens and closes itself. The
' Load handler must set the connection string before anything else runs.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Public Class CSCHSTK1
    ''' <summary>
    ''' Shared by every method. Opening an already-open SqlConnection throws, so each method closes
    ''' it in Finally before another method can open it again.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    ''' <summary>
    ''' Resets the manual-entry fields and empties every table in DataSet1.
    ''' </summary>
    Private Sub ClearControl()
        TbxManMCFGNo.Text = ""
        TbxManQty.Text = ""
        TbxManWt.Text = ""
        CboManSTArea.Text = ""
        DataSet1.Clear()
    End Sub

    Private Sub RefreshCheckStockData()
        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select SCAN_DATA, MAT_NO, ST_AREA, TAG from CS_CHECKSTOCK"

            ' Cleared first because Fill would otherwise add the new rows to the ones already
            ' held. Fill opens and closes the connection by itself when it finds it closed.
            DT_CheckStock.Clear()

            da.Fill(DT_CheckStock)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try
            sqlconn.Open()
            Dim cmd As SqlCommand

            cmd = sqlconn.CreateCommand
            Dim rd As SqlDataReader

            ' Each derived table returns one row with one count, so their cross join always yields
            ' exactly one row. Only the CS_CHECKSTOCK count includes every row; the other four
            ' count only rows whose OUT_FLAG is null. For example, 10 scanned, 3 MC, 4 FG and 0
            ' and 0 BOI rows give TOTAL 17.
            cmd.CommandText = " select CH.CHSTOCK, MC.MC_COUNT, FG.FG_COUNT, MCBOI.MCBOI_COUNT, FGBOI.FGBOI_COUNT,  " & _
                              "          CH.CHSTOCK + MC.MC_COUNT + FG.FG_COUNT + MCBOI.MCBOI_COUNT + FGBOI.FGBOI_COUNT TOTAL " & _
                              "from (select count(*) CHSTOCK from CS_CHECKSTOCK) CH, " & _
                              "      (select count(MAT_NO) MC_COUNT " & _
                              " from CS_MOTHER_COIL_CHECKSTOCK " & _
                              "where OUT_FLAG is null) MC, " & _
                              "      (select count(PACK_NO) FG_COUNT " & _
                              " from CS_FINISH_GOODS_CHECKSTOCK " & _
                              "where OUT_FLAG is null) FG, " & _
                              "      (select count(MAT_NO) MCBOI_COUNT " & _
                              " from CS_MOTHER_COIL_CHECKSTOCK_BOI " & _
                              "where OUT_FLAG is null) MCBOI, " & _
                              "      (select count(PACK_NO) FGBOI_COUNT " & _
                              " from CS_FINISH_GOODS_CHECKSTOCK_BOI " & _
                              "where OUT_FLAG is null) FGBOI "


            rd = cmd.ExecuteReader

            If rd.Read Then
                TbxCheckSTcount.Text = rd("CHSTOCK").ToString
                TbxMCcount.Text = rd("MC_COUNT").ToString
                TbxFGcount.Text = rd("FG_COUNT").ToString
                TbxMCBOIcount.Text = rd("MCBOI_COUNT").ToString
                TbxFGBOIcount.Text = rd("FGBOI_COUNT").ToString
                TbxTotalMCFG.Text = rd("TOTAL").ToString
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends the reader left open above, so the next caller can
            ' open the connection again.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the stock-area dropdown with areas that are not cancelled, in sorted order. The old
    ''' items are cleared first so repeated calls do not add duplicates.
    ''' </summary>
    Private Sub GenCboSTArea()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            Dim rd As SqlDataReader

            cmd.CommandText = "select ST_AREA from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            rd = cmd.ExecuteReader

            CboManSTArea.Properties.Items.Clear()
            Do While rd.Read
                CboManSTArea.Properties.Items.Add(rd("ST_AREA").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CSCHSTK1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the NavCSCHSTK1 entry on MainMenu1 when this form closes.
        MainMenu1.NavCSCHSTK1.Enabled = True
    End Sub

    Private Sub CSCHSTK1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must come before GenCboSTArea and RefreshCheckStockData, because both of them open the
        ' connection.
        sqlconn.ConnectionString = GetSqlConnString()

        Call GenCboSTArea()
        Call ClearControl()
        RefreshCheckStockData()
    End Sub

    Private Sub TbeBrowse_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbeBrowse.ButtonClick
        ' Only the editor's first button opens the file dialog.
        If e.Button Is TbeBrowse.Properties.Buttons(0) Then
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                TbeBrowse.Text = OpenFileDialog1.FileName
            End If

        End If
    End Sub

    Private Sub BtnViewXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewXML.Click

        Try

            If TbeBrowse.Text = "" Then
                MsgBox("Please select XML File first.")
                Exit Sub
            End If

            ' Clearing first makes the chosen file replace the staged rows instead of adding to
            ' them.
            DT_CheckStockXML.Clear()
            Dim settings As New Xml.XmlReaderSettings
            ' With DTD processing prohibited and no resolver, the reader will not fetch external
            ' entities. Using closes the file even when ReadXml fails.
            settings.DtdProcessing = Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Using reader As Xml.XmlReader = Xml.XmlReader.Create(TbeBrowse.Text, settings)
                DT_CheckStockXML.ReadXml(reader)
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImport.Click
        ' The staged rows can come from an XML file, from manual entry, or both.
        If DT_CheckStockXML.Rows.Count = 0 Then
            MsgBox("Please Open XML data first.")
            Exit Sub
        End If

        ' Set only after Commit. The refresh and clear below then run only on success, and only
        ' once the connection is closed.
        Dim IsComplete As Boolean = False

        ' Starts as Nothing so the Catch can tell whether a transaction was ever begun before it
        ' rolls back.
        Dim SqlTran As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            SqlTran = sqlconn.BeginTransaction

            Dim cmd As SqlCommand

            cmd = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = SqlTran

            ' With no column list, the four values are matched to CS_CHECKSTOCK's columns by
            ' position.
            cmd.CommandText = "INSERT INTO CS_CHECKSTOCK VALUES (@SCAN_DATA, @MAT_NO, @ST_AREA, @TAG)"

            ' The parameters are created once and reused for every row; only their values change
            ' inside the loop.
            cmd.Parameters.Add("@SCAN_DATA", SqlDbType.VarChar, 50)
            cmd.Parameters.Add("@MAT_NO", SqlDbType.VarChar, 50)
            cmd.Parameters.Add("@ST_AREA", SqlDbType.VarChar, 10)
            cmd.Parameters.Add("@TAG", SqlDbType.VarChar, 50)

            ' One insert per staged row. Any failure jumps to the Catch, which rolls back every
            ' row inserted so far, so the import is all-or-nothing.
            For Each dr As DataRow In DT_CheckStockXML.Rows
                cmd.Parameters("@SCAN_DATA").Value = dr("SCAN_DATA")
                cmd.Parameters("@MAT_NO").Value = dr("MAT_NO")
                cmd.Parameters("@ST_AREA").Value = dr("ST_AREA")
                cmd.Parameters("@TAG").Value = dr("TAG")

                cmd.ExecuteNonQuery()
            Next

            SqlTran.Commit()

            MsgBox("Import Completed.")
            IsComplete = True

        Catch ex As Exception
            MsgBox(ex.Message)
            If SqlTran IsNot Nothing Then SqlTran.Rollback()
        Finally
            sqlconn.Close()
        End Try

        If IsComplete = True Then
            RefreshCheckStockData()
            ' Clearing the staged rows stops a second click from inserting the same records again.
            DT_CheckStockXML.Clear()
        End If
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        RefreshCheckStockData()
    End Sub

    Private Sub BtnClearDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearDB.Click
        ' Deletes every row of CS_CHECKSTOCK, but only when the user answers Yes. The counts are
        ' refreshed whatever the answer.
        If MessageBox.Show("Do You Want to Clear Check Stock Data ?", _
                    "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim cmd As SqlCommand
                cmd = sqlconn.CreateCommand

                cmd.CommandText = "delete CS_CHECKSTOCK"

                cmd.ExecuteNonQuery()

                MsgBox("Clear Check Stock Data Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        RefreshCheckStockData()

    End Sub

    Private Sub BtnGenerateSTAreaXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGenerateSTAreaXML.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Try
                Dim da As New SqlDataAdapter

                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"

                Dim dt As New DataTable

                da.Fill(dt)
                ' WriteXml uses TableName as the element name for each row. WriteSchema embeds the
                ' column schema so the file can be read back with typed columns.
                dt.TableName = "CS_STOCK_AREA"

                ' FileMode.Create overwrites any existing STAREA.xml in the chosen folder.
                Dim path As String = FolderBrowserDialog1.SelectedPath & "\STAREA.xml"

                ' Encoding.Unicode writes the file as UTF-16.
                Dim writer As New Xml.XmlTextWriter(New IO.FileStream(path, IO.FileMode.Create), System.Text.Encoding.Unicode)

                dt.WriteXml(writer, XmlWriteMode.WriteSchema)
                ' Closing the writer flushes it and closes the FileStream underneath.
                writer.Close()

                MsgBox("File Generated Completed.")

                ' Opens the chosen folder in Explorer so the file can be found.
                System.Diagnostics.Process.Start("Explorer.exe", FolderBrowserDialog1.SelectedPath)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnManAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnManAdd.Click
        Try

            Dim Ndr As DataRow

            Ndr = DT_CheckStockXML.NewRow

            ' Builds a value in the same shape as a scanned one: the quantity padded to 4 digits,
            ' then the weight times 1000 padded to 7 digits, then the material number. For
            ' example, quantity 2, weight 1.5 and number ABC give 0002 + 0001500 + ABC. Val turns
            ' empty or non-numeric text into 0. The format pads but never shortens, so a quantity
            ' of 12345 stays five digits long.
            Ndr("SCAN_DATA") = (Val(TbxManQty.Text).ToString("0000") & (Val(TbxManWt.Text) * 1000).ToString("0000000") & TbxManMCFGNo.Text.Trim)
            Ndr("MAT_NO") = TbxManMCFGNo.Text.Trim
            Ndr("ST_AREA") = CboManSTArea.Text.Trim

            ' The row joins the staged rows and is inserted by BtnImport_Click along with any file
            ' rows. TAG is left unassigned.
            DT_CheckStockXML.Rows.Add(Ndr)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the stored procedure CHECK_STOCK_FREEZE_MCFG after confirmation. The counts are
    ''' refreshed whether or not it ran.
    ''' </summary>
    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        If MessageBox.Show("Do You Want to Process ?", _
                "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()

                Dim cmd As SqlCommand

                cmd = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CHECK_STOCK_FREEZE_MCFG]"

                cmd.ExecuteNonQuery()

                MsgBox("Prepare MC/FG Data Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        RefreshCheckStockData()
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        Try
            sqlconn.Open()
            Dim SqlTran As SqlTransaction
            Dim cmd As SqlCommand

            SqlTran = sqlconn.BeginTransaction
            cmd = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = SqlTran

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CS_CSCHSTK1_UPDATE_STOCK_AREA]"

            cmd.Parameters.AddWithValue("@p_user_id", LoginUser)

            cmd.ExecuteNonQuery()
            SqlTran.Commit()

            MsgBox("Update Stock Area Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
