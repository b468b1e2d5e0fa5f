#Region "Imports"
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting.ExportOptions
Imports DevExpress.XtraPrinting.Control
#End Region

Partial Public Class TALTAFEN07
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Updates the CS_MOTHER_COIL row that has the form's key with the form's values, then runs the
    ''' statement genSQL left in txtsql. Both run in one transaction on sqlconn, so either both
    ''' changes stay or neither does. sqlconn must be closed on entry, because Open is called on it
    ''' here.
    ''' </summary>
    Private Sub SaveData()
        Dim Trans As SqlTransaction = Nothing
        Try
            sqlconn.Open()
            Trans = sqlconn.BeginTransaction()
            ' As in genSQL, the three flags go into the text as '*' or NULL and are fixed when
            ' this string is built. UPDATE_TIME comes from the server clock.
            Dim UpdateSql As String = _
                "update CS_MOTHER_COIL set   MAT_CODE = @MAT_CODE, " & _
                "SIZE = @SIZE, " & _
                "OD = @OD, " & _
                "ID = @ID, " & _
                "IN_QTY = @IN_QTY, " & _
                "ST_AREA = @ST_AREA, " & _
                "REMAIN_QTY = @REMAIN_QTY, " & _
                "REMAIN_WT = @REMAIN_WT, " & _
                "IN_WT = @IN_WT, " & _
                "P_REMAIN_QTY = @P_REMAIN_QTY, " & _
                "P_REMAIN_WT= @P_REMAIN_WT, " & _
                "REMARK = @REMARK, " & _
                "DO_NO = @DO_NO, " & _
                "HRB = @HRB, " & _
                "WH_CODE = @WH_CODE, " & _
                "IN_NO2 = @IN_NO2, " & _
                "MAT_DATE = @MAT_DATE, " & _
                "OUT_DATE = @OUT_DATE, " & _
                "OUT_FLAG = " & IIf(ChkOutFlag.Checked, "'*'", "NULL") & ", " & _
                "REWIND_FLAG = " & IIf(ChkRewindFlag.Checked, "'*'", "NULL") & ", " & _
                "CONSIGN_FLAG = " & IIf(ChkConsignFlag.Checked, "'*'", "NULL") & "," & _
                "USER_ID = @USER_ID," & _
                "UPDATE_TIME= GETDATE()" & _
                " where MAT_NO =@MAT_NO"

            Dim SqlCommand As SqlCommand = New SqlCommand(UpdateSql, sqlconn, Trans)
            SqlCommand.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            SqlCommand.Parameters.AddWithValue("@SIZE", TbxSize.Text)
            SqlCommand.Parameters.AddWithValue("@OD", IIf(TbxOD.Text <> "", CObj(TbxOD.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@ID", IIf(TbxID.Text <> "", CObj(TbxID.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@IN_QTY", IIf(TbxInQty.Text <> "", CObj(TbxInQty.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@ST_AREA", TbxStArea.Text)
            SqlCommand.Parameters.AddWithValue("@REMAIN_QTY", IIf(TbxRemainQty.Text <> "", CObj(TbxRemainQty.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@REMAIN_WT", IIf(TbxRemainWt.Text <> "", CObj(TbxRemainWt.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@IN_WT", IIf(TbxOrderWt.Text <> "", CObj(TbxOrderWt.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@P_REMAIN_QTY", IIf(TbxPRemainQty.Text <> "", CObj(TbxPRemainQty.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@P_REMAIN_WT", IIf(TbxPRemainWt.Text <> "", CObj(TbxPRemainWt.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@REMARK", TbxRemark.Text)
            SqlCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text)
            SqlCommand.Parameters.AddWithValue("@HRB", TbxHRB.Text)
            SqlCommand.Parameters.AddWithValue("@WH_CODE", TbxWHCode.Text)
            SqlCommand.Parameters.AddWithValue("@IN_NO2", TbxInNo2.Text)
            ' MAT_DATE and OUT_DATE are sent as the text shown in the boxes, without the day/month
            ' swap genSQL applies. Blank boxes become NULL.
            SqlCommand.Parameters.AddWithValue("@MAT_DATE", IIf(TbxMatDate.Text <> "", CObj(TbxMatDate.Text), DBNull.Value))
            SqlCommand.Parameters.AddWithValue("@OUT_DATE", IIf(TbxOutDate.Text <> "", CObj(TbxOutDate.Text), DBNull.Value))
            ' If no CS_MOTHER_COIL row has this trimmed key, the update affects zero rows without
            ' raising an error and the transaction carries on.
            SqlCommand.Parameters.AddWithValue("@USER_ID", LoginUser)
            SqlCommand.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            ' An SqlParameter can belong to only one collection. Each value in txtsqlParams is
            ' therefore copied as a new name/value pair instead of moving the parameter itself,
            ' which leaves txtsqlParams intact for a later save. If txtsql is empty, executing
            ' this command throws, and the first update is rolled back with it.
            Dim SqlCommand2 As SqlCommand = New SqlCommand(txtsql.Text, sqlconn, Trans)
            For Each p As SqlParameter In txtsqlParams.Parameters
                SqlCommand2.Parameters.AddWithValue(p.ParameterName, p.Value)
            Next
            ' The main table is updated first and the temp statement second. A failure in the
            ' second undoes the first through the rollback below.
            SqlCommand.ExecuteNonQuery()
            SqlCommand2.ExecuteNonQuery()
            Trans.Commit()
            MsgBox("Save Data Completed.")


        Catch ex As Exception
            ' The rollback has its own empty Try, so a rollback that fails, for example on a
            ' broken connection, does not replace the original error shown next.
            Try
                If Trans IsNot Nothing Then Trans.Rollback()
            Catch
            End Try
            MsgBox(ex.Message)
        Finally
            ' The connection is closed after either commit or rollback. Closing with a transaction
            ' still pending rolls that transaction back.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' With "UPDATE", the fields an update writes are painted OldLace. Any other value, such as
    ''' "ADD", sets them back to White. Only colours change, not ReadOnly or Enabled, and an error
    ''' is shown in a message box.
    ''' </summary>
    Private Sub TextInit(ByVal Stat As String)
        Try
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
                TbxMatSpec.BackColor = Color.OldLace
                TbxOrderWt.BackColor = Color.OldLace
                TbxDONo.BackColor = Color.OldLace
                TbxDODate.BackColor = Color.OldLace
                TbxHRB.BackColor = Color.OldLace
                TbxInNo2.BackColor = Color.OldLace
                TbxMatDate.BackColor = Color.OldLace
                TbxOutDate.BackColor = Color.OldLace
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
            MsgBox(ex.Message)
        End Try
    End Sub


End Class
