''' <summary>
''' Lets the user look up a D/O record by number and type, then either record its delivery date or
''' cancel it through stored procedures. Leaving the D/O number box starts the flow: the form is
''' reset, the header row is read, and the items are loaded into DataTable1. The D/O flag then
''' decides which single action is offered. Every step opens and closes the one shared sqlconn,
''' whose connection string is set at load. Save runs ValidatedSave before calling the database, and
''' closing the form turns the main menu entry back on.
''' </summary>
Public Class CSP24
    ''' <summary>
    ''' Resets everything except TbxDONo and RdoType and disables both action buttons, so no stale
    ''' order can be saved or cancelled. Callers that also need the number cleared blank TbxDONo
    ''' themselves.
    ''' </summary>
    Private Sub ClearControl()
        TbxDODate.Text = ""
        TbxContractNo.Text = ""
        TbxOrderNo.Text = ""
        TbxDueDate.Text = ""
        ChkConsigment.Checked = False

        TbxDeliveryDate.Text = ""
        TbxDeliveryDate.Enabled = True

        DataSet1.Clear()

        BtnCancel.Enabled = False
        BtnSave.Enabled = False
    End Sub
    ''' <summary>
    ''' Checks run in order, and the first failure shows a message, focuses the field to correct and
    ''' returns False. Only the delivery date can be typed by the user, because TbxDODate is filled
    ''' by the lookup.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxDONo.Text.Trim = "" Then
            MsgBox("Please Fill [D/O No.] before Save.")
            TbxDONo.Focus()
            Return False
        End If

        If TbxDeliveryDate.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Date] before Save.")
            TbxDeliveryDate.Focus()
            Return False
        End If

        ' Both dates pass through ThDate2DBDate and are then parsed with the en-US culture, so the
        ' converted text must be in a form that culture reads.
        Dim lDoDate As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(TbxDODate.Text.Trim), New System.Globalization.CultureInfo("en-US"))
        Dim lOutDate As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim), New System.Globalization.CultureInfo("en-US"))
        ' The delivery date must be strictly later, so a delivery date equal to the D/O date is
        ' rejected.
        If lOutDate <= lDoDate Then
            MsgBox("Delivery Date Must Newer than D/O Date.")
            TbxDeliveryDate.Focus()
            Return False
        End If

        ' Year and month go as plain integer strings without zero padding, so March is sent as
        ' "3".
        If DateFunction.IsYearMonthLocked(lOutDate.Year.ToString, lOutDate.Month.ToString) Then
            MsgBox("This Delivery Date was Processed, Cannot use.")
            TbxDeliveryDate.Focus()
            Return False
        End If

        ' Example: a D/O dated 28/03 with delivery 02/04 passes the later-than check but fails
        ' here because the months differ.
        If lOutDate.Month <> lDoDate.Month Or lOutDate.Year <> lDoDate.Year Then
            MsgBox("Year and Month in Delivery Date Must be the Same as D/O Date.")
            TbxDeliveryDate.Focus()
            Return False
        End If

        Return True
    End Function
    Private Sub CSP24_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP24.Enabled = True
    End Sub

    Private Sub CSP24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once at load, and every later handler reuses this
        ' connection.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        ClearControl()
    End Sub
    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ' Clearing first removes the previous order's fields and buttons, so a failed lookup
        ' leaves nothing actionable.
        ClearControl()

        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            Exit Sub
        End If

        Dim lDoFlag As String
        Dim passed As Boolean = False
        lDoFlag = ""

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns the dates into dd/mm/yyyy text for the boxes. Rows with CANCEL_FLAG
            ' set are excluded, so a cancelled D/O later reports not found.
            sqlcomm.CommandText = " SELECT D.DO_FLAG, D.DO_NO, CONVERT(VARCHAR,D.DO_DATE,103) DO_DATE " & _
                                  " 	, D.CONTRACT_NO, D.ORDER_NO " & _
                                  " 	, CONVERT(VARCHAR(30),D.DUE_DATE,103) DUE_DATE " & _
                                  " 	, D.CUST_CODE, D.CONSIGN_FLAG " & _
                                  " 	, CONVERT(VARCHAR(30),D.OUT_DATE,103) OUT_DATE " & _
                                  " FROM CS_Internal_DO D " & _
                                  " WHERE D.CANCEL_FLAG IS NULL " & _
                                  "   AND D.DO_TYPE = @DO_TYPE " & _
                                  "   AND D.DO_NO = @DO_NO "
            ' The type comes from the selected radio item's value. Changing the selection clears
            ' the form so the type and number stay matched.
            sqlcomm.Parameters.AddWithValue("@DO_TYPE", RdoType.Properties.Items(RdoType.SelectedIndex).Value.ToString)
            sqlcomm.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)

            Dim dr As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
            If dr.Read Then
                TbxDONo.Text = dr("DO_NO").ToString
                TbxDODate.Text = dr("DO_DATE").ToString
                TbxContractNo.Text = dr("CONTRACT_NO").ToString
                TbxOrderNo.Text = dr("ORDER_NO").ToString
                TbxDueDate.Text = dr("DUE_DATE").ToString
                ' Only the exact value "*" checks the box; any other value, including NULL, leaves
                ' it unchecked.
                ChkConsigment.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                TbxDeliveryDate.Text = dr("OUT_DATE").ToString
                lDoFlag = dr("DO_FLAG").ToString

                passed = True
            Else
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
                ' Exit Sub inside the Try still runs the Finally block, so the connection is
                ' closed and passed stays False.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If passed Then
            Try
                ' No Open call is needed here, because Fill opens a closed connection itself and
                ' closes it again afterward.
                Dim DA As New SqlClient.SqlDataAdapter
                DA.SelectCommand = sqlconn.CreateCommand
                DA.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MC_CODE MC, DI.MAT_CODE, DI.SIZE, DI.DO_QTY QTY, DI.DO_WT WT" & _
                                               " FROM CS_INTERNAL_DO D, CS_INTERNAL_DO_ITEM DI " & _
                                               " WHERE D.DO_NO = DI.DO_NO " & _
                                               "   AND DI.CANCEL_FLAG IS NULL " & _
                                               "   AND DI.DO_NO = @DO_NO " & _
                                               " ORDER BY DI.ITEM "
                DA.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                ' Clearing before Fill stops items from a previous lookup from building up in the
                ' grid's table.
                DataTable1.Clear()
                DA.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' A flag of "*" only offers Cancel. Any other flag value offers Save instead.
            If lDoFlag = "*" Then
                Try
                    sqlconn.Open()
                    Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
                    ' The server clock decides the current month. Example: an OUT_DATE in the
                    ' previous month gives DENY, which leaves both buttons disabled.
                    sqlcomm.CommandText = " SELECT " & _
                                          "    CASE WHEN YEAR(@OUT_DATE) = YEAR(GETDATE()) " & _
                                          "AND MONTH(@OUT_DATE) = MONTH(GETDATE()) THEN 'ALLOW' " & _
                                          "ELSE 'DENY' " & _
                                          "   END CONDITION "
                    sqlcomm.Parameters.AddWithValue("@OUT_DATE", DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim))

                    Dim dr As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
                    If dr.Read Then
                        If dr("CONDITION").ToString = "ALLOW" Then
                            BtnCancel.Enabled = True
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                ' An order without the flag can be saved. Its delivery date box shows any stored
                ' OUT_DATE, which the user may edit.
                BtnSave.Enabled = True
            End If

        End If
    End Sub
    Private Sub RdoType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoType.SelectedIndexChanged
        ' A different type makes the loaded number meaningless, so both the form and the number
        ' are cleared.
        ClearControl()
        TbxDONo.Text = ""
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    ''' <summary>
    ''' Saves the number, converted delivery date, type and LoginUser through CSP24_PROC001. Cancel
    ''' is not enabled afterward, because only the lookup in TbxDONo_Leave decides that.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not ValidatedSave() Then Exit Sub

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CSP24_PROC001]"

            sqlcomm.Parameters.AddWithValue("@p_do_no", TbxDONo.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_out_date", DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_do_type", RdoType.Properties.Items(RdoType.SelectedIndex).Value.ToString)
            sqlcomm.Parameters.AddWithValue("@p_user_id", LoginUser)
            sqlcomm.ExecuteNonQuery()

            MsgBox("Data Save Completed.")
            ' Disabling Save after success stops the same order from being submitted twice in a
            ' row.
            BtnSave.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Any answer other than Yes returns before the database is touched.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CSP24_PROC002]"

            sqlcomm.Parameters.AddWithValue("@p_do_no", TbxDONo.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_out_date", DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_do_type", RdoType.Properties.Items(RdoType.SelectedIndex).Value.ToString)
            sqlcomm.Parameters.AddWithValue("@p_user_id", LoginUser)
            sqlcomm.ExecuteNonQuery()

            MsgBox("Data Cancelled.")

            ' After a successful cancel the whole form is reset and focus returns to the number
            ' box for the next lookup.
            ClearControl()
            TbxDONo.Text = ""
            TbxDONo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
