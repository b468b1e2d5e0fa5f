' A Windows form for keeping material records in CS_MATERIAL. Typing or leaving a material code
' runs LoadDetail, which fills the form, while the save, delete and re-use buttons call stored
' procedures and then reload the record. Choosing a TIS id copies that link's flags, message and
' logo into the form. Every method shares one connection, sqlconn, and opens and closes it around
' its own work, so none can start while another holds it open. After each load, CheckLevel
' disables controls by the user's level.
Imports System.Data.SqlClient
Public Class RF003
    ''' <summary>
    ''' While True, cboTISid_SelectedIndexChanged exits at once. The KeyChange and Leave handlers
    ''' set it around LoadDetail, so loading a record does not run a second TIS lookup over the
    ''' values just read from CS_MATERIAL.
    ''' </summary>
    Dim Loading As Boolean = False
    ''' <summary>
    ''' Returns Nothing for a DBNull column. Any other value is read as a byte array from its first
    ''' byte to its last and decoded as an image.
    ''' </summary>
    Private Function ImageFromStream(DataStream) As Image
        If DataStream Is DBNull.Value Then Return Nothing
        ' The stream is not closed, because an image made by Image.FromStream needs its stream to
        ' stay open for as long as the image is used.
        Dim ms As New System.IO.MemoryStream(DataStream, 0, DataStream.Length)
        Return Image.FromStream(ms)
    End Function
    ''' <summary>
    ''' Resets the form to its empty "ADD" state. It leaves TbxMAT_CODE alone, so the KeyChange and
    ''' Leave handlers can clear the form and still load the code the user typed.
    ''' </summary>
    Private Sub ClearControl()
        CboMatSpec.Text = ""
        CboAbbr.SelectedIndex = 0
        TbxThickness.Text = ""
        TbxRemark.Text = ""
        cboPlatingSpec.EditValue = Nothing
        PicLogo.Image = Nothing
        cboTISid.EditValue = Nothing
        ChkISO.Checked = False
        ChkRoHS.Checked = False
        ChkSoC.Checked = False
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
        ' The caption tells which case applies, "ADD" for a new record and "UPDATE" for a loaded
        ' one. BtnDelete is hidden because there is no stored record to delete.
        BtnSave.Text = "ADD"
        BtnDelete.Visible = False
    End Sub
    ''' <summary>
    ''' Reads the single material row for the trimmed code. The LEFT JOINs keep that row even when
    ''' TISI_LOGO matches no logo or link, and the missing columns then read as empty text,
    ''' unchecked boxes and no image. When no row is found, only the button states change.
    ''' </summary>
    Private Sub LoadDetail()

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select MAT_CODE, MAT_ABV, MAT_SPEC, PLATING_SPEC, MAT_THICK, REMARKS, M.USER_ID, " &
                    "convert(varchar(30),M.UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG " &
                    "    	, LOGO_ID1, LOGO_ID2, LOGO_ID3, TISI_LOGO, TISI_IMPORT_LICENSE, TISI_CUTTING_LICENSE, M.TISI_MESSAGE, L.LOGO_IMG " &
                    ", T.IMPORT_LICENSE_FLAG, T.CUTTING_LICENSE_FLAG  " &
                    " from dbo.CS_MATERIAL M LEFT JOIN CS_LOGO L ON M.TISI_LOGO = L.LOGO_ID  " &
                    " 						LEFT JOIN CS_TISI_LINK T ON M.TISI_LOGO = T.TISI_ID  " &
                    " where MAT_CODE = @MAT_CODE "
            sqlcomm.Parameters.AddWithValue("@MAT_CODE", TbxMAT_CODE.Text.Trim())
            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            If dr.Read Then
                TbxMAT_CODE.Text = dr("MAT_CODE").ToString
                CboMatSpec.Text = dr("MAT_SPEC").ToString
                CboAbbr.Text = dr("MAT_ABV").ToString
                TbxThickness.Text = dr("MAT_THICK").ToString
                TbxRemark.Text = dr("REMARKS").ToString
                cboPlatingSpec.Text = dr("PLATING_SPEC").ToString
                ' The license boxes below show the flags of the CS_TISI_LINK row for this TIS id,
                ' not values stored on the material.
                cboTISid.Text = dr("TISI_LOGO").ToString
                ' A flag counts as set only when it is "*". DBNull turns into "" through ToString,
                ' so for example a NULL IMPORT_LICENSE_FLAG leaves the box unchecked.
                ChkImportLicense.Checked = IIf(dr("IMPORT_LICENSE_FLAG").ToString = "*", True, False)
                ChkCuttingLicense.Checked = IIf(dr("CUTTING_LICENSE_FLAG").ToString = "*", True, False)
                TbxTISMessage.Text = dr("TISI_MESSAGE").ToString
                PicLogo.Image = ImageFromStream(dr("LOGO_IMG"))
                ChkISO.Checked = IIf(dr("LOGO_ID1").ToString = "*", True, False)
                ' RoHS is stored as the literal "RoHs", the same value SaveData writes, while the
                ' other two logos use "*".
                ChkRoHS.Checked = IIf(dr("LOGO_ID2").ToString = "RoHs", True, False)
                ChkSoC.Checked = IIf(dr("LOGO_ID3").ToString = "*", True, False)
                TbxUserID.Text = dr("USER_ID").ToString
                TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
                BtnSave.Text = "UPDATE"
                ' One button serves two uses. A cancelled record shows "RE-USE", and
                ' BtnDelete_Click decides what to do from this caption.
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
            ' CheckLevel opens sqlconn itself, so it has to run after the Close above.
            CheckLevel()
        End Try


    End Sub
    ''' <summary>
    ''' Checks the fields in order and stops at the first empty one, putting focus on it. Only the
    ''' code is trimmed before its test.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxMAT_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [Mat Code] Before Save.")
            TbxMAT_CODE.Focus()
            Return False
        End If
        If CboMatSpec.Text = "" Then
            MsgBox("Please select [Mat Spec] Before Save.")
            CboMatSpec.Focus()
            Return False
        End If
        If TbxThickness.Text = "" Then
            MsgBox("Please Fill [Thickness] Before Save.")
            TbxThickness.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' One stored procedure handles both insert and update, and the action flag picks between them.
    ''' Blank optional fields are sent as DBNull.
    ''' </summary>
    Private Sub SaveData()
        ' The result is "U" when TbxMAT_CODE.IsDataExist reports an existing row, otherwise "A".
        Dim Action As String = IIf(TbxMAT_CODE.IsDataExist, "U", "A")
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF003_PROC001]"
            sqlcomm.Parameters.AddWithValue("@p_ACTION", Action)
            sqlcomm.Parameters.AddWithValue("@p_mat_code", TbxMAT_CODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_mat_spec", CboMatSpec.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_mat_abv", CboAbbr.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_mat_thick", TbxThickness.Text.Trim)
            ' IIf evaluates both branches, which does no harm here because each is a plain value.
            ' An empty remark becomes NULL rather than ''.
            sqlcomm.Parameters.AddWithValue("@p_remarks", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_plating_spec", IIf(cboPlatingSpec.Text.Trim = "", DBNull.Value, cboPlatingSpec.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_tisi_logo", IIf(cboTISid.Text.Trim = "", DBNull.Value, cboTISid.Text.Trim))
            ' A checked license sends the TIS id itself, not a flag. For example, TIS id "X" with
            ' import checked passes "X", and unchecked passes DBNull.
            sqlcomm.Parameters.AddWithValue("@p_tisi_import_license", IIf(ChkImportLicense.Checked = False, DBNull.Value, cboTISid.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_tisi_cutting_license", IIf(ChkCuttingLicense.Checked = False, DBNull.Value, cboTISid.Text.Trim))

            sqlcomm.Parameters.AddWithValue("@p_tisi_message", IIf(TbxTISMessage.Text.Trim = "", DBNull.Value, TbxTISMessage.Text.Trim))
            ' These values must match how LoadDetail reads them: "*" for ISO and SoC, "RoHs" for
            ' RoHS.
            sqlcomm.Parameters.AddWithValue("@p_logo_id1", IIf(ChkISO.Checked, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_logo_id2", IIf(ChkRoHS.Checked, "RoHs", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_logo_id3", IIf(ChkSoC.Checked, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcomm.ExecuteNonQuery()
            ' This message is reached only when ExecuteNonQuery does not throw. Errors go to the
            ' Catch and its MsgBox instead.
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sends only the code and the user to RF003_PROC002. The form's state afterwards comes from
    ''' whatever LoadDetail reads back.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF003_PROC002]"
            sqlcomm.Parameters.AddWithValue("@p_mat_code", TbxMAT_CODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcomm.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Counterpart used when the delete button shows "RE-USE". It calls RF003_PROC003 with the same
    ''' two parameters.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF003_PROC003]"
            sqlcomm.Parameters.AddWithValue("@p_mat_code", TbxMAT_CODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcomm.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF003_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables this form's entry on the main menu again once the form closes.
        My.Forms.MainMenu1.NavRF003.Enabled = True
    End Sub
    ''' <summary>
    ''' This only ever disables controls and never re-enables them. If no row matches the level
    ''' or the query fails, every right is disabled. Callers must have closed sqlconn first.
    ''' </summary>
    Public Sub CheckLevel()

        Dim sqlcomm As SqlCommand
        sqlcomm = sqlconn.CreateCommand
        Dim SQLText As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        sqlcomm.CommandText = SQLText
        ' Appending "" turns a Nothing level into an empty string, so the parameter always holds a
        ' string.
        sqlcomm.Parameters.AddWithValue("@LEVEL", CStr(Configuration.LoginLevel & ""))
        Try
            sqlconn.Open()
            Dim DR As SqlDataReader
            DR = sqlcomm.ExecuteReader
            If DR.Read Then
                'Check Authorize for 
                '   Permission to Read
                If DR("READ").ToString <> "*" Then
                    TbxMAT_CODE.Enabled = False
                End If
                '   Permission to ADD
                If DR("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                '   Permission to EDIT
                If DR("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                '   Permission to DELETE
                If DR("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                TbxMAT_CODE.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If

        Catch ex As Exception
            TbxMAT_CODE.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub RF003_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any of the opens below. TbxMAT_CODE is then
        ' bound to the same connection and table.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        TbxMAT_CODE.InitControl(sqlconn, "MAT_CODE", "CS_MATERIAL")
        ' Load MatSpec
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Only specs that are not cancelled are offered. A record that uses a cancelled spec
            ' still shows it, because LoadDetail sets Text directly.
            sqlcomm.CommandText = "SELECT MAT_SPEC FROM CS_MATERIAL_SPEC WHERE CANCEL_FLAG IS NULL ORDER BY MAT_SPEC"
            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            ' Clearing before filling keeps a repeated load from adding duplicate items.
            CboMatSpec.Properties.Items.Clear()
            Do While dr.Read
                CboMatSpec.Properties.Items.Add(dr("MAT_SPEC").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Load PLaning Spec
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "SELECT PLATING_SPEC FROM CS_PLATING_SPEC ORDER BY PLATING_SPEC"
            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            cboPlatingSpec.Properties.Items.Clear()
            Do While dr.Read
                cboPlatingSpec.Properties.Items.Add(dr("PLATING_SPEC").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Coil TISI
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "SELECT TISI_ID FROM CS_TISI_LINK"
            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            cboTISid.Properties.Items.Clear()
            Do While dr.Read
                cboTISid.Properties.Items.Add(dr("TISI_ID").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Starts in the empty ADD state and then applies the user's rights.
        ClearControl()
        CheckLevel()
    End Sub
    ''' <summary>
    ''' An empty code leaves the form cleared. Any other code loads with Loading set, so filling
    ''' cboTISid does not start the TIS lookup.
    ''' </summary>
    Private Sub TbxMAT_CODE_KeyChange(ByVal key As String) Handles TbxMAT_CODE.KeyChange
        ClearControl()
        If TbxMAT_CODE.Text.Trim = "" Then
            Exit Sub
        End If
        Loading = True
        LoadDetail()
        Loading = False
    End Sub

    ''' <summary>
    ''' Does the same as KeyChange. Both can fire for one code, and loading again just reads the
    ''' same row.
    ''' </summary>
    Private Sub TbxMAT_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_CODE.Leave
        ClearControl()
        If TbxMAT_CODE.Text.Trim = "" Then
            Exit Sub
        End If
        Loading = True
        LoadDetail()
        Loading = False
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        'Validate !!!
        If ValidateSave() Then
            SaveData()
            ' The reload shows the user and time the save wrote and switches the captions to
            ' "UPDATE". It also runs after a failed save.
            LoadDetail()
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxMAT_CODE.Text = ""
        TbxMAT_CODE.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The caption set by LoadDetail decides the action. Re-use needs no confirmation, but
        ' delete needs a Yes.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            DeleteData()
            ' Clearing first means that if the row is gone, the form stays blank in the ADD state.
            ' If the row still exists, LoadDetail fills it in again.
            ClearControl()

            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' When the user picks a TIS id, copies that link's license flags, message and logo into the
    ''' form. If no link row matches, the fields keep their previous values.
    ''' </summary>
    Private Sub cboTISid_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTISid.SelectedIndexChanged
        If Loading Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT TISI_ID, IMPORT_LICENSE_FLAG, CUTTING_LICENSE_FLAG, TISI_MESSAGE, L.LOGO_IMG FROM CS_TISI_LINK T LEFT JOIN CS_LOGO L ON T.TISI_ID = L.LOGO_ID WHERE TISI_ID = @TIS_ID "
            sqlcomm.Parameters.AddWithValue("@TIS_ID", cboTISid.Text.Trim)
            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            If dr.Read Then
                ChkImportLicense.Checked = IIf(dr("IMPORT_LICENSE_FLAG").ToString = "*", True, False)
                ChkCuttingLicense.Checked = IIf(dr("CUTTING_LICENSE_FLAG").ToString = "*", True, False)
                TbxTISMessage.Text = dr("TISI_MESSAGE").ToString
                PicLogo.Image = ImageFromStream(dr("LOGO_IMG"))
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            ' Runs after Close, because CheckLevel opens the shared connection itself.
            CheckLevel()
        End Try
    End Sub
End Class
