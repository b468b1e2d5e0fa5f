' Shows and edits one CS_MOTHER_COIL row, looked up by the material number typed into TbxMAT_NO.
' On load, the form gives the shared sqlconn its connection string, sets up the key box, clears
' every control and turns both buttons off. Leaving the key box, or changing its key, clears the
' controls again, picks ADD or UPDATE mode through TextInit, and then calls LoadDetail. LoadDetail
' fills the controls from a single parameterized query. The update button validates, calls
' SaveData and reloads the row, and closing the form turns MainMenu.NavAdjMat back on.
Imports System.Data.SqlClient

Partial Public Class TALTAFEN07
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on every close, whatever the close reason, so the menu entry is turned back on in each
    ''' case.
    ''' </summary>
    Private Sub TALTAFEN07_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavAdjMat.Enabled = True
    End Sub

    ''' <summary>
    ''' LoadDetail runs only after SaveData returns, so the controls show what the database holds
    ''' after the save rather than what was typed.
    ''' </summary>
    Private Sub btnUpDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpDate.Click
        If ValidateSave() = True Then
            SaveData()
            LoadDetail()
        End If
    End Sub

    Private Sub TALTAFEN07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before InitControl receives sqlconn and before any
        ' LoadDetail call opens it.
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())
        TbxMAT_NO.InitControl(sqlconn, "MAT_NO", "CS_MOTHER_COIL")
        ' The form starts blank with both buttons off; the key handlers below are what turn them
        ' on.
        ClearControl()
        btnCancel.Enabled = False
        btnUpDate.Enabled = False
    End Sub

    ''' <summary>
    ''' Does the same steps as the KeyChange handler, so leaving the box and changing the key give
    ''' the same result.
    ''' </summary>
    Private Sub TbxMAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_NO.Leave
        Call ClearControl()
        ' An empty or whitespace-only key means ADD mode with no buttons. Any other key turns the
        ' buttons on and tries a load, and LoadDetail switches back to ADD if no row matches.
        If TbxMAT_NO.Text.Trim = "" Then
            btnCancel.Enabled = False
            btnUpDate.Enabled = False
            Call TextInit("ADD")
        Else
            btnCancel.Enabled = True
            btnUpDate.Enabled = True
            Call TextInit("UPDATE")
            Call LoadDetail()
        End If
    End Sub

    Private Sub TbxMAT_NO_KeyChange(ByVal key As String) Handles TbxMAT_NO.KeyChange
        Call ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then
            btnCancel.Enabled = False
            btnUpDate.Enabled = False
            Call TextInit("ADD")
        Else
            btnCancel.Enabled = True
            btnUpDate.Enabled = True
            Call TextInit("UPDATE")
            Call LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Resets each display control so no value from an earlier record stays visible when the next
    ''' lookup finds nothing. The key box itself is left untouched.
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
    End Sub

    ''' <summary>
    ''' Opens the shared connection, reads at most one matching row into the controls and closes the
    ''' connection in Finally on every path. This means each call leaves sqlconn closed for the next
    ''' caller.
    ''' </summary>
    Private Sub LoadDetail()
        Dim reader As SqlDataReader
        Dim cmd As SqlCommand
        Dim sql As String

        Try
            sqlconn.Open()
            cmd = sqlconn.CreateCommand

            ' The *= joins are outer joins, so the coil row still comes back when it has no
            ' matching material or import type. CONVERT style 103 gives dd/mm/yyyy text, and style
            ' 113 gives dd mon yyyy hh:mi:ss:mmm. STR(IMPORT_TYPE,1) gives one character, so a
            ' type of 2 shows as "2 - " followed by its description. DO_DATE is taken from CS_DO
            ' when the first character of DO_NO equals the DO_DONO symbol, from CS_INTERNAL_DO
            ' when it equals the IDO_DONO symbol, and is NULL otherwise.
            sql = " SELECT MC.MAT_NO, MC.LAST_ITEM " & _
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
            cmd.CommandText = sql
            ' The trimmed key is sent as a parameter, so quotes in it cannot change the SQL text.
            cmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)

            reader = cmd.ExecuteReader

            ' Only the first returned row is used.
            If reader.Read Then
                ' Replaces the typed key with the value as stored in the table.
                TbxMAT_NO.Text = reader("MAT_NO").ToString
                TbxLastItem.Text = reader("LAST_ITEM").ToString
                ' A flag column counts as checked only when it holds "*". Any other value is
                ' unchecked, and so is NULL, because DBNull.ToString gives an empty string.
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
                TbxImportType.Text = reader("IMPORT_TYPE").ToString
                ChkOutFlag.Checked = IIf(reader("OUT_FLAG").ToString = "*", True, False)
                TbxOutDate.Text = reader("OUT_DATE").ToString
                TbxMatSpec.Text = reader("MAT_SPEC").ToString
                TbxMatCode.Text = reader("MAT_CODE").ToString
                TbxSize.Text = reader("SIZE").ToString
                TbxOD.Text = reader("OD").ToString
                TbxID.Text = reader("ID").ToString
                TbxInQty.Text = reader("IN_QTY").ToString
                ' The order weight box shows the IN_WT column.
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

                ' genSQL and UPDATE mode apply only after a row is found.
                Call genSQL()
                Call TextInit("UPDATE")
            Else
                ' When no row is found, the controls stay as the caller's ClearControl left them
                ' and the form goes to ADD mode.
                Call TextInit("ADD")
                MessageBox.Show("Mat No Not Found")
            End If
        Catch ex As Exception
            ' Errors from opening, querying or reading are shown to the user and not rethrown; the
            ' Finally block still closes the connection.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns False and moves focus to the key box when the key text is empty, which stops
    ''' btnUpDate_Click before SaveData runs. Otherwise it returns True.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If Me.TbxMAT_NO.Text = "" Then
            MsgBox("Please Fill [MC Code] Before Save.")
            TbxMAT_NO.Focus()
            ValidateSave = False
        Else
            ValidateSave = True
        End If
    End Function
End Class
