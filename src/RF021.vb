''' <summary>
''' Maintains one record per TIS ID in CS_TISI_LINK: a link, a message, two license flags, a QR-code
''' image and a logo image joined from CS_LOGO. Changing or leaving the ID box clears the form and
''' calls LoadDetail, which fills the controls and switches BtnSave between ADD and UPDATE. Saving,
''' deleting and re-using go through three stored procedures and then reload the record. All
''' database work shares the form-level sqlconn, which each method opens at its start and closes in
''' its Finally block, so these methods cannot run nested on an already open connection. Flags are
''' stored as "*" for set and null for clear, images travel as byte arrays, and after loading
''' CheckLevel disables controls for rights the user's level lacks.
''' </summary>
Public Class RF021

    ''' <summary>
    ''' Turns an image column into an Image, and a DBNull column into Nothing so the picture box
    ''' shows empty. The argument is late-bound, so any non-null value must be a byte array. The
    ''' MemoryStream is left open because Image.FromStream needs its stream for as long as the image
    ''' lives.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream) As System.Drawing.Image
        If DataStream Is DBNull.Value Then
            Return Nothing
        Else
            Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream(DataStream, 0, DataStream.Length)
            Return Image.FromStream(ms)
        End If
    End Function
    ''' <summary>
    ''' Encodes an image as PNG for the stored procedure. With no image, the Blank resource is saved
    ''' as BMP instead, so the parameter is never null and an empty picture box still stores bytes.
    ''' </summary>
    Private Function ImageToStream(ByVal InputImage As Image) As Byte()
        Dim ms As New System.IO.MemoryStream
        If InputImage Is Nothing Then
            My.Resources.Blank.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        Else
            InputImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
        End If
        Return ms.ToArray()
    End Function
    ''' <summary>
    ''' Resets the detail controls to the state for a new record. TbxTISID is left alone, so callers
    ''' that clear on an ID change keep the typed key; BtnClear_Click blanks the ID separately.
    ''' </summary>
    Private Sub ClearControl()

        TbxTISLink.Text = ""
        tbxTISMessage.Text = ""
        TbxImageFileQRCode.Text = ""
        TbxImageFileLogo.Text = ""
        PicQRCode.Image = Nothing
        PicLogo.Image = Nothing
        ChkCuttingLicense.Checked = False
        ChkImportLicense.Checked = False


        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False
        BtnDelete.Visible = False
    End Sub
    ''' <summary>
    ''' Reads the record for the trimmed ID. The LEFT JOIN keeps the row when there is no logo,
    ''' giving a null LOGO_IMG and an empty logo box. A found row puts the form in update mode and
    ''' shows BtnDelete; no row leaves add mode. ChkCancelled is not set from the row, so the DELETE
    ''' or RE-USE caption follows the box's current state.
    ''' </summary>
    Private Sub LoadDetail()


        Try
            sqlconn.Open()
            Dim sqlcomm As System.Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT T.TISI_ID, T.TISI_LINK, T.TISI_QR_CODE, T.TISI_MESSAGE, T.IMPORT_LICENSE_FLAG, T.CUTTING_LICENSE_FLAG, L.LOGO_IMG, T.USER_ID, T.UPDATE_TIME" + _
                                  " FROM CS_TISI_LINK T LEFT JOIN CS_LOGO L ON T.TISI_ID = L.LOGO_ID " + _
                                  " WHERE T.TISI_ID = @TISI_ID " + _
                                  " "
            sqlcomm.Parameters.AddWithValue("@TISI_ID", TbxTISID.Text.Trim)
            Dim dr As System.Data.SqlClient.SqlDataReader
            dr = sqlcomm.ExecuteReader
            If dr.Read Then
                PicQRCode.Image = ImageFromStream(dr("TISI_QR_CODE"))
                PicLogo.Image = ImageFromStream(dr("LOGO_IMG"))
                TbxTISLink.Text = dr("TISI_LINK").ToString
                tbxTISMessage.Text = dr("TISI_MESSAGE").ToString
                ' A flag counts as set only when the column is exactly "*". For example, "*" gives
                ' a checked box, while DBNull becomes "" and gives an unchecked one.
                ChkImportLicense.Checked = IIf(dr("IMPORT_LICENSE_FLAG").ToString = "*", True, False)
                ChkCuttingLicense.Checked = IIf(dr("CUTTING_LICENSE_FLAG").ToString = "*", True, False)
                TbxUserID.Text = dr("USER_ID").ToString
                TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                BtnSave.Text = "UPDATE"
                If ChkCancelled.Checked = True Then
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
            ' CheckLevel opens sqlconn itself, so it must run only after the connection is closed
            ' here. It also runs when the read fails.
            sqlconn.Close()
            CheckLevel()
        End Try
    End Sub
    ''' <summary>
    ''' The ID is the only required field. Blank or whitespace-only IDs are rejected and focus
    ''' returns to the box.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxTISID.Text.Trim = "" Then
            MsgBox("Please Fill TIS ID Before Save.")
            TbxTISID.Focus()
            Return False
        End If

        Return True
    End Function
    Private Sub SaveData()
        ' The action is fixed before the connection opens: "U" when the ID box reports that the
        ' key exists, otherwise "A". The procedure gets the same trimmed ID either way.
        Dim ACTION As String = IIf(TbxTISID.IsDataExist, "U", "A")
        Try
            sqlconn.Open()
            Dim sqlcomm As System.Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = Data.CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF021_PROC001]"
            sqlcomm.Parameters.AddWithValue("@p_ACTION", ACTION)
            sqlcomm.Parameters.AddWithValue("@p_TISI_ID", TbxTISID.Text.Trim)
            ' Empty link or message text is sent as null rather than as an empty string, so a
            ' blank box clears the column.
            sqlcomm.Parameters.AddWithValue("@p_TISI_LINK", IIf(TbxTISLink.Text.Trim = "", DBNull.Value, TbxTISLink.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_TISI_QR_CODE", ImageToStream(PicQRCode.Image))
            sqlcomm.Parameters.AddWithValue("@p_TISI_LOGO", ImageToStream(PicLogo.Image))
            sqlcomm.Parameters.AddWithValue("@p_TISI_MESSAGE", IIf(tbxTISMessage.Text.Trim = "", DBNull.Value, tbxTISMessage.Text.Trim))
            ' Flags are written back in the same "*" or null form that LoadDetail reads.
            sqlcomm.Parameters.AddWithValue("@p_IMPORT_LICENSE_FLAG", IIf(ChkImportLicense.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_CUTTING_LICENSE_FLAG", IIf(ChkCuttingLicense.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcomm.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes by ID through the second procedure. Errors are shown and swallowed, so callers
    ''' reload whether or not the delete succeeded.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim sqlcomm As System.Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = Data.CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF021_PROC002]"
            sqlcomm.Parameters.AddWithValue("@p_TISI_ID", TbxTISID.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcomm.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Restores a deleted ID through the third procedure, with the same error handling as
    ''' DeleteData.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim sqlcomm As System.Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = Data.CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF021_PROC003]"
            sqlcomm.Parameters.AddWithValue("@p_TISI_ID", TbxTISID.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcomm.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Re-enables this form's menu entry when the form closes.
    ''' </summary>
    Private Sub RF021_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavRF021.Enabled = True
    End Sub




    ''' <summary>
    ''' Applies the level's rights by disabling controls, and a right counts as granted only when
    ''' its column is "*". Add and edit share BtnSave, so lacking either right disables it. The
    ''' method only turns controls off; nothing in this form turns them back on.
    ''' </summary>
    Public Sub CheckLevel()
        Dim cmd As System.Data.SqlClient.SqlCommand
        cmd = sqlconn.CreateCommand
        ' When no row matches the level or the query fails, every right is disabled.
        Dim str As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = str
        ' Concatenating with "" turns a Nothing level into an empty string, so the parameter
        ' always has a value.
        cmd.Parameters.AddWithValue("@LEVEL", "" & LoginLevel)
        Try
            sqlconn.Open()
            Dim dr As SqlClient.SqlDataReader
            dr = cmd.ExecuteReader
            If dr.Read = True Then
                If dr("READ").ToString <> "*" Then
                    TbxTISID.Enabled = False
                End If
                If dr("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If dr("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If dr("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                TbxTISID.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            TbxTISID.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The connection string is set before anything uses sqlconn. The ID box is then bound to the
    ''' TISI_ID column of CS_TISI_LINK, and the form starts in add mode.
    ''' </summary>
    Private Sub RF005_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = GetSqlConnString()
        TbxTISID.InitControl(sqlconn, "TISI_ID", "CS_TISI_LINK")
        ClearControl()
    End Sub
    ''' <summary>
    ''' The form is cleared first so stale values never mix with the new record, and an empty ID
    ''' stops there. LoadDetail already calls CheckLevel, so the rights are applied twice on this
    ''' path.
    ''' </summary>
    Private Sub TbxPACK_TYPE_KeyChange(ByVal key As String) Handles TbxTISID.KeyChange
        ClearControl()
        If TbxTISID.Text.Trim = "" Then Exit Sub
        LoadDetail()
        CheckLevel()
    End Sub

    ''' <summary>
    ''' Leaving the ID box reloads in the same way as a key change, but without the extra CheckLevel
    ''' call.
    ''' </summary>
    Private Sub TbxPACK_TYPE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTISID.Leave
        ClearControl()
        If TbxTISID.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Button 0 loads a file into the QR picture and button 1 clears it. The old image is disposed
    ''' only after the box holds its replacement, so the control never paints a disposed image.
    ''' Image.FromFile keeps the file locked while the image lives.
    ''' </summary>
    Private Sub TbxImageFile_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbxImageFileQRCode.ButtonClick
        If e.Button Is TbxImageFileQRCode.Properties.Buttons(0) Then
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                TbxImageFileQRCode.Text = OpenFileDialog1.FileName
                Dim oldImage As Image = PicQRCode.Image
                PicQRCode.Image = Image.FromFile(OpenFileDialog1.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If
        ElseIf e.Button Is TbxImageFileQRCode.Properties.Buttons(1) Then
            Dim oldImage As Image = PicQRCode.Image
            PicQRCode.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            TbxImageFileQRCode.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' After saving, LoadDetail reloads the record so the form shows the stored data, user and
    ''' time, and switches to UPDATE. A failed save shows its message and still reloads.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() = False Then Exit Sub
        SaveData()
        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxTISID.Text = ""
        TbxTISID.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The caption decides the action: RE-USE restores without asking, while delete needs a
        ' Yes. After a delete the form is cleared and reloaded, so whatever the ID now returns
        ' sets the mode.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ClearControl()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Loads and clears the logo picture with the same button behaviour and disposal order as the
    ''' QR code.
    ''' </summary>
    Private Sub TbxImageFileLogo_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbxImageFileLogo.ButtonClick
        If e.Button Is TbxImageFileLogo.Properties.Buttons(0) Then
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                TbxImageFileLogo.Text = OpenFileDialog1.FileName
                Dim oldImage As Image = PicLogo.Image
                PicLogo.Image = Image.FromFile(OpenFileDialog1.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If
        ElseIf e.Button Is TbxImageFileLogo.Properties.Buttons(1) Then
            Dim oldImage As Image = PicLogo.Image
            PicLogo.Image = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
            TbxImageFileLogo.Text = ""
        End If
    End Sub

End Class
