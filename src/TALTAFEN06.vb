' Maintains finished-goods pack records on one form: it adds a new pack to CS_FINISH_GOODS, shows
' the details of an existing pack, and marks a pack as gone out. Picking a pack in TbxPACK_NO,
' either by leaving the box or through its KeyChange event, clears the fields, loads the row and
' enables cancelling. BtnUpdate inserts a new row under a pack number from the SEQ_PPD_PACKNO
' procedure, plus a matching 'ADD' row in CS_FINISH_GOODS_TEMP. That temp table's STATUS decides
' which packs the lookup offers: adding sets it to 'YES' and cancelling sets it to 'NO'. Every
' database step shares the form-level sqlconn, which each top-level routine opens and closes
' itself, so helpers that only execute commands must run while it is open.
Imports System.Data.SqlClient
Public Class TALTAFEN06

    ''' <summary>
    ''' Resets every detail box and check box to empty or unchecked but leaves TbxPACK_NO alone, so
    ''' callers that load a pack keep the key they are about to query; BtnClear empties the key box
    ''' itself.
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
    ''' Reads the one pack named in TbxPACK_NO and copies its columns into the form. Callers run
    ''' ClearControl first, so when no row matches, the fields simply stay blank; any database error
    ''' is shown in a message box, and the connection is closed in Finally either way.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Dates come back as text: style 103 formats them as dd/mm/yyyy and style 113 as day,
            ' month name, year and time to milliseconds. The *= is the old outer-join syntax, so a
            ' pack whose MAT_CODE has no CS_MATERIAL row is still returned, with MAT_SPEC empty.
            ' CLAIM_NO is a scalar subquery over uncancelled claims for this pack: it is empty
            ' when there is none, and it raises an error, reported by the Catch, when more than
            ' one matches.
            cmd.CommandText = " SELECT FG.PACK_NO " & _
                              " , FG.GRADE, FG.MAT_NO " & _
                              " , FG.ORDER_NO, FG.CONTRACT_NO" & _
                              ", CONVERT(VARCHAR(10),FG.DUE_DATE,103) DUE_DATE " & _
                              " , FG.COIL_NO, FG.IN_MC, FG.PART_CODE " & _
                              " , FG.CUST_CODE, FG.SKID_SIZE" & _
                              ", CONVERT(VARCHAR(10),FG.IN_DATE,103) IN_DATE " & _
                              " , FG.IN_NO, FG.IN_TYPE, FG.IN_FLAG " & _
                              " , FG.MAT_CODE, M.MAT_SPEC, FG.SIZE " & _
                              " , FG.OD, FG.ID  , FG.IN_QTY, FG.IN_WT" & _
                              ", FG.ST_AREA, FG.OLD_ST_AREA" & _
                              ", (SELECT PROCESS_NO FROM CS_CLAIM C WHERE C.OLD_PACK=FG.PACK_NO AND C.CANCEL_FLAG IS NULL) CLAIM_NO  " & _
                              " , FG.OUT_QTY, FG.OUT_WT " & _
                              " , FG.REMAIN_QTY, FG.REMAIN_WT" & _
                              ", CONVERT(VARCHAR(10),FG.OUT_DATE,103) OUT_DATE " & _
                              " , FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC " & _
                              " , FG.OUT_TYPE, FG.CONSIGN_FLAG " & _
                              " , FG.REMARK " & _
                              " , FG.CHGSPEC_FLAG, FG.SPLIT_FLAG " & _
                              " , FG.NEW_MAT, FG.NEW_SPEC, FG.NEW_SIZE " & _
                              " , FG.WH_CODE " & _
                              " , FG.USER_ID, CONVERT(VARCHAR(30),FG.UPDATE_TIME,113) UPDATE_TIME " & _
                              " , FG.CANCEL_FLAG " & _
                              " FROM CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                              " WHERE FG.PACK_NO = @PACK_NO " & _
                              " AND FG.MAT_CODE *= M.MAT_CODE "

            ' Trimming means spaces typed around the key do not prevent a match; the key as stored
            ' is then written back into the box.
            cmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)

            Dim rd As SqlDataReader = cmd.ExecuteReader

            If rd.Read Then
                TbxPACK_NO.Text = rd("PACK_NO").ToString
                TbxGrade.Text = rd("GRADE").ToString
                TbxRootMatNo.Text = rd("MAT_NO").ToString
                TbxOrderNo.Text = rd("ORDER_NO").ToString
                TbxContractNo.Text = rd("CONTRACT_NO").ToString
                TbxDueDate.Text = rd("DUE_DATE").ToString
                TbxCoilNo.Text = rd("COIL_NO").ToString
                TbxInMC.Text = rd("IN_MC").ToString
                TbxPartCode.Text = rd("PART_CODE").ToString
                TbxCustCode.Text = rd("CUST_CODE").ToString
                TbxSkidSize.Text = rd("SKID_SIZE").ToString
                TbxInDate.Text = rd("IN_DATE").ToString
                TbxInNo.Text = rd("IN_NO").ToString
                TbxInType.Text = rd("IN_TYPE").ToString
                ' A flag column counts as set only when it holds exactly "*". NULL reads as an
                ' empty string through ToString, so NULL and any other value leave the box
                ' unchecked; every flag below follows this rule, and InsertData writes the flags
                ' back the same way.
                ChkInFlag.Checked = IIf(rd("IN_FLAG").ToString = "*", True, False)
                TbxMatCode.Text = rd("MAT_CODE").ToString
                TbxMatSpec.Text = rd("MAT_SPEC").ToString
                TbxSize.Text = rd("SIZE").ToString
                TbxOD.Text = rd("OD").ToString
                TbxID.Text = rd("ID").ToString
                TbxInQty.Text = rd("IN_QTY").ToString
                TbxInWt.Text = rd("IN_WT").ToString
                TbxStArea.Text = rd("ST_AREA").ToString
                TbxOutQty.Text = rd("OUT_QTY").ToString
                TbxOutWt.Text = rd("OUT_WT").ToString
                TbxRamainQty.Text = rd("REMAIN_QTY").ToString
                TbxRemainWt.Text = rd("REMAIN_WT").ToString
                TbxOutDate.Text = rd("OUT_DATE").ToString
                TbxOutNo.Text = rd("OUT_NO").ToString
                ChkOutFlag.Checked = IIf(rd("OUT_FLAG").ToString = "*", True, False)
                TbxOutMC.Text = rd("OUT_MC").ToString
                TbxOutType.Text = rd("OUT_TYPE").ToString
                ChkConsignFlag.Checked = IIf(rd("CONSIGN_FLAG").ToString = "*", True, False)
                TbxRemark.Text = rd("REMARK").ToString
                ChkChangeSpec.Checked = IIf(rd("CHGSPEC_FLAG").ToString = "*", True, False)
                ChkSplitFlag.Checked = IIf(rd("SPLIT_FLAG").ToString = "*", True, False)
                TbxNewMat.Text = rd("NEW_MAT").ToString
                TbxNewSpec.Text = rd("NEW_SPEC").ToString
                TbxNewSize.Text = rd("NEW_SIZE").ToString
                TbxWhCode.Text = rd("WH_CODE").ToString
                TbxClaimNo.Text = rd("CLAIM_NO").ToString
                TbxUserID.Text = rd("USER_ID").ToString
                TbxUpdateTime.Text = rd("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(rd("CANCEL_FLAG").ToString = "*", True, False)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fails only when the pack box is exactly empty, since the text is not trimmed; on failure it
    ''' warns the user and puts the focus back on the box.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxPACK_NO.Text = "" Then
            MsgBox("Please Fill [Pack No.] Before Save.")
            TbxPACK_NO.Focus()
            Return False
        End If

        Return True
    End Function

    Private Function GenPACK_NO() As String
        Dim sqlcomm As New SqlCommand("SEQ_PPD_PACKNO", sqlconn)
        sqlcomm.Parameters.AddWithValue("@p_date", Date.Now)
        sqlcomm.Parameters.Add("@out_seq", SqlDbType.VarChar, 20)
        sqlcomm.Parameters("@out_seq").Direction = ParameterDirection.Output
        sqlcomm.CommandType = CommandType.StoredProcedure
        sqlcomm.ExecuteNonQuery()
        Dim res As String = sqlcomm.Parameters("@out_seq").Value.ToString

        Return res
    End Function

    Private Sub InsertData()
        Dim mySQL As String = ""
        Dim SQL_TMP As String = ""
        Try
            sqlconn.Open()
            ' The new number is written into TbxPACK_NO before the SQL is built, because both this
            ' insert and InsertTmp read the key from the box; any key typed there before is
            ' discarded.
            TbxPACK_NO.Text = GenPACK_NO()
            ' The check boxes are spliced in as the literals '*' or NULL instead of parameters,
            ' matching how LoadDetail reads them back; for example, a checked ChkOutFlag puts '*'
            ' into OUT_FLAG and an unchecked one leaves it NULL.
            mySQL = "insert into CS_FINISH_GOODS" & _
                    "(PACK_NO,GRADE,MAT_NO,ORDER_NO,CONTRACT_NO,DUE_DATE,COIL_NO,IN_MC," & _
                    " PART_CODE,CUST_CODE,SKID_SIZE,IN_DATE,IN_NO,IN_TYPE,IN_FLAG,MAT_CODE,SIZE,OD,ID,IN_QTY,IN_WT," & _
                    " ST_AREA,OUT_QTY,OUT_WT,REMAIN_QTY,REMAIN_WT,OUT_DATE,OUT_NO,OUT_FLAG,OUT_MC,OUT_TYPE,CONSIGN_FLAG," & _
                    " REMARK,CHGSPEC_FLAG,SPLIT_FLAG,NEW_MAT,NEW_SPEC,NEW_SIZE,WH_CODE,USER_ID,UPDATE_TIME,CANCEL_FLAG)" & _
                    "values(@PACK_NO,@GRADE," & _
                                "@MAT_NO,@ORDER_NO," & _
                                "@CONTRACT_NO,@DUE_DATE," & _
                                "@COIL_NO,@IN_MC," & _
                                "@PART_CODE,@CUST_CODE," & _
                                "@SKID_SIZE,@IN_DATE," & _
                                "@IN_NO,@IN_TYPE," & _
                                             IIf(ChkInFlag.Checked = True, "'*'", "NULL") & "," & _
                                "@MAT_CODE,@SIZE," & _
                                "@OD,@ID," & _
                                "@IN_QTY,@IN_WT," & _
                                "@ST_AREA,@OUT_QTY," & _
                                "@OUT_WT,@REMAIN_QTY," & _
                                "@REMAIN_WT,@OUT_DATE," & _
                                "@OUT_NO," & IIf(ChkOutFlag.Checked = True, "'*'", "NULL") & "," & _
                                "@OUT_MC,@OUT_TYPE," & _
                                IIf(ChkConsignFlag.Checked = True, "'*'", "NULL") & "," & _
                                "@REMARK," & _
                                IIf(ChkChangeSpec.Checked = True, "'*'", "NULL") & "," & _
                                IIf(ChkSplitFlag.Checked = True, "'*'", "NULL") & "," & _
                                "@NEW_MAT,@NEW_SPEC," & _
                                "@NEW_SIZE,@WH_CODE," & _
                                "@USER_ID,GETDATE()," & _
                                IIf(ChkCancelled.Checked = True, "'*'", "NULL") & ")"


            ' Text fields go in as strings exactly as typed, so an empty text box is stored as an empty
            ' string; an empty date or number box is stored as NULL.
            Dim sqlcomm As New SqlCommand(mySQL, sqlconn)
            sqlcomm.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text)
            sqlcomm.Parameters.AddWithValue("@GRADE", TbxGrade.Text)
            sqlcomm.Parameters.AddWithValue("@MAT_NO", TbxRootMatNo.Text)
            sqlcomm.Parameters.AddWithValue("@ORDER_NO", TbxOrderNo.Text)
            sqlcomm.Parameters.AddWithValue("@CONTRACT_NO", TbxContractNo.Text)
            sqlcomm.Parameters.AddWithValue("@DUE_DATE", IIf(TbxDueDate.Text <> "", TbxDueDate.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@COIL_NO", TbxCoilNo.Text)
            sqlcomm.Parameters.AddWithValue("@IN_MC", TbxInMC.Text)
            sqlcomm.Parameters.AddWithValue("@PART_CODE", TbxPartCode.Text)
            sqlcomm.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text)
            sqlcomm.Parameters.AddWithValue("@SKID_SIZE", TbxSkidSize.Text)
            sqlcomm.Parameters.AddWithValue("@IN_DATE", IIf(TbxInDate.Text <> "", TbxInDate.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@IN_NO", TbxInNo.Text)
            sqlcomm.Parameters.AddWithValue("@IN_TYPE", TbxInType.Text)
            sqlcomm.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            sqlcomm.Parameters.AddWithValue("@SIZE", TbxSize.Text)
            sqlcomm.Parameters.AddWithValue("@OD", IIf(TbxOD.Text <> "", TbxOD.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@ID", IIf(TbxID.Text <> "", TbxID.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@IN_QTY", IIf(TbxInQty.Text <> "", TbxInQty.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@IN_WT", IIf(TbxInWt.Text <> "", TbxInWt.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@ST_AREA", TbxStArea.Text)
            sqlcomm.Parameters.AddWithValue("@OUT_QTY", IIf(TbxOutQty.Text <> "", TbxOutQty.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@OUT_WT", IIf(TbxOutWt.Text <> "", TbxOutWt.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@REMAIN_QTY", IIf(TbxRamainQty.Text <> "", TbxRamainQty.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@REMAIN_WT", IIf(TbxRemainWt.Text <> "", TbxRemainWt.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@OUT_DATE", IIf(TbxOutDate.Text <> "", TbxOutDate.Text, DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@OUT_NO", TbxOutNo.Text)
            sqlcomm.Parameters.AddWithValue("@OUT_MC", TbxOutMC.Text)
            sqlcomm.Parameters.AddWithValue("@OUT_TYPE", TbxOutType.Text)
            sqlcomm.Parameters.AddWithValue("@REMARK", TbxRemark.Text)
            sqlcomm.Parameters.AddWithValue("@NEW_MAT", TbxNewMat.Text)
            sqlcomm.Parameters.AddWithValue("@NEW_SPEC", TbxNewSpec.Text)
            sqlcomm.Parameters.AddWithValue("@NEW_SIZE", TbxNewSize.Text)
            sqlcomm.Parameters.AddWithValue("@WH_CODE", TbxWhCode.Text)
            ' The pack is stamped with the login user and the server time, not the display boxes.
            sqlcomm.Parameters.AddWithValue("@USER_ID", LoginUser)
            sqlcomm.ExecuteNonQuery()

            ' The temp row is a separate command run after the goods row. If it fails, the goods
            ' row stays but has no 'YES' status, so the pack lookup will not offer it, and the
            ' Catch only reports the message.
            InsertTmp()

            MessageBox.Show("Add Data Completed")
            sqlconn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the 'ADD' row whose STATUS 'YES' is what lets the pack lookup set up in TALTAFEN06_Load
    ''' find this pack.
    ''' </summary>
    Private Sub InsertTmp()
        Dim SQL_TMP As String = " insert into CS_FINISH_GOODS_TEMP(PACK_NO,USER_ID,UPDATE_TIME,[ACTION],STATUS) " & _
                                " values (@PACK_NO,@USER_ID,GETDATE() ,'ADD','YES')"

        ' Runs on the connection InsertData already opened and reads the pack number that
        ' GenPACK_NO just placed in TbxPACK_NO.
        Dim sqlcomm As New SqlCommand(SQL_TMP, sqlconn)
        sqlcomm.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text)
        sqlcomm.Parameters.AddWithValue("@USER_ID", LoginUser)
        sqlcomm.ExecuteNonQuery()
    End Sub

    Private Sub TALTAFEN06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's NavAddFG entry back on whenever this form closes, however the
        ' close was triggered.
        MainMenu.NavAddFG.Enabled = True
    End Sub

    Private Sub TALTAFEN06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl, because the lookup control is
        ' handed this same connection.
        sqlconn.ConnectionString = GetSqlConnString()

        ' The lookup source is a derived table of packs that have a temp row with STATUS 'YES'.
        ' Because it is an inner join, a pack with two such temp rows would be listed twice, and a
        ' pack drops out once btnCancel has set all its temp rows to 'NO'.
        TbxPACK_NO.InitControl(sqlconn, "PACK_NO", _
                              "(SELECT fg.PACK_NO FROM CS_FINISH_GOODS fg ,CS_FINISH_GOODS_TEMP ft " & _
                              "where fg.PACK_NO = ft.PACK_NO " & _
                              "and ft.STATUS = 'YES') as tb1")
        ClearControl()
    End Sub

    Private Sub TbxPACK_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPACK_NO.Leave
        ' A blank key is ignored, so passing through an empty box does not wipe the form.
        If TbxPACK_NO.Text.Trim = "" Then Exit Sub
        ClearControl()
        ' Disabling BtnUpdate stops a loaded pack's fields from being saved again as a new pack
        ' under a freshly generated number; only BtnClear turns it back on.
        BtnUpdate.Enabled = False
        btnCancel.Enabled = True
        LoadDetail()
    End Sub

    Private Sub TbxPACK_NO_KeyChange(ByVal key As String) Handles TbxPACK_NO.KeyChange
        ' Repeats the Leave handler's work when the lookup control reports a key change, so both
        ' ways of picking a pack end in the same state.
        If TbxPACK_NO.Text.Trim = "" Then Exit Sub
        ClearControl()
        BtnUpdate.Enabled = False
        btnCancel.Enabled = True
        LoadDetail()
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ' Always adds a new row under a generated pack number and never updates the pack currently
        ' shown.
        InsertData()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' Unlike ClearControl, this also empties the key box and re-enables BtnUpdate, returning
        ' the form to add mode.
        TbxPACK_NO.Text = ""
        BtnUpdate.Enabled = True
        TbxPACK_NO.Focus()
    End Sub

    ''' <summary>
    ''' Marks the shown pack as gone out instead of deleting it. The goods row gets OUT_FLAG '*' and
    ''' the server date as OUT_DATE, and every temp row for the pack gets STATUS 'NO' with the login
    ''' user and time, which removes the pack from the lookup list. CANCEL_FLAG is left unchanged.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Dim sqlcomm As SqlCommand
        Dim SQL_UP_TMP As String

        Dim sqlcomm_TMP As SqlCommand
        Dim SQL_UP As String
        Try
            sqlconn.Open()

            SQL_UP = "update  CS_FINISH_GOODS" & _
                     " set OUT_FLAG = '*',OUT_DATE = getdate()" & _
                     " where PACK_NO = @PACK_NO"

            SQL_UP_TMP = " update CS_FINISH_GOODS_TEMP" & _
                         " set USER_ID = @USER_ID,UPDATE_TIME =getdate()" & _
                         ",STATUS = 'NO' " & _
                         " where PACK_NO = @PACK_NO"

            sqlcomm = New SqlCommand(SQL_UP, sqlconn)
            sqlcomm.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)
            sqlcomm_TMP = New SqlCommand(SQL_UP_TMP, sqlconn)
            sqlcomm_TMP.Parameters.AddWithValue("@USER_ID", LoginUser)
            sqlcomm_TMP.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text)

            ' Nothing checks that a pack is loaded; with an empty box, both updates target an
            ' empty PACK_NO and the success message still appears.
            sqlcomm.ExecuteNonQuery()
            sqlcomm_TMP.ExecuteNonQuery()

            ' The connection is closed before LoadDetail because LoadDetail opens it itself, and
            ' opening a SqlConnection that is already open throws an InvalidOperationException.
            sqlconn.Close()

            ' Reloading shows the new OUT_FLAG and OUT_DATE on the form.
            LoadDetail()

            MessageBox.Show("Cancel Data Completed")
        Catch ex As Exception
            ' On failure the message is shown and the connection closed. If the first update
            ' succeeded and the second failed, the goods row stays marked out while the pack still
            ' appears in the lookup.
            MessageBox.Show(ex.Message)
            sqlconn.Close()
        End Try
    End Sub

End Class
