' Maintains mother-coil records from one form. Add creates a coil row and a tracking row. Typing
' or picking a material number loads an existing coil into the fields. Cancel marks that coil as
' out and sets its tracking row to inactive. All database work shares the sqlconn connection:
' InsertData, LoadDetail and btnCancel_Click each open and close it, while GenMAT_NO and InsertTmp
' expect it to be open already. Dates travel as dd/mm/yyyy text, and check boxes map to flag
' columns that hold '*' when set and NULL otherwise.
Imports System.Data.SqlClient
Public Class TALTAFEN05

    ''' <summary>
    ''' Re-enables the main menu's NavAddMat entry whenever this form closes, whatever way it was
    ''' closed.
    ''' </summary>
    Private Sub TALTAFEN05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Forms.MainMenu.NavAddMat.Enabled = True
    End Sub

    Private Sub TALTAFEN05_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl, because the picker is handed the
        ' same sqlconn object.
        sqlconn.ConnectionString = Configuration.GetSqlConnString()
        ' The picker lists only coils that also have a CS_MOTHER_COIL_TEMP row with STATUS 'YES'.
        ' InsertTmp writes that status on add and btnCancel_Click changes it to 'NO', so cancelled
        ' coils no longer match this subquery.
        TbxMAT_NO.InitControl(sqlconn, "MAT_NO", "(SELECT mc.MAT_NO FROM CS_MOTHER_COIL mc ,CS_MOTHER_COIL_TEMP mt where mc.MAT_NO = mt.MAT_NO and mt.STATUS = 'YES') as tb1")
        Call ClearControl()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        InsertData()
    End Sub
    ''' <summary>
    ''' Opens the connection and draws a new material number. It then inserts the coil and writes
    ''' its tracking row through InsertTmp, all on the one open connection. Any exception is shown
    ''' in a message box and the connection is closed.
    ''' </summary>
    Private Sub InsertData()
        Dim strsql As String = ""
        Dim seq_matno As String = ""
        Try
            sqlconn.Open()
            ' The generated number is written into TbxMAT_NO before the insert, because both the
            ' @MAT_NO parameter below and InsertTmp read it from that box.
            TbxMAT_NO.Text = GenMAT_NO()
            ' The five flag columns are written into the SQL as the literal '*' or NULL, depending
            ' on their check boxes, and UPDATE_TIME takes the server's GETDATE(). Every other
            ' value is a parameter listed in the same order as the column list. A new column must
            ' be added to both lists at the same position.
            strsql = "insert into CS_MOTHER_COIL(MAT_NO,LAST_ITEM,IN_FLAG," _
                    & "IN_TYPE,IN_DATE,IN_NO, ORDER_NO,CONTRACT_NO,LC_NO,COIL_NO," _
                    & "HEAT_NO,MAKER_CODE,WL_DATE,GRADE,VSSL_NAME,CERT_NO,CERT_DATE," _
                    & "UNIT_PRICE_THB,UNIT_PRICE_USD,JIS_NO,IMPORT_TYPE,OUT_FLAG," _
                    & "OUT_DATE,MAT_CODE,SIZE,OD,ID,IN_QTY,IN_WT,ST_AREA,REMAIN_QTY," _
                    & "REMAIN_WT,P_REMAIN_QTY,P_REMAIN_WT,REWIND_FLAG,CONSIGN_FLAG," _
                    & "REMARK,DO_NO,HRB,WH_CODE,IN_NO2,MAT_DATE,USER_ID,UPDATE_TIME,CANCEL_FLAG)" _
                    & "values(@MAT_NO,@LAST_ITEM," _
                    & IIf(ChkInFlag.Checked, "'*'", "NULL") & ",@IN_TYPE," _
                    & "@IN_DATE,@IN_NO,@ORDER_NO,@CONTRACT_NO,@LC_NO,@COIL_NO,@HEAT_NO,@MAKER_CODE," _
                    & "@WL_DATE,@GRADE,@VSSL_NAME,@CERT_NO," _
                    & "@CERT_DATE,@UNIT_PRICE_THB,@UNIT_PRICE_USD,@JIS_NO,@IMPORT_TYPE," _
                    & IIf(ChkOutFlag.Checked, "'*'", "NULL") & "," _
                    & "@OUT_DATE,@MAT_CODE,@SIZE,@OD,@ID,@IN_QTY,@IN_WT,@ST_AREA,@REMAIN_QTY,@REMAIN_WT," _
                    & "@P_REMAIN_QTY,@P_REMAIN_WT," _
                    & IIf(ChkRewindFlag.Checked, "'*'", "NULL") & "," _
                    & IIf(ChkConsignFlag.Checked, "'*'", "NULL") & ",@REMARK,@DO_NO,@HRB,@WH_CODE,@IN_NO2," _
                    & "@MAT_DATE,@USER_ID,GETDATE()," _
                    & IIf(ChkCancelled.Checked, "'*'", "NULL") & ")"
            Dim cmd As New SqlCommand(strsql, sqlconn)
            cmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text)
            cmd.Parameters.AddWithValue("@LAST_ITEM", TbxLastItem.Text)
            cmd.Parameters.AddWithValue("@IN_TYPE", TbxInType.Text)
            ' Text is expected as dd/mm/yyyy. Mid(…,4,3) takes "mm/", Mid(…,1,3) takes "dd/" and
            ' Mid(…,7) takes the year, so the value is sent as mm/dd/yyyy. An empty box sends
            ' NULL. WL_DATE, CERT_DATE, OUT_DATE and MAT_DATE below use the same swap.
            cmd.Parameters.AddWithValue("@IN_DATE", IIf(TbxInDate.Text <> "", Mid(TbxInDate.Text, 4, 3) + Mid(TbxInDate.Text, 1, 3) + Mid(TbxInDate.Text, 7), DBNull.Value))
            cmd.Parameters.AddWithValue("@IN_NO", TbxInNo.Text)
            cmd.Parameters.AddWithValue("@ORDER_NO", TbxOrderNo.Text)
            cmd.Parameters.AddWithValue("@CONTRACT_NO", TbxContractNo.Text)
            cmd.Parameters.AddWithValue("@LC_NO", TbxLCNo.Text)
            cmd.Parameters.AddWithValue("@COIL_NO", TbxCoilNo.Text)
            cmd.Parameters.AddWithValue("@HEAT_NO", TbxHeatNo.Text)
            cmd.Parameters.AddWithValue("@MAKER_CODE", TbxMakerCode.Text)
            cmd.Parameters.AddWithValue("@WL_DATE", IIf(TbxWLDate.Text <> "", Mid(TbxWLDate.Text, 4, 3) + Mid(TbxWLDate.Text, 1, 3) + Mid(TbxWLDate.Text, 7), DBNull.Value))
            cmd.Parameters.AddWithValue("@GRADE", TbxGrade.Text)
            cmd.Parameters.AddWithValue("@VSSL_NAME", TbxVesselName.Text)
            cmd.Parameters.AddWithValue("@CERT_NO", TbxCertiNo.Text)
            cmd.Parameters.AddWithValue("@CERT_DATE", IIf(TbxCertiDate.Text <> "", Mid(TbxCertiDate.Text, 4, 3) + Mid(TbxCertiDate.Text, 1, 3) + Mid(TbxCertiDate.Text, 7), DBNull.Value))
            ' Numeric fields send NULL for an empty box rather than an empty string. Non-empty
            ' text is passed as a string and left to the server to convert.
            cmd.Parameters.AddWithValue("@UNIT_PRICE_THB", IIf(TbxUnitPriceTHB.Text <> "", TbxUnitPriceTHB.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@UNIT_PRICE_USD", IIf(TbxUnitPriceUSD.Text <> "", TbxUnitPriceUSD.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@JIS_NO", TbxJISNo.Text)
            cmd.Parameters.AddWithValue("@IMPORT_TYPE", TbxImportType.Text)
            cmd.Parameters.AddWithValue("@OUT_DATE", IIf(TbxOutDate.Text <> "", Mid(TbxOutDate.Text, 4, 3) + Mid(TbxOutDate.Text, 1, 3) + Mid(TbxOutDate.Text, 7), DBNull.Value))
            cmd.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            cmd.Parameters.AddWithValue("@SIZE", TbxSize.Text)
            cmd.Parameters.AddWithValue("@OD", IIf(TbxOD.Text <> "", TbxOD.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@ID", IIf(TbxID.Text <> "", TbxID.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@IN_QTY", IIf(TbxInQty.Text <> "", TbxInQty.Text, DBNull.Value))
            ' IN_WT is taken from the TbxOrderWt box, the same box LoadDetail fills from IN_WT.
            cmd.Parameters.AddWithValue("@IN_WT", IIf(TbxOrderWt.Text <> "", TbxOrderWt.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@ST_AREA", TbxStArea.Text)
            cmd.Parameters.AddWithValue("@REMAIN_QTY", IIf(TbxRemainQty.Text <> "", TbxRemainQty.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@REMAIN_WT", IIf(TbxRemainWt.Text <> "", TbxRemainWt.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@P_REMAIN_QTY", IIf(TbxPRemainQty.Text <> "", TbxPRemainQty.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@P_REMAIN_WT", IIf(TbxPRemainWt.Text <> "", TbxPRemainWt.Text, DBNull.Value))
            cmd.Parameters.AddWithValue("@REMARK", TbxRemark.Text)
            cmd.Parameters.AddWithValue("@DO_NO", TbxDONo.Text)
            cmd.Parameters.AddWithValue("@HRB", TbxHRB.Text)
            cmd.Parameters.AddWithValue("@WH_CODE", TbxWHCode.Text)
            cmd.Parameters.AddWithValue("@IN_NO2", TbxInNo2.Text)
            cmd.Parameters.AddWithValue("@MAT_DATE", IIf(TbxMatDate.Text <> "", Mid(TbxMatDate.Text, 4, 3) + Mid(TbxMatDate.Text, 1, 3) + Mid(TbxMatDate.Text, 7), DBNull.Value))
            ' The coil is stamped with the login user and the server time, not the display boxes.
            cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            ' The coil row is inserted before the tracking row. If this insert throws, InsertTmp
            ' never runs. The two inserts are separate commands, so a failure inside InsertTmp
            ' leaves the coil row in place.
            cmd.ExecuteNonQuery()
            Call InsertTmp()
            MessageBox.Show("Add Data Completed")
            sqlconn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Records the add in CS_MOTHER_COIL_TEMP with ACTION 'ADD' and STATUS 'YES', which is the
    ''' status the MAT_NO picker filters on. It runs on whatever state sqlconn is in and does not
    ''' open it, so it depends on InsertData having opened the connection.
    ''' </summary>
    Private Sub InsertTmp()

        Dim strsql As String = " insert into CS_MOTHER_COIL_TEMP(MAT_NO,USER_ID,UPDATE_TIME,[ACTION],STATUS) " _
                & " values (@MAT_NO,@USER_ID,GETDATE()" _
                & " ,'ADD','YES')"

        Dim cmd2 As New SqlCommand(strsql, sqlconn)
        cmd2.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text)
        cmd2.Parameters.AddWithValue("@USER_ID", LoginUser)
        cmd2.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Calls the SEQ_MC_MATNO stored procedure to produce the next material number and returns its
    ''' VarChar(20) output parameter as text. Like InsertTmp, it needs sqlconn already open.
    ''' </summary>
    Private Function GenMAT_NO() As String
        Dim wCmd_gen_matno As New SqlCommand("SEQ_MC_MATNO", sqlconn)
        ' Only the first character of the material code is passed. An empty code passes an empty
        ' string.
        wCmd_gen_matno.Parameters.AddWithValue("@p_commodity_code", Mid(TbxMatCode.Text, 1, 1))
        ' The consign parameter is '*' when the box is checked and NULL otherwise, matching how
        ' CONSIGN_FLAG itself is stored.
        wCmd_gen_matno.Parameters.AddWithValue("@p_consign_flag", IIf(ChkConsignFlag.Checked, "*", DBNull.Value))
        wCmd_gen_matno.Parameters.AddWithValue("@p_date", DateTime.Now)
        wCmd_gen_matno.Parameters.Add("@out_seq", SqlDbType.VarChar, 20)
        wCmd_gen_matno.Parameters("@out_seq").Direction = ParameterDirection.Output
        wCmd_gen_matno.CommandType = CommandType.StoredProcedure
        wCmd_gen_matno.ExecuteNonQuery()
        Return wCmd_gen_matno.Parameters("@out_seq").Value.ToString
    End Function

    ''' <summary>
    ''' Reads one coil by the trimmed text in TbxMAT_NO and copies every column into the form. It is
    ''' reached from the Leave and KeyChange handlers after ClearControl has emptied the fields. If
    ''' no coil matches, it shows a message and disables Cancel.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim loadcmd As SqlCommand = sqlconn.CreateCommand
            ' Dates come back as dd/mm/yyyy (style 103), the shape InsertData expects, and
            ' UPDATE_TIME uses style 113. Material and import type are old-style outer joins (*=),
            ' so a coil whose code has no match still returns a row with a NULL spec or
            ' description.
            loadcmd.CommandText = " SELECT MC.MAT_NO, MC.LAST_ITEM " _
                        & " , MC.IN_FLAG, MC.IN_TYPE, CONVERT(VARCHAR(10),MC.IN_DATE,103) IN_DATE " _
                        & " , MC.IN_NO, MC.ORDER_NO, MC.CONTRACT_NO " _
                        & " , MC.LC_NO, MC.COIL_NO, MC.HEAT_NO " _
                        & " , MC.MAKER_CODE, CONVERT(VARCHAR(10),MC.WL_DATE,103) WL_DATE, MC.GRADE " _
                        & " , MC.VSSL_NAME " _
                        & " , MC.CERT_NO, CONVERT(VARCHAR(10),MC.CERT_DATE,103) CERT_DATE " _
                        & " , MC.UNIT_PRICE_THB, MC.UNIT_PRICE_USD " _
                        & " , MC.JIS_NO, STR(MC.IMPORT_TYPE,1)+' - '+IT.IMPORT_DESC IMPORT_TYPE " _
                        & " , MC.OUT_FLAG, CONVERT(VARCHAR(10),MC.OUT_DATE,103) OUT_DATE " _
                        & " , MC.MAT_CODE, M.MAT_SPEC, MC.SIZE " _
                        & " , MC.OD, MC.ID " _
                        & " , MC.IN_QTY, MC.IN_WT, MC.ST_AREA " _
                        & " , MC.REMAIN_QTY, MC.REMAIN_WT " _
                        & " , MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.REWIND_FLAG " _
                        & " , MC.CONSIGN_FLAG, MC.REMARK " _
                        & " , MC.DO_NO " _
                        & " ,  CASE SUBSTRING(MC.DO_NO,1,1) " _
                        & " WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='DO_DONO') " _
                        & " THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_DO WHERE DO_NO=MC.DO_NO) " _
                        & " WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='IDO_DONO') " _
                        & " THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_INTERNAL_DO WHERE DO_NO=MC.DO_NO) " _
                        & " ELSE NULL " _
                        & " END DO_DATE " _
                        & " , MC.HRB " _
                        & " , MC.WH_CODE, MC.IN_NO2, CONVERT(VARCHAR(10),MC.MAT_DATE,103) MAT_DATE " _
                        & " , MC.USER_ID, CONVERT(VARCHAR(30),MC.UPDATE_TIME,113) UPDATE_TIME " _
                        & " , MC.CANCEL_FLAG " _
                        & " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_IMPORT_TYPE IT " _
                        & " WHERE MC.MAT_CODE *= M.MAT_CODE " _
                        & " AND MC.IMPORT_TYPE *= IT.IMPORT_TYPE " _
                        & " AND MC.MAT_NO = @MAT_NO "
            loadcmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            Dim dr As SqlDataReader = loadcmd.ExecuteReader()

            ' Only the first returned row is shown.
            If dr.Read Then

                TbxMAT_NO.Text = dr.Item("MAT_NO").ToString
                TbxLastItem.Text = dr.Item("LAST_ITEM").ToString
                ' Each flag column ticks its box only when it holds exactly "*". NULL becomes an
                ' empty string through ToString and leaves the box unticked.
                ChkInFlag.Checked = IIf(dr.Item("IN_FLAG").ToString = "*", True, False)
                TbxInType.Text = dr.Item("IN_TYPE").ToString
                TbxInDate.Text = dr.Item("IN_DATE").ToString
                TbxInNo.Text = dr.Item("IN_NO").ToString
                TbxOrderNo.Text = dr.Item("ORDER_NO").ToString
                TbxContractNo.Text = dr.Item("CONTRACT_NO").ToString
                TbxLCNo.Text = dr.Item("LC_NO").ToString
                TbxCoilNo.Text = dr.Item("COIL_NO").ToString
                TbxHeatNo.Text = dr.Item("HEAT_NO").ToString
                TbxMakerCode.Text = dr.Item("MAKER_CODE").ToString
                TbxWLDate.Text = dr.Item("WL_DATE").ToString
                TbxGrade.Text = dr.Item("GRADE").ToString
                TbxVesselName.Text = dr.Item("VSSL_NAME").ToString
                TbxCertiNo.Text = dr.Item("CERT_NO").ToString
                TbxCertiDate.Text = dr.Item("CERT_DATE").ToString
                TbxUnitPriceTHB.Text = dr.Item("UNIT_PRICE_THB").ToString
                TbxUnitPriceUSD.Text = dr.Item("UNIT_PRICE_USD").ToString
                TbxJISNo.Text = dr.Item("JIS_NO").ToString
                ' This box receives the import code, " - " and the description, not the bare code.
                ' InsertData sends the box text back as it stands.
                TbxImportType.Text = dr.Item("IMPORT_TYPE").ToString
                ChkOutFlag.Checked = IIf(dr.Item("OUT_FLAG").ToString = "*", True, False)
                TbxOutDate.Text = dr.Item("OUT_DATE").ToString
                TbxMatSpec.Text = dr.Item("MAT_SPEC").ToString
                TbxMatCode.Text = dr.Item("MAT_CODE").ToString
                TbxSize.Text = dr.Item("SIZE").ToString
                TbxOD.Text = dr.Item("OD").ToString
                TbxID.Text = dr.Item("ID").ToString
                TbxInQty.Text = dr.Item("IN_QTY").ToString
                TbxOrderWt.Text = dr.Item("IN_WT").ToString
                TbxStArea.Text = dr.Item("ST_AREA").ToString
                TbxRemainQty.Text = dr.Item("REMAIN_QTY").ToString
                TbxRemainWt.Text = dr.Item("REMAIN_WT").ToString
                TbxPRemainQty.Text = dr.Item("P_REMAIN_QTY").ToString
                TbxPRemainWt.Text = dr.Item("P_REMAIN_WT").ToString
                ChkRewindFlag.Checked = IIf(dr.Item("REWIND_FLAG").ToString = "*", True, False)
                ChkConsignFlag.Checked = IIf(dr.Item("CONSIGN_FLAG").ToString = "*", True, False)
                TbxRemark.Text = dr.Item("REMARK").ToString
                TbxDONo.Text = dr.Item("DO_NO").ToString
                ' TbxDODate is filled from the derived DO_DATE above. InsertData does not write
                ' it.
                TbxDODate.Text = dr.Item("DO_DATE").ToString
                TbxHRB.Text = dr.Item("HRB").ToString
                TbxWHCode.Text = dr.Item("WH_CODE").ToString
                TbxInNo2.Text = dr.Item("IN_NO2").ToString
                TbxMatDate.Text = dr.Item("MAT_DATE").ToString
                TbxUserID.Text = dr.Item("USER_ID").ToString
                TbxUpdateTime.Text = dr.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(dr.Item("CANCEL_FLAG").ToString = "*", True, False)
            Else
                ' Cancel is disabled so a number that does not exist cannot be cancelled. The
                ' Leave and KeyChange handlers enable it just before this call.
                MessageBox.Show("Mat No Not Found")
                btnCancel.Enabled = False
            End If
        Catch excep As Exception
            MsgBox(excep.Message)
        Finally
            ' Closing the connection here also ends the data reader, which is not closed on its
            ' own. This runs on found, not-found and error paths alike.
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' TbxMAT_NO and TbxLastItem are not cleared here. The Leave and KeyChange handlers call this
    ''' before a lookup and still need the number just typed.
    ''' </summary>
    Private Sub ClearControl()
        ChkInFlag.Checked = False
        TbxInType.Text = ""
        TbxInDate.Text = ""
        TbxInNo.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        TbxCoilNo.Text = ""
        TbxHeatNo.Text = ""
        TbxMakerCode.Text = ""
        TbxWLDate.Text = ""
        TbxGrade.Text = ""
        TbxVesselName.Text = ""
        TbxCertiNo.Text = ""
        TbxCertiDate.Text = ""
        TbxUnitPriceTHB.Text = ""
        TbxUnitPriceUSD.Text = ""
        TbxUnitPriceJPY.Text = ""
        TbxJISNo.Text = ""
        TbxImportType.Text = ""
        ChkOutFlag.Checked = False
        TbxOutDate.Text = ""
        TbxMatSpec.Text = ""
        TbxMatCode.Text = ""
        TbxSize.Text = ""
        TbxOD.Text = ""
        TbxID.Text = ""
        TbxInQty.Text = ""
        TbxOrderWt.Text = ""
        TbxStArea.Text = ""
        TbxRemainQty.Text = ""
        TbxRemainWt.Text = ""
        TbxPRemainQty.Text = ""
        TbxPRemainWt.Text = ""
        ChkRewindFlag.Checked = False
        ChkConsignFlag.Checked = False
        TbxRemark.Text = ""
        TbxDONo.Text = ""
        TbxDODate.Text = ""
        TbxHRB.Text = ""
        TbxWHCode.Text = ""
        TbxInNo2.Text = ""
        TbxMatDate.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
    End Sub

    ''' <summary>
    ''' A blank number puts the form in add mode. Any other text switches to cancel mode and loads
    ''' that coil. ClearControl runs first so that fields from a previous coil do not remain when
    ''' the lookup finds nothing.
    ''' </summary>
    Private Sub TbxMAT_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxMAT_NO.Leave
        If TbxMAT_NO.Text.Trim = "" Then
            btnAdd.Enabled = True
            btnCancel.Enabled = False
        Else
            Call ClearControl()
            btnAdd.Enabled = False
            btnCancel.Enabled = True
            Call LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same mode switch and lookup as the Leave handler whenever the picker raises
    ''' KeyChange. The key argument is not used.
    ''' </summary>
    Private Sub TbxMAT_NO_KeyChange(ByVal key As String) Handles TbxMAT_NO.KeyChange
        If TbxMAT_NO.Text.Trim = "" Then
            btnAdd.Enabled = True
            btnCancel.Enabled = False
        Else
            Call ClearControl()
            btnAdd.Enabled = False
            btnCancel.Enabled = True
            Call LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Cancelling marks the coil itself as out, with OUT_FLAG '*' and the server date. It then sets
    ''' the tracking row's STATUS to 'NO', which removes the coil from what the picker's subquery
    ''' matches.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            sqlconn.Open()
            Dim stmt As String
            stmt = "update  CS_MOTHER_COIL set OUT_FLAG = '*',OUT_DATE = getdate() where MAT_NO = @MAT_NO"
            Dim stmt2 As String = " update CS_MOTHER_COIL_TEMP set USER_ID = @USER_ID,UPDATE_TIME =getdate(),STATUS = 'NO' " _
                       & " where MAT_NO = @MAT_NO"
            Dim cmd As SqlCommand
            Dim cmd2 As SqlCommand
            cmd = New SqlCommand(stmt, sqlconn)
            ' The coil update matches on the trimmed number, while the tracking update below uses
            ' the text as typed.
            cmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            cmd2 = New SqlCommand(stmt2, sqlconn)
            ' USER_ID is the login user who cancels, not the coil's last-updated user.
            cmd2.Parameters.AddWithValue("@USER_ID", LoginUser)
            cmd2.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text)
            ' The coil update runs before the tracking update. They are separate commands, so an
            ' exception in the second leaves the first applied.
            cmd.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            ' On success the connection is closed before the message box is shown. On failure the
            ' catch block closes it.
            sqlconn.Close()
            MessageBox.Show("Cancel Data Completed")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Fully resets the form. It empties the detail fields, then the number that ClearControl
    ''' keeps, and returns focus to the number box for the next entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Call ClearControl()
        TbxMAT_NO.Text = ""
        TbxMAT_NO.Focus()
    End Sub
End Class
