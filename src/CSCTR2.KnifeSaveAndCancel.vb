' Saves knife settings and cancels cutting results through SQL Server stored procedures, both
' driven by button clicks on this form. The save handler sends every row of DTKnifeSetting to one
' procedure inside a single transaction, then adjusts which tabs the user can reach. The cancel
' handler first checks the scrap-sold flags and the month lock, asks for confirmation, then makes
' one procedure call and clears the form. Both handlers open the shared sqlconn and close it in
' Finally.
Imports System.Data.SqlClient

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    Private Sub btnKnifeSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKnifeSave.Click
        ' When ValidatedKnifeSave returns False, the handler stops before the connection is
        ' opened.
        If ValidatedKnifeSave() = False Then
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlTrans As SqlTransaction
            ' The transaction lets all the row inserts below succeed or fail as one unit.
            sqlTrans = sqlconn.BeginTransaction()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqlTrans
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSCTR2_KNIFE_SAVE]"

            sqlcmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text)

            ' These parameters are created once without values and then refilled for each row, so
            ' the same command is reused across the loop.
            sqlcmd.Parameters.Add("@p_THICK", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_WIDTH", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_KNIFE_SIZE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_SIZE_PLUS", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_SIZE_MINUS", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_CLEARANCE_CENTER", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_CLEARANCE_SIDE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_FINGER", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_PROCESS", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_KNIFE_SET", SqlDbType.VarChar)
            sqlcmd.Parameters.AddWithValue("@p_KNIFE_USER_ID", Configuration.LoginUser)

            sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' Each row makes one procedure call under the transaction. If any row throws, Commit
            ' is skipped and the exception message is shown. An empty table still commits and
            ' still reports success.
            For Each rows As DataRow In DTKnifeSetting.Rows
                sqlcmd.Parameters("@p_THICK").Value = rows("THICK")
                sqlcmd.Parameters("@p_WIDTH").Value = rows("WIDTH")
                sqlcmd.Parameters("@p_KNIFE_SIZE").Value = rows("KNIFE_SIZE")
                sqlcmd.Parameters("@p_SIZE_PLUS").Value = rows("SIZE_PLUS")
                sqlcmd.Parameters("@p_SIZE_MINUS").Value = rows("SIZE_MINUS")
                sqlcmd.Parameters("@p_CLEARANCE_CENTER").Value = rows("CLEARANCE_CENTER")
                sqlcmd.Parameters("@p_CLEARANCE_SIDE").Value = rows("CLEARANCE_SIDE")
                sqlcmd.Parameters("@p_FINGER").Value = rows("FINGER")
                sqlcmd.Parameters("@p_PROCESS").Value = rows("PROCESS")
                sqlcmd.Parameters("@p_KNIFE_SET").Value = rows("KNIFE_SET")
                sqlcmd.ExecuteNonQuery()
            Next
            sqlTrans.Commit()

            MsgBox("Knife Setting Data Save Completed.")
            ' Turning off the save button after a successful commit stops the same settings from
            ' being saved again.
            BtnSave.Enabled = False
            ' For inspection customers, a CUT job type shows tab 8 and hides tab 7, and any other
            ' type does the reverse. Tab 9 is enabled in both cases.
            If IsInspectionCustomer = True Then
                If TbxJobType.Text.ToUpper = "CUT" Then
                    XtraTabPage7.PageVisible = False
                    XtraTabPage8.PageVisible = True

                    XtraTabPage8.PageEnabled = True
                    XtraTabPage9.PageEnabled = True
                Else
                    XtraTabPage7.PageVisible = True
                    XtraTabPage7.PageEnabled = True

                    XtraTabPage8.PageVisible = False
                    XtraTabPage9.PageEnabled = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed whether the save succeeded or failed.
            sqlconn.Close()
        End Try
    End Sub
    Private Sub BtnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' The cancel is blocked when either the scrap flag or the top-end flag is checked.
        If ChkScarpOutFlag.Checked = True Or CheckTopOutFlag.Checked = True Then
            MsgBox("Cannot Cancel, Scrap was already sold.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Dim yy As String
        ' The text is read as dd/MM/yyyy by position: yy comes from characters 7–10 and mm from
        ' characters 4–5. Val removes leading zeros, so "03" becomes "3".
        yy = Val(Mid(Me.TbxActualCutDate.Text, 7, 4)).ToString
        Dim mm As String

        mm = Val(Mid(Me.TbxActualCutDate.Text, 4, 2)).ToString

        ' A locked month for the cut date stops the cancel before any database work is done.
        If DateFunction.IsYearMonthLocked(yy, mm) = True Then
            MsgBox("ไม่สามารถแก้ไขข้อมูลได้ เนื่องจากเดือนนี้ถูกล๊อคแล้ว")
            Exit Sub
        End If
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then


            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                ' No transaction is used here because the cancel is a single procedure call.
                sqlcmd.CommandType = CommandType.StoredProcedure
                sqlcmd.CommandText = "[CS_CUTTING_RESULT_CANCEL]"


                sqlcmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_SCRAP_NO", Me.TbxScrap.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_SCRAP_RETURN_NO", Me.TbxScrapReturnNo.Text.Trim)

                sqlcmd.Parameters.AddWithValue("@p_JOB_NO", Me.CboJobNo.Text.Trim)

                sqlcmd.Parameters.AddWithValue("@p_PALLETE_NO", Me.TbxPalleteNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@p_USE_QTY", Me.TbxUseQty.Text.Trim)
                ' The two values that GetSummaryField returns, TOTAL_WT from DataTable1 and WT
                ' from DataTable_Defect, are added together and sent as the material weight.
                sqlcmd.Parameters.AddWithValue("@p_MAT_USE_WT", GetSummaryField(DataTable1, "TOTAL_WT") + GetSummaryField(DataTable_Defect, "WT"))
                ' A blank weight box is sent as DBNull rather than an empty string. The same rule
                ' applies to the top-end weight.
                sqlcmd.Parameters.AddWithValue("@p_SCRAP_KG", IIf(Me.TbxScrapKGs.Text.Trim = "", DBNull.Value, Me.TbxScrapKGs.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@p_TOPEND_KG", IIf(Me.TbxTopEndKG.Text.Trim = "", DBNull.Value, Me.TbxTopEndKG.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@p_TOPEND_NO", Me.TbxTop.Text.Trim)

                sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

                sqlcmd.ExecuteNonQuery()
                MsgBox("Data Cancelled.")
                ' After the cancel, the form is reset and the job list is emptied, so the user has
                ' to enter a new order sheet number.
                ClearControl()

                ClearControlCheckMC()

                Me.TbxOrderSheetNo.Text = ""
                Me.CboJobNo.Text = ""
                Me.CboJobNo.Properties.Items.Clear()
                Me.TbxOrderSheetNo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
