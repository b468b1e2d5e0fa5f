' Lets the user look up a mother coil record in CS_MOTHER_COIL by its MAT_NO, shows its columns in
' the form's controls, and saves a few editable fields through a stored procedure. Changing or
' leaving the key box first blanks every detail control and then calls LoadDetail. Save checks the
' key, calls PF001_PROC001 and reloads the record. Every database method uses the shared sqlconn
' and opens and closes it in its own Try/Finally, so one must not be called while another has the
' connection open.
Imports System.Data.SqlClient
Public Class PF001


    ''' <summary>
    ''' Resets every detail control to blank or unchecked and re-enables Save. It leaves TbxMAT_NO
    ''' alone so that the key the user typed is still there for LoadDetail to use.
    ''' </summary>
    Private Sub ClearControl()
        TbxLastItem.Text = ""
        ChkInFlag.Checked = False
        TbxInType.Text = ""
        TbxInDate.Text = ""
        TbxInNo.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        TbxCoilNo.Text = ""
        TbxHeatNo.Text = ""
        TbxMakerCode.Text = ""
        TbxWLDate.Text = ""
        TbxGrade.Text = ""

        TbxVesselName.Text = ""
        TbxCertiNo.Text = ""
        TbxCertiDate.Text = ""
        TbxUnitPriceTHB.Text = ""
        TbxUnitPriceUSD.Text = ""
        TbxUnitPriceJPY.Text = ""
        TbxJISNo.Text = ""
        TbxImportType.Text = ""

        ChkOutFlag.Checked = False
        TbxOutDate.Text = ""
        TbxMatSpec.Text = ""
        TbxMatCode.Text = ""
        TbxSize.Text = ""
        TbxOD.Text = ""
        TbxID.Text = ""
        TbxInQty.Text = ""
        TbxOrderWt.Text = ""
        TbxStArea.Text = ""
        TbxRemainQty.Text = ""
        TbxRemainWt.Text = ""
        TbxPRemainQty.Text = ""
        TbxPRemainWt.Text = ""
        ChkRewindFlag.Checked = False
        ChkConsignFlag.Checked = False
        TbxRemark.Text = ""
        TbxDONo.Text = ""
        TbxDODate.Text = ""
        TbxHRB.Text = ""
        TbxWHCode.Text = ""
        TbxInNo2.Text = ""
        TbxMatDate.Text = ""

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False

        BtnSave.Enabled = True

    End Sub

    ''' <summary>
    ''' Fetches the single row whose MAT_NO equals the trimmed key and copies each column into its
    ''' control. If a row is found Save is enabled, and if none is found Save is disabled. Any error
    ''' is shown in a message box, and Finally closes the connection whatever happens.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()

            ' Dates come back as text: style 103 gives dd/mm/yyyy and style 113 gives day, month
            ' name, year and time. The *= joins are outer joins, so a coil with no matching
            ' material or import type still returns a row. DO_DATE is chosen by the first
            ' character of DO_NO. If it equals SYMBOL1 for DO_DONO the date comes from CS_DO; if
            ' it equals SYMBOL1 for IDO_DONO it comes from CS_INTERNAL_DO; otherwise it is NULL.
            cmd.CommandText = _
                " SELECT MC.MAT_NO, MC.LAST_ITEM " & _
                " , MC.IN_FLAG, MC.IN_TYPE, CONVERT(VARCHAR(10),MC.IN_DATE,103) IN_DATE " & _
                " , MC.IN_NO, MC.ORDER_NO, MC.CONTRACT_NO " & _
                " , MC.LC_NO, MC.COIL_NO, MC.HEAT_NO " & _
                " , MC.MAKER_CODE, CONVERT(VARCHAR(10),MC.WL_DATE,103) WL_DATE, MC.GRADE " & _
                " , MC.VSSL_NAME " & _
                " , MC.CERT_NO, CONVERT(VARCHAR(10),MC.CERT_DATE,103) CERT_DATE " & _
                " , MC.UNIT_PRICE_THB, MC.UNIT_PRICE_USD " & _
                " , MC.JIS_NO, STR(MC.IMPORT_TYPE,1)+' - '+IT.IMPORT_DESC IMPORT_TYPE " & _
                " , MC.OUT_FLAG, CONVERT(VARCHAR(10),MC.OUT_DATE,103) OUT_DATE " & _
                " , MC.MAT_CODE, M.MAT_SPEC, MC.SIZE " & _
                " , MC.OD, MC.ID " & _
                " , MC.IN_QTY, MC.IN_WT, MC.ST_AREA " & _
                " , MC.REMAIN_QTY, MC.REMAIN_WT " & _
                " , MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.REWIND_FLAG " & _
                " , MC.CONSIGN_FLAG, MC.REMARK " & _
                " , MC.DO_NO " & _
                " ,  CASE SUBSTRING(MC.DO_NO,1,1) " & _
                " WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='DO_DONO') " & _
                " THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_DO WHERE DO_NO=MC.DO_NO) " & _
                " WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='IDO_DONO') " & _
                " THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_INTERNAL_DO WHERE DO_NO=MC.DO_NO) " & _
                " ELSE NULL " & _
                " END DO_DATE " & _
                " , MC.HRB " & _
                " , MC.WH_CODE, MC.IN_NO2, CONVERT(VARCHAR(10),MC.MAT_DATE,103) MAT_DATE " & _
                " , MC.USER_ID, CONVERT(VARCHAR(30),MC.UPDATE_TIME,113) UPDATE_TIME " & _
                " , MC.CANCEL_FLAG " & _
                " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_IMPORT_TYPE IT " & _
                " WHERE MC.MAT_CODE *= M.MAT_CODE " & _
                " AND MC.IMPORT_TYPE *= IT.IMPORT_TYPE " & _
                " AND MC.MAT_NO = @MAT_NO "
            cmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim())
            Dim reader As SqlDataReader = cmd.ExecuteReader()

            ' Only the first row is read, and any further rows are ignored.
            If reader.Read() Then
                ' Writes the stored key back into the key box, replacing whatever text the user
                ' typed.
                TbxMAT_NO.Text = reader("MAT_NO").ToString()
                TbxLastItem.Text = reader("LAST_ITEM").ToString()
                ' Flag columns mark true with "*". Any other value, including NULL (which ToString
                ' turns into ""), leaves the box unchecked.
                ChkInFlag.Checked = IIf(reader("IN_FLAG").ToString() = "*", True, False)
                TbxInType.Text = reader("IN_TYPE").ToString()
                TbxInDate.Text = reader("IN_DATE").ToString()
                TbxInNo.Text = reader("IN_NO").ToString()
                TbxOrderNo.Text = reader("ORDER_NO").ToString()
                TbxContractNo.Text = reader("CONTRACT_NO").ToString()
                TbxLCNo.Text = reader("LC_NO").ToString()
                TbxCoilNo.Text = reader("COIL_NO").ToString()
                TbxHeatNo.Text = reader("HEAT_NO").ToString()
                TbxMakerCode.Text = reader("MAKER_CODE").ToString()
                TbxWLDate.Text = reader("WL_DATE").ToString()
                TbxGrade.Text = reader("GRADE").ToString()

                TbxVesselName.Text = reader("VSSL_NAME").ToString()
                TbxCertiNo.Text = reader("CERT_NO").ToString()
                TbxCertiDate.Text = reader("CERT_DATE").ToString()
                TbxUnitPriceTHB.Text = reader("UNIT_PRICE_THB").ToString()
                TbxUnitPriceUSD.Text = reader("UNIT_PRICE_USD").ToString()
                TbxJISNo.Text = reader("JIS_NO").ToString()
                TbxImportType.Text = reader("IMPORT_TYPE").ToString()

                ChkOutFlag.Checked = IIf(reader("OUT_FLAG").ToString() = "*", True, False)
                TbxOutDate.Text = reader("OUT_DATE").ToString()
                TbxMatSpec.Text = reader("MAT_SPEC").ToString()
                TbxMatCode.Text = reader("MAT_CODE").ToString()
                TbxSize.Text = reader("SIZE").ToString()
                TbxOD.Text = reader("OD").ToString()
                TbxID.Text = reader("ID").ToString()
                TbxInQty.Text = reader("IN_QTY").ToString()
                ' The box named for order weight shows the IN_WT column.
                TbxOrderWt.Text = reader("IN_WT").ToString()
                TbxStArea.Text = reader("ST_AREA").ToString()
                TbxRemainQty.Text = reader("REMAIN_QTY").ToString()
                TbxRemainWt.Text = reader("REMAIN_WT").ToString()
                TbxPRemainQty.Text = reader("P_REMAIN_QTY").ToString()
                TbxPRemainWt.Text = reader("P_REMAIN_WT").ToString()
                ChkRewindFlag.Checked = IIf(reader("REWIND_FLAG").ToString() = "*", True, False)
                ChkConsignFlag.Checked = IIf(reader("CONSIGN_FLAG").ToString() = "*", True, False)
                TbxRemark.Text = reader("REMARK").ToString()
                TbxDONo.Text = reader("DO_NO").ToString()
                TbxDODate.Text = reader("DO_DATE").ToString()
                TbxHRB.Text = reader("HRB").ToString()
                TbxWHCode.Text = reader("WH_CODE").ToString()
                TbxInNo2.Text = reader("IN_NO2").ToString()
                TbxMatDate.Text = reader("MAT_DATE").ToString()

                TbxUserID.Text = reader("USER_ID").ToString()
                TbxUpdateTime.Text = reader("UPDATE_TIME").ToString()
                ChkCancelled.Checked = IIf(reader("CANCEL_FLAG").ToString() = "*", True, False)

                BtnSave.Enabled = True
            Else
                ' Disables Save when no row matches the key, so an unknown key cannot be sent to
                ' the save procedure.
                BtnSave.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The only check is that the key box is not empty; all other fields are optional.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxMAT_NO.Text = "" Then
            MsgBox("Please Fill [MC Code] Before Save.")
            TbxMAT_NO.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sends only the key, heat number, grade, remark, certificate number and the current user to
    ''' PF001_PROC001; no other displayed field is passed. A blank field is sent as DBNull instead
    ''' of an empty string.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            cmd.CommandType = System.Data.CommandType.StoredProcedure
            cmd.CommandText = "[PF001_PROC001]"
            cmd.Parameters.AddWithValue("@p_MAT_NO", TbxMAT_NO.Text.Trim())

            cmd.Parameters.AddWithValue("@p_HEAT_NO", IIf(TbxHeatNo.Text.Trim = "", System.DBNull.Value, TbxHeatNo.Text.Trim()))
            ' When the grade is not blank it is sent exactly as typed, without trimming.
            cmd.Parameters.AddWithValue("@p_GRADE", IIf(TbxGrade.Text.Trim = "", System.DBNull.Value, TbxGrade.Text))
            cmd.Parameters.AddWithValue("@p_REMARK", IIf(TbxRemark.Text.Trim = "", System.DBNull.Value, TbxRemark.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_CERT_NO", IIf(TbxCertiNo.Text.Trim = "", System.DBNull.Value, TbxCertiNo.Text.Trim()))

            ' LoginUser is not defined in this class and is passed as the user making the change.
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            cmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables the NavPF001 entry on MainMenu1 when this form closes.
    ''' </summary>
    Private Sub PF001_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavPF001.Enabled = True
    End Sub
    ''' <summary>
    ''' Reads the rights row for LoginLevel from CS_USER_LEVEL; a column holding "*" grants that
    ''' right. Without READ the key box is disabled, without ADD or EDIT Save is disabled, and
    ''' without DELETE the Cancelled box is disabled. If no row matches, nothing changes. This
    ''' method is public and is not called anywhere in this class.
    ''' </summary>
    Public Sub CheckLevel()
        Dim cmdText As SqlCommand = sqlconn.CreateCommand
        Dim strfind As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmdText.CommandText = strfind
        cmdText.Parameters.AddWithValue("@LEVEL", LoginLevel)
        Try
            sqlconn.Open()

            ' The command text and parameter are set up before Open, so only the query itself runs
            ' inside the Try.
            Dim dtr As SqlDataReader = cmdText.ExecuteReader
            If dtr.Read Then

                'Read
                If Not (dtr("READ").ToString = "*") Then
                    TbxMAT_NO.Enabled = False
                End If
                'Add
                If Not (dtr("ADD").ToString = "*") Then
                    BtnSave.Enabled = False
                End If
                'Edit
                If Not (dtr("EDIT").ToString = "*") Then
                    BtnSave.Enabled = False
                End If
                'Delete
                If Not (dtr("DELETE").ToString = "*") Then
                    ChkCancelled.Enabled = False
                End If
            End If

        Catch x As Exception
            MessageBox.Show(x.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' The connection string must be set before InitControl, because InitControl receives sqlconn
    ''' together with the key column and table. ClearControl then sets the form's starting blank
    ''' state.
    ''' </summary>
    Private Sub PF001_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sqlconn.ConnectionString = GetSqlConnString()
        TbxMAT_NO.InitControl(sqlconn, "MAT_NO", "CS_MOTHER_COIL")
        ClearControl()

    End Sub

    ''' <summary>
    ''' Clears first so that a blank or unmatched key never leaves the previous coil's details on
    ''' screen.
    ''' </summary>
    Private Sub TbxMAT_NO_KeyChange(ByVal key As String) Handles TbxMAT_NO.KeyChange
        ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Runs the same clear-then-load sequence as KeyChange, so leaving the key box also refreshes
    ''' the details.
    ''' </summary>
    Private Sub TbxMAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_NO.Leave
        ClearControl()
        If TbxMAT_NO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Reloads after saving so the form shows the stored values, including the user and update
    ''' time. The reload runs even if SaveData reported an error.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() = False Then Exit Sub
        SaveData()
        LoadDetail()

    End Sub

    ''' <summary>
    ''' Unlike ClearControl, this also empties the key box and moves focus back to it, ready for a
    ''' new lookup.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxMAT_NO.Text = ""
        TbxMAT_NO.Focus()
    End Sub

End Class
