''' <summary>
''' A Windows Forms screen that looks up one finished-goods pack by its pack number, shows the
''' stored record, and lets the user mark the pack as taken out (Delete) or clear that mark
''' (Cancel). Leaving the pack-number box, or its KeyChange event, clears every field and then
''' reloads through LoadDetail. The Delete and Cancel buttons are enabled only after a record has
''' been found. All database work uses the shared connection sqlconn, which each routine opens and
''' closes itself, so InsertTmp must run while the Delete handler still holds it open.
''' </summary>
Public Class TALTAFEN10

#Region "Clear Control"


    ''' <summary>
    ''' Blanks every detail field and checkbox and disables Delete and Cancel, so neither can act on
    ''' a pack whose record is not on screen; the pack-number box is left as typed so a lookup can
    ''' follow.
    ''' </summary>
    Private Sub ClearControl()
        TbxGrade.Text = ""
        TbxRootMatNo.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxDueDate.Text = ""
        TbxCoilNo.Text = ""
        TbxInMC.Text = ""
        TbxPartCode.Text = ""
        TbxCustCode.Text = ""
        TbxSkidSize.Text = ""
        TbxInDate.Text = ""
        TbxInNo.Text = ""
        TbxInType.Text = ""
        ChkInFlag.Checked = False
        TbxMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxSize.Text = ""
        TbxOD.Text = ""
        TbxID.Text = ""
        TbxInQty.Text = ""
        TbxInWt.Text = ""
        TbxStArea.Text = ""
        TbxOutQty.Text = ""
        TbxOutWt.Text = ""
        TbxRamainQty.Text = ""
        TbxRemainWt.Text = ""
        TbxOutDate.Text = ""
        TbxOutNo.Text = ""
        ChkOutFlag.Checked = False
        TbxOutMC.Text = ""
        TbxOutType.Text = ""
        ChkConsignFlag.Checked = False
        TbxRemark.Text = ""
        ChkChangeSpec.Checked = False
        ChkSplitFlag.Checked = False
        TbxNewMat.Text = ""
        TbxNewSpec.Text = ""
        TbxNewSize.Text = ""
        TbxWhCode.Text = ""
        TbxClaimNo.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
        BtnDELETE.Enabled = False
        btnCancel.Enabled = False
    End Sub


#End Region

#Region "Load Detail"
    ''' <summary>
    ''' Fills the screen from the record matching the trimmed pack number. It opens sqlconn itself
    ''' and always closes it in Finally, so callers must close the connection before calling it, or
    ''' Open fails and the error is shown in a message box.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Dates come back as text in SQL Server style 103 (dd/mm/yyyy) and the update time in
            ' style 113; the *= outer join keeps packs whose MAT_CODE has no material row, leaving
            ' MAT_SPEC empty. The claim subquery expects at most one non-cancelled claim per old
            ' pack.
            sqlcmd.CommandText = " SELECT FG.PACK_NO  , FG.GRADE, FG.MAT_NO  , FG.ORDER_NO, FG.CONTRACT_NO," & _
                                  " CONVERT(VARCHAR(10),FG.DUE_DATE,103) DUE_DATE  , FG.COIL_NO, FG.IN_MC, FG.PART_CODE  ," & _
                                  " FG.CUST_CODE, FG.SKID_SIZE, CONVERT(VARCHAR(10),FG.IN_DATE,103) IN_DATE  , FG.IN_NO, FG.IN_TYPE, FG.IN_FLAG  ," & _
                                  " FG.MAT_CODE, M.MAT_SPEC, FG.SIZE  , FG.OD, FG.ID  , FG.IN_QTY, FG.IN_WT, FG.ST_AREA, FG.OLD_ST_AREA," & _
                                  " (SELECT PROCESS_NO FROM CS_CLAIM C WHERE C.OLD_PACK=FG.PACK_NO AND C.CANCEL_FLAG IS NULL) CLAIM_NO   ," & _
                                  " FG.OUT_QTY, FG.OUT_WT  , FG.REMAIN_QTY, FG.REMAIN_WT, CONVERT(VARCHAR(10),FG.OUT_DATE,103) OUT_DATE  ," & _
                                  " FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC  , FG.OUT_TYPE, FG.CONSIGN_FLAG  , FG.REMARK  ," & _
                                  " FG.CHGSPEC_FLAG, FG.SPLIT_FLAG  , FG.NEW_MAT, FG.NEW_SPEC, FG.NEW_SIZE  , FG.WH_CODE  ," & _
                                  " FG.USER_ID, CONVERT(VARCHAR(30),FG.UPDATE_TIME,113) UPDATE_TIME  , FG.CANCEL_FLAG " & _
                                  " FROM CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                                  " WHERE FG.PACK_NO = @PACK_NO " & _
                                  " AND FG.MAT_CODE *= M.MAT_CODE "

            sqlcmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)
            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            ' Only the first row is read; when none matches, the fields stay as the caller cleared
            ' them and both buttons stay disabled.
            If dr.Read Then
                ' Replaces the typed text with the stored pack number, so spaces the user typed
                ' around it disappear.
                TbxPACK_NO.Text = dr.Item("PACK_NO").ToString
                TbxGrade.Text = dr.Item("GRADE").ToString
                TbxRootMatNo.Text = dr.Item("MAT_NO").ToString
                TbxOrderNo.Text = dr.Item("ORDER_NO").ToString
                TbxContractNo.Text = dr.Item("CONTRACT_NO").ToString
                TbxDueDate.Text = dr.Item("DUE_DATE").ToString
                TbxCoilNo.Text = dr.Item("COIL_NO").ToString
                TbxInMC.Text = dr.Item("IN_MC").ToString
                TbxPartCode.Text = dr.Item("PART_CODE").ToString
                TbxCustCode.Text = dr.Item("CUST_CODE").ToString
                TbxSkidSize.Text = dr.Item("SKID_SIZE").ToString
                TbxInDate.Text = dr.Item("IN_DATE").ToString
                TbxInNo.Text = dr.Item("IN_NO").ToString
                TbxInType.Text = dr.Item("IN_TYPE").ToString
                ' Flag columns hold "*" when set; any other value, including NULL (DBNull.ToString
                ' gives ""), leaves the box unchecked.
                ChkInFlag.Checked = IIf(dr.Item("IN_FLAG").ToString = "*", True, False)
                TbxMatCode.Text = dr.Item("MAT_CODE").ToString
                TbxMatSpec.Text = dr.Item("MAT_SPEC").ToString
                TbxSize.Text = dr.Item("SIZE").ToString
                TbxOD.Text = dr.Item("OD").ToString
                TbxID.Text = dr.Item("ID").ToString
                TbxInQty.Text = dr.Item("IN_QTY").ToString
                TbxInWt.Text = dr.Item("IN_WT").ToString
                TbxStArea.Text = dr.Item("ST_AREA").ToString
                TbxOutQty.Text = dr.Item("OUT_QTY").ToString
                TbxOutWt.Text = dr.Item("OUT_WT").ToString
                TbxRamainQty.Text = dr.Item("REMAIN_QTY").ToString
                TbxRemainWt.Text = dr.Item("REMAIN_WT").ToString
                TbxOutDate.Text = dr.Item("OUT_DATE").ToString
                TbxOutNo.Text = dr.Item("OUT_NO").ToString
                ChkOutFlag.Checked = IIf(dr.Item("OUT_FLAG").ToString = "*", True, False)
                TbxOutMC.Text = dr.Item("OUT_MC").ToString
                TbxOutType.Text = dr.Item("OUT_TYPE").ToString
                ChkConsignFlag.Checked = IIf(dr.Item("CONSIGN_FLAG").ToString = "*", True, False)
                TbxRemark.Text = dr.Item("REMARK").ToString
                ChkChangeSpec.Checked = IIf(dr.Item("CHGSPEC_FLAG").ToString = "*", True, False)
                ChkSplitFlag.Checked = IIf(dr.Item("SPLIT_FLAG").ToString = "*", True, False)
                TbxNewMat.Text = dr.Item("NEW_MAT").ToString
                TbxNewSpec.Text = dr.Item("NEW_SPEC").ToString
                TbxNewSize.Text = dr.Item("NEW_SIZE").ToString
                TbxWhCode.Text = dr.Item("WH_CODE").ToString
                TbxClaimNo.Text = dr.Item("CLAIM_NO").ToString
                TbxUserID.Text = dr.Item("USER_ID").ToString
                TbxUpdateTime.Text = dr.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(dr.Item("CANCEL_FLAG").ToString = "*", True, False)
                ' Buttons unlock only here, after a record was actually found.
                BtnDELETE.Enabled = True
                btnCancel.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Returns False and puts focus back on the pack box when it is empty; no other field is
    ''' checked.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxPACK_NO.Text = "" Then
            MsgBox("Please Fill [Pack No.] Before Save.")
            TbxPACK_NO.Focus()
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Writes an audit row with ACTION 'DELETE' and STATUS 'YES'. The user id and update time come
    ''' from the text boxes, so they are the values loaded before the delete, the time being the
    ''' style-113 string. It neither opens nor closes sqlconn and lets exceptions reach its caller.
    ''' </summary>
    Private Sub InsertTmp()

        Dim sql As String
        sql = " insert into CS_FINISH_GOODS_TEMP(PACK_NO,USER_ID,UPDATE_TIME,[ACTION],STATUS) " & _
              " values (@PACK_NO,@USER_ID,@UPDATE_TIME ,'DELETE','YES')"
        Dim sqlCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, sqlconn)
        sqlCmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text)
        sqlCmd.Parameters.AddWithValue("@USER_ID", TbxUserID.Text)
        sqlCmd.Parameters.AddWithValue("@UPDATE_TIME", TbxUpdateTime.Text)
        sqlCmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Re-enables the main-menu entry tied to this screen when the form closes.
    ''' </summary>
    Private Sub TALTAFEN10_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.NavDelFG.Enabled = True
    End Sub


    Private Sub TALTAFEN10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set before InitControl receives the connection, so the box's
        ' first use has a usable connection.
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())
        TbxPACK_NO.InitControl(sqlconn, "PACK_NO", " CS_FINISH_GOODS ")
        Call ClearControl()
    End Sub

    ''' <summary>
    ''' Marks the pack as out rather than removing the row: OUT_FLAG becomes '*' and OUT_DATE the
    ''' server's current time. If no row matches, no audit row is written; otherwise InsertTmp logs
    ''' the action and the screen reloads, showing the Out flag checked and today's out date.
    ''' </summary>
    Private Sub BtnDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDELETE.Click
        If Not ValidateSave() Then Exit Sub
        Try
            sqlconn.Open()

            Dim str As String
            str = "update  CS_FINISH_GOODS set OUT_FLAG = '*',OUT_DATE = getdate() where PACK_NO = @PACK_NO"
            Dim sqlCmd As New SqlClient.SqlCommand(str, sqlconn)
            sqlCmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)
            ' Zero rows affected means the pack number no longer matches a record, so the handler
            ' closes the connection and stops before logging.
            If sqlCmd.ExecuteNonQuery() = 0 Then
                MsgBox("Pack No. Not Found.")
                sqlconn.Close()
                Exit Sub
            End If
            ' Must run before the Close below, because InsertTmp uses the already-open connection.
            InsertTmp()
            MsgBox("Delete Completed.")
            ' Closed before LoadDetail because LoadDetail opens the connection itself.
            sqlconn.Close()
            LoadDetail()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Closing here lets the next handler open the connection again after a failure.
            sqlconn.Close()
        End Try

    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl leaves the pack box alone, so it is blanked here as well.
        TbxPACK_NO.Text = ""
        TbxPACK_NO.Focus()
    End Sub

    ''' <summary>
    ''' Undoes a Delete by setting OUT_FLAG and OUT_DATE back to NULL. Unlike Delete, it does not
    ''' check how many rows changed and writes no audit row. It relies on the button being enabled
    ''' only after a successful lookup.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            sqlconn.Open()
            Dim str As String
            str = "update  CS_FINISH_GOODS set OUT_FLAG = NULL ,OUT_DATE = NULL where PACK_NO = @PACK_NO"
            Dim sqlCmd As New SqlClient.SqlCommand(str, sqlconn)
            sqlCmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)
            sqlCmd.ExecuteNonQuery()
            MsgBox("Cancel Completed.")
            sqlconn.Close()
            ' Reloads so the Out flag and out date show as cleared.
            LoadDetail()
        Catch ex As Exception
            MsgBox(ex.Message)
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Clearing first means a blank or unmatched pack number leaves an empty screen with both
    ''' buttons disabled.
    ''' </summary>
    Private Sub TbxPACK_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPACK_NO.Leave
        ClearControl()
        If TbxPACK_NO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Takes the same clear-then-load path as leaving the box, so the displayed record follows the
    ''' current pack number.
    ''' </summary>
    Private Sub TbxPACK_NO_KeyChange(ByVal key As String) Handles TbxPACK_NO.KeyChange
        ClearControl()
        If TbxPACK_NO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

End Class
