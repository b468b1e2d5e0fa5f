' Lets a user enter, view and delete a process record kept in CS_SCRAP together with a linked
' CS_FINISH_GOODS row. An old packing's quantity and weight are looked up, and a new quantity,
' weight, size and location are saved through a stored procedure. Leave handlers on the code
' fields look up each typed value, then either replace it with the stored value or warn and
' refocus. Leaving the process number wipes the form and, when the number is found, loads that
' record with Save off. Save runs ValidateSave and then SaveData; Cancel asks for confirmation and
' then runs DeleteData, and it is enabled only when CheckIsCancelable allows it. Every database
' step opens and closes the one shared sqlconn itself, so these methods must run one after another
' and never while another holds it open.
Imports System.Data.SqlClient
Public Class CSP03_3

    ''' <summary>
    ''' Resets every editable field, enables Save for a new entry and disables Cancel. The process number text and the
    ''' fixed grade "S" are kept.
    ''' </summary>
    Private Sub ClearControl()
        TbxProcessNo.Enabled = True
        TbxDate.Text = ""
        TbxReferNo.Text = ""
        TbxDONo.Text = ""
        TbxDODate.Text = ""
        TbxOldPacking.Text = ""
        TbxOldQty.Text = ""
        TbxOldWt.Text = ""
        TbxNewPacking.Text = ""
        TbxNewQty.Text = ""
        TbxNewWt.Text = ""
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
    ''' Returns True only when the join finds exactly one row. That row is a finished-goods row
    ''' whose IN_NO is this process number, which has not been taken out (OUT_FLAG and OUT_NO both
    ''' null), and whose remaining quantity and weight still equal the CS_SCRAP quantity and weight.
    ''' For example, scrap 10/500 with remaining 10/500 gives ALLOW, while remaining 8/400 gives
    ''' DENY. Zero or several rows also give DENY. Any error shows its message and returns False, so
    ''' Cancel stays disabled.
    ''' </summary>
    Private Function CheckIsCancelable() As Boolean
        Dim retVal As Boolean = False
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand

            sqlcomm.CommandText = " SELECT CASE COUNT(*) WHEN 1 THEN 'ALLOW' ELSE 'DENY' END CONDITION " & _
                                  " FROM CS_FINISH_GOODS FG, CS_SCRAP SC " & _
                                  " WHERE FG.IN_NO = SC.PROCESS_NO " & _
                                  "    AND SC.PROCESS_NO = @PROCESS_NO " & _
                                  "    AND OUT_FLAG IS NULL " & _
                                  "    AND OUT_NO IS NULL " & _
                                  "    AND FG.REMAIN_QTY = SC.QTY " & _
                                  "    AND FG.REMAIN_WT = SC.WT "
            sqlcomm.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)

            Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader()
            If sqlreader.Read Then
                If sqlreader.Item("CONDITION").ToString = "ALLOW" Then
                    retVal = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return retVal
    End Function

    ''' <summary>
    ''' True when CS_Mat_Ref_Size has at least one non-cancelled row for the material whose T equals
    ''' Thick; only the first row matters. Errors show the message and return False. Like the other
    ''' lookups it opens sqlconn itself, so it must not be called while the connection is already
    ''' open.
    ''' </summary>
    Private Function IsValidSizeT(ByVal MatCode As String, ByVal Thick As String) As Boolean
        Dim retVal As Boolean = False
        Try
            sqlconn.Open()


            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select T, W, L from CS_Mat_Ref_Size where cancel_flag is null and mat_code = @mat_code and t = @T"
            sqlcomm.Parameters.AddWithValue("@mat_code", MatCode)
            sqlcomm.Parameters.AddWithValue("@T", Thick)


            Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
            If sqlreader.Read Then
                retVal = True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return retVal
    End Function

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, showing a message and
    ''' focusing that field, so the user fixes one problem at a time. Quantities go through Val,
    ''' which reads the leading number and gives 0 for blank text, so a blank new quantity or weight
    ''' fails the greater-than-zero checks.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        'Process Date
        If TbxDate.Text.Trim = "" Then
            MsgBox("Please Fill Process Date Before Save.")
            TbxDate.Focus()
            Return False
        End If

        'Mat Code
        If TbxMatCode.Text.Trim = "" Then
            MsgBox("Please Fill Mat Code Before Save.")
            TbxMatCode.Focus()
            Return False
        End If

        'New Qty
        If Val(TbxNewQty.Text.Trim) <= 0 Then
            MsgBox("New Qty Must Greater Than 0.")
            TbxNewQty.Focus()
            Return False
        End If
        'New Wt
        If Val(TbxNewWt.Text.Trim) <= 0 Then
            MsgBox("New Wt Must Greater Than 0.")
            TbxNewWt.Focus()
            Return False
        End If

        ' Equal values are allowed. With an old qty of 10, a new qty of 10 passes and a new qty of
        ' 12 is rejected. The weight check below works the same way.
        If Val(TbxNewQty.Text.Trim) > Val(TbxOldQty.Text.Trim) Then
            MsgBox("New Qty Must Less Than or Equal to Old Qty.")
            TbxNewQty.Focus()
            Return False
        End If
        If Val(TbxNewWt.Text.Trim) > Val(TbxOldWt.Text.Trim) Then
            MsgBox("New Wt Must Less Than or Equal to Wt Qty.")
            TbxNewWt.Focus()
            Return False
        End If

        'Size Width
        If TbxSize_Width.Text.Trim = "" Then
            MsgBox("Please Fill Size(Width) Before Save.")
            TbxSize_Width.Focus()
            Return False
        End If
        'Size Length
        If TbxSize_Length.Text.Trim = "" Then
            MsgBox("Please Fill Size(Length) Before Save.")
            TbxSize_Length.Focus()
            Return False
        End If
        'WH Code
        If TbxWHCode.Text.Trim = "" Then
            MsgBox("Please Fill WH Code Before Save.")
            TbxWHCode.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Creates a new record through CSP03_3_PROC001, sending every blank text box as DBNull rather
    ''' than as an empty string. The procedure is expected to return a row holding OUT_PROCESS_NO.
    ''' Only then is the number shown and locked and Save disabled, so further clicks cannot save
    ''' the same entry a second time. If no row comes back, nothing on screen changes and no message
    ''' appears; errors are shown and leave Save enabled.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CSP03_3_PROC001]"
            ' The process date is always converted through DateFunction.ThDate2DBDate, because
            ' ValidateSave has already rejected a blank one. The D/O date below is converted only
            ' when present and is otherwise sent as null.
            sqlcomm.Parameters.AddWithValue("@p_process_date", DateFunction.ThDate2DBDate(TbxDate.Text))
            sqlcomm.Parameters.AddWithValue("@p_ref_no", IIf(TbxReferNo.Text.Trim = "", DBNull.Value, TbxReferNo.Text))
            sqlcomm.Parameters.AddWithValue("@p_do_no", IIf(TbxDONo.Text.Trim = "", DBNull.Value, TbxDONo.Text))
            sqlcomm.Parameters.AddWithValue("@p_do_date", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text)))
            sqlcomm.Parameters.AddWithValue("@p_old_pack", IIf(TbxOldPacking.Text.Trim = "", DBNull.Value, TbxOldPacking.Text))
            sqlcomm.Parameters.AddWithValue("@p_old_qty", IIf(TbxOldQty.Text.Trim = "", DBNull.Value, TbxOldQty.Text))
            sqlcomm.Parameters.AddWithValue("@p_old_wt", IIf(TbxOldWt.Text.Trim = "", DBNull.Value, TbxOldWt.Text))
            sqlcomm.Parameters.AddWithValue("@p_qty", IIf(TbxNewQty.Text.Trim = "", DBNull.Value, TbxNewQty.Text))
            sqlcomm.Parameters.AddWithValue("@p_wt", IIf(TbxNewWt.Text.Trim = "", DBNull.Value, TbxNewWt.Text))
            sqlcomm.Parameters.AddWithValue("@p_grade", IIf(CboNewGrade.Text.Trim = "", DBNull.Value, CboNewGrade.Text))
            sqlcomm.Parameters.AddWithValue("@p_cust_code", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text))
            sqlcomm.Parameters.AddWithValue("@p_mat_code", IIf(TbxMatCode.Text.Trim = "", DBNull.Value, TbxMatCode.Text))
            sqlcomm.Parameters.AddWithValue("@p_size_T", IIf(TbxSize_Thick.Text.Trim = "", DBNull.Value, TbxSize_Thick.Text))
            sqlcomm.Parameters.AddWithValue("@p_size_W", IIf(TbxSize_Width.Text.Trim = "", DBNull.Value, TbxSize_Width.Text))
            sqlcomm.Parameters.AddWithValue("@p_size_L", IIf(TbxSize_Length.Text.Trim = "", DBNull.Value, TbxSize_Length.Text))
            sqlcomm.Parameters.AddWithValue("@p_coil_no", IIf(TbxOldCoil.Text.Trim = "", DBNull.Value, TbxOldCoil.Text))
            ' The consignment flag is stored as "*" or null, the same marker that the lookups
            ' compare against when they tick the box.
            sqlcomm.Parameters.AddWithValue("@p_consign_flag", IIf(ChkConsigment.Checked, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_st_area", IIf(CboStockArea.Text.Trim = "", DBNull.Value, CboStockArea.Text))
            sqlcomm.Parameters.AddWithValue("@p_wh_code", IIf(TbxWHCode.Text.Trim = "", DBNull.Value, TbxWHCode.Text))
            sqlcomm.Parameters.AddWithValue("@p_remark", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text))
            sqlcomm.Parameters.AddWithValue("@p_user_id", LoginUser)

            Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
            If sqlreader.Read Then
                ' OUT_PROCESS_NO is the number the procedure assigned; showing it lets the user
                ' leave and re-enter the field to load the record, and lets Cancel act on it.
                TbxProcessNo.Text = sqlreader.Item("OUT_PROCESS_NO").ToString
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
    ''' Removes the record through CSP03_3_PROC002, keyed by the trimmed process number and the
    ''' logged-in user. It reports success or the error only by message and returns nothing, so the
    ''' caller cannot tell whether the delete worked.
    ''' </summary>
    Private Sub DeleteData()

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CSP03_3_PROC002]"
            sqlcomm.Parameters.AddWithValue("@p_process_no", TbxProcessNo.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_user_id", LoginUser)
            sqlcomm.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Turns the NavCSP03_3 entry on MainMenu back on when this form closes.
    ''' </summary>
    Private Sub CSP03_3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.NavCSP03_3.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string must be set before any handler opens sqlconn, so it is assigned first.
    ''' The stock-area list gets only the ST_AREA codes of non-cancelled areas, in code order;
    ''' AREA_NAME is read but not added. A load error is shown and the form still opens, with an
    ''' empty list.
    ''' </summary>
    Private Sub CSP03_3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT ST_AREA, AREA_NAME FROM CS_STOCK_AREA WHERE CANCEL_FLAG IS NULL ORDER BY ST_AREA "

            Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
            While sqlreader.Read
                CboStockArea.Properties.Items.Add(sqlreader.Item("ST_AREA").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs after loading so Save starts enabled for a new entry and Cancel starts disabled.
        ClearControl()
    End Sub

    ''' <summary>
    ''' A blank code clears both the code and the name. Otherwise the code is looked up among
    ''' non-cancelled customers. On a hit, the code is replaced with the stored value and the name
    ''' is filled. On a miss, the name is cleared, the typed code stays and focus returns to the
    ''' box.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            TbxCustName.Text = ""
        Else
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE"
                sqlcomm.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text)
                Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
                If sqlreader.Read Then
                    TbxCustCode.Text = sqlreader.Item("CUST_CODE").ToString
                    TbxCustName.Text = sqlreader.Item("CUST_NAME").ToString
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
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern as the customer lookup, filling spec and thickness from
    ''' non-cancelled CS_MATERIAL rows. The size Leave handlers rely on the code left here, since
    ''' they skip their checks while it is blank.
    ''' </summary>
    Private Sub TbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMatCode.Leave
        If TbxMatCode.Text.Trim = "" Then
            TbxMatCode.Text = ""
            TbxMatSpec.Text = ""
            TbxMatThick.Text = ""
        Else
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "SELECT MAT_CODE, MAT_SPEC, MAT_THICK FROM CS_MATERIAL WHERE CANCEL_FLAG IS NULL AND MAT_CODE = @MAT_CODE"
                sqlcomm.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)

                Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
                If sqlreader.Read Then
                    TbxMatCode.Text = sqlreader.Item("MAT_CODE").ToString
                    TbxMatSpec.Text = sqlreader.Item("MAT_SPEC").ToString
                    TbxMatThick.Text = sqlreader.Item("MAT_THICK").ToString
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
        End If
    End Sub

    ''' <summary>
    ''' Looks the D/O number up in both CS_DO and CS_INTERNAL_DO, counting only rows with DO_FLAG
    ''' "*" and no cancel flag. UNION ALL keeps both rows when the number exists in each table, and
    ''' only the first row read is used. Style 103 turns the date into dd/mm/yyyy text.
    ''' </summary>
    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            TbxDODate.Text = ""
        Else
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = " SELECT DO_NO, CONVERT(VARCHAR(10),DO_DATE,103) DO_DATE " & _
                                      "  FROM " & _
                                      "    ( " & _
                                      "       SELECT DO.DO_NO, DO.DO_DATE " & _
                                      "      FROM CS_DO DO " & _
                                      "      WHERE DO.DO_NO = @DO_NO" & _
                                      "      AND DO.DO_FLAG = '*' " & _
                                      "      AND DO.CANCEL_FLAG IS NULL " & _
                                      "      UNION ALL " & _
                                      "      SELECT DO.DO_NO, DO.DO_DATE " & _
                                      "      FROM CS_INTERNAL_DO DO " & _
                                      "      WHERE DO.DO_NO = @DO_NO" & _
                                      "      AND DO.DO_FLAG = '*' " & _
                                      "      AND DO.CANCEL_FLAG IS NULL" & _
                                      "    ) A  "

                sqlcomm.Parameters.AddWithValue("@DO_NO", TbxDONo.Text)

                Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
                If sqlreader.Read Then
                    TbxDONo.Text = sqlreader.Item("DO_NO").ToString
                    TbxDODate.Text = sqlreader.Item("DO_DATE").ToString
                Else
                    TbxDODate.Text = ""
                    MsgBox("This D/O No. Not Found.")
                    TbxDONo.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Old quantity and weight are cleared first. That way a blank, refused or unknown packing
    ''' never leaves an earlier packing's figures behind as the limits ValidateSave compares the new
    ''' values against. A D/O number must already be entered, although the packing is not checked
    ''' against it.
    ''' </summary>
    Private Sub TbxOldPacking_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOldPacking.Leave
        TbxOldQty.Text = ""
        TbxOldWt.Text = ""

        If TbxOldPacking.Text.Trim = "" Then
            Exit Sub
        End If

        If TbxDONo.Text = "" Then
            MsgBox("Please Fill D/O No. First.")
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' The *= operators are old-style left outer joins. The finished-goods row is found
            ' even without a matching material or customer, and the missing name, spec and
            ' thickness come back as empty text through ToString.
            sqlcomm.CommandText = " SELECT FG.PACK_NO OLD_PACK, FG.IN_QTY OLD_QTY, FG.IN_WT OLD_WT " & _
                                  "  , FG.CUST_CODE, C.CUST_NAME, FG.MAT_CODE, M.MAT_SPEC, M.MAT_THICK, FG.MAT_NO OLD_COIL, FG.CONSIGN_FLAG " & _
                                  "   FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_CUSTOMER C " & _
                                  "   WHERE FG.MAT_CODE *= M.MAT_CODE " & _
                                  "     AND FG.CUST_CODE *= C.CUST_CODE " & _
                                  "     AND FG.PACK_NO = @PACK_NO "

            sqlcomm.Parameters.AddWithValue("@PACK_NO", TbxOldPacking.Text)

            Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
            If sqlreader.Read Then
                TbxOldPacking.Text = sqlreader.Item("OLD_PACK").ToString
                TbxOldQty.Text = sqlreader.Item("OLD_QTY").ToString
                TbxOldWt.Text = sqlreader.Item("OLD_WT").ToString
                TbxCustCode.Text = sqlreader.Item("CUST_CODE").ToString
                TbxCustName.Text = sqlreader.Item("CUST_NAME").ToString
                TbxMatCode.Text = sqlreader.Item("MAT_CODE").ToString
                TbxMatSpec.Text = sqlreader.Item("MAT_SPEC").ToString
                TbxMatThick.Text = sqlreader.Item("MAT_THICK").ToString
                ' The material thickness is also copied into the size thickness, so the new size
                ' starts with the material's thickness.
                TbxSize_Thick.Text = sqlreader.Item("MAT_THICK").ToString
                TbxOldCoil.Text = sqlreader.Item("OLD_COIL").ToString
                ChkConsigment.Checked = IIf(sqlreader.Item("CONSIGN_FLAG").ToString = "*", True, False)
            Else
                MsgBox("This Packing Not Found.")
                TbxOldPacking.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


    End Sub


    ''' <summary>
    ''' A blank WH code is left as it is. Otherwise the code must exist among non-cancelled
    ''' CS_WAREHOUSE_CODE rows. A hit replaces the text with the stored value; a miss keeps the text
    ''' and refocuses.
    ''' </summary>
    Private Sub TbxWHCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWHCode.Leave
        If TbxWHCode.Text.Trim = "" Then
            'Nothing to do ....
        Else
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = " SELECT WH_CODE FROM CS_WAREHOUSE_CODE WHERE CANCEL_FLAG IS NULL AND WH_CODE = @WH_CODE "
                sqlcomm.Parameters.AddWithValue("@WH_CODE", TbxWHCode.Text)
                Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
                If sqlreader.Read Then
                    TbxWHCode.Text = sqlreader.Item("WH_CODE").ToString
                Else
                    MsgBox("This WH Code Not Found.")
                    TbxWHCode.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Nothing is checked until a material code is present, because reference sizes are listed per
    ''' material. A width passes when any non-cancelled CS_MAT_REF_SIZE row for that material has
    ''' that W, whatever its T and L. Width and length are therefore checked separately, not as one
    ''' combination.
    ''' </summary>
    Private Sub TbxSize_Width_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSize_Width.Leave
        If TbxMatCode.Text.Trim = "" Then
            Exit Sub
        End If

        If TbxSize_Width.Text.Trim = "" Then
            TbxSize_Width.Text = ""
        Else
            Try
                sqlconn.Open()

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand

                sqlcomm.CommandText = " SELECT T, W, L FROM CS_MAT_REF_SIZE WHERE CANCEL_FLAG IS NULL AND MAT_CODE = @MAT_CODE AND W = @W"
                sqlcomm.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
                sqlcomm.Parameters.AddWithValue("@W", TbxSize_Width.Text.Trim)


                Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
                If sqlreader.Read Then
                    TbxSize_Width.Text = sqlreader.Item("W").ToString
                Else
                    MsgBox("This Size(Width) not Found.")
                    TbxSize_Width.Focus()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Works like the width check, but matches column L and puts the stored L back into the box.
    ''' </summary>
    Private Sub TbxSize_Length_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSize_Length.Leave
        If TbxMatCode.Text.Trim = "" Then
            Exit Sub
        End If

        If TbxSize_Length.Text.Trim = "" Then
            TbxSize_Length.Text = ""
        Else
            Try
                sqlconn.Open()

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand

                sqlcomm.CommandText = " SELECT T, W, L FROM CS_MAT_REF_SIZE WHERE CANCEL_FLAG IS NULL AND MAT_CODE = @MAT_CODE AND L = @L"
                sqlcomm.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
                sqlcomm.Parameters.AddWithValue("@L", TbxSize_Length.Text.Trim)


                Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader
                If sqlreader.Read Then
                    TbxSize_Length.Text = sqlreader.Item("L").ToString
                Else
                    MsgBox("This Size(Lenght) not Found.")
                    TbxSize_Length.Focus()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Every time focus leaves the process number, the whole form is wiped, Save is enabled and
    ''' Cancel disabled before the lookup. ClearControl keeps the process number text itself, so the lookup
    ''' still has it.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ClearControl()

        If TbxProcessNo.Text.Trim = "" Then
            Exit Sub
        End If

        Dim FoundFG As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' CS_SCRAP is joined to finished goods through FG.IN_NO as an inner join, so a process
            ' without its finished-goods row reads as not found; customer and material are outer
            ' joins. Only rows of process type 5 that are not cancelled with "*" qualify. New
            ' packing, T, W, L, stock area and WH code come from the finished-goods row, and the
            ' rest from CS_SCRAP.
            sqlcomm.CommandText = " SELECT SC.PROCESS_NO " & _
                                  " , CONVERT(VARCHAR(20),SC.PROCESS_DATE,103) PROCESS_DATE " & _
                                  " , SC.REF_NO, SC.DO_NO, CONVERT(VARCHAR(20),SC.DO_DATE,103) DO_DATE " & _
                                  " , SC.OLD_PACK, SC.OLD_QTY, SC.OLD_WT " & _
                                  " , FG.PACK_NO PACK, SC.QTY QTY, SC.WT WT " & _
                                  " , SC.GRADE GRADE, SC.CUST_CODE, C.CUST_NAME " & _
                                  " , SC.MAT_CODE, M.MAT_SPEC, M.MAT_THICK, SC.SIZE, FG.T, FG.W, FG.L " & _
                                  " , SC.COIL_NO, SC.CONSIGN_FLAG " & _
                                  " , FG.ST_AREA, FG.WH_CODE " & _
                                  " , SC.REMARK " & _
                                  " FROM CS_CUSTOMER C, CS_FINISH_GOODS FG, CS_MATERIAL M " & _
                                  " , CS_SCRAP SC " & _
                                  " WHERE SC.CUST_CODE *= C.CUST_CODE " & _
                                  "   AND SC.PROCESS_NO = FG.IN_NO " & _
                                  "   AND SC.MAT_CODE *= M.MAT_CODE " & _
                                  "   AND SC.PROCESS_TYPE = 5 " & _
                                  "   AND SC.PROCESS_NO = @PROCESS_NO " & _
                                  "   AND (SC.CANCEL_FLAG IS NULL OR SC.CANCEL_FLAG <> '*') "

            sqlcomm.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)
            Dim sqlreader As SqlDataReader = sqlcomm.ExecuteReader

            If sqlreader.Read Then
                ' The stored process number replaces the typed text.
                TbxProcessNo.Text = sqlreader.Item("PROCESS_NO").ToString
                TbxDate.Text = sqlreader.Item("PROCESS_DATE").ToString
                TbxReferNo.Text = sqlreader.Item("REF_NO").ToString
                TbxDONo.Text = sqlreader.Item("DO_NO").ToString
                TbxDODate.Text = sqlreader.Item("DO_DATE").ToString
                TbxOldPacking.Text = sqlreader.Item("OLD_PACK").ToString
                TbxOldQty.Text = sqlreader.Item("OLD_QTY").ToString
                TbxOldWt.Text = sqlreader.Item("OLD_WT").ToString
                TbxNewPacking.Text = sqlreader.Item("PACK").ToString
                TbxNewQty.Text = sqlreader.Item("QTY").ToString
                TbxNewWt.Text = sqlreader.Item("WT").ToString
                CboNewGrade.Text = sqlreader.Item("GRADE").ToString
                TbxCustCode.Text = sqlreader.Item("CUST_CODE").ToString
                TbxCustName.Text = sqlreader.Item("CUST_NAME").ToString
                TbxMatCode.Text = sqlreader.Item("MAT_CODE").ToString
                TbxMatSpec.Text = sqlreader.Item("MAT_SPEC").ToString
                TbxMatThick.Text = sqlreader.Item("MAT_THICK").ToString
                TbxSize_Thick.Text = sqlreader.Item("T").ToString
                TbxSize_Width.Text = sqlreader.Item("W").ToString
                TbxSize_Length.Text = sqlreader.Item("L").ToString
                TbxOldCoil.Text = sqlreader.Item("COIL_NO").ToString
                ChkConsigment.Checked = IIf(sqlreader.Item("CONSIGN_FLAG").ToString = "*", True, False)
                CboStockArea.Text = sqlreader.Item("ST_AREA").ToString
                TbxWHCode.Text = sqlreader.Item("WH_CODE").ToString
                TbxRemark.Text = sqlreader.Item("REMARK").ToString

                ' A loaded record cannot be saved again, since saving always creates a new process
                ' number. ClearControl turns Save back on.
                BtnSave.Enabled = False

                FoundFG = True
            Else
                ' On a miss the form stays cleared, the typed number is kept and focus returns so
                ' the user can correct it.
                MsgBox("This Process No. Not Found.")
                TbxProcessNo.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' CheckIsCancelable opens sqlconn itself, so it runs only after the Finally above has
        ' closed the connection, since SqlConnection.Open throws on an open connection. FoundFG
        ' carries the result out of the Try, so a failed or empty lookup leaves Cancel disabled.
        If FoundFG Then
            If CheckIsCancelable() Then
                BtnCancel.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' ClearControl keeps the process number, so it is blanked here to start a fresh entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxProcessNo.Text = ""
        TbxProcessNo.Focus()
    End Sub

    ''' <summary>
    ''' SaveData runs only after every ValidateSave check passes.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
        End If
    End Sub

    ''' <summary>
    ''' After a Yes, the form is reset whether or not DeleteData succeeded, since DeleteData gives
    ''' no result back. The process number is blanked as well, because ClearControl keeps it.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ClearControl()

            TbxProcessNo.Text = ""
            TbxProcessNo.Focus()
        End If
    End Sub

End Class
