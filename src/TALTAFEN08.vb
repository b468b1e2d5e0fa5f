Imports System.Data.SqlClient

Partial Public Class TALTAFEN08
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets every detail field and checkbox to empty or unchecked. The pack number box is left as
    ''' it is, so its key survives for the next lookup.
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
    End Sub

    ''' <summary>
    ''' Looks up one finished-goods pack by the number typed in TbxPACK_NO and fills the form from
    ''' the first row returned. If no row matches, the fields keep their current values and a
    ''' message is shown. The shared connection is opened here and closed in Finally, on success and
    ''' on error alike.
    ''' </summary>
    Private Sub LoadDetail()
        Dim SQLcomm As SqlCommand
        Dim objRead As SqlDataReader
        Try
            sqlconn.Open()

            SQLcomm = sqlconn.CreateCommand
            ' Dates come back as text. Style 103 gives dd/mm/yyyy and style 113 gives dd mon yyyy
            ' hh:mi:ss:mmm, so the boxes show them without client-side formatting. The *= join
            ' keeps the pack row even when its MAT_CODE has no CS_MATERIAL match; MAT_SPEC is then
            ' NULL and displays as empty.
            SQLcomm.CommandText = " SELECT FG.PACK_NO  , FG.GRADE" & _
                 ", FG.MAT_NO  , FG.ORDER_NO" & _
                 ", FG.CONTRACT_NO" & _
                 ", CONVERT(VARCHAR(10),FG.DUE_DATE,103) DUE_DATE  " & _
                 ", FG.COIL_NO, FG.IN_MC" & _
                 ", FG.PART_CODE  , FG.CUST_CODE" & _
                 ", FG.SKID_SIZE" & _
                 ", CONVERT(VARCHAR(10),FG.IN_DATE,103) IN_DATE  " & _
                 ", FG.IN_NO" & _
                 ", FG.IN_TYPE, FG.IN_FLAG  , FG.MAT_CODE" & _
                 ", M.MAT_SPEC, FG.SIZE  , FG.OD" & _
                 ", FG.ID  , FG.IN_QTY" & _
                 ", FG.IN_WT, FG.ST_AREA, FG.OLD_ST_AREA" & _
                 ", (SELECT PROCESS_NO FROM CS_CLAIM C WHERE C.OLD_PACK=FG.PACK_NO AND C.CANCEL_FLAG IS NULL) CLAIM_NO   " & _
                 ", FG.OUT_QTY, FG.OUT_WT  , FG.REMAIN_QTY" & _
                 ", FG.REMAIN_WT" & _
                 ", CONVERT(VARCHAR(10),FG.OUT_DATE,103) OUT_DATE  " & _
                 ", FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC  , FG.OUT_TYPE" & _
                 ", FG.CONSIGN_FLAG  , FG.REMARK  , FG.CHGSPEC_FLAG" & _
                 ", FG.SPLIT_FLAG  , FG.NEW_MAT, FG.NEW_SPEC" & _
                 ", FG.NEW_SIZE  , FG.WH_CODE  " & _
                 ", FG.USER_ID" & _
                 ", CONVERT(VARCHAR(30),FG.UPDATE_TIME,113) UPDATE_TIME" & _
                 "  , FG.CANCEL_FLAG  " & _
                 "FROM CS_FINISH_GOODS FG, CS_MATERIAL M  " & _
                 "WHERE FG.PACK_NO = @PACK_NO  " & _
                 "AND FG.MAT_CODE *= M.MAT_CODE "

            ' The key is trimmed before binding, so " P1 " finds the row for "P1". SaveData trims
            ' the same way when writing.
            SQLcomm.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)

            objRead = SQLcomm.ExecuteReader

            If objRead.Read Then
                ' The box is overwritten with the stored PACK_NO, replacing whatever spacing the
                ' user typed.
                TbxPACK_NO.Text = objRead.Item("PACK_NO").ToString
                TbxGrade.Text = objRead.Item("GRADE").ToString
                TbxRootMatNo.Text = objRead.Item("MAT_NO").ToString
                TbxOrderNo.Text = objRead.Item("ORDER_NO").ToString
                TbxContractNo.Text = objRead.Item("CONTRACT_NO").ToString
                TbxDueDate.Text = objRead.Item("DUE_DATE").ToString
                TbxCoilNo.Text = objRead.Item("COIL_NO").ToString
                TbxInMC.Text = objRead.Item("IN_MC").ToString
                TbxPartCode.Text = objRead.Item("PART_CODE").ToString
                TbxCustCode.Text = objRead.Item("CUST_CODE").ToString
                TbxSkidSize.Text = objRead.Item("SKID_SIZE").ToString
                TbxInDate.Text = objRead.Item("IN_DATE").ToString
                TbxInNo.Text = objRead.Item("IN_NO").ToString
                TbxInType.Text = objRead.Item("IN_TYPE").ToString
                ' Flags are stored as "*" for set and anything else, including NULL, for clear.
                ' NULL reads through ToString as "", which gives False.
                ChkInFlag.Checked = IIf(objRead.Item("IN_FLAG").ToString = "*", True, False)
                TbxMatCode.Text = objRead.Item("MAT_CODE").ToString
                TbxMatSpec.Text = objRead.Item("MAT_SPEC").ToString
                TbxSize.Text = objRead.Item("SIZE").ToString
                TbxOD.Text = objRead.Item("OD").ToString
                TbxID.Text = objRead.Item("ID").ToString
                TbxInQty.Text = objRead.Item("IN_QTY").ToString
                TbxInWt.Text = objRead.Item("IN_WT").ToString
                TbxStArea.Text = objRead.Item("ST_AREA").ToString
                TbxOutQty.Text = objRead.Item("OUT_QTY").ToString
                TbxOutWt.Text = objRead.Item("OUT_WT").ToString
                TbxRamainQty.Text = objRead.Item("REMAIN_QTY").ToString
                TbxRemainWt.Text = objRead.Item("REMAIN_WT").ToString
                TbxOutDate.Text = objRead.Item("OUT_DATE").ToString
                TbxOutNo.Text = objRead.Item("OUT_NO").ToString
                ChkOutFlag.Checked = IIf(objRead.Item("OUT_FLAG").ToString = "*", True, False)
                TbxOutMC.Text = objRead.Item("OUT_MC").ToString
                TbxOutType.Text = objRead.Item("OUT_TYPE").ToString
                ChkConsignFlag.Checked = IIf(objRead.Item("CONSIGN_FLAG").ToString = "*", True, False)
                TbxRemark.Text = objRead.Item("REMARK").ToString
                ChkChangeSpec.Checked = IIf(objRead.Item("CHGSPEC_FLAG").ToString = "*", True, False)
                ChkSplitFlag.Checked = IIf(objRead.Item("SPLIT_FLAG").ToString = "*", True, False)
                TbxNewMat.Text = objRead.Item("NEW_MAT").ToString
                TbxNewSpec.Text = objRead.Item("NEW_SPEC").ToString
                TbxNewSize.Text = objRead.Item("NEW_SIZE").ToString
                TbxWhCode.Text = objRead.Item("WH_CODE").ToString
                ' CLAIM_NO comes from a scalar subquery on CS_CLAIM rows that are not cancelled.
                ' If none exists it is NULL and shows empty. If more than one exists, the query
                ' raises an error, which the Catch below reports.
                TbxClaimNo.Text = objRead.Item("CLAIM_NO").ToString
                TbxUserID.Text = objRead.Item("USER_ID").ToString
                TbxUpdateTime.Text = objRead.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(objRead.Item("CANCEL_FLAG").ToString = "*", True, False)

                ' Runs only when a row was found, while the connection is still open.
                genSQL()

            Else
                MessageBox.Show("PACK No Not Found")
            End If

        Catch ex As Exception
            ' Any database or conversion error is shown as a message box rather than thrown. The
            ' form is then left partly filled.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only an exactly empty pack number is rejected. A value of spaces passes here and is trimmed
    ''' to empty when SaveData binds it.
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
    ''' Writes the edited fields back to CS_FINISH_GOODS for the current pack. It then runs the
    ''' statement held in txtsql.Text, and both run in one transaction so they commit or roll back
    ''' together.
    ''' </summary>
    Private Sub SaveData()
        Dim ssql As String
        Dim trans As SqlTransaction = Nothing
        Try
            sqlconn.Open()
            trans = sqlconn.BeginTransaction()
            ' The four checkbox flags are written as the literal '*' or NULL rather than as
            ' parameters, mirroring the "*" test used when loading. UPDATE_TIME takes the server
            ' clock from GETDATE().
            ssql = "update CS_FINISH_GOODS set " & _
              "  MAT_CODE = @MAT_CODE" & _
              ", SIZE = @SIZE" & _
              ", OD = @OD" & _
              ", ID = @ID" & _
              ", IN_QTY = @IN_QTY" & _
              ", ST_AREA = @ST_AREA" & _
              ", REMAIN_QTY = @REMAIN_QTY" & _
              ", REMAIN_WT = @REMAIN_WT" & _
              ", IN_WT = @IN_WT" & _
              ", REMARK = @REMARK" & _
              ", OUT_DATE = @OUT_DATE" & _
              ", OUT_FLAG = " & IIf(ChkOutFlag.Checked = True, "'*'", "NULL") & _
              ", CONSIGN_FLAG = " & IIf(ChkConsignFlag.Checked = True, "'*'", "NULL") & _
              ", OUT_QTY = @OUT_QTY" & _
              ", OUT_WT = @OUT_WT" & _
              ", OUT_NO = @OUT_NO" & _
              ", OUT_MC = @OUT_MC" & _
              ", OUT_TYPE = @OUT_TYPE" & _
              ", CHGSPEC_FLAG = " & IIf(ChkChangeSpec.Checked = True, "'*'", "NULL") & _
              ", SPLIT_FLAG = " & IIf(ChkSplitFlag.Checked = True, "'*'", "NULL") & _
              ", NEW_MAT = @NEW_MAT" & _
              ", NEW_SPEC = @NEW_SPEC" & _
              ", NEW_SIZE = @NEW_SIZE" & _
              ", WH_CODE = @WH_CODE" & _
              ",USER_ID = @USER_ID" & _
                ",UPDATE_TIME= GETDATE()" & _
              " where PACK_NO = @PACK_NO"
            ' Text boxes are bound as strings, and SQL Server converts them to the column types.
            ' Optional numeric and date fields turn an empty box into DBNull, so "" stores NULL
            ' while "12.5" is sent as "12.5". The other fields send "" as an empty string.
            Dim cmdsql As SqlCommand = New SqlCommand(ssql, sqlconn, trans)
            cmdsql.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            cmdsql.Parameters.AddWithValue("@SIZE", TbxSize.Text)
            cmdsql.Parameters.AddWithValue("@OD", IIf(TbxOD.Text <> "", TbxOD.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@ID", IIf(TbxID.Text <> "", TbxID.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@IN_QTY", IIf(TbxInQty.Text <> "", TbxInQty.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@ST_AREA", TbxStArea.Text)
            cmdsql.Parameters.AddWithValue("@REMAIN_QTY", IIf(TbxRamainQty.Text <> "", TbxRamainQty.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@REMAIN_WT", IIf(TbxRemainWt.Text <> "", TbxRemainWt.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@IN_WT", IIf(TbxInWt.Text <> "", TbxInWt.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@REMARK", TbxRemark.Text)
            cmdsql.Parameters.AddWithValue("@OUT_DATE", IIf(TbxOutDate.Text <> "", TbxOutDate.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@OUT_QTY", IIf(TbxOutQty.Text <> "", TbxOutQty.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@OUT_WT", IIf(TbxOutWt.Text <> "", TbxOutWt.Text, DBNull.Value))
            cmdsql.Parameters.AddWithValue("@OUT_NO", TbxOutNo.Text)
            cmdsql.Parameters.AddWithValue("@OUT_MC", TbxOutMC.Text)
            cmdsql.Parameters.AddWithValue("@OUT_TYPE", TbxOutType.Text)
            cmdsql.Parameters.AddWithValue("@NEW_MAT", TbxNewMat.Text)
            cmdsql.Parameters.AddWithValue("@NEW_SPEC", TbxNewSpec.Text)
            cmdsql.Parameters.AddWithValue("@NEW_SIZE", TbxNewSize.Text)
            cmdsql.Parameters.AddWithValue("@WH_CODE", TbxWhCode.Text)
            ' USER_ID records the logged-in user, not the value shown in TbxUserID.
            cmdsql.Parameters.AddWithValue("@USER_ID", LoginUser)
            cmdsql.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)
            ' Each parameter is copied by name and value instead of reusing the objects. An
            ' SqlParameter can belong to only one SqlParameterCollection, and adding the originals
            ' would throw.
            Dim cmdgentxt As SqlCommand = New SqlCommand(txtsql.Text, sqlconn, trans)
            For Each p As SqlParameter In txtsqlParams.Parameters
                cmdgentxt.Parameters.AddWithValue(p.ParameterName, p.Value)
            Next
            ' The pack update runs before the generated statement. If either fails, control jumps
            ' to Catch with the transaction still set, and both are rolled back.
            cmdsql.ExecuteNonQuery()
            cmdgentxt.ExecuteNonQuery()
            trans.Commit()
            ' Clearing trans after Commit stops the Catch from trying to roll back a committed
            ' transaction, for example if the message box call throws.
            trans = Nothing
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            ' trans is still Nothing when Open or BeginTransaction itself failed, so there is
            ' nothing to roll back.
            If trans IsNot Nothing Then
                Try
                    ' A failure during rollback is swallowed, so the user sees the original error
                    ' message instead.
                    trans.Rollback()
                Catch
                End Try
            End If
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends any transaction that was neither committed nor
            ' rolled back.
            sqlconn.Close()
        End Try
    End Sub
End Class
