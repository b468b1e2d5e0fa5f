' Shows one CS_MOTHER_COIL record chosen by material number and lets the user mark it as out
' (Delete) or clear that mark (Cancel). Entering or leaving the key box clears the detail fields
' and, if a key is present, LoadDetail reads the record into the controls, along with its joined
' material spec, import type and delivery order date. Delete sets OUT_FLAG and OUT_DATE, logs a
' DELETE row to CS_MOTHER_COIL_TEMP through InsertTmp on the same open connection, then reloads.
' Cancel nulls both columns and reloads. All database work shares the form-wide sqlconn, which
' each routine opens and must close before LoadDetail opens it again.
Imports System.Data.SqlClient
Public Class TALTAFEN09

    Private Sub TALTAFEN09_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavDelMat.Enabled = True
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' The connection stays open through InsertTmp, which issues its command on it without
            ' opening it.
            sqlconn.Open()
            Dim SqlUpdate As String
            SqlUpdate = "update  CS_MOTHER_COIL set OUT_FLAG = '*',OUT_DATE = getdate() where MAT_NO = @MAT_NO"
            Dim CmdCollect As New SqlCommand(SqlUpdate, sqlconn)
            CmdCollect.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            ' Zero affected rows means no coil has this key, so the handler stops before InsertTmp
            ' and writes no audit row for a missing record.
            If CmdCollect.ExecuteNonQuery() = 0 Then
                MsgBox("Mat No Not Found")
                sqlconn.Close()
                Exit Sub
            End If
            ' InsertTmp reads USER_ID and UPDATE_TIME from the text boxes, so it logs the values
            ' LoadDetail last showed for this record, not the moment of this delete.
            Call InsertTmp()
            MsgBox("Delete Completed.")
            ' Closed before LoadDetail, which opens sqlconn itself; opening a SqlConnection that
            ' is already open throws InvalidOperationException. The reload then shows the new out
            ' flag and date.
            sqlconn.Close()
            Call LoadDetail()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Close has no effect on an already closed connection, so it can be called here
            ' whether the failure came before or after the connection was closed.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Call ClearControl()
        TbxMAT_NO.Text = ""
        TbxMAT_NO.Focus()
    End Sub

    Private Sub TALTAFEN09_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        ' Runs after the connection string is set, so the connection handed to the key box is
        ' already configured.
        TbxMAT_NO.InitControl(sqlconn, "MAT_NO", "CS_MOTHER_COIL")
        ' The form starts with every detail field empty and Delete and Cancel disabled until a
        ' record is found.
        Call ClearControl()

    End Sub

    ''' <summary>
    ''' This leaves TbxMAT_NO untouched, so the typed key survives a reload.
    ''' </summary>
    Private Sub ClearControl()
        TbxLastItem.Text = ""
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
        btnCancel.Enabled = False
        btnDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Called only from btnDelete_Click after its update matched a row. It relies on the caller's
    ''' open connection and leaves it open. ACTION and STATUS are fixed literals, so each call logs
    ''' one DELETE row.
    ''' </summary>
    Private Sub InsertTmp()
        Dim SqlInsert As String
        SqlInsert = " insert into CS_MOTHER_COIL_TEMP(MAT_NO,USER_ID,UPDATE_TIME,[ACTION],STATUS)  values (" & _
                    "@MAT_NO,@USER_ID,@UPDATE_TIME ,'DELETE','YES')"
        Dim CmdInsert As New SqlCommand(SqlInsert, sqlconn)
        CmdInsert.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text)
        CmdInsert.Parameters.AddWithValue("@USER_ID", TbxUserID.Text)
        ' UPDATE_TIME is the text LoadDetail produced with CONVERT style 113, passed as a string
        ' rather than a DateTime value.
        CmdInsert.Parameters.AddWithValue("@UPDATE_TIME", TbxUpdateTime.Text)
        CmdInsert.ExecuteNonQuery()
    End Sub

    Private Sub LoadDetail()

        Try
            ' Callers must have closed sqlconn first. The Finally block closes it again whether or
            ' not the read succeeds.
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            ' The *= operator is the legacy left outer join, so a coil with no matching material
            ' or import type still returns, with MAT_SPEC or IMPORT_DESC NULL. Dates come back as
            ' dd/mm/yyyy text (style 103), and UPDATE_TIME uses style 113. DO_DATE is chosen by
            ' the first character of DO_NO. If it equals SYMBOL1 of the DO_DONO sequence, the date
            ' comes from CS_DO. If it equals the IDO_DONO symbol, the date comes from
            ' CS_INTERNAL_DO. Otherwise DO_DATE is NULL.
            cmd.CommandText = " SELECT MC.MAT_NO, MC.LAST_ITEM " & _
                              " , MC.IN_FLAG, MC.IN_TYPE, CONVERT(VARCHAR(10),MC.IN_DATE,103) IN_DATE " & _
                              " , MC.IN_NO, MC.ORDER_NO, MC.CONTRACT_NO " & _
                              " , MC.LC_NO, MC.COIL_NO, MC.HEAT_NO " & _
                              " , MC.MAKER_CODE, CONVERT(VARCHAR(10),MC.WL_DATE,103) WL_DATE, MC.GRADE " & _
                              " , MC.VSSL_NAME " & _
                              " , MC.CERT_NO, CONVERT(VARCHAR(10),MC.CERT_DATE,103) CERT_DATE " & _
                              " , MC.UNIT_PRICE_THB, MC.UNIT_PRICE_USD " & _
                              " , MC.JIS_NO, STR(MC.IMPORT_TYPE,1)+' - '+IT.IMPORT_DESC IMPORT_TYPE " & _
                              " , MC.OUT_FLAG, CONVERT(VARCHAR(10),MC.OUT_DATE,103) OUT_DATE " & _
                              " , MC.MAT_CODE, M.MAT_SPEC, MC.SIZE " & _
                              " , MC.OD, MC.ID " & _
                              " , MC.IN_QTY, MC.IN_WT, MC.ST_AREA " & _
                              " , MC.REMAIN_QTY, MC.REMAIN_WT " & _
                              " , MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.REWIND_FLAG " & _
                              " , MC.CONSIGN_FLAG, MC.REMARK " & _
                              " , MC.DO_NO " & _
                              " ,  CASE SUBSTRING(MC.DO_NO,1,1) " & _
                              " WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='DO_DONO') " & _
                              " THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_DO WHERE DO_NO=MC.DO_NO) " & _
                              " WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='IDO_DONO') " & _
                              " THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_INTERNAL_DO WHERE DO_NO=MC.DO_NO) " & _
                              " ELSE NULL " & _
                              " END DO_DATE " & _
                              " , MC.HRB " & _
                              " , MC.WH_CODE, MC.IN_NO2, CONVERT(VARCHAR(10),MC.MAT_DATE,103) MAT_DATE " & _
                              " , MC.USER_ID, CONVERT(VARCHAR(30),MC.UPDATE_TIME,113) UPDATE_TIME " & _
                              " , MC.CANCEL_FLAG " & _
                              " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_IMPORT_TYPE IT " & _
                              " WHERE MC.MAT_CODE *= M.MAT_CODE " & _
                              " AND MC.IMPORT_TYPE *= IT.IMPORT_TYPE " & _
                              " AND MC.MAT_NO = @MAT_NO "
            cmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader
            ' Only the first row is read. A NULL column converts to an empty string through
            ' DBNull.ToString, so missing values appear as blank boxes.
            If reader.Read Then
                ' Overwrites the typed key with the stored one, so the box shows the key exactly
                ' as held in the table.
                TbxMAT_NO.Text = reader("MAT_NO").ToString
                TbxLastItem.Text = reader("LAST_ITEM").ToString
                ' Flag columns count as set only when they hold exactly "*"; NULL or any other
                ' value leaves the box unchecked.
                ChkInFlag.Checked = IIf(reader("IN_FLAG").ToString = "*", True, False)
                TbxInType.Text = reader("IN_TYPE").ToString
                TbxInDate.Text = reader("IN_DATE").ToString
                TbxInNo.Text = reader("IN_NO").ToString
                TbxOrderNo.Text = reader("ORDER_NO").ToString
                TbxContractNo.Text = reader("CONTRACT_NO").ToString
                TbxLCNo.Text = reader("LC_NO").ToString
                TbxCoilNo.Text = reader("COIL_NO").ToString
                TbxHeatNo.Text = reader("HEAT_NO").ToString
                TbxMakerCode.Text = reader("MAKER_CODE").ToString
                TbxWLDate.Text = reader("WL_DATE").ToString
                TbxGrade.Text = reader("GRADE").ToString
                TbxVesselName.Text = reader("VSSL_NAME").ToString
                TbxCertiNo.Text = reader("CERT_NO").ToString
                TbxCertiDate.Text = reader("CERT_DATE").ToString
                TbxUnitPriceTHB.Text = reader("UNIT_PRICE_THB").ToString
                TbxUnitPriceUSD.Text = reader("UNIT_PRICE_USD").ToString
                TbxJISNo.Text = reader("JIS_NO").ToString
                ' STR(IMPORT_TYPE,1) renders the code in one character, and a code of two or more
                ' digits renders as "*". When IMPORT_DESC is NULL, the concatenation yields NULL
                ' under the default null-concatenation setting, and the box stays blank.
                TbxImportType.Text = reader("IMPORT_TYPE").ToString
                ChkOutFlag.Checked = IIf(reader("OUT_FLAG").ToString = "*", True, False)
                TbxOutDate.Text = reader("OUT_DATE").ToString
                TbxMatSpec.Text = reader("MAT_SPEC").ToString
                TbxMatCode.Text = reader("MAT_CODE").ToString
                TbxSize.Text = reader("SIZE").ToString
                TbxOD.Text = reader("OD").ToString
                TbxID.Text = reader("ID").ToString
                TbxInQty.Text = reader("IN_QTY").ToString
                TbxOrderWt.Text = reader("IN_WT").ToString
                TbxStArea.Text = reader("ST_AREA").ToString
                TbxRemainQty.Text = reader("REMAIN_QTY").ToString
                TbxRemainWt.Text = reader("REMAIN_WT").ToString
                TbxPRemainQty.Text = reader("P_REMAIN_QTY").ToString
                TbxPRemainWt.Text = reader("P_REMAIN_WT").ToString
                ChkRewindFlag.Checked = IIf(reader("REWIND_FLAG").ToString = "*", True, False)
                ChkConsignFlag.Checked = IIf(reader("CONSIGN_FLAG").ToString = "*", True, False)
                TbxRemark.Text = reader("REMARK").ToString
                TbxDONo.Text = reader("DO_NO").ToString
                TbxDODate.Text = reader("DO_DATE").ToString
                TbxHRB.Text = reader("HRB").ToString
                TbxWHCode.Text = reader("WH_CODE").ToString
                TbxInNo2.Text = reader("IN_NO2").ToString
                TbxMatDate.Text = reader("MAT_DATE").ToString
                TbxUserID.Text = reader("USER_ID").ToString
                TbxUpdateTime.Text = reader("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(reader("CANCEL_FLAG").ToString = "*", True, False)
                ' Delete and Cancel are enabled only while a found record is on screen.
                btnCancel.Enabled = True
                btnDelete.Enabled = True
            Else
                ' Not finding the key disables Cancel. Delete keeps its current state, which the
                ' key handlers have already set to disabled through ClearControl.
                MessageBox.Show("Mat No Not Found")
                btnCancel.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Each key change clears the previous record first, so old details never stay beside a new
    ''' key. A blank or whitespace-only key stops there, with both action buttons disabled.
    ''' </summary>
    Private Sub TbxMAT_NO_KeyChange(ByVal key As String) Handles TbxMAT_NO.KeyChange
        Call ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then
            Exit Sub
        End If
        Call LoadDetail()
    End Sub

    ''' <summary>
    ''' Follows the same sequence as KeyChange, so leaving the box reloads the record even when the
    ''' key hasn't changed. Each load is a fresh query.
    ''' </summary>
    Private Sub TbxMAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_NO.Leave
        Call ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then
            Exit Sub
        End If
        Call LoadDetail()
    End Sub

    ''' <summary>
    ''' Reverses Delete by nulling OUT_FLAG and OUT_DATE. Unlike Delete, it doesn't check the
    ''' affected row count and writes no CS_MOTHER_COIL_TEMP row.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            sqlconn.Open()
            Dim SqlUpdate As String
            SqlUpdate = "update  CS_MOTHER_COIL set OUT_FLAG = NULL ,OUT_DATE = NULL where MAT_NO = @MAT_NO"
            Dim CmdCollect As New SqlCommand(SqlUpdate, sqlconn)
            CmdCollect.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            CmdCollect.ExecuteNonQuery()
            MsgBox("Cancel Completed.")
            ' Closed so that LoadDetail can reopen the shared connection.
            sqlconn.Close()
            Call LoadDetail()
        Catch ex As Exception
            MsgBox(ex.Message)
            sqlconn.Close()
        End Try
    End Sub
End Class
