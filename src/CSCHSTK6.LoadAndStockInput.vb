' Backs a form for entering one check-stock coil record. On load it points the shared connection
' at the database, sets up maker and spec lookups and the import-type list, then fills the grid
' tables through LoadData. Leaving the spec box refills the material-code choices, and leaving the
' material-code box refills the size choices, so spec, material code and size are picked in that
' order. Clicking a grid row copies its material number, quantity, weight and storage area into
' the inputs. The Input button validates the fields, rejects a material number already in stock,
' runs the insert procedure in a transaction and reloads the grids.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Mask

Partial Public Class CSCHSTK6
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Empties the order, maker, price, certificate and coil inputs and the consignment flag, but
    ''' leaves TbxInputDate and CheckEdit1 as they are. The import type is set to Nothing and then
    ''' to index 0, so the lookup ends up on its first row rather than blank.
    ''' </summary>
    Sub ClearControl()
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        TbxVSSL.Text = ""
        TbxMakerCode.Text = ""
        TbxWLDate.Text = ""
        TbxPriceBath.Text = ""
        TbxPriceUSD.Text = ""
        TbxCerti.Text = ""
        TbxCertiDate.Text = ""
        TbxJISNo.Text = ""
        LueImportType.EditValue = Nothing
        LueImportType.ItemIndex = 0
        GTbxMatNo.Text = ""
        TbxCheckStockMatNo.Text = ""
        GTbxMillNo.Text = ""
        GTbxSpec.Text = ""
        GTbxMatCode.Text = ""
        GTbxSize.Text = ""
        GTbxCoilNo.Text = ""
        GTbxOD.Text = ""
        GTbxID.Text = ""
        GTbxHRB.Text = ""
        GTbxCustomer.Text = ""
        GTbxQty.Text = ""
        GTbxWT.Text = ""
        GChkConsignment.Checked = False
        GTbxGrade.Text = ""
        GTbxStArea.Text = ""
    End Sub

    ''' <summary>
    ''' Only acts when GridControl2 has focus and DataTable1 has rows. It clears the form first, so
    ''' only the four copied grid columns are filled afterwards.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, _
                               ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl2.IsFocused Then
            ClearControl()
            If DataTable1.Rows.Count > 0 Then
                ' The MAT_NO grid column becomes the check-stock material number. BtnInput_Click
                ' later tests this value for duplicates and sends it to the insert procedure.
                TbxCheckStockMatNo.Text = GridView1.GetFocusedRowCellValue("MAT_NO").ToString
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWT.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxStArea.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
            Else

            End If
        Else

        End If
    End Sub

    Private Sub CSCHSTK6_FormClosed(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the NavCSCHSTK6 entry on MainMenu1 once this form has closed.
        MainMenu1.NavCSCHSTK6.Enabled = True
    End Sub

    Private Sub CSCHSTK6_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before the lookups below get sqlconn and before
        ' LoadData fills from it.
        sqlconn.ConnectionString = GetSqlConnString()

        ' Any exception during setup, including a LoadData failure, is shown in a message box. The
        ' form still opens.
        Try

            '<< Init Control
            Dim qMaker As Object = "select maker_code, maker_name from CS_Maker " & _
                                    "where cancel_flag is null " & _
                                    "and maker_code like '@_KEY' + '%' " & _
                                    "order by maker_code"
            Dim isMaker As Object = "select maker_code, maker_name from CS_Maker " & _
                                     "where cancel_flag is null " & _
                                     "and maker_code = @KEY"
            Dim MMaker As New MaskProperties
            TbxMakerCode.InitControl(sqlconn, "maker_code", qMaker, _
                                          isMaker, MMaker, False)


            ' DISTINCT gives one row per spec even when many materials share it. The spec chosen
            ' here drives GTbxSpec_Leave, which fills the material-code list.
            Dim qSpec As Object = "select distinct MAT_SPEC from CS_MATERIAL " & _
                                   "where cancel_flag is null " & _
                                   "and MAT_SPEC like '@_KEY' + '%' " & _
                                   "order by MAT_SPEC"
            Dim isSpec As Object = "select distinct MAT_SPEC from CS_MATERIAL " & _
                                    "where cancel_flag is null " & _
                                    "and MAT_SPEC = @KEY " & _
                                    "order by MAT_SPEC"
            Dim MSpec As New MaskProperties
            GTbxSpec.InitControl(sqlconn, "MAT_SPEC", qSpec, _
                                          isSpec, MSpec, True)

            ' Import-type loading has its own Try, so a failure here shows a message and setup
            ' still goes on to LoadData.
            Try

                Dim objda As New SqlDataAdapter
                objda.SelectCommand = sqlconn.CreateCommand
                objda.SelectCommand.CommandText = "select IMPORT_TYPE, IMPORT_DESC from CS_IMPORT_TYPE"

                Dim dt As New DataTable
                objda.Fill(dt)

                ' Users see IMPORT_DESC, and EditValue holds IMPORT_TYPE. EditValue is what
                ' ValidatedSave tests and what is sent as @p_import_type.
                LueImportType.Properties.DataSource = dt
                LueImportType.Properties.DisplayMember = "IMPORT_DESC"
                LueImportType.Properties.ValueMember = "IMPORT_TYPE"

            Catch Ex As Exception
                MsgBox(Ex.Message)
            End Try
            Call LoadData()
            ' Delete and Update stay disabled when the form opens; only Input is usable.
            BtnDel.Enabled = False
            BtnUpdate.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills DataTable1 from the CSCHSTK6_LOAD_DATA procedure and DataTable2 from a query. Each
    ''' Fill opens and closes sqlconn itself when the connection is closed.
    ''' </summary>
    Private Sub LoadData()
        Dim objda As New SqlDataAdapter
        objda.SelectCommand = sqlconn.CreateCommand
        ' Both tables are cleared before refilling, so repeated calls after each save do not
        ' append duplicate rows.
        DataTable2.Clear()
        DataTable1.Clear()


        objda.SelectCommand = sqlconn.CreateCommand
        objda.SelectCommand.CommandType = CommandType.StoredProcedure
        objda.SelectCommand.CommandText = "[CSCHSTK6_LOAD_DATA]"
        DataTable1.Clear()
        objda.Fill(DataTable1)

        Dim CmdText As New SqlDataAdapter
        CmdText.SelectCommand = sqlconn.CreateCommand
        ' Joins mother coils with their materials for in_type '11', both in the current database
        ' and in CSN_FACTORY_BOI. Style 103 turns WL_DATE and CERT_DATE into dd/mm/yyyy text.
        ' UNION drops rows that are identical in both sources.
        CmdText.SelectCommand.CommandText = "select  convert(varchar(30),WL_DATE,103) WL_DATE," & _
                                               "convert(varchar(30),CERT_DATE,103) CERT_DATE,* from cs_mother_coil mc ," & _
                                               "cs_material ma " & _
                                               "where mc.in_type = '11' " & _
                                               "and mc.mat_code=ma.mat_code  UNION " & _
                                               " select convert(varchar(30),WL_DATE,103) WL_DATE," & _
                                               "convert(varchar(30),CERT_DATE,103) CERT_DATE,* from CSN_FACTORY_BOI.DBO.cs_mother_coil mc," & _
                                               "CSN_FACTORY_BOI.DBO.cs_material ma " & _
                                               "where mc.in_type = '11' " & _
                                               "and mc.mat_code=ma.mat_code "
        CmdText.Fill(DataTable2)
    End Sub

    ''' <summary>
    ''' Checks required fields in a fixed order and stops at the first failure. That field gets a
    ''' message and focus, and the function returns False. Order No., Contract No. and Maker are
    ''' checked before the coil fields, so an empty Order No. is reported even when the coil fields
    ''' are also empty. LC No., dates, prices, certificate, JIS No., grade and HRB are optional.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If TbxInputDate.Text.Trim = "" Then
            MsgBox("Please Fill [Input Date] before Save.")
            TbxInputDate.Focus()
            Return False
        ElseIf TbxOrderNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order No.] before Save.")
            TbxOrderNo.Focus()
            Return False
        ElseIf TbxContractNo.Text.Trim = "" Then
            MsgBox("Please Fill [Contract No.] before Save.")
            TbxContractNo.Focus()
            Return False
        ElseIf TbxMakerCode.Text.Trim = "" Then
            MsgBox("Please Fill [Maker] before Save.")
            TbxMakerCode.Focus()
            Return False
        ElseIf TbxCheckStockMatNo.Text.Trim = "" Then
            MsgBox("Please Fill [Check Stock Mat No.] before Save.")
            TbxCheckStockMatNo.Focus()
            Return False
        ElseIf GTbxMillNo.Text.Trim = "" Then
            MsgBox("Please Fill [Mill No.] before Save.")
            GTbxMillNo.Focus()
            Return False
        ElseIf GTbxSpec.Text.Trim = "" Then
            MsgBox("Please Fill [Spec] before Save.")
            GTbxSpec.Focus()
            Return False
        ElseIf GTbxMatCode.Text.Trim = "" Then
            MsgBox("Please Fill [Mat Code] before Save.")
            GTbxMatCode.Focus()
            Return False
        ElseIf GTbxSize.Text.Trim = "" Then
            MsgBox("Please Fill [Size] before Save.")
            GTbxSize.Focus()
            Return False
        ElseIf GTbxCoilNo.Text.Trim = "" Then
            MsgBox("Please Fill [Coil No.] before Save.")
            GTbxCoilNo.Focus()
            Return False
        ElseIf GTbxOD.Text.Trim = "" Then
            MsgBox("Please Fill [OD] before Save.")
            GTbxOD.Focus()
            Return False
        ElseIf GTbxID.Text.Trim = "" Then
            MsgBox("Please Fill [ID] before Save.")
            GTbxID.Focus()
            Return False
        ElseIf GTbxCustomer.Text.Trim = "" Then
            MsgBox("Please Fill [Customer] before Save.")
            GTbxCustomer.Focus()
            Return False
        ElseIf GTbxQty.Text.Trim = "" Then
            MsgBox("Please Fill [QTY] before Save.")
            GTbxQty.Focus()
            Return False
        ElseIf GTbxWT.Text.Trim = "" Then
            MsgBox("Please Fill [WT] before Save.")
            GTbxWT.Focus()
            Return False
        ElseIf GTbxStArea.Text.Trim = "" Then
            MsgBox("Please Fill [StArea] before Save.")
            GTbxStArea.Focus()
            Return False
        ElseIf LueImportType.EditValue Is Nothing Then
            MsgBox("Please Select [Type of Imported] before Save.")
            LueImportType.Focus()
            Return False
        Else
            Return True

        End If
    End Function

    ''' <summary>
    ''' Once validation passes, a material number is inserted only if it is absent from every stock
    ''' source. The insert and its output material number share one transaction. The Finally block
    ''' closes sqlconn on every path, including the duplicate Exit Sub.
    ''' </summary>
    Private Sub BtnInput_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles BtnInput.Click

        If ValidatedSave() = False Then
            Exit Sub
        Else
            If TbxInputDate.Text.Trim = "" Then
                MsgBox("Please Fill [Input Date] before Input.")
                TbxInputDate.Focus()
            Else

                ' These tables are cleared so the duplicate check below sees only the rows of this
                ' lookup.
                DataTable3.Clear()
                DataTable4.Clear()
                Try
                    Dim STR_BOI As String
                    Try
                        STR_BOI = ""


                        ' With an empty check-stock number nothing is inserted. The code still
                        ' shows "Data Save Completed." and reloads, although ValidatedSave already
                        ' requires this field.
                        If Not TbxCheckStockMatNo.Text = "" Then
                            sqlconn.Open()
                            Dim Cmd1 As New SqlDataAdapter
                            Cmd1.SelectCommand = sqlconn.CreateCommand
                            ' Looks up the number in four places: open rows (OUT_FLAG null) in
                            ' both check-stock tables, open mother coils by IN_NO, and every
                            ' mother coil in CSN_FACTORY_BOI whatever its OUT_FLAG. Any hit blocks
                            ' the insert.
                            Cmd1.SelectCommand.CommandText = " select mat_no from  (select MC.MAT_NO " & _
                                                             " from CS_MOTHER_COIL_CHECKSTOCK MC where MC.OUT_FLAG is null " & _
                                                             " union " & _
                                                             " select MC.MAT_NO " & _
                                                             " from CS_MOTHER_COIL_CHECKSTOCK_BOI MC where MC.OUT_FLAG is null " & _
                                                             " union " & _
                                                             " SELECT M.IN_NO from CS_MOTHER_COIL M where M.OUT_FLAG is null" & _
                                                             " union " & _
                                                             " select M.IN_NO from csn_factory_BOI.dbo.CS_MOTHER_COIL M ) mcfg " & _
                                                             " where mat_no = @mat_no "
                            Cmd1.SelectCommand.Parameters.AddWithValue("@mat_no", TbxCheckStockMatNo.Text)
                            Cmd1.Fill(DataTable3)

                            ' A match means the number is already in use, so the insert stops
                            ' here. Finally still closes the connection opened above.
                            If DataTable3.Rows.Count <> 0 Then
                                MsgBox("Can't insert in Database Because Have Mat no.['" + TbxCheckStockMatNo.Text + "'] in Database ")
                                Exit Sub
                            End If

                            ' The transaction is begun on the connection opened for the duplicate
                            ' check. The command must be bound to it, or SqlClient refuses to run
                            ' it.
                            Dim Trans As SqlTransaction = sqlconn.BeginTransaction()

                            Dim objcmd As SqlCommand = sqlconn.CreateCommand()
                            objcmd.Connection = sqlconn
                            objcmd.Transaction = Trans
                            objcmd.CommandType = CommandType.StoredProcedure
                            ' CheckEdit1 chooses the BOI insert procedure. Both procedures get the
                            ' same parameter list.
                            If CheckEdit1.Checked = True Then
                                objcmd.CommandText = "[CSCHSTK6_INPUT_BOI]"
                            Else
                                objcmd.CommandText = "[CSCHSTK6_INPUT]"
                            End If
                            objcmd.Parameters.AddWithValue("@p_inputdate", ThDate2DBDate(TbxInputDate.Text.Trim))
                            objcmd.Parameters.AddWithValue("@p_checkstock_mat_no", TbxCheckStockMatNo.Text)
                            ' The check-stock number is also sent as the PO number, and lot and
                            ' sub-lot are always "1".
                            objcmd.Parameters.AddWithValue("@p_po_no", TbxCheckStockMatNo.Text)
                            objcmd.Parameters.AddWithValue("@p_lot_no", "1")
                            objcmd.Parameters.AddWithValue("@p_SUB_LOT_NO", "1")
                            objcmd.Parameters.AddWithValue("@p_order_no", TbxOrderNo.Text)
                            objcmd.Parameters.AddWithValue("@p_contract_no", TbxContractNo.Text)
                            objcmd.Parameters.AddWithValue("@p_lc_no", TbxLCNo.Text)
                            objcmd.Parameters.AddWithValue("@p_maker_code", TbxMakerCode.Text)
                            objcmd.Parameters.AddWithValue("@p_wl_date", ThDate2DBDate(TbxWLDate.Text))
                            objcmd.Parameters.AddWithValue("@p_mat_code", GTbxMatCode.Text)
                            Dim STRSIZE() As String
                            ' Size is written as T X W X L, and either case of x is accepted after
                            ' ToUpper. For example "1.2x1000x2000" gives T "1.2", W "1000", L
                            ' "2000". A size with fewer than two X separators makes STRSIZE(1) or
                            ' STRSIZE(2) throw, and the Catch shows the message before anything
                            ' runs. Parts after the third are ignored.
                            STRSIZE = GTbxSize.Text.ToUpper.Split("X"c)
                            objcmd.Parameters.AddWithValue("@p_size_T", STRSIZE(0))
                            objcmd.Parameters.AddWithValue("@p_size_W", STRSIZE(1))
                            objcmd.Parameters.AddWithValue("@p_size_L", STRSIZE(2))
                            ' Consignment is stored as "*" when checked and as database NULL when
                            ' not.
                            objcmd.Parameters.AddWithValue("@p_consign_flag", IIf(GChkConsignment.Checked = True, "*", DBNull.Value))
                            objcmd.Parameters.AddWithValue("@p_vssl_name", TbxVSSL.Text)
                            objcmd.Parameters.AddWithValue("@p_cert_no", TbxCerti.Text)
                            objcmd.Parameters.AddWithValue("@p_cert_date", ThDate2DBDate(TbxCertiDate.Text))
                            ' Empty prices are sent as "0" rather than empty text.
                            objcmd.Parameters.AddWithValue("@p_unit_price_thb", IIf(TbxPriceBath.Text = "", "0", TbxPriceBath.Text))
                            objcmd.Parameters.AddWithValue("@p_unit_price_usd", IIf(TbxPriceUSD.Text = "", "0", TbxPriceUSD.Text))
                            objcmd.Parameters.AddWithValue("@p_jis_no", TbxJISNo.Text)
                            objcmd.Parameters.AddWithValue("@p_import_type", IIf(LueImportType.EditValue Is Nothing, DBNull.Value, LueImportType.EditValue))
                            ' Output parameter filled by the procedure with the new material
                            ' number. It is read after ExecuteNonQuery and before Commit.
                            objcmd.Parameters.Add("@p_OUT_MAT_NO", SqlDbType.VarChar, 255)
                            objcmd.Parameters("@p_OUT_MAT_NO").Direction = ParameterDirection.Output
                            objcmd.Parameters.AddWithValue("@p_user_id", LoginUser)
                            objcmd.Parameters.AddWithValue("@p_coil_no01", GTbxCoilNo.Text)
                            objcmd.Parameters.AddWithValue("@p_mat_no01", GTbxMatNo.Text)
                            objcmd.Parameters.AddWithValue("@p_heat_no01", GTbxMillNo.Text)
                            objcmd.Parameters.AddWithValue("@p_od01", GTbxOD.Text)
                            objcmd.Parameters.AddWithValue("@p_id01", GTbxID.Text)
                            objcmd.Parameters.AddWithValue("@p_cust_code", GTbxCustomer.Text)
                            objcmd.Parameters.AddWithValue("@p_in_qty01", GTbxQty.Text)
                            objcmd.Parameters.AddWithValue("@p_in_wt01", GTbxWT.Text)
                            objcmd.Parameters.AddWithValue("@p_st_area", GTbxStArea.Text)
                            objcmd.Parameters.AddWithValue("@p_grade01", GTbxGrade.Text)
                            objcmd.Parameters.AddWithValue("@p_hrb01", GTbxHRB.Text)
                            objcmd.Parameters.AddWithValue("@p_commodity", DBNull.Value)
                            objcmd.ExecuteNonQuery()
                            STR_BOI = CStr(objcmd.Parameters("@p_OUT_MAT_NO").Value)
                            ' The generated material number is shown in GTbxMatNo so the user can
                            ' see which record was created.
                            GTbxMatNo.Text = CStr(objcmd.Parameters("@p_OUT_MAT_NO").Value)
                            Trans.Commit()
                            sqlconn.Close()
                            DataTable3.Clear()
                            DataTable4.Clear()
                            sqlconn.Close()
                            DataTable3.Clear()
                            DataTable4.Clear()
                        End If
                        MsgBox("Data Save Completed.")
                        ' Reloads both grid tables so the new record appears. It runs only if no
                        ' exception occurred above.
                        Call LoadData()
                    Catch ex As Exception
                        MsgBox(ex.Message)

                    End Try
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Fills the material-code drop-down with every code whose MAT_SPEC equals the given spec, in
    ''' code order. The list is cleared only after the query has run, so a failed query leaves the
    ''' old items in place. Errors are shown and the connection is always closed.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Try
            Dim objCmd As SqlCommand
            sqlconn.Open()
            objCmd = sqlconn.CreateCommand
            objCmd.CommandText = "select MAT_CODE, MAT_SPEC " & _
                                 "from CS_MATERIAL " & _
                                 "where MAT_SPEC = @MAT_SPEC " & _
                                 "order by MAT_CODE"
            objCmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)

            Dim dr As SqlDataReader
            dr = objCmd.ExecuteReader
            GTbxMatCode.Properties.Items.Clear()
            While dr.Read
                GTbxMatCode.Properties.Items.Add(dr("MAT_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the size drop-down with sizes for the material code from CS_MAT_REF_SIZE and the
    ''' LAST_SIZE values from CS_PART_CODE. UNION removes repeats across the two sources.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try
            Dim objCmd As SqlCommand
            sqlconn.Open()
            objCmd = sqlconn.CreateCommand
            objCmd.CommandText = "select SIZE from CS_MAT_REF_SIZE " & _
                                 "where MAT_CODE = @MAT_CODE " & _
                                 " union " & _
                                 " select LAST_SIZE from CS_PART_CODE " & _
                                 "where MAT_CODE = @MAT_CODE "


            objCmd.Parameters.AddWithValue("@MAT_CODE", MatCode)

            Dim dr As SqlDataReader
            dr = objCmd.ExecuteReader
            GTbxSize.Properties.Items.Clear()
            While dr.Read
                ' A UNION takes its column names from the first SELECT, so LAST_SIZE rows are also
                ' read as "SIZE".
                GTbxSize.Properties.Items.Add(dr("SIZE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the spec box makes the material code and size stale, so both are cleared along with
    ''' their lists. The code list is refilled only for a non-blank spec. A blank spec is normalised
    ''' to an empty string.
    ''' </summary>
    Private Sub GTbxSpec_Leave(ByVal sender As Object, _
                               ByVal e As System.EventArgs) Handles GTbxSpec.Leave
        GTbxMatCode.Text = ""
        GTbxMatCode.Properties.Items.Clear()
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        If GTbxSpec.Text.Trim = "" Then
            GTbxSpec.Text = ""
        Else
            GenMatCodeCbo(GTbxSpec.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the material-code box clears the size and its list, then refills the sizes for a
    ''' non-blank code. This keeps size choices matched to the current code.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) Handles GTbxMatCode.Leave
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        If GTbxMatCode.Text.Trim = "" Then
            GTbxMatCode.Text = ""

        Else
            GenSizeCbo(GTbxMatCode.Text.Trim)
        End If
    End Sub

End Class
