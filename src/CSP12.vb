' Looks up a delivery order by number and type, shows its header and item lines, and lets the user
' record a delivery date or cancel that recording through two stored procedures. Leaving the D/O
' number box drives the lookup: it clears the form, reads the header, fills DataTable1 with the
' items, then enables either Save or Cancel depending on DO_FLAG. Save validates first and then
' switches the buttons so Cancel becomes available. Every database call shares sqlconn, which is
' opened and closed around each command.
Imports System.Globalization

Public Class CSP12

    ''' <summary>
    ''' Resets every shown field except the D/O number, empties DataSet1 and disables both action
    ''' buttons, so each new lookup starts with neither Save nor Cancel available; callers clear
    ''' TbxDONo themselves when needed.
    ''' </summary>
    Private Sub ClearControl()
        TbxDODate.Text = ""
        TbxContractNo.Text = ""
        TbxOrderNo.Text = ""
        TbxTerm.Text = ""
        TbxDueDate.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxSaleman.Text = ""
        ChkConsigment.Checked = False
        TbxDeliveryDate.Text = ""
        TbxDeliveryDate.Enabled = True
        DataSet1.Clear()
        BtnCancel.Enabled = False
        BtnSave.Enabled = False
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, returning False with focus moved to the
    ''' box to correct.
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

        Dim DoDate As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(TbxDODate.Text.Trim), New CultureInfo("en-US"))
        Dim DeliveryDate As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim), New CultureInfo("en-US"))
        'Check DeliveryDate >= DoDate
        If DeliveryDate < DoDate Then
            MsgBox("Delivery Date Must Newer than D/O Date.")
            TbxDeliveryDate.Focus()
            Return False
        End If
        'Check in Month locked
        If DateFunction.IsYearMonthLocked(DeliveryDate.Year.ToString(), DeliveryDate.Month.ToString()) Then
            MsgBox("This Delivery Date was Processed, Cannot use.")
            TbxDeliveryDate.Focus()
            Return False
        End If
        'Check Year Month Must be the same as D/O Date.
        If DeliveryDate.Month <> DoDate.Month Or DeliveryDate.Year <> DoDate.Year Then
            MsgBox("Year and Month in Delivery Date Must be the Same as D/O Date.")
            TbxDeliveryDate.Focus()
            Return False
        End If
        Return True
    End Function
    Private Sub CSP12_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP12.Enabled = True
    End Sub

    Private Sub CSP12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string is set once, before any lookup can use sqlconn.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        ClearControl()
    End Sub

    Private Sub TbxDONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ' Clearing comes before the empty check, so leaving the box blank also wipes the previous
        ' order.
        ClearControl()
        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            Exit Sub
        End If

        Dim bl_Found As Boolean
        Dim CoinFlag As String
        bl_Found = False
        CoinFlag = ""
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The old-style *= outer join keeps orders whose customer row is missing, and those
            ' customer columns then show as empty text; cancelled orders are excluded and dates
            ' come back as dd/mm/yyyy (style 103).
            sql.CommandText = " SELECT D.DO_FLAG, D.DO_NO, CONVERT(VARCHAR,D.DO_DATE,103) DO_DATE  " & _
                            "	, D.CONTRACT_NO, D.ORDER_NO, C.CREDIT  " & _
                            "	, CONVERT(VARCHAR(30),D.DUE_DATE,103) DUE_DATE  " & _
                            "	, D.CUST_CODE,C.CUST_NAME, C.SALEMAN, D.CONSIGN_FLAG  " & _
                            "	, CONVERT(VARCHAR(30),D.OUT_DATE,103) OUT_DATE " & _
                            " FROM CS_DO D, CS_CUSTOMER C " & _
                            " WHERE D.CUST_CODE *= C.CUST_CODE  " & _
                            "  AND D.CANCEL_FLAG IS NULL  " & _
                            "  AND D.DO_TYPE = @DO_TYPE  " & _
                            "  AND D.DO_NO = @DO_NO "
            sql.Parameters.AddWithValue("@DO_TYPE", RdoType.Properties.Items(RdoType.SelectedIndex).Value.ToString)
            sql.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim rd As SqlClient.SqlDataReader = sql.ExecuteReader
            If rd.Read Then
                TbxDONo.Text = rd("DO_NO").ToString
                TbxDODate.Text = rd("DO_DATE").ToString
                TbxContractNo.Text = rd("CONTRACT_NO").ToString
                TbxOrderNo.Text = rd("ORDER_NO").ToString
                TbxTerm.Text = rd("CREDIT").ToString
                TbxDueDate.Text = rd("DUE_DATE").ToString
                TbxCustCode.Text = rd("CUST_CODE").ToString
                TbxCustName.Text = rd("CUST_NAME").ToString
                TbxSaleman.Text = rd("SALEMAN").ToString
                ' Consignment is ticked only when the flag is exactly "*".
                ChkConsigment.Checked = IIf(rd("CONSIGN_FLAG").ToString = "*", True, False)
                TbxDeliveryDate.Text = rd("OUT_DATE").ToString

                ' DO_FLAG is kept to choose between Save and Cancel once the reader is closed.
                CoinFlag = rd("DO_FLAG").ToString
                bl_Found = True
            Else
                MsgBox("This [D/O No.] not Found.")
                TbxDONo.Focus()
                ' Exit Sub inside Try still runs Finally, so the connection is closed on this path
                ' too.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' bl_Found stays False after an exception as well, so no items are loaded then.
        If bl_Found Then
            Try
                Dim da As New SqlClient.SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandText = " SELECT D.DO_NO, DI.ITEM, DI.PACK_NO, DI.MAT_CODE, DI.SIZE, DI.DO_QTY, DI.DO_WT " & _
                        " FROM CS_DO D, CS_DO_ITEM DI " & _
                        " WHERE D.DO_NO = DI.DO_NO  " & _
                        "  AND DI.CANCEL_FLAG IS NULL  " & _
                        "  AND D.DO_NO = @DO_NO " & _
                        " ORDER BY DI.ITEM "
                ' Uses the number as rewritten from the header row, not the raw typed text.
                da.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                DataTable1.Clear()
                ' The connection is closed here, so the adapter opens and closes it itself; only
                ' uncancelled lines are loaded, ordered by ITEM.
                da.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' A DO_FLAG of "*" can only be cancelled; any other value can only be saved.
            If CoinFlag = "*" Then
                Try
                    sqlconn.Open()
                    Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
                    ' The server compares the stored delivery date with its own current date:
                    ' delivery 15/06 checked on 20/06 of the same year gives ALLOW, while a May
                    ' delivery gives DENY and Cancel stays disabled.
                    sql.CommandText = " SELECT     CASE WHEN YEAR(@OUT_DATE) = YEAR(GETDATE()) AND MONTH(@OUT_DATE) = MONTH(GETDATE()) THEN 'ALLOW' ELSE 'DENY'    END CONDITION "
                    sql.Parameters.AddWithValue("@OUT_DATE", DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim))
                    Dim rd As SqlClient.SqlDataReader = sql.ExecuteReader
                    If rd.Read Then
                        If rd("CONDITION").ToString = "ALLOW" Then
                            BtnCancel.Enabled = True
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                BtnSave.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' A different order type makes the loaded order invalid, so the form and number are reset.
    ''' </summary>
    Private Sub RdoType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoType.SelectedIndexChanged
        ClearControl()
        TbxDONo.Text = ""
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' When validation fails nothing is sent to the database.
        If ValidatedSave() Then
            Try
                sqlconn.Open()
                Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
                sql.CommandType = CommandType.StoredProcedure
                ' The procedure receives the order number, the converted delivery date, the order
                ' type and the logged-in user.
                sql.CommandText = "[CSP12_PROC001]"
                sql.Parameters.AddWithValue("@p_do_no", TbxDONo.Text.Trim)
                sql.Parameters.AddWithValue("@p_out_date", DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim))
                sql.Parameters.AddWithValue("@p_do_type", RdoType.Properties.Items(RdoType.SelectedIndex).Value.ToString)
                sql.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
                sql.ExecuteNonQuery()
                MsgBox("Data Save Completed.")

                ' The form moves straight to the cancellable state without reloading the order.
                BtnSave.Enabled = False
                BtnCancel.Enabled = True
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Only a Yes answer runs the cancellation.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
                sql.CommandType = CommandType.StoredProcedure
                sql.CommandText = "[CSP12_PROC002]"
                sql.Parameters.AddWithValue("@p_do_no", TbxDONo.Text.Trim)
                sql.Parameters.AddWithValue("@p_out_date", DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim))
                sql.Parameters.AddWithValue("@p_do_type", RdoType.Properties.Items(RdoType.SelectedIndex).Value.ToString)
                sql.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
                sql.ExecuteNonQuery()
                MsgBox("Data Cancelled.")

                ' The form is cleared only after the procedure succeeds; on an error the loaded
                ' order stays on screen.
                ClearControl()
                TbxDONo.Text = ""
                TbxDONo.Focus()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
