' Keeps supplier records in CS_SUPPLY through a form: entering or leaving the supplier-code box
' clears the fields, and for a non-empty code LoadDetail fills them from the matching row and
' switches Save between ADD and UPDATE and Delete between DELETE and RE-USE. Save, delete and
' re-use each call a stored procedure and then reload the row, so the form shows what the database
' now holds. Every query uses the shared sqlconn, which each method opens and closes itself, so
' one must close it before the next opens it. CheckLevel runs on form load and after every load,
' disabling controls by the user's level row. The list button fills a grid with all suppliers,
' which can be exported to an Excel file.
Imports System.Data.SqlClient

Public Class RF008

    ''' <summary>
    ''' Resets every detail field and puts the form in add mode, but leaves the supplier code box
    ''' alone so that callers can clear and then reload by the code still typed there.
    ''' </summary>
    Private Sub ClearControl()
        TbxNameEng.Text = ""
        TbxNameTHA.Text = ""
        TbxTelNo.Text = ""
        TbxContract.Text = ""
        TbxCredit.Text = ""
        TbxCreditLine.Text = ""
        ' Index 0 is the domestic choice, matching the "D" code that LoadDetail reads and SaveData
        ' writes.
        RdoDomestic.SelectedIndex = 0
        TbxVAT.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxRemark.Text = ""

        TbxBeginDate.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False

        BtnDelete.Visible = False
    End Sub

    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            '----- โหลดข้อมูลลง Form ----------------------------------------------------'
            Dim Sqlcommand As Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            ' BEGIN_DATE comes back as style 103 text (dd/mm/yyyy) and UPDATE_TIME as style 113
            ' text, so the boxes receive ready-formatted strings, not dates.
            Sqlcommand.CommandText = " select SUP_CODE, NAME_ENG, NAME_THA, ADDRESS1, ADDRESS2, TEL_NO, CREDIT, CREDIT_LINE, REMARK, CONVERT(VARCHAR(10), BEGIN_DATE, 103) BEGIN_DATE  " & _
                  vbTab & ",VAT , CONTACT, DOMESTIC, CANCEL_FLAG, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME  from CS_SUPPLY where SUP_CODE = @SUP_CODE "
            Sqlcommand.Parameters.AddWithValue("@SUP_CODE", TbxSUPPLIER_CODE.Text.Trim)

            Dim rdr As Data.SqlClient.SqlDataReader
            rdr = Sqlcommand.ExecuteReader()
            ' When no row matches, the form stays in add mode with Delete hidden, so saving
            ' creates a supplier under the typed code.
            If rdr.Read() Then

                TbxSUPPLIER_CODE.Text = rdr("SUP_CODE").ToString
                TbxNameEng.Text = rdr("NAME_ENG").ToString
                TbxNameTHA.Text = rdr("NAME_THA").ToString
                TbxTelNo.Text = rdr("TEL_NO").ToString
                TbxContract.Text = rdr("CONTACT").ToString
                TbxCredit.Text = rdr("CREDIT").ToString
                TbxCreditLine.Text = rdr("CREDIT_LINE").ToString
                ' Any DOMESTIC value other than "D" selects index 1, including NULL, which
                ' ToString turns into an empty string.
                RdoDomestic.SelectedIndex = IIf(rdr("DOMESTIC").ToString = "D", 0, 1)
                TbxVAT.Text = rdr("VAT").ToString

                TbxAddress1.Text = rdr("ADDRESS1").ToString
                TbxAddress2.Text = rdr("ADDRESS2").ToString
                TbxRemark.Text = rdr("REMARK").ToString

                TbxBeginDate.Text = rdr("BEGIN_DATE").ToString
                TbxUserID.Text = rdr("USER_ID").ToString
                TbxUpdateTime.Text = rdr("UPDATE_TIME").ToString

                ' Only "*" marks a cancelled supplier; a cancelled row gets RE-USE on the delete
                ' button instead of DELETE, and BtnDelete_Click branches on that caption.
                ChkCancelled.Checked = IIf(rdr("CANCEL_FLAG").ToString = "*", True, False)

                BtnSave.Text = "UPDATE"
                If ChkCancelled.Checked Then
                    BtnDelete.Text = "RE-USE"
                Else
                    BtnDelete.Text = "DELETE"
                End If
                BtnDelete.Visible = True
            Else
                BtnSave.Text = "ADD"
                BtnDelete.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            ' CheckLevel opens the same connection itself, so it must come after Close; being in
            ' Finally, it also runs when the load failed.
            CheckLevel()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required fields in order and stops at the first empty one, focusing it; Begin
    ''' Date is tested untrimmed, unlike the other three.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxSUPPLIER_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [Supplier Code] Before Save.")
            TbxSUPPLIER_CODE.Focus()
            Return False
        ElseIf TbxNameEng.Text.Trim = "" Then
            MsgBox("Please Fill [Full Name ENG] Before Save.")
            TbxNameEng.Focus()
            Return False
        ElseIf TbxAddress1.Text.Trim = "" Then
            MsgBox("Please Fill [Address] Before Save.")
            TbxAddress1.Focus()
            Return False
        ElseIf TbxBeginDate.Text = "" Then
            MsgBox("Please Fill [Begin Date] Before Save.")
            TbxBeginDate.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub SaveData()
        ' The action comes from the code box's IsDataExist rather than from the button caption:
        ' "U" when it returns True, otherwise "A".
        Dim vAction As String = IIf(TbxSUPPLIER_CODE.IsDataExist(), "U", "A")
        Try
            sqlconn.Open()

            '----- Insert / UPDATE Interface ------------------------------------------------------'
            Dim Sqlcommand As Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            Sqlcommand.CommandType = CommandType.StoredProcedure
            Sqlcommand.CommandText = "[RF008_PROC001]"
            Sqlcommand.Parameters.AddWithValue("@p_ACTION", vAction)
            Sqlcommand.Parameters.AddWithValue("@p_sup_code", TbxSUPPLIER_CODE.Text.Trim)
            ' Each optional field is trimmed and sent as DBNull when empty, so the procedure gets
            ' NULL instead of an empty string; a Remark of three spaces, for example, is sent as
            ' NULL.
            Sqlcommand.Parameters.AddWithValue("@p_name_eng", IIf(TbxNameEng.Text.Trim = "", System.DBNull.Value, TbxNameEng.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_name_tha", IIf(TbxNameTHA.Text.Trim = "", System.DBNull.Value, TbxNameTHA.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_tel_no", IIf(TbxTelNo.Text.Trim = "", System.DBNull.Value, TbxTelNo.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_address1", IIf(TbxAddress1.Text.Trim = "", System.DBNull.Value, TbxAddress1.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_address2", IIf(TbxAddress2.Text.Trim = "", System.DBNull.Value, TbxAddress2.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_credit", IIf(TbxCredit.Text.Trim = "", System.DBNull.Value, TbxCredit.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_credit_line", IIf(TbxCreditLine.Text.Trim = "", System.DBNull.Value, TbxCreditLine.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_VAT", IIf(TbxVAT.Text.Trim = "", System.DBNull.Value, TbxVAT.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_remark", IIf(TbxRemark.Text.Trim = "", System.DBNull.Value, TbxRemark.Text.Trim))
            Sqlcommand.Parameters.AddWithValue("@p_contact", IIf(TbxContract.Text.Trim = "", System.DBNull.Value, TbxContract.Text.Trim))
            ' Maps the radio index back to the codes LoadDetail reads: 0 gives "D", any other
            ' index gives "I".
            Sqlcommand.Parameters.AddWithValue("@p_domestic", IIf(RdoDomestic.SelectedIndex = 0, "D", "I"))
            ' The begin date text goes through DateFunction.ThDate2DBDate rather than being sent
            ' as typed; ValidateSave has already rejected an empty box.
            Sqlcommand.Parameters.AddWithValue("@p_BEGIN_DATE", DateFunction.ThDate2DBDate(TbxBeginDate.Text.Trim))
            ' The logged-in user is sent with every save, delete and re-use call.
            Sqlcommand.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            Sqlcommand.ExecuteNonQuery()
            ' Shown only when the procedure call did not throw; otherwise the exception message
            ' appears, and BtnSave_Click still reloads.
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Calls RF008_PROC002 with only the code and user; the form learns the outcome by reloading
    ''' afterwards.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            '----- Delete----------------------------------------------------'
            Dim Sqlcommand As Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            Sqlcommand.CommandType = CommandType.StoredProcedure
            Sqlcommand.CommandText = "[RF008_PROC002]"
            Sqlcommand.Parameters.AddWithValue("@p_sup_code", TbxSUPPLIER_CODE.Text.Trim)
            Sqlcommand.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            Sqlcommand.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same shape as DeleteData but calls RF008_PROC003; it is reached only when the delete button
    ''' reads RE-USE.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()

            '----- ReUse ----------------------------------------------------'
            Dim Sqlcommand As Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            Sqlcommand.CommandType = CommandType.StoredProcedure
            Sqlcommand.CommandText = "[RF008_PROC003]"
            Sqlcommand.Parameters.AddWithValue("@p_sup_code", TbxSUPPLIER_CODE.Text.Trim)
            Sqlcommand.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            Sqlcommand.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF008_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the menu entry for this form back on when the form closes.
        MainMenu1.NavRF008.Enabled = True
    End Sub

    ''' <summary>
    ''' This only ever disables controls; nothing here turns them back on. If no row matches
    ''' LoginLevel or a query fails, all is disabled. Missing either ADD or EDIT disables Save for both
    ''' adding and updating.
    ''' </summary>
    Sub CheckLevel()
        ' The command is built before the Try, so only failures from opening the connection onward
        ' reach the catch that disables everything.
        Dim SC As SqlCommand = sqlconn.CreateCommand
        Dim Sqlstr As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        SC.CommandText = Sqlstr
        ' Concatenating with "" turns a Nothing level into an empty string, so the parameter is
        ' never null.
        SC.Parameters.AddWithValue("@LEVEL", CStr(LoginLevel & ""))
        Try
            sqlconn.Open()
            Dim rdr As SqlDataReader
            rdr = SC.ExecuteReader()
            If rdr.Read Then
                ' The READ flag governs only the code box; without it the user cannot enter a
                ' supplier code to look up.
                If Not rdr("READ").ToString = "*" Then
                    Me.TbxSUPPLIER_CODE.Enabled = False

                End If

                ' ADD and EDIT both gate the same Save button, whatever its caption.
                If Not rdr("ADD").ToString = "*" Then
                    Me.BtnSave.Enabled = False
                End If

                If Not rdr("EDIT").ToString = "*" Then
                    Me.BtnSave.Enabled = False
                End If

                ' DELETE gates both the checkbox and the delete button, so the RE-USE path also
                ' needs this flag.
                If Not rdr("DELETE").ToString = "*" Then
                    Me.ChkCancelled.Enabled = False
                    Me.BtnDelete.Enabled = False
                End If

            Else
                Me.TbxSUPPLIER_CODE.Enabled = False
                Me.BtnSave.Enabled = False
                Me.ChkCancelled.Enabled = False
                Me.BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            Me.TbxSUPPLIER_CODE.Enabled = False
            Me.BtnSave.Enabled = False
            Me.ChkCancelled.Enabled = False
            Me.BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF008_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl is handed the connection and before
        ' any query runs.
        sqlconn.ConnectionString = GetSqlConnString()
        ' Binds the code box to the SUP_CODE column of CS_SUPPLY on the shared connection.
        TbxSUPPLIER_CODE.InitControl(sqlconn, "SUP_CODE", "CS_SUPPLY")

        ClearControl()
        CheckLevel()
    End Sub

    Private Sub TbxSUPPLIER_CODE_KeyChange(ByVal key As String) Handles TbxSUPPLIER_CODE.KeyChange
        ClearControl()
        ' A blank code leaves the form cleared and in add mode without touching the database.
        If TbxSUPPLIER_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Leaving the box repeats the key-change path, so the row is cleared and reloaded again when
    ''' focus moves on.
    ''' </summary>
    Private Sub TbxSUPPLIER_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSUPPLIER_CODE.Leave
        ClearControl()
        If TbxSUPPLIER_CODE.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
            ' Reloading turns a newly added row's caption into UPDATE and refreshes the user and
            ' update time; it runs even when the save failed.
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        ' ClearControl keeps the code, so it is emptied here, and focus returns for a new entry.
        TbxSUPPLIER_CODE.Text = ""
        TbxSUPPLIER_CODE.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The caption set by LoadDetail picks the action; re-use runs without a confirmation
        ' prompt.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
            Exit Sub
        End If

        If MessageBox.Show("Do You Want to Delete this Data ?", _
                         "Action Confirmation", _
                          MessageBoxButtons.YesNo, _
                          MessageBoxIcon.Exclamation) = DialogResult.Yes Then

            DeleteData()
            ' LoadDetail does not clear fields when no row is found, so clearing first keeps the
            ' deleted supplier's details from lingering.
            ClearControl()
            LoadDetail()

        End If
    End Sub

    Private Sub BtnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnList.Click
        Try
            sqlconn.Open()

            Dim sda As New SqlDataAdapter

            sda.SelectCommand = sqlconn.CreateCommand
            sda.SelectCommand.CommandType = CommandType.Text
            ' CommandTimeout is in seconds: 6000 allows 100 minutes.
            sda.SelectCommand.CommandTimeout = 6000

            ' Selects every supplier with no filter, cancelled ones included; PO_NO is listed here
            ' although the detail form does not show it, and CREDIT_LINE is not listed.
            sda.SelectCommand.CommandText = " SELECT [SUP_CODE] " & vbCrLf & _
                  "      ,[NAME_ENG] " & vbCrLf & _
                  "      ,[NAME_THA] " & vbCrLf & _
                  "      ,[ADDRESS1] " & vbCrLf & _
                  "      ,[ADDRESS2] " & vbCrLf & _
                  "      ,[TEL_NO] " & vbCrLf & _
                  "      ,[CREDIT] " & vbCrLf & _
                  "      ,[VAT] " & vbCrLf & _
                  "      ,[REMARK] " & vbCrLf & _
                  "      ,[CONTACT] " & vbCrLf & _
                  "      ,[DOMESTIC] " & vbCrLf & _
                  "      ,[PO_NO] " & vbCrLf & _
                  "      ,[CANCEL_FLAG] " & vbCrLf & _
                  "      ,[USER_ID] " & vbCrLf & _
                  "      ,[UPDATE_TIME] " & vbCrLf & _
                  "      ,[BEGIN_DATE] " & vbCrLf & _
              "  FROM [dbo].[CS_SUPPLY] "
            ' Fill adds rows to what the table already holds, so clearing first makes a second
            ' click replace the list rather than append to it.
            DataTable1.Clear()
            sda.Fill(DataTable1)

            ' Opens every group in the grid so that grouped rows are visible straight away.
            GridView1.ExpandAllGroups()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Writes out the rows the grid currently holds; cancelling the dialog exports nothing.
            GridView1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        Else
            Exit Sub
        End If

    End Sub
End Class
