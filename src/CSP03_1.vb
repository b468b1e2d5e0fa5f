' Records a claim against a finished-goods packing: the user picks an old packing under a delivery
' order, enters a new quantity, weight, grade and size, and stored procedure CSP03_1_PROC001 saves
' it and returns a new process number. Typing an existing process number instead loads that claim
' with Save disabled, and enables Cancel only when its finished-goods stock is still intact;
' Cancel runs CSP03_1_PROC002. Every database method shares the one connection sqlconn, opening it
' and closing it in its own Try/Finally, so the calls must not overlap. Load sets the connection
' string and must run before any other method. Leave handlers look codes up in master tables and
' either copy back the stored values or clear dependent fields and return focus.
Imports System.Data.SqlClient

Public Class CSP03_1
    ''' <summary>
    ''' Puts the form into the new-claim state with default values. It re-enables TbxProcessNo,
    ''' which SaveData locks, but keeps its text, because TbxProcessNo_Leave calls this first and
    ''' then looks up the number the user typed.
    ''' </summary>
    Private Sub ClearControl()

        TbxProcessNo.Enabled = True

        TbxDate.Text = DateFunction.THDateNow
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
        ' These defaults are what a new claim starts with. ValidateSave needs a WH code, so the
        ' default meets that check unless the user clears it.
        CboNewGrade.Text = "C"
        CboStockArea.Text = ""
        TbxWHCode.Text = "01CC"
        TbxRemark.Text = ""

        ' Save is on for a new claim. Cancel stays off until a loaded claim passes CheckIsCancelable.
        BtnSave.Enabled = True
        BtnCancel.Enabled = False

    End Sub

    ''' <summary>
    ''' Returns True only when exactly one stock row came out of this claim and that row has not
    ''' moved since it was saved. Any database error shows its message and returns False, so Cancel
    ''' stays off.
    ''' </summary>
    Private Function CheckIsCancelable() As Boolean

        Dim result As Boolean = False

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand

            sqlcmd = sqlconn.CreateCommand
            ' Joins the claim to the finished-goods row whose IN_NO is the process number. The row
            ' must have no OUT_FLAG and no OUT_NO, and its remaining qty and wt must still equal
            ' the claim's new qty and wt. Example: a claim with new qty 10 and a stock row with 10
            ' remaining counts 1 and gives ALLOW. If 2 pieces were issued, 8 remain, the count is
            ' 0 and the result is DENY. Two matching rows also give DENY.
            sqlcmd.CommandText = " SELECT CASE COUNT(*) WHEN 1 THEN 'ALLOW' ELSE 'DENY' END CONDITION  " & _
                                 "FROM CS_FINISH_GOODS FG, CS_CLAIM CM  " & _
                                 "WHERE FG.IN_NO = CM.PROCESS_NO " & _
                                 "    AND CM.PROCESS_NO = @PROCESS_NO " & _
                                 "    AND OUT_FLAG IS NULL " & _
                                 "    AND OUT_NO IS NULL " & _
                                 "    AND FG.REMAIN_QTY = CM.NEW_QTY " & _
                                 "    AND FG.REMAIN_WT = CM.NEW_WT "
            ' The process number comes from the text box, so this must run after
            ' TbxProcessNo_Leave has written back the loaded number.
            sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader()

            If dr.Read Then
                If dr("CONDITION").ToString = "ALLOW" Then
                    result = True
                End If
            End If
        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            sqlconn.Close()

        End Try

        Return result

    End Function

    ''' <summary>
    ''' Returns True when at least one active reference-size row exists for the material with the
    ''' given thickness. No match, or a database error after its message, gives False.
    ''' </summary>
    Private Function IsValidSizeT(ByVal MatCode As String, ByVal Thick As String) As Boolean

        Dim result As Boolean = False
        Try

            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand
            Dim dr As SqlDataReader

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " select T, W, L from CS_Mat_Ref_Size " & _
                                 "where cancel_flag is null " & _
                                 "and mat_code = @mat_code " & _
                                 "and t = @T"

            sqlcmd.Parameters.AddWithValue("@mat_code", MatCode)
            sqlcmd.Parameters.AddWithValue("@T", Thick)

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then
                result = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return result

    End Function

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, focusing the offending
    ''' field so the user can correct it. Only a True result lets BtnSave_Click go on to SaveData.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxDate.Text.Trim = "" Then
            MsgBox("Please Fill Process Date Before Save.")
            TbxDate.Focus()
            Return False
        End If

        If TbxOldPacking.Text.Trim = "" Then
            MsgBox("Please Fill Old Packing Before Save.")
            TbxOldPacking.Focus()
            Return False
        End If

        If TbxMatCode.Text.Trim = "" Then
            MsgBox("Please Fill Mat Code Before Save.")
            TbxMatCode.Focus()
            Return False
        End If


        ' Val reads only the leading numeric part of the text, and text that is not numeric reads
        ' as 0. So "abc" or a blank field fails this greater-than-zero check.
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

        ' New values may equal the old ones but not exceed them. Example: old qty 10 with new qty
        ' 10 passes, but new qty 12 is rejected. A blank old qty reads as 0, so every positive new
        ' qty fails here.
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
    ''' Sends every field to CSP03_1_PROC001, with blank text sent as DBNull. It shows the number
    ''' from the first returned row as the new process number.
    ''' </summary>
    Private Sub SaveData()

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSP03_1_PROC001]"

            ' The process date goes through DateFunction.ThDate2DBDate and is not sent as raw
            ' text. ValidateSave has already made sure the date is filled in.
            sqlcmd.Parameters.AddWithValue("@p_process_date", DateFunction.ThDate2DBDate(TbxDate.Text))
            sqlcmd.Parameters.AddWithValue("@p_ref_no", IIf(TbxReferNo.Text.Trim = "", System.DBNull.Value, TbxReferNo.Text))
            sqlcmd.Parameters.AddWithValue("@p_do_no", IIf(TbxDONo.Text.Trim = "", System.DBNull.Value, TbxDONo.Text))
            sqlcmd.Parameters.AddWithValue("@p_do_date", IIf(TbxDODate.Text.Trim = "", System.DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text)))
            sqlcmd.Parameters.AddWithValue("@p_old_pack", IIf(TbxOldPacking.Text.Trim = "", System.DBNull.Value, TbxOldPacking.Text))
            sqlcmd.Parameters.AddWithValue("@p_old_qty", IIf(TbxOldQty.Text.Trim = "", System.DBNull.Value, TbxOldQty.Text))
            sqlcmd.Parameters.AddWithValue("@p_old_wt", IIf(TbxOldWt.Text.Trim = "", System.DBNull.Value, TbxOldWt.Text))
            sqlcmd.Parameters.AddWithValue("@p_qty", IIf(TbxNewQty.Text.Trim = "", System.DBNull.Value, TbxNewQty.Text))
            sqlcmd.Parameters.AddWithValue("@p_wt", IIf(TbxNewWt.Text.Trim = "", System.DBNull.Value, TbxNewWt.Text))
            sqlcmd.Parameters.AddWithValue("@p_grade", IIf(CboNewGrade.Text.Trim = "", System.DBNull.Value, CboNewGrade.Text))
            sqlcmd.Parameters.AddWithValue("@p_cust_code", IIf(TbxCustCode.Text.Trim = "", System.DBNull.Value, TbxCustCode.Text))
            sqlcmd.Parameters.AddWithValue("@p_mat_code", IIf(TbxMatCode.Text.Trim = "", System.DBNull.Value, TbxMatCode.Text))
            sqlcmd.Parameters.AddWithValue("@p_size_T", IIf(TbxSize_Thick.Text.Trim = "", System.DBNull.Value, TbxSize_Thick.Text))
            sqlcmd.Parameters.AddWithValue("@p_size_W", IIf(TbxSize_Width.Text.Trim = "", System.DBNull.Value, TbxSize_Width.Text))
            sqlcmd.Parameters.AddWithValue("@p_size_L", IIf(TbxSize_Length.Text.Trim = "", System.DBNull.Value, TbxSize_Length.Text))
            sqlcmd.Parameters.AddWithValue("@p_coil_no", IIf(TbxOldCoil.Text.Trim = "", System.DBNull.Value, TbxOldCoil.Text))
            ' Consignment is stored as "*" when checked and as null otherwise. The load handlers
            ' read it back the same way, treating "*" as checked.
            sqlcmd.Parameters.AddWithValue("@p_consign_flag", IIf(ChkConsigment.Checked, "*", System.DBNull.Value))
            sqlcmd.Parameters.AddWithValue("@p_st_area", IIf(CboStockArea.Text.Trim = "", System.DBNull.Value, CboStockArea.Text))
            sqlcmd.Parameters.AddWithValue("@p_wh_code", IIf(TbxWHCode.Text.Trim = "", System.DBNull.Value, TbxWHCode.Text))
            sqlcmd.Parameters.AddWithValue("@p_remark", IIf(TbxRemark.Text.Trim = "", System.DBNull.Value, TbxRemark.Text))
            ' LoginUser identifies who made the change. DeleteData sends it the same way.
            sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)
            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader()

            ' The returned OUT_PROCESS_NO becomes both the process number and the new packing
            ' number. The process box and Save are then locked so the same entry cannot be
            ' submitted twice. Cancel stays off until the claim is loaded again by its process
            ' number.
            If dr.Read Then
                TbxProcessNo.Text = dr("OUT_PROCESS_NO").ToString
                TbxNewPacking.Text = dr("OUT_PROCESS_NO").ToString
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
    ''' Calls CSP03_1_PROC002 with the trimmed process number and user. The completion message
    ''' depends only on the call raising no exception; the number of rows affected is not checked.
    ''' </summary>
    Private Sub DeleteData()

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSP03_1_PROC002]"

            sqlcmd.Parameters.AddWithValue("@p_process_no", TbxProcessNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_user_id", LoginUser)

            sqlcmd.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            sqlconn.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Re-enables this form's entry on MainMenu1 once the form has closed.
    ''' </summary>
    Private Sub CSP03_1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        MainMenu1.NavCSP03_1.Enabled = True

    End Sub

    Private Sub CSP03_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every other database method uses this connection string, so it has to be set before the
        ' first query.
        sqlconn.ConnectionString = GetSqlConnString

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand

            'Adding Stock Location
            sqlcmd = sqlconn.CreateCommand

            ' Lists active stock areas by code. Only the ST_AREA code goes into the combo, so
            ' CboStockArea.Text holds a code that SaveData can pass straight through.
            sqlcmd.CommandText = " SELECT ST_AREA, AREA_NAME FROM CS_STOCK_AREA WHERE CANCEL_FLAG IS NULL ORDER BY ST_AREA "

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader()

            While dr.Read
                CboStockArea.Properties.Items.Add(dr("ST_AREA").ToString)
            End While

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            sqlconn.Close()

        End Try
        ' Runs after the Finally block, so the defaults are applied even if the stock-area query
        ' fails.
        ClearControl()

    End Sub

    ''' <summary>
    ''' Checks the customer code against active customers. A match copies back the stored code and
    ''' name. A miss clears the name, keeps the typed code and returns focus to the box.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave

        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            TbxCustName.Text = ""
            Exit Sub
        End If

        Try

            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE"
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text)

            Dim dr As SqlDataReader

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then

                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxCustName.Text = dr("CUST_NAME").ToString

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
    ''' Works like TbxCustCode_Leave, but for material codes. A match fills in the spec and
    ''' thickness; a miss clears both and returns focus.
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
            Dim sqlcmd As SqlClient.SqlCommand

            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = "SELECT MAT_CODE, MAT_SPEC, MAT_THICK FROM CS_MATERIAL WHERE CANCEL_FLAG IS NULL AND MAT_CODE = @MAT_CODE"

            sqlcmd.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)

            Dim dr As SqlDataReader

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then
                TbxMatCode.Text = dr("MAT_CODE").ToString
                TbxMatSpec.Text = dr("MAT_SPEC").ToString
                TbxMatThick.Text = dr("MAT_THICK").ToString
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

    Private Sub TbxDONo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave

        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            TbxDODate.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' Looks up the number among customer delivery orders (type 1) and internal ones (type
            ' 2), both flagged '*' and not cancelled. Style 103 formats the date as dd/mm/yyyy. If
            ' both tables hold the number, only the first row read is used.
            sqlcmd.CommandText = " SELECT DO_NO, CONVERT(VARCHAR(10),DO_DATE,103) DO_DATE  " & _
                                  " FROM    " & _
                                    " (       " & _
                                        " SELECT DO.DO_NO, DO.DO_DATE      " & _
                                        " FROM CS_DO DO      " & _
                                        " WHERE DO.DO_NO = @DO_NO     " & _
                                        " AND DO.DO_FLAG = '*'      " & _
                                        " AND DO.DO_TYPE = 1      " & _
                                        " AND DO.CANCEL_FLAG IS NULL      " & _
                                        " UNION ALL      " & _
                                        " SELECT DO.DO_NO, DO.DO_DATE      " & _
                                        " FROM CS_INTERNAL_DO DO      " & _
                                        " WHERE DO.DO_NO = @DO_NO     " & _
                                        " AND DO.DO_FLAG = '*'      " & _
                                        " AND DO.DO_TYPE = 2      " & _
                                        " AND DO.CANCEL_FLAG IS NULL    " & _
                                    ") A  "

            sqlcmd.Parameters.AddWithValue("@DO_NO", TbxDONo.Text)

            Dim dr As SqlDataReader

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then

                TbxDONo.Text = dr("DO_NO").ToString
                TbxDODate.Text = dr("DO_DATE").ToString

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

    End Sub

    ''' <summary>
    ''' Clears the old qty and wt first, so values from an earlier packing never survive a failed
    ''' lookup. ValidateSave compares the new figures against these two fields.
    ''' </summary>
    Private Sub TbxOldPacking_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOldPacking.Leave

        TbxOldQty.Text = ""
        TbxOldWt.Text = ""

        If TbxOldPacking.Text.Trim = "" Then
            Exit Sub
        End If

        ' The packing lookup needs only a D/O number in the box; the query itself filters on the
        ' pack number alone.
        If TbxDONo.Text = "" Then
            MsgBox("Please Fill D/O No. First.")
            Exit Sub
        End If
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' The packing's OUT_QTY and OUT_WT become the old qty and wt that the claim must not
            ' exceed. Its thickness T fills both the material thickness and the size thickness.
            sqlcmd.CommandText = " SELECT FG.PACK_NO OLD_PACK, FG.OUT_QTY OLD_QTY, FG.CUST_CODE," & _
                                            "FG.OUT_WT OLD_WT, FG.CONSIGN_FLAG, FG.T, FG.COIL_NO OLD_COIL, FG.MAT_CODE " & _
                                " FROM CS_FINISH_GOODS FG" & _
                                " WHERE PACK_NO = @OLD_PACK "

            sqlcmd.Parameters.AddWithValue("@OLD_PACK", TbxOldPacking.Text)

            Dim dr As SqlDataReader

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then
                TbxOldPacking.Text = dr("OLD_PACK").ToString
                TbxOldQty.Text = dr("OLD_QTY").ToString
                TbxOldWt.Text = dr("OLD_WT").ToString
                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxMatCode.Text = dr("MAT_CODE").ToString
                TbxMatThick.Text = dr("T").ToString

                TbxSize_Thick.Text = dr("T").ToString
                TbxOldCoil.Text = dr("OLD_COIL").ToString

                ChkConsigment.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)

            Else
                ' The old qty and wt stay blank here, so a save cannot pass validation until a
                ' valid packing is entered.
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
    ''' Loads a saved claim by process number for viewing and possible cancellation. ClearControl
    ''' runs first so no field from the previous claim survives a failed lookup.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave

        ClearControl()

        If TbxProcessNo.Text.Trim = "" Then
            Exit Sub
        End If
        Dim ValidProcess As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' Only active claims with PROCESS_TYPE 5 are matched. The claim must join a
            ' finished-goods row through IN_NO, which supplies the new pack number, size, stock
            ' area and WH code. The *= operator is an outer join, so a claim whose customer or
            ' material is missing still loads, with a blank name or spec.
            sqlcmd.CommandText = " SELECT CM.PROCESS_NO" & _
                                   "   , CONVERT(VARCHAR(10),CM.PROCESS_DATE,103) PROCESS_DATE  " & _
                                   "  , CM.REF_NO, CM.DO_NO, CONVERT(VARCHAR(20),CM.DO_DATE,103) DO_DATE  " & _
                                   "  , CM.OLD_PACK, CM.OLD_QTY, CM.OLD_WT  " & _
                                   "  , FG.PACK_NO PACK, CM.NEW_QTY QTY, CM.NEW_WT WT  " & _
                                   "  , CM.NEW_GRADE GRADE, CM.CUST_CODE, C.CUST_NAME  " & _
                                   "  , CM.MAT_CODE, M.MAT_SPEC, M.MAT_THICK, CM.SIZE, FG.T, FG.W, FG.L  " & _
                                   "  , CM.COIL_NO, CM.CONSIGN_FLAG  " & _
                                   "  , FG.ST_AREA, FG.WH_CODE  " & _
                                   "  , CM.REMARK  " & _
                                   "  FROM CS_CUSTOMER C, CS_FINISH_GOODS FG, CS_MATERIAL M  " & _
                                   "  , CS_CLAIM CM  " & _
                                   "  WHERE CM.CUST_CODE *= C.CUST_CODE  " & _
                                   "  AND CM.PROCESS_NO = FG.IN_NO  " & _
                                   "  AND CM.MAT_CODE *= M.MAT_CODE  " & _
                                   "  AND CM.PROCESS_TYPE = 5  " & _
                                   "  AND CM.PROCESS_NO = @PROCESS_NO " & _
                                   "  AND CM.CANCEL_FLAG IS NULL  "

            sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)

            Dim dr As SqlDataReader

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then
                TbxProcessNo.Text = dr("PROCESS_NO").ToString
                TbxDate.Text = dr("PROCESS_DATE").ToString
                TbxReferNo.Text = dr("REF_NO").ToString
                TbxDONo.Text = dr("DO_NO").ToString
                TbxDODate.Text = dr("DO_DATE").ToString
                TbxOldPacking.Text = dr("OLD_PACK").ToString
                TbxOldQty.Text = dr("OLD_QTY").ToString
                TbxOldWt.Text = dr("OLD_WT").ToString
                TbxNewPacking.Text = dr("PACK").ToString
                TbxNewQty.Text = dr("QTY").ToString
                TbxNewWt.Text = dr("WT").ToString
                CboNewGrade.Text = dr("GRADE").ToString
                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxCustName.Text = dr("CUST_NAME").ToString
                TbxMatCode.Text = dr("MAT_CODE").ToString
                TbxMatSpec.Text = dr("MAT_SPEC").ToString
                TbxMatThick.Text = dr("MAT_THICK").ToString
                TbxSize_Thick.Text = dr("T").ToString
                TbxSize_Width.Text = dr("W").ToString
                TbxSize_Length.Text = dr("L").ToString
                TbxOldCoil.Text = dr("COIL_NO").ToString
                ChkConsigment.Checked = IIf(dr("CONSIGN_FLAG").ToString() = "*", True, False)
                CboStockArea.Text = dr("ST_AREA").ToString
                TbxWHCode.Text = dr("WH_CODE").ToString
                TbxRemark.Text = dr("REMARK").ToString

                ' A loaded claim is not saved again, since saving always creates a new process no.
                BtnSave.Enabled = False
                ValidProcess = True

            Else
                MsgBox("This Process No. Not Found.")
                TbxProcessNo.Focus()
            End If

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            sqlconn.Close()

        End Try

        ' The cancel check runs here, after the Finally block has closed sqlconn, because
        ' CheckIsCancelable opens the same connection itself. An open SqlConnection cannot be
        ' opened again.
        If ValidProcess = True Then
            If CheckIsCancelable() Then
                BtnCancel.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks the code against active warehouse codes. A match copies back the stored code; a miss
    ''' keeps the typed text and returns focus. Blank input is left for ValidateSave to reject.
    ''' </summary>
    Private Sub TbxWHCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWHCode.Leave

        If TbxWHCode.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = " SELECT WH_CODE FROM CS_WAREHOUSE_CODE WHERE CANCEL_FLAG IS NULL AND WH_CODE = @WH_CODE "
            sqlcmd.Parameters.AddWithValue("@WH_CODE", TbxWHCode.Text)

            Dim dr As SqlDataReader

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then
                TbxWHCode.Text = dr("WH_CODE").ToString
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
    ''' Turns whitespace-only input into empty text. No lookup happens here; ValidateSave only
    ''' requires the width to be filled in.
    ''' </summary>
    Private Sub TbxSize_Width_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSize_Width.Leave
        If TbxMatCode.Text.Trim = "" Then
            Exit Sub
        End If

        If TbxSize_Width.Text.Trim = "" Then
            TbxSize_Width.Text = ""
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Accepts a length when any active reference-size row for the material has that L, whatever
    ''' its thickness or width. Without a material code there is nothing to look up, so the handler
    ''' exits.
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

            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = " SELECT T, W, L FROM CS_MAT_REF_SIZE " & _
                                 "WHERE CANCEL_FLAG IS NULL " & _
                                 "AND MAT_CODE = @MAT_CODE " & _
                                 "AND L = @L"

            sqlcmd.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            sqlcmd.Parameters.AddWithValue("@L", TbxSize_Length.Text.Trim)

            Dim dr As SqlDataReader

            dr = sqlcmd.ExecuteReader()

            If dr.Read Then
                ' Copies back the L value as the database returns it, in place of the text the
                ' user typed.
                TbxSize_Length.Text = dr("L").ToString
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
    ''' ClearControl keeps the process number, so it is cleared here to give a blank new-claim form
    ''' ready for the next entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ClearControl()
        TbxProcessNo.Text = ""
        TbxProcessNo.Focus()

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' SaveData runs only when every check in ValidateSave passes.
        If ValidateSave() Then
            SaveData()
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' The form is cleared whether or not the delete succeeded; DeleteData reports its own
        ' errors before this point.
        If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ClearControl()
            TbxProcessNo.Text = ""
            TbxProcessNo.Focus()
        End If
    End Sub

End Class
