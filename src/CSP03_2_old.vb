' Windows form for entering and cancelling finished-goods transfers, and it runs every database
' call through the shared sqlconn connection. Loading fills the stock-area list and clears the
' screen. Leaving the process-number box loads an existing transfer and enables Cancel only when
' its stock is untouched. Leave handlers check customer, material, size and warehouse entries
' against master tables and return focus on a miss. Save validates the fields and then calls a
' stored procedure that returns the new process number, while Cancel confirms and calls a delete
' procedure. Each routine opens and closes sqlconn itself, so they can only run one after another,
' never nested.
Imports System.Data.SqlClient

Public Class CSP03_2_old

#Region "| SUBS AREA - CONTROL HELPER |"
    ''' <summary>
    ''' Resets every field except TbxProcessNo.Text, so the Leave handler can still read the number
    ''' it was given after clearing the screen. Save is enabled for a new transfer, and Cancel stays
    ''' disabled until a transfer has been loaded.
    ''' </summary>
    Private Sub ClearControl()
        ' Re-enabled here because SaveData disables the process-number box after a successful
        ' save.
        TbxProcessNo.Enabled = True

        TbxDate.Text = ""
        TbxReferNo.Text = ""
        TbxHeatNo.Text = ""

        TbxNewPacking.Text = ""
        TbxNewQty.Text = ""
        TbxNewWt.Text = ""

        ' Grade starts as "T" rather than blank, so a new transfer sends "T" unless the user
        ' changes it; SaveData sends NULL only for a blank grade.
        CboNewGrade.Text = "T"
        TbxCustCode.Text = ""
        TbxCustName.Text = ""

        TbxMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxMatThick.Text = ""

        TbxSize_Thick.Text = ""
        TbxSize_Width.Text = ""
        TbxSize_Length.Text = ""

        TbxOldCoil.Text = ""
        ChkConsigment.Checked = False

        CboStockArea.Text = ""
        TbxWHCode.Text = ""
        TbxRemark.Text = ""
        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns True only when exactly one finished-goods row received under this process number has
    ''' not been issued (OUT_FLAG and OUT_NO both null) and still holds the full transferred
    ''' quantity and weight. Zero matches or two or more give DENY. A query error is shown and the
    ''' result stays False.
    ''' </summary>
    Private Function CheckIsCancelable() As Boolean
        Dim _result As Boolean = False
        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = " SELECT CASE COUNT(*) WHEN 1 THEN 'ALLOW' ELSE 'DENY' END CONDITION " & _
                              " FROM CS_FINISH_GOODS FG, CS_TRANSFER TF " & _
                              " WHERE FG.IN_NO = TF.PROCESS_NO " & _
                              "    AND TF.PROCESS_NO = @PROCESS_NO " & _
                              "    AND OUT_FLAG IS NULL " & _
                              "    AND OUT_NO IS NULL " & _
                              "    AND FG.REMAIN_QTY = TF.QTY " & _
                              "    AND FG.REMAIN_WT = TF.WT "
            ' Reads the box, so it must be called after TbxProcessNo_Leave has written the loaded
            ' process number there.
            sql.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)
            Dim rd As SqlDataReader = sql.ExecuteReader()
            ' COUNT(*) always yields one row, so Read fails only if the query itself fails.
            If rd.Read Then
                If rd.Item("CONDITION").ToString = "ALLOW" Then
                    _result = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return _result
    End Function

    ''' <summary>
    ''' True when at least one active reference-size row for the material has this thickness. Only
    ''' the existence of a first row matters, and the T, W and L values are not read.
    ''' </summary>
    Private Function IsValidSizeT(ByVal MatCode As String, ByVal Thick As String) As Boolean
        Dim _result As Boolean = False
        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = " select T, W, L from CS_Mat_Ref_Size" & _
                              " where cancel_flag is null" & _
                              " and mat_code = @mat_code" & _
                              " and t = @T"
            sql.Parameters.AddWithValue("@mat_code", MatCode)
            sql.Parameters.AddWithValue("@T", Thick)
            Dim rd As SqlDataReader = sql.ExecuteReader()
            If rd.Read Then
                _result = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return _result
    End Function

    ''' <summary>
    ''' Checks run in screen order and stop at the first failure, with focus moved to that box so
    ''' the user can correct it. Thickness, customer, grade and stock area are not required here.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxDate.Text.Trim = "" Then
            MsgBox("Please Fill Process Date Before Save.")
            TbxDate.Focus()
            Return False
        End If
        If TbxMatCode.Text.Trim = "" Then
            MsgBox("Please Fill Mat Code Before Save.")
            TbxMatCode.Focus()
            Return False
        End If
        ' Val reads only the leading number, so "0.5" passes, "12kg" counts as 12, and "abc" or
        ' "-1" fail.
        If Val(TbxNewQty.Text.Trim) <= 0 Then
            MsgBox("New Qty Must Greater Than 0.")
            TbxNewQty.Focus()
            Return False
        End If
        If Val(TbxNewWt.Text.Trim) <= 0 Then
            MsgBox("New Wt Must Greater Than 0.")
            TbxNewWt.Focus()
            Return False
        End If
        If TbxSize_Width.Text.Trim = "" Then
            MsgBox("Please Fill Size(Width) Before Save.")
            TbxSize_Width.Focus()
            Return False
        End If
        If TbxSize_Length.Text.Trim = "" Then
            MsgBox("Please Fill Size(Length) Before Save.")
            TbxSize_Length.Focus()
            Return False
        End If
        If TbxWHCode.Text.Trim = "" Then
            MsgBox("Please Fill WH Code Before Save.")
            TbxWHCode.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Blank boxes are sent as DBNull so the procedure stores NULL instead of empty text. The
    ''' procedure must return a row containing OUT_PROCESS_NO. If it returns no row, nothing is
    ''' shown and the screen stays editable.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim rd As SqlDataReader
            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = "[CSP03_2_PROC001]"
            ' ValidateSave has already rejected a blank date, so the conversion always receives
            ' text.
            sql.Parameters.AddWithValue("@p_process_date", DateFunction.ThDate2DBDate(TbxDate.Text))
            sql.Parameters.AddWithValue("@p_ref_no", IIf(TbxReferNo.Text.Trim = "", DBNull.Value, TbxReferNo.Text))
            sql.Parameters.AddWithValue("@p_heat_no", IIf(TbxHeatNo.Text.Trim = "", DBNull.Value, TbxHeatNo.Text))
            ' Quantity and weight are already known to be above zero, so the DBNull branch is not
            ' taken for them. They are sent as text, and the conversion to numbers is left to the
            ' server.
            sql.Parameters.AddWithValue("@p_qty", IIf(TbxNewQty.Text.Trim = "", DBNull.Value, TbxNewQty.Text))
            sql.Parameters.AddWithValue("@p_wt", IIf(TbxNewWt.Text.Trim = "", DBNull.Value, TbxNewWt.Text))
            sql.Parameters.AddWithValue("@p_grade", IIf(CboNewGrade.Text.Trim = "", DBNull.Value, CboNewGrade.Text))
            sql.Parameters.AddWithValue("@p_cust_code", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text))
            sql.Parameters.AddWithValue("@p_mat_code", IIf(TbxMatCode.Text.Trim = "", DBNull.Value, TbxMatCode.Text))
            sql.Parameters.AddWithValue("@p_size_T", IIf(TbxSize_Thick.Text.Trim = "", DBNull.Value, TbxSize_Thick.Text))
            sql.Parameters.AddWithValue("@p_size_W", IIf(TbxSize_Width.Text.Trim = "", DBNull.Value, TbxSize_Width.Text))
            sql.Parameters.AddWithValue("@p_size_L", IIf(TbxSize_Length.Text.Trim = "", DBNull.Value, TbxSize_Length.Text))
            sql.Parameters.AddWithValue("@p_coil_no", IIf(TbxOldCoil.Text.Trim = "", DBNull.Value, TbxOldCoil.Text))
            ' A checked box becomes "*" and an unchecked one becomes NULL, matching the '*' test
            ' used when a transfer is loaded.
            sql.Parameters.AddWithValue("@p_consign_flag", IIf(ChkConsigment.Checked = True, "*", DBNull.Value))
            sql.Parameters.AddWithValue("@p_st_area", IIf(CboStockArea.Text.Trim = "", DBNull.Value, CboStockArea.Text))
            sql.Parameters.AddWithValue("@p_wh_code", IIf(TbxWHCode.Text.Trim = "", DBNull.Value, TbxWHCode.Text))
            sql.Parameters.AddWithValue("@p_remark", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text))
            sql.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
            ' ExecuteReader is used instead of ExecuteNonQuery because the procedure returns the
            ' new process number as a row.
            rd = sql.ExecuteReader()
            If rd.Read Then
                ' Showing the new number and locking both the box and Save stops the same screen
                ' from being saved a second time. Clear unlocks it.
                TbxProcessNo.Text = rd.Item("OUT_PROCESS_NO").ToString
                TbxProcessNo.Enabled = False
                BtnSave.Enabled = False
                MsgBox("Save Data Completed.")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The success message appears whenever the procedure raises no exception, whatever it actually
    ''' changed. BtnCancel_Click clears the screen afterwards even if an error was shown.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = "[CSP03_2_PROC002]"
            sql.Parameters.AddWithValue("@p_process_no", TbxProcessNo.Text.Trim)
            sql.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

            sql.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region


#Region "| EVENT AREA |"


    Private Sub CSP03_2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavCSP03_2.Enabled = True
    End Sub

    Private Sub CSP03_2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once here, before the first query, and every other routine
        ' on the form depends on it.
        sqlconn.ConnectionString = CStr(Configuration.GetSqlConnString())
        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            ' Cancelled areas are left out, and codes come in ST_AREA order. AREA_NAME is selected
            ' but only the code is added to the list.
            sql.CommandText = " SELECT ST_AREA, AREA_NAME FROM CS_STOCK_AREA WHERE CANCEL_FLAG IS NULL ORDER BY ST_AREA "

            Dim rd As SqlDataReader = sql.ExecuteReader()
            While rd.Read
                CboStockArea.Properties.Items.Add(rd.Item("ST_AREA").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs after the area list is filled so the form starts ready for a new transfer with Cancel disabled.
        ClearControl()
    End Sub

    ''' <summary>
    ''' A blank entry clears both code and name without a lookup. A match replaces the typed code
    ''' with the stored one. A miss clears the name, keeps the typed code and returns focus so it
    ''' must be corrected.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            TbxCustName.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = "SELECT CUST_CODE, CUST_NAME " & _
                              "FROM CS_CUSTOMER " & _
                              "WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE"
            sql.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text)

            Dim rd As SqlDataReader = sql.ExecuteReader()

            If rd.Read() Then
                TbxCustCode.Text = rd.Item("CUST_CODE").ToString
                TbxCustName.Text = rd.Item("CUST_NAME").ToString
            Else
                TbxCustName.Text = ""
                MsgBox("This Cust Code Not Found.")
                TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Works like the customer check but fills the material spec and thickness. Width and length
    ''' checks depend on this code.
    ''' </summary>
    Private Sub TbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMatCode.Leave
        If TbxMatCode.Text.Trim = "" Then
            TbxMatCode.Text = ""
            TbxMatSpec.Text = ""
            TbxMatThick.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = "SELECT MAT_CODE, MAT_SPEC, MAT_THICK " & _
                              "FROM CS_MATERIAL " & _
                              "WHERE CANCEL_FLAG IS NULL AND MAT_CODE = @MAT_CODE"
            sql.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)

            Dim rd As SqlDataReader = sql.ExecuteReader()

            If rd.Read() Then
                TbxMatCode.Text = rd.Item("MAT_CODE").ToString
                TbxMatSpec.Text = rd.Item("MAT_SPEC").ToString
                TbxMatThick.Text = rd.Item("MAT_THICK").ToString
            Else
                TbxMatSpec.Text = ""
                TbxMatThick.Text = ""
                MsgBox("This Mat Code Not Found.")
                TbxMatCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Skipped when no material is entered, because valid widths are defined per material. The
    ''' width only has to match some active reference-size row for the material, so it is checked
    ''' without regard to thickness or length.
    ''' </summary>
    Private Sub TbxSize_Width_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSize_Width.Leave
        If TbxMatCode.Text.Trim = "" Then
            Exit Sub
        End If
        If TbxSize_Width.Text.Trim = "" Then
            TbxSize_Width.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = " SELECT T, W, L FROM CS_MAT_REF_SIZE" & _
                              " WHERE CANCEL_FLAG IS NULL" & _
                              " AND MAT_CODE = @MAT_CODE" & _
                              " AND W = @W"
            sql.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            sql.Parameters.AddWithValue("@W", TbxSize_Width.Text.Trim)

            Dim rd As SqlDataReader = sql.ExecuteReader()

            If rd.Read() Then
                ' On a match the box is rewritten with the stored width value.
                TbxSize_Width.Text = rd.Item("W").ToString
            Else
                MsgBox("This Size(Width) not Found.")
                TbxSize_Width.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the width check but compares L. A length is accepted if any active size row for the
    ''' material has it, whatever its width.
    ''' </summary>
    Private Sub TbxSize_Length_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSize_Length.Leave
        If TbxMatCode.Text.Trim = "" Then
            Exit Sub
        End If

        If TbxSize_Length.Text.Trim = "" Then
            TbxSize_Length.Text = ""
            Exit Sub
        End If
        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = " SELECT T, W, L FROM CS_MAT_REF_SIZE" & _
                              " WHERE CANCEL_FLAG IS NULL" & _
                              " AND MAT_CODE = @MAT_CODE" & _
                              " AND L = @L"
            sql.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            sql.Parameters.AddWithValue("@L", TbxSize_Length.Text.Trim)

            Dim rd As SqlDataReader = sql.ExecuteReader()

            If rd.Read() Then
                TbxSize_Length.Text = rd.Item("L").ToString
            Else
                MsgBox("This Size(Lenght) not Found.")
                TbxSize_Length.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' A blank code exits without a message, and ValidateSave catches the missing warehouse code at
    ''' save time.
    ''' </summary>
    Private Sub TbxWHCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWHCode.Leave
        If TbxWHCode.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandText = " SELECT WH_CODE FROM CS_WAREHOUSE_CODE" & _
                              " WHERE CANCEL_FLAG IS NULL" & _
                              " AND WH_CODE = @WH_CODE "
            sql.Parameters.AddWithValue("@WH_CODE", TbxWHCode.Text)

            Dim rd As SqlDataReader = sql.ExecuteReader()

            If rd.Read Then
                TbxWHCode.Text = rd.Item("WH_CODE").ToString
            Else
                MsgBox("This WH Code Not Found.")
                TbxWHCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs ClearControl first so no field from a previously loaded transfer remains. The process
    ''' number survives because ClearControl does not touch it.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ClearControl()
        If TbxProcessNo.Text.Trim = "" Then
            Exit Sub
        End If

        Dim _result As Boolean = False
        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            ' The old-style *= outer joins keep the transfer even when its customer or material
            ' row is missing, and the name, spec and thickness then come back empty. The join to
            ' finished goods is inner, so a transfer without a received row reports "not found".
            ' Only process type 5 and uncancelled transfers qualify, and the date is formatted as
            ' dd/mm/yyyy (style 103).
            sql.CommandText = " SELECT TF.PROCESS_NO " & _
                              " , CONVERT(VARCHAR(20),TF.PROCESS_DATE,103) PROCESS_DATE " & _
                              " , TF.REF_NO, TF.HEAT_NO " & _
                              " , FG.PACK_NO PACK, TF.QTY QTY, TF.WT WT " & _
                              " , TF.GRADE GRADE, TF.CUST_CODE, C.CUST_NAME " & _
                              " , TF.MAT_CODE, M.MAT_SPEC, M.MAT_THICK, TF.SIZE, FG.T, FG.W, FG.L " & _
                              " , TF.COIL_NO, TF.CONSIGN_FLAG " & _
                              " , FG.ST_AREA, FG.WH_CODE " & _
                              " , TF.REMARK " & _
                              " FROM CS_CUSTOMER C, CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                              " , CS_TRANSFER TF " & _
                              " WHERE TF.CUST_CODE *= C.CUST_CODE " & _
                              "   AND TF.PROCESS_NO = FG.IN_NO " & _
                              "   AND TF.MAT_CODE *= M.MAT_CODE " & _
                              "   AND TF.PROCESS_TYPE = 5 " & _
                              "   AND TF.PROCESS_NO = @PROCESS_NO " & _
                              "   AND (TF.CANCEL_FLAG IS NULL OR TF.CANCEL_FLAG <> '*') "
            sql.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)

            Dim rd As SqlDataReader = sql.ExecuteReader()
            ' If several finished-goods rows match, only the first fills the screen.
            ' CheckIsCancelable would then return DENY because its count exceeds one.
            If rd.Read Then
                TbxProcessNo.Text = rd.Item("PROCESS_NO").ToString
                TbxDate.Text = rd.Item("PROCESS_DATE").ToString
                TbxReferNo.Text = rd.Item("REF_NO").ToString
                TbxHeatNo.Text = rd.Item("HEAT_NO").ToString

                TbxNewPacking.Text = rd.Item("PACK").ToString
                TbxNewQty.Text = rd.Item("QTY").ToString
                TbxNewWt.Text = rd.Item("WT").ToString

                CboNewGrade.Text = rd.Item("GRADE").ToString
                TbxCustCode.Text = rd.Item("CUST_CODE").ToString
                TbxCustName.Text = rd.Item("CUST_NAME").ToString

                TbxMatCode.Text = rd.Item("MAT_CODE").ToString
                TbxMatSpec.Text = rd.Item("MAT_SPEC").ToString
                TbxMatThick.Text = rd.Item("MAT_THICK").ToString
                ' Sizes come from the finished-goods row, not from the transfer's SIZE column,
                ' which is selected but not used.
                TbxSize_Thick.Text = rd.Item("T").ToString
                TbxSize_Width.Text = rd.Item("W").ToString
                TbxSize_Length.Text = rd.Item("L").ToString

                TbxOldCoil.Text = rd.Item("COIL_NO").ToString
                ' The box is ticked only for an exact "*", so NULL or any other flag leaves it
                ' clear.
                ChkConsigment.Checked = CBool(IIf(rd.Item("CONSIGN_FLAG").ToString = "*", True, False))

                CboStockArea.Text = rd.Item("ST_AREA").ToString
                TbxWHCode.Text = rd.Item("WH_CODE").ToString
                TbxRemark.Text = rd.Item("REMARK").ToString

                ' A loaded transfer is not saved again, because the save procedure always creates a new one.
                BtnSave.Enabled = False
                _result = True
            Else
                MsgBox("This Process No. Not Found.")
                TbxProcessNo.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Checked after the Finally has closed sqlconn, because CheckIsCancelable opens the same
        ' connection. Calling it inside the Try would try to open an already open connection,
        ' which raises an error.
        If _result = True Then
            If CheckIsCancelable() = True Then
                BtnCancel.Enabled = True
            End If
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' ClearControl leaves the process number in place, so it is emptied here as well to start
        ' a fresh transfer.
        ClearControl()
        TbxProcessNo.Text = ""
        TbxProcessNo.Focus()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' SaveData runs only when every required field passes validation.
        If ValidateSave() = True Then
            SaveData()
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Dim _result As DialogResult
        _result = MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        ' Answering No leaves the screen and the data unchanged. On Yes the screen is cleared
        ' after DeleteData even when the delete failed and showed an error.
        If _result = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ClearControl()
            TbxProcessNo.Text = ""
            TbxProcessNo.Focus()
        End If
    End Sub

#End Region

End Class
