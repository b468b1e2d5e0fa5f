' Saves one material record from this form to whichever of two stock tables holds it, and colours
' the entry boxes to show which fields an update writes. Check_Table picks the table by counting
' matches of the material number in CS_MOTHER_COIL. SaveData and TextInit both call it while
' holding open the form's shared sqlconn, which each of them opens on entry and closes in Finally.
' The save button's caption acts as the mode flag: "UPDATE" selects a parameterized update, and
' any other caption takes the statement that InsertData returns.
Imports System.Data.SqlClient

Partial Public Class TALTAFEN04
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SaveData()
        Try
            ' Opening here keeps the connection open across Check_Table's query and the later
            ' ExecuteNonQuery.
            sqlconn.Open()
            ' The number is trimmed, so " A1 " is looked up and updated as "A1".
            Dim TbName As String = Check_Table(TbxMAT_NO.Text.Trim)
            Dim sqlupd As String
            If BtnSave.Text = "UPDATE" Then
                If TbName = "CS_MOTHER_COIL" Then
                    ' TbName is always one of Check_Table's two literal names, so the concatenated
                    ' statement targets only those tables; mother coils are keyed by MAT_NO and
                    ' also carry DO_NO, HRB, IN_NO2, MAT_DATE and REWIND_FLAG.
                    sqlupd = "update " & TbName & " set " & _
                       " " & _
                       " MAT_CODE = @MAT_CODE, SIZE = @SIZE, " & _
                       "OD = @OD, ID = @ID" & _
                       ", IN_QTY = @IN_QTY, ST_AREA = @ST_AREA, REMAIN_QTY = @REMAIN_QTY" & _
                       ", REMAIN_WT = @REMAIN_WT, IN_WT = @IN_WT" & _
                       ", P_REMAIN_QTY = @P_REMAIN_QTY, P_REMAIN_WT= @P_REMAIN_WT" & _
                       ", REMARK = @REMARK, DO_NO = @DO_NO, HRB = @HRB, WH_CODE = @WH_CODE, IN_NO2 = @IN_NO2, MAT_DATE = @MAT_DATE" & _
                       ", OUT_DATE = @OUT_DATE, OUT_FLAG = @OUT_FLAG, REWIND_FLAG = @REWIND_FLAG, CONSIGN_FLAG = @CONSIGN_FLAG" & _
                       ",USER_ID = @USER_ID,UPDATE_TIME= GETDATE()" & _
                       " where MAT_NO = @MAT_NO"
                Else
                    ' Finished goods are keyed by PACK_NO, but the key still arrives through
                    ' @MAT_NO, so one parameter list serves both statements.
                    sqlupd = "update " & TbName & " set " & _
                       " " & _
                       " MAT_CODE = @MAT_CODE, SIZE = @SIZE, " & _
                       "OD = @OD, ID = @ID" & _
                       ", IN_QTY = @IN_QTY, ST_AREA = @ST_AREA, REMAIN_QTY = @REMAIN_QTY" & _
                       ", REMAIN_WT = @REMAIN_WT, IN_WT = @IN_WT" & _
                       ", P_REMAIN_QTY = @P_REMAIN_QTY, P_REMAIN_WT= @P_REMAIN_WT" & _
                       ", REMARK = @REMARK, WH_CODE = @WH_CODE, OUT_DATE = @OUT_DATE, OUT_FLAG = @OUT_FLAG" & _
                       ", CONSIGN_FLAG = @CONSIGN_FLAG,USER_ID = @USER_ID,UPDATE_TIME= GETDATE()" & _
                       " where PACK_NO = @MAT_NO"
                End If
            Else
                sqlupd = InsertData()
            End If
            Dim sqlcmd As New SqlCommand(sqlupd, sqlconn)
            ' Parameters are bound only in update mode; the InsertData statement runs with no
            ' parameters added here.
            If BtnSave.Text = "UPDATE" Then
                ' The full set is added for both tables, although the finished-goods statement
                ' doesn't reference @DO_NO, @HRB, @IN_NO2, @MAT_DATE or @REWIND_FLAG.
                sqlcmd.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
                sqlcmd.Parameters.AddWithValue("@SIZE", TbxSize.Text)
                ' IIf yields Object: a blank box becomes DBNull and sets the column to NULL, while
                ' text goes as a string for SQL Server to convert, e.g. "" gives OD = NULL and
                ' "120" gives OD = 120.
                sqlcmd.Parameters.AddWithValue("@OD", IIf(TbxOD.Text <> "", TbxOD.Text, DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@ID", IIf(TbxID.Text <> "", TbxID.Text, DBNull.Value))
                ' No blank check here, so an empty box is sent as an empty string rather than
                ' NULL.
                sqlcmd.Parameters.AddWithValue("@IN_QTY", TbxInQty.Text)
                sqlcmd.Parameters.AddWithValue("@ST_AREA", TbxStArea.Text)
                sqlcmd.Parameters.AddWithValue("@REMAIN_QTY", IIf(TbxRemainQty.Text <> "", TbxRemainQty.Text, DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@REMAIN_WT", IIf(TbxRemainWt.Text <> "", TbxRemainWt.Text, DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@IN_WT", IIf(TbxOrderWt.Text <> "", TbxOrderWt.Text, DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@P_REMAIN_QTY", IIf(TbxPRemainQty.Text <> "", TbxPRemainQty.Text, DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@P_REMAIN_WT", IIf(TbxPRemainWt.Text <> "", TbxPRemainWt.Text, DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@REMARK", TbxRemark.Text)
                sqlcmd.Parameters.AddWithValue("@DO_NO", TbxDONo.Text)
                sqlcmd.Parameters.AddWithValue("@HRB", TbxHRB.Text)
                sqlcmd.Parameters.AddWithValue("@WH_CODE", TbxWHCode.Text)
                sqlcmd.Parameters.AddWithValue("@IN_NO2", TbxInNo2.Text)
                sqlcmd.Parameters.AddWithValue("@MAT_DATE", IIf(TbxMatDate.Text <> "", TbxMatDate.Text, DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@OUT_DATE", IIf(TbxOutDate.Text <> "", TbxOutDate.Text, DBNull.Value))
                ' A checked box stores "*", and an unchecked box clears the flag to NULL.
                sqlcmd.Parameters.AddWithValue("@OUT_FLAG", IIf(ChkOutFlag.Checked = True, "*", DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@REWIND_FLAG", IIf(ChkRewindFlag.Checked = True, "*", DBNull.Value))
                sqlcmd.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(ChkConsignFlag.Checked = True, "*", DBNull.Value))
                ' Appending "" turns a Nothing login into an empty string, so the parameter always
                ' carries a value.
                sqlcmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser & "")
                sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            End If
            sqlcmd.ExecuteNonQuery()

            ' This message appears whenever ExecuteNonQuery returns without throwing, whatever its
            ' row count.
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            ' Failures from Open, Check_Table or the statement all end here and are shown as
            ' message text.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' TextInit marks in OldLace the boxes that an update writes and paints them White otherwise;
    ''' any Stat other than "UPDATE" paints every box White.
    ''' </summary>
    Private Sub TextInit(ByVal Stat As String)
        Try
            ' The connection is opened so that Check_Table's query in the update branch runs on
            ' it.
            sqlconn.Open()
            If Stat = "UPDATE" Then
                TbxOutDate.BackColor = Color.OldLace
                TbxMatCode.BackColor = Color.OldLace
                TbxSize.BackColor = Color.OldLace
                TbxOD.BackColor = Color.OldLace
                TbxID.BackColor = Color.OldLace
                TbxInQty.BackColor = Color.OldLace
                TbxStArea.BackColor = Color.OldLace
                TbxRemainQty.BackColor = Color.OldLace
                TbxRemainWt.BackColor = Color.OldLace
                TbxPRemainQty.BackColor = Color.OldLace
                TbxPRemainWt.BackColor = Color.OldLace
                TbxRemark.BackColor = Color.OldLace
                TbxWHCode.BackColor = Color.OldLace
                ' This uses the same table test as SaveData, and it decides which mother-coil-only
                ' boxes are highlighted.
                If Check_Table(TbxMAT_NO.Text) = "CS_MOTHER_COIL" Then
                    TbxMatSpec.BackColor = Color.OldLace
                    TbxOrderWt.BackColor = Color.OldLace
                    TbxDONo.BackColor = Color.OldLace
                    TbxDODate.BackColor = Color.OldLace
                    TbxHRB.BackColor = Color.OldLace
                    TbxInNo2.BackColor = Color.OldLace
                    TbxMatDate.BackColor = Color.OldLace
                    TbxOutDate.BackColor = Color.OldLace
                Else
                    ' This branch keeps TbxOutDate and TbxOrderWt in OldLace, because the
                    ' finished-goods update also writes OUT_DATE and IN_WT.
                    TbxMatSpec.BackColor = Color.White
                    TbxOrderWt.BackColor = Color.OldLace
                    TbxDONo.BackColor = Color.White
                    TbxDODate.BackColor = Color.White
                    TbxHRB.BackColor = Color.White
                    TbxInNo2.BackColor = Color.White
                    TbxMatDate.BackColor = Color.White
                    TbxOutDate.BackColor = Color.OldLace
                End If
            Else
                TbxMatCode.BackColor = Color.White
                TbxMatSpec.BackColor = Color.White
                TbxSize.BackColor = Color.White
                TbxOD.BackColor = Color.White
                TbxID.BackColor = Color.White
                TbxInQty.BackColor = Color.White
                TbxStArea.BackColor = Color.White
                TbxRemainQty.BackColor = Color.White
                TbxRemainWt.BackColor = Color.White
                TbxOrderWt.BackColor = Color.White
                TbxPRemainQty.BackColor = Color.White
                TbxPRemainWt.BackColor = Color.White
                TbxRemark.BackColor = Color.White
                TbxDONo.BackColor = Color.White
                TbxDODate.BackColor = Color.White
                TbxHRB.BackColor = Color.White
                TbxWHCode.BackColor = Color.White
                TbxInNo2.BackColor = Color.White
                TbxMatDate.BackColor = Color.White
                TbxOutDate.BackColor = Color.White
            End If
        Catch ex As Exception
        Finally

            ' Exceptions are discarded by the empty Catch, so colouring stops at the failing step
            ' and the connection is still closed.
            sqlconn.Close()

        End Try
    End Sub

    ''' <summary>
    ''' Check_Table returns "CS_FINISH_GOODS" when the count is 0 and "CS_MOTHER_COIL" otherwise.
    ''' For example, a number with one CS_MOTHER_COIL row counts 1 and gives mother coil, while a
    ''' number in neither table also counts 0 and gives finished goods.
    ''' </summary>
    Private Function Check_Table(ByVal MatNo) As String
        Dim FG As New SqlDataAdapter("select count(*) from CS_MOTHER_COIL where MAT_NO = @MatNo", sqlconn)
        ' MatNo is untyped, and appending "" makes a Nothing argument an empty string.
        FG.SelectCommand.Parameters.AddWithValue("@MatNo", MatNo & "")
        Dim dsT As New DataSet()
        FG.Fill(dsT, "count")
        Dim TbName As String = ""
        ' count(*) always returns exactly one row, so Rows(0) exists; the comparison with 0 is
        ' late-bound on the Object cell.
        If dsT.Tables("count").Rows(0).Item(0) = 0 Then
            TbName = "CS_FINISH_GOODS"
        Else
            TbName = "CS_MOTHER_COIL"
        End If
        Return TbName
    End Function

End Class
