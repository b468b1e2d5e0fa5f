' Lets a user load a saved delivery order by its number, edit its detail rows through editor
' fields tied to the focused grid row, and save the header plus every row through stored
' procedures. Leaving the D/O number box reads the header into the form and then fills DataTable1
' with the detail rows. Clicking a grid row or moving focus to another row copies that row into
' the G-prefixed editors. BtnUpdateRow then writes the editor values back into the same DataTable1
' row. The spec, material code and size editors form a cascade: leaving an upstream editor clears
' the ones below it. Every database handler shares the form-level sqlconn, opening it and closing
' it in Finally.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Partial Public Class CSSMDO_OT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only acts while the grid control has focus. Unlike FocusedRowChanged, it checks only that
    ''' DataTable1 has rows, not that the focused handle is a data row.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused = True Then

            If DataTable1.Rows.Count > 0 Then
                GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
                GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUST_DATA").ToString
                GTbxCommodity.Text = GridView1.GetFocusedRowCellValue("COMMODITY").ToString

                ' The spec-based list is built before the material-code-based list, the same order
                ' the spec and material code Leave handlers follow.
                GenMatCodeCbo(GTbxSpec.Text.Trim)

                GenSizeCbo(GTbxMatCode.Text.Trim)

                ' The button is shown only once an editor set has been loaded from a row, so an
                ' update always has a source row. BtnUpdateRow_Click hides it again.
                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fires on keyboard or programmatic focus moves too, so it repeats the load done in
    ''' GridView1_Click. The IsFocused check keeps focus changes caused by filling the table from
    ''' touching the editors.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused = True Then

            ' A focused handle that is not a data row hides the update button instead of loading row values.
            If GridView1.IsDataRow(e.FocusedRowHandle) Then

                GTbxPalleteNo.Text = GridView1.GetFocusedRowCellValue("PALLETE_NO").ToString
                GTbxMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                GTbxSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxCustData.Text = GridView1.GetFocusedRowCellValue("CUST_DATA").ToString
                GTbxCommodity.Text = GridView1.GetFocusedRowCellValue("COMMODITY").ToString

                GenMatCodeCbo(GTbxSpec.Text.Trim)

                GenSizeCbo(GTbxMatCode.Text.Trim)

                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the editor values back into the DataTable1 row behind the focused grid row.
    ''' GetDataSourceRowIndex turns the view's row handle into the table index, so a sorted or
    ''' filtered grid still updates the right row. Pallet number, material number and material code
    ''' are stored untrimmed, while the other fields are trimmed.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click

        ' Nothing is written unless ValidateRow passes and the focused handle is a real data row.
        If ValidateRow() = True Then
            If GridView1.IsDataRow(GridView1.FocusedRowHandle) Then

                Dim sampleRow As Object = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                sampleRow("PALLETE_NO") = ParamText(GTbxPalleteNo.Text)
                sampleRow("MAT_NO") = ParamText(GTbxMatNo.Text)
                sampleRow("MAT_SPEC") = ParamText(GTbxSpec.Text.Trim)
                sampleRow("MAT_CODE") = ParamText(GTbxMatCode.Text)
                sampleRow("SIZE") = ParamText(GTbxSize.Text.Trim)
                sampleRow("QTY") = ParamText(GTbxQty.Text.Trim)
                sampleRow("WT") = ParamText(GTbxWt.Text.Trim)
                sampleRow("CUST_DATA") = ParamText(GTbxCustData.Text.Trim)
                sampleRow("COMMODITY") = ParamText(GTbxCommodity.Text.Trim)

                ' Hiding the button makes the user reselect a row before the next update.
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Material code and size both depend on the spec, so their text and dropdown items are cleared
    ''' before the spec is checked. A blank spec therefore leaves both of them empty.
    ''' </summary>
    Private Sub GTbxSpec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSpec.Leave
        GTbxMatCode.Text = ""
        GTbxMatCode.Properties.Items.Clear()
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()

        ' Whitespace-only input is reset to an empty box and stops the cascade.
        If GTbxSpec.Text.Trim = "" Then
            GTbxSpec.Text = ""
            Exit Sub
        End If

        GenMatCodeCbo(GTbxSpec.Text.Trim)

    End Sub

    ''' <summary>
    ''' Size depends on the material code, so it is cleared first. A blank material code leaves the
    ''' size list empty.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatCode.Leave
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()

        If GTbxMatCode.Text.Trim = "" Then
            GTbxMatCode.Text = ""
            Exit Sub
        End If

        GenSizeCbo(GTbxMatCode.Text.Trim)

    End Sub

    ''' <summary>
    ''' Saves in one transaction: the header procedure runs first and returns the D/O number, then
    ''' the detail procedure runs once per DataTable1 row under that number. Nothing is committed
    ''' unless every call succeeds. Any exception only shows a message, and the transaction is left
    ''' uncommitted when Finally closes the connection.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidatedSave() = False Then
            Exit Sub
        End If

        Dim doNo As String
        Dim sqlcmdDetail As SqlClient.SqlCommand
        Dim sqlcmdHeader As SqlClient.SqlCommand
        Dim sqlTrans As SqlClient.SqlTransaction
        Dim dr As DataRow

        Try
            sqlconn.Open()
            sqlTrans = sqlconn.BeginTransaction

            sqlcmdHeader = sqlconn.CreateCommand
            sqlcmdHeader.Connection = sqlconn
            sqlcmdHeader.Transaction = sqlTrans
            sqlcmdHeader.CommandType = CommandType.StoredProcedure
            sqlcmdHeader.CommandText = "[CS_DO_OLD_STOCK_HEADER]"
            sqlcmdHeader.Parameters.AddWithValue("@P_DO_NO", ParamText(TbxDONo.Text))
            sqlcmdHeader.Parameters.AddWithValue("@P_DO_DATE", ParamText(DateFunction.ThDate2DBDate(TbxDODate.Text)))
            sqlcmdHeader.Parameters.AddWithValue("@P_DUE_DATE", ParamText(DateFunction.ThDate2DBDate(TbxDueDate.Text)))
            sqlcmdHeader.Parameters.AddWithValue("@P_DELIVERY_DATE", ParamText(DateFunction.ThDate2DBDate(TbxDeliveryDate.Text)))
            sqlcmdHeader.Parameters.AddWithValue("@P_CUST_PO_NO", ParamText(TbxCustPoRefNo.Text))
            sqlcmdHeader.Parameters.AddWithValue("@P_CUST_CODE", ParamText(TbxCustCode.Text))
            ' The delivery place code comes from the row selected in the lookup, not from its
            ' display text.
            sqlcmdHeader.Parameters.AddWithValue("@P_DELI_CODE", ParamText(CStr(LueDeliveryPlace.GetColumnValue("DELI_PLACE_CODE"))))
            sqlcmdHeader.Parameters.AddWithValue("@P_REMARK", ParamText(TbxRemark.Text))
            sqlcmdHeader.Parameters.AddWithValue("@P_DELIVERY", ParamText(CboDelivery.Text))
            sqlcmdHeader.Parameters.AddWithValue("@P_SCRAP_WT", ParamText(TbxScrapWt.Text))
            sqlcmdHeader.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' SqlClient needs a declared size on a variable-length output parameter; 255 bounds
            ' the returned D/O number.
            sqlcmdHeader.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
            sqlcmdHeader.Parameters("@P_OUT_DO_NO").Direction = ParameterDirection.Output
            sqlcmdHeader.ExecuteNonQuery()

            ' The number used for the detail rows is the one the header procedure returns, which
            ' may differ from what was typed in TbxDONo.
            doNo = CStr(sqlcmdHeader.Parameters("@P_OUT_DO_NO").Value)

            sqlcmdDetail = sqlconn.CreateCommand
            sqlcmdDetail.Connection = sqlconn
            sqlcmdDetail.Transaction = sqlTrans
            sqlcmdDetail.CommandType = CommandType.StoredProcedure
            sqlcmdDetail.CommandText = "[CS_DO_OLD_STOCK_DETAIL]"
            sqlcmdDetail.Parameters.AddWithValue("@P_DO_NO", doNo)
            sqlcmdDetail.Parameters.AddWithValue("@P_DO_DATE", ParamText(DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
            sqlcmdDetail.Parameters.AddWithValue("@P_CUST_CODE", ParamText(TbxCustCode.Text))
            ' The detail parameters are created once with no value. The loop below sets them per
            ' row and executes the same command again for each row.
            sqlcmdDetail.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_SPEC", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@p_size_T", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@p_size_W", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@p_size_L", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_MAT_CODE", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_QTY", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_WT", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_ST_AREA", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_CUST_DATA", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.Add("@P_COMMODITY", SqlDbType.VarChar)
            sqlcmdDetail.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            For Each dr In DataTable1.Rows
                sqlcmdDetail.Parameters("@P_ITEM").Value = dr("ITEM")
                sqlcmdDetail.Parameters("@P_PACK_NO").Value = dr("PALLETE_NO")
                sqlcmdDetail.Parameters("@P_MAT_NO").Value = dr("MAT_NO")
                sqlcmdDetail.Parameters("@P_SPEC").Value = dr("MAT_SPEC")
                ' The single SIZE string is split into thickness, width and length parameters.
                ' Thickness and width are converted with ToString, while the length result is
                ' assigned as returned.
                sqlcmdDetail.Parameters("@p_size_T").Value = GetThick(CStr(dr("SIZE"))).ToString
                sqlcmdDetail.Parameters("@p_size_W").Value = GetWidth(CStr(dr("SIZE"))).ToString
                sqlcmdDetail.Parameters("@p_size_L").Value = GetLength(CStr(dr("SIZE")))
                sqlcmdDetail.Parameters("@P_MAT_CODE").Value = dr("MAT_CODE")
                sqlcmdDetail.Parameters("@P_QTY").Value = dr("QTY")
                sqlcmdDetail.Parameters("@P_WT").Value = dr("WT")
                ' Every row is saved with the same fixed storage area code.
                sqlcmdDetail.Parameters("@P_ST_AREA").Value = "A01"
                sqlcmdDetail.Parameters("@P_CUST_DATA").Value = dr("CUST_DATA")
                sqlcmdDetail.Parameters("@P_COMMODITY").Value = dr("COMMODITY")
                sqlcmdDetail.ExecuteNonQuery()
            Next

            ' The commit happens only after the loop, so one failing row leaves no header or
            ' detail rows committed.
            sqlTrans.Commit()

            ' The number from the procedure is shown to the user, and cancelling is enabled for
            ' the order just saved.
            TbxDONo.Text = doNo
            MsgBox("Data Save Completed.")
            BtnCancel.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Cancels the order named in TbxDONo through a single procedure call, with no transaction,
    ''' after a Yes/No confirmation. The form is cleared only if the call succeeds.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

            Try
                sqlconn.Open()
                Dim sqlcmd As SqlClient.SqlCommand
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_DO_OLD_STOCK_CANCEL]"
                sqlcmd.Parameters.AddWithValue("@p_DO_NO", TbxDONo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
                sqlcmd.ExecuteNonQuery()

                MsgBox("Data Cancelled.")

                ClearControl()

                TbxDONo.Text = ""
                TbxDONo.Focus()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Resets the form and puts focus back on the D/O number box to start a new lookup.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ClearControl()

        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    ''' <summary>
    ''' Clears the form before the lookup. A blank, missing or failing number therefore leaves an
    ''' empty form rather than values from the previous order.
    ''' </summary>
    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ClearControl()

        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            Exit Sub
        End If

        Dim isFound As Boolean = False

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand
            ' Only orders with DO_TYPE '5' that are neither consigned nor cancelled are matched.
            ' Style 103 formats the dates as dd/mm/yyyy text for the date boxes.
            sqlcmd.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE, convert(varchar(30),OUT_DATE,103) OUT_DATE, " & _
                                "convert(varchar(30),DUE_DATE,103) DUE_DATE, REMARKS, CONTRACT_NO CUST_PO_NO,CUST_CODE, SCRAP_WT, " & _
                                "DELI_PLACE_CODE, SEND_REM  from CS_DO where DO_TYPE = '5' AND DO_NO = @DO_NO AND CONSIGN_FLAG IS NULL and CANCEL_FLAG IS NULL "

            sqlcmd.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim sdr As SqlClient.SqlDataReader
            sdr = sqlcmd.ExecuteReader
            ' Only the first matching header is read. On no match, Exit Sub still runs Finally to
            ' close the connection, and it skips the customer and detail loads.
            If sdr.Read = True Then

                TbxDONo.Text = sdr("DO_NO").ToString
                TbxDODate.Text = sdr("DO_DATE").ToString
                TbxDueDate.Text = sdr("DUE_DATE").ToString
                TbxRemark.Text = sdr("REMARKS").ToString

                ' The CONTRACT_NO column fills both purchase order boxes.
                TbxCustPoNo.Text = sdr("CUST_PO_NO").ToString
                TbxCustPoRefNo.Text = sdr("CUST_PO_NO").ToString

                TbxCustCode.Text = sdr("CUST_CODE").ToString

                ' The delivery place lookup is keyed by code, so setting EditValue selects the
                ' matching place once the lookup has a data source.
                TbxScrapWt.EditValue = sdr("SCRAP_WT").ToString
                TbxDeliveryDate.Text = sdr("OUT_DATE").ToString

                CboDelivery.Text = sdr("SEND_REM").ToString
                LueDeliveryPlace.EditValue = sdr("DELI_PLACE_CODE").ToString

                BtnCancel.Enabled = True

                isFound = True
            Else
                MsgBox("This [D/O No.] not Found.")
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        ' This also runs when the header query threw an exception, because the Catch does not
        ' exit. The detail load below depends on isFound.
        LoadCustCode()


        If isFound Then
            LoadCustPoNoDetail(TbxCustPoNo.Text.Trim)

            Try
                Dim sqlDA As New SqlClient.SqlDataAdapter
                ' Fill opens the closed sqlconn itself and closes it again afterwards, so no
                ' explicit Open or Close is needed here.
                sqlDA.SelectCommand = sqlconn.CreateCommand

                ' A detail row appears only if its material code matches CS_MATERIAL and its pack
                ' number matches CS_FINISH_GOODS. PACK_NO and DO_QTY/DO_WT are aliased to the grid
                ' column names used by the editors and by the save loop.
                sqlDA.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO, FG.MAT_NO, M.MAT_SPEC, FG.MAT_CODE " & _
                           "       , DO.SIZE, DO.DO_QTY QTY, DO.DO_WT WT, DO.CUST_DATA, FG.PART_CODE COMMODITY from CS_DO_ITEM DO, CS_MATERIAL M, CS_FINISH_GOODS FG " & _
                           " WHERE M.MAT_CODE = DO.MAT_CODE " & _
                           "   AND FG.PACK_NO = DO.PACK_NO " & _
                           "   AND DO.DO_NO = @DO_NO " & _
                           " ORDER BY ITEM "

                sqlDA.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)

                ' Fill adds the rows to the existing DataTable1, which feeds the grid.
                sqlDA.Fill(DataTable1)

                RearrangeItem(DataTable1, "ITEM")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Both report bounds are set to the same number, so the report covers only the order in
    ''' TbxDONo.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click

        Try
            Cursor = Cursors.WaitCursor

            ReportViewerMini1.AddParameterWithValue("doNoFrom", TbxDONo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("doNoTo", TbxDONo.Text.Trim)

            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            ' The cursor is reset here and again in Finally; the Finally reset alone covers every
            ' path.
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the customer details and the delivery place list for the entered code. The
    ''' customer fields are cleared first, so an unknown code leaves them blank.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave

        TbxCustName.Text = ""
        TbxPaymentTerm.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""

        ' A blank code exits before the delivery place query, so the lookup keeps its previous
        ' data source.
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT " & _
                                 " from CS_CUSTOMER where CUST_CODE = @CUST_CODE "

            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim sdr As SqlClient.SqlDataReader
            sdr = sqlcmd.ExecuteReader
            If sdr.Read = True Then

                TbxCustCode.Text = sdr("CUST_CODE").ToString
                TbxCustName.Text = sdr("CUST_NAME").ToString
                TbxPaymentTerm.Text = sdr("CREDIT").ToString
                TbxAddress1.Text = sdr("ADDRESS1").ToString
                TbxAddress2.Text = sdr("ADDRESS2").ToString

            Else
                ' When the customer is not found, focus returns to the box, but the delivery place
                ' query below still runs with the same code.
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Fill opens and closes sqlconn itself, which works because the block above has already
        ' closed it in Finally.
        Try
            Dim sqlDA As New SqlClient.SqlDataAdapter
            Dim sqlDT As DataTable

            sqlDA.SelectCommand = sqlconn.CreateCommand
            sqlDA.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from " & _
                                                      "CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL" & _
                                                      " AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
            sqlDA.SelectCommand.Parameters.AddWithValue("@CUST_CODE", Me.TbxCustCode.Text.Trim)

            sqlDT = New DataTable
            sqlDA.Fill(sqlDT)
            ' Display and value members are both the code column. This matches EditValue set from
            ' DELI_PLACE_CODE in TbxDONo_Leave and the column BtnSave_Click reads.
            Me.LueDeliveryPlace.Properties.DataSource = sqlDT
            Me.LueDeliveryPlace.Properties.DisplayMember = ("DELI_PLACE_CODE")
            Me.LueDeliveryPlace.Properties.ValueMember = ("DELI_PLACE_CODE")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
