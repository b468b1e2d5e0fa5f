''' <summary>
''' Maintains records in the CS_Q_POINT table, each keyed by the Q_POINT text box, with an optional
''' picture, remarks and a cancel flag. Entering or leaving the key box clears the form, and
''' LoadDetail then either fills it and switches to UPDATE mode or leaves it in ADD mode. Save,
''' delete and re-use each call a stored procedure and then reload. The button captions set by
''' ClearControl and LoadDetail act as shared state: BtnDelete_Click picks delete or re-use from its
''' caption. Every method opens and closes the one sqlconn, so one database call must finish before
''' the next begins.
''' </summary>
Public Class RF019

#Region "PrivateFunction"

    Private Function ImageFromStream(ByVal DataStream) As Image

        ' A NULL PICTURE column arrives as DBNull, so the box shows no image rather than failing
        ' in the MemoryStream constructor.
        If DataStream Is DBNull.Value Then Return Nothing

        Dim ns As New IO.MemoryStream(DataStream, 0, DataStream.Length)
        Dim Img As Object
        Img = Image.FromStream(ns)

        Return Img
    End Function

    ''' <summary>
    ''' Serialises the shown picture for storage: with no image the Blank resource is saved as BMP,
    ''' otherwise the image is saved as PNG, so the procedure always receives bytes and never NULL.
    ''' </summary>
    Private Function ImageToStream(ByVal InputImage As Image) As Byte()

        Dim ms As New IO.MemoryStream()

        If InputImage Is Nothing Then
            My.Resources.Blank.Save(ms, Imaging.ImageFormat.Bmp)
        Else
            InputImage.Save(ms, Imaging.ImageFormat.Png)
        End If

        Return ms.ToArray
    End Function

    ''' <summary>
    ''' Returns the form to ADD mode but keeps the key text, so callers can reload the same key
    ''' afterwards; BtnClear_Click empties the key itself.
    ''' </summary>
    Private Sub ClearControl()

        tbxRemark.Text = ""
        TbxImageFile.Text = ""
        PictureEdit1.Image = Nothing

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""

        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False
        BtnDelete.Visible = False

    End Sub

    ''' <summary>
    ''' Looks up the trimmed key and fills the form; a missing row leaves ADD mode, which SaveData
    ''' and BtnDelete_Click rely on.
    ''' </summary>
    Private Sub LoadDetail()

        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()

            ' Style 113 renders UPDATE_TIME as day, month name, year and time to milliseconds, so
            ' the box shows a fixed text format.
            cmd.CommandText = " select Q_POINT, REMARKS, PICTURE, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG " & _
                            " from CS_Q_POINT " & _
                            " where Q_POINT = @Q_POINT "
            cmd.Parameters.AddWithValue("@Q_POINT", TbxQPoint.Text.Trim)

            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

            If dr.Read Then
                TbxQPoint.Text = dr("Q_POINT").ToString
                PictureEdit1.Image = ImageFromStream(dr("PICTURE"))
                tbxRemark.Text = dr("REMARKS").ToString
                TbxUserID.Text = dr("USER_ID").ToString
                TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                ' A CANCEL_FLAG of "*" marks the record cancelled; any other value, including
                ' NULL, reads as not cancelled.
                ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)

                BtnSave.Text = "UPDATE"
                If ChkCancelled.Checked = True Then
                    ' This caption is the only thing BtnDelete_Click checks to choose re-use over
                    ' delete.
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
        End Try

        ' Runs after Finally has closed sqlconn, because CheckLevel opens the same connection
        ' itself.
        CheckLevel()

    End Sub

    Private Function ValidateSave() As Boolean

        If TbxQPoint.Text.Trim = "" Then
            MsgBox("Please Fill [Q POINT] Before Save.")
            TbxQPoint.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub SaveData()

        ' IsDataExist belongs to the key control set up in RF019_Load; "U" is sent when it reports
        ' an existing key, "A" otherwise.
        Dim ACTION As String = IIf(TbxQPoint.IsDataExist, "U", "A")

        Try

            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF019_PROC001]"

            cmd.Parameters.AddWithValue("@p_ACTION", ACTION)
            cmd.Parameters.AddWithValue("@p_Q_POINT", TbxQPoint.Text.Trim)
            cmd.Parameters.AddWithValue("@p_picture", ImageToStream(PictureEdit1.Image))
            ' Blank remarks go to the procedure as DBNull rather than an empty string.
            cmd.Parameters.AddWithValue("@p_remarks", IIf(tbxRemark.Text.Trim = "", DBNull.Value, tbxRemark.Text.Trim))
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()

            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub DeleteData()

        Try

            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF019_PROC002]"

            cmd.Parameters.AddWithValue("@p_Q_POINT", TbxQPoint.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub ReUseData()

        Try

            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF019_PROC003]"

            cmd.Parameters.AddWithValue("@p_Q_POINT", TbxQPoint.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Applies the login level's rights from CS_USER_LEVEL, where "*" in a column grants that
    ''' right. It only ever disables controls, so a right lost here stays lost for the life of the
    ''' form, except for the two logins handled at the end.
    ''' </summary>
    Public Sub CheckLevel()

        Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
        Dim CmdStr As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = CmdStr
        ' Appending "" turns a Nothing level into an empty string, so the parameter always has a
        ' value.
        cmd.Parameters.AddWithValue("@LEVEL", Configuration.LoginLevel & "")
        Try
            sqlconn.Open()
            Dim dr_userlv As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' If no row matches the level or the query fails, every right is disabled.
            If (dr_userlv.Read()) Then
                If dr_userlv("READ").ToString <> "*" Then
                    TbxQPoint.Enabled = False
                End If

                ' ADD and EDIT both control BtnSave, so the button stays enabled only when both
                ' flags are "*".
                If dr_userlv("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If

                If dr_userlv("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If

                If dr_userlv("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If

            Else
                TbxQPoint.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            TbxQPoint.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' These two login values get the save, delete and cancel controls back whatever the level
        ' row or query result was; TbxQPoint is not re-enabled for them.
        If Configuration.LoginUser = "90001" Or Configuration.LoginUser = "90002" Then
            BtnSave.Enabled = True
            BtnDelete.Enabled = True
            ChkCancelled.Enabled = True
        End If

    End Sub

#Region "Custom Event"

#Region "Handles"

    Private Sub RF019_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        TbxQPoint.InitControl(sqlconn, "Q_POINT", "CS_Q_POINT")
        ClearControl()
    End Sub

    Private Sub RF019_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry for this form on MainMenu1 when the window closes.
        MainMenu1.NavRF019.Enabled = True
    End Sub

#End Region

    ''' <summary>
    ''' LoadDetail already ends with CheckLevel, so the level query runs twice on this path.
    ''' </summary>
    Private Sub TbxQPoint_KeyChange(ByVal key As String) Handles TbxQPoint.KeyChange

        ClearControl()

        If TbxQPoint.Text.Trim = "" Then Exit Sub
        LoadDetail()
        CheckLevel()
    End Sub

    ''' <summary>
    ''' Leaving the key box reloads the record, so typed keys take effect without a KeyChange.
    ''' </summary>
    Private Sub TbxQPoint_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxQPoint.Leave
        ClearControl()

        If TbxQPoint.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxImageFile_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbxImageFile.ButtonClick

        ' Button 0 picks a file and button 1 clears the picture.
        If e.Button Is TbxImageFile.Properties.Buttons(0) Then

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                TbxImageFile.Text = OpenFileDialog1.FileName
                ' Image.FromFile keeps the file open for as long as the image exists, so a copy is
                ' shown and the file image is released at once.
                Dim OldImage As Image = PictureEdit1.Image
                Using FileImage As Image = Image.FromFile(OpenFileDialog1.FileName)
                    PictureEdit1.Image = New Bitmap(FileImage)
                End Using
                ' The old picture is disposed only after PictureEdit1 holds the new one, so the
                ' control never shows a disposed image.
                If OldImage IsNot Nothing Then OldImage.Dispose()
            End If

        ElseIf e.Button Is TbxImageFile.Properties.Buttons(1) Then
            Dim OldImage As Image = PictureEdit1.Image
            PictureEdit1.Image = Nothing
            If OldImage IsNot Nothing Then OldImage.Dispose()
            TbxImageFile.Text = ""
        End If

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() = False Then Exit Sub

        SaveData()
        ' Reloading shows the stored user and time and switches an added record to UPDATE mode.
        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxQPoint.Text = ""
        TbxQPoint.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click

        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            If MessageBox.Show(("Do You Want to Delete this Data ?"), "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' The key text survives ClearControl, so LoadDetail re-reads the same record and
                ' shows whatever state the delete procedure left; if the row is gone, the form
                ' stays in ADD mode.
                ClearControl()
                LoadDetail()
            End If

        End If
    End Sub

#End Region


End Class
