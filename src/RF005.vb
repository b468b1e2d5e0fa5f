' Maintains pack-type records in the CS_PACK_TYPE table, each with a detail, remarks, a picture
' and a cancel flag. Leaving or changing the key box clears the form and calls LoadDetail, which
' fills the fields and sets the Save and Delete button captions. Those captions then choose the
' action on click. Every database method opens and closes the one shared sqlconn itself, so calls
' must not overlap. CheckLevel runs after each load and disables controls according to the login
' level's rights.
Imports System.Data.SqlClient

Public Class RF005

    Private Function ImageFromStream(ByVal DataStream As Object) As Image
        ' A NULL PICTURE column gives no image, so the picture box is left empty.
        If DataStream Is DBNull.Value Then Return Nothing
        ' The stream is not disposed here, because Image.FromStream needs its source stream to
        ' stay open for the life of the image.
        Dim MTmp As New IO.MemoryStream(CType(DataStream, Byte()), 0, DataStream.Length)
        Return Image.FromStream(MTmp)
    End Function

    ''' <summary>
    ''' Never returns an empty array. A missing image is stored as the Blank resource in BMP form,
    ''' so a record saved without a picture loads back with that blank image rather than Nothing.
    ''' </summary>
    Private Function ImageToStream(ByVal InputImage As Image) As Byte()
        Dim MTmp As New IO.MemoryStream
        If InputImage Is Nothing Then
            My.Resources.Blank.Save(MTmp, Imaging.ImageFormat.Bmp)
        Else
            InputImage.Save(MTmp, Imaging.ImageFormat.Png)
        End If
        Return MTmp.ToArray
    End Function

    Private Sub ClearControl()
        tbxDetail.Text = ""
        tbxRemark.Text = ""
        TbxImageFile.Text = ""
        PictureEdit1.Image = Nothing
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ' Resets the form to the "new record" state. Delete stays hidden until LoadDetail finds an
        ' existing row.
        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False
        BtnDelete.Visible = False
    End Sub

    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            ' Style 113 formats the time as day, month name, year and time with milliseconds, and
            ' it is shown as plain text.
            sql.CommandText = " select PACK_TYPE, DETAIL, REMARKS, PICTURE, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG " & _
                                " from CS_PACK_TYPE " & _
                                " where PACK_TYPE = @PACK_TYPE "
            sql.Parameters.AddWithValue("@PACK_TYPE", TbxPACK_TYPE.Text.Trim)
            Dim dr As SqlDataReader = sql.ExecuteReader

            If dr.Read Then
                TbxPACK_TYPE.Text = dr("PACK_TYPE").ToString
                PictureEdit1.Image = ImageFromStream(dr("PICTURE"))
                tbxDetail.Text = dr("DETAIL").ToString
                tbxRemark.Text = dr("REMARKS").ToString
                TbxUserID.Text = dr("USER_ID").ToString
                TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                ' A CANCEL_FLAG of "*" marks a cancelled record. Any other value, including NULL,
                ' counts as active.
                ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)

                BtnSave.Text = "UPDATE"

                If ChkCancelled.Checked Then
                    ' This caption is what BtnDelete_Click tests to choose between recovering and
                    ' deleting.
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
            ' The connection is closed before CheckLevel runs, because CheckLevel opens the same
            ' connection itself.
            sqlconn.Close()

            CheckLevel()
        End Try

    End Sub

    Private Function ValidateSave() As Boolean
        If TbxPACK_TYPE.Text.Trim = "" Then
            MsgBox("Please Fill [Pack Type] Before Save.")
            TbxPACK_TYPE.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub SaveData()
        Dim IsUpdate As String
        ' "U" when the key already exists in the table, otherwise "A", which lets one procedure
        ' handle both insert and update.
        IsUpdate = IIf(TbxPACK_TYPE.IsDataExist, "U", "A")

        Try
            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = "[RF005_PROC001]"
            sql.Parameters.AddWithValue("@p_ACTION", IsUpdate)
            sql.Parameters.AddWithValue("@p_pack_type", TbxPACK_TYPE.Text.Trim)
            ' Blank detail or remarks are sent as NULL, not as an empty string.
            sql.Parameters.AddWithValue("@p_detail", IIf(tbxDetail.Text.Trim = "", DBNull.Value, tbxDetail.Text.Trim))
            sql.Parameters.AddWithValue("@p_picture", ImageToStream(PictureEdit1.Image))
            sql.Parameters.AddWithValue("@p_remarks", IIf(tbxRemark.Text.Trim = "", DBNull.Value, tbxRemark.Text.Trim))
            sql.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sql.ExecuteNonQuery()

            ' Reached only when the procedure raises no error, because an exception jumps straight
            ' to the message in the Catch block.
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
            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = "[RF005_PROC002]"
            sql.Parameters.AddWithValue("@p_pack_type", TbxPACK_TYPE.Text.Trim)
            sql.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sql.ExecuteNonQuery()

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
            Dim sql As SqlCommand = sqlconn.CreateCommand
            sql.CommandType = CommandType.StoredProcedure
            sql.CommandText = "[RF005_PROC003]"
            sql.Parameters.AddWithValue("@p_pack_type", TbxPACK_TYPE.Text.Trim)
            sql.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sql.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try
    End Sub


    Private Sub RF005_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Re-enables the main-menu entry for this form.
        MainMenu1.NavRF005.Enabled = True
    End Sub

    Public Sub CheckLevel()
        Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
        Dim sql As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL]" & _
                            " WHERE [LEVEL] = @LEVEL "
        sqlCmd.CommandText = sql
        ' Appending "" turns a Nothing level into an empty string, so the parameter always has a
        ' value.
        sqlCmd.Parameters.AddWithValue("@LEVEL", LoginLevel & "")
        Dim dr As SqlDataReader

        Try

            sqlconn.Open()

            dr = sqlCmd.ExecuteReader

            ' With no row for the level or a failed query, all is disabled. A column must hold "*" to grant
            ' the right.
            If dr.Read Then

                ' Rights only ever disable controls here and never enable them. A control that was
                ' disabled once stays disabled until the form reloads, unless the login check
                ' below applies.
                If dr("READ").ToString <> "*" Then
                    TbxPACK_TYPE.Enabled = False
                End If

                If dr("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If

                ' Save serves both add and edit, so it stays enabled only when both the ADD and
                ' EDIT columns are "*".
                If dr("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If

                If dr("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If

            Else
                TbxPACK_TYPE.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If

        Catch ex As Exception
            TbxPACK_TYPE.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            System.Windows.Forms.MessageBox.Show(ex.Message)

        Finally
            sqlconn.Close()
        End Try

        ' These three login IDs get Save, Delete and the cancel checkbox back, whatever their
        ' level rights say. The key box keeps its level-based state.
        If LoginUser = "00339" Or LoginUser = "00241" Or LoginUser = "00453" Then
            BtnSave.Enabled = True
            BtnDelete.Enabled = True
            ChkCancelled.Enabled = True
        End If
    End Sub

    Private Sub RF005_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before InitControl, since the key box is given this
        ' connection.
        sqlconn.ConnectionString = GetSqlConnString()

        TbxPACK_TYPE.InitControl(sqlconn, "PACK_TYPE", "CS_PACK_TYPE")
        ClearControl()
    End Sub

    Private Sub TbxPACK_TYPE_KeyChange(ByVal key As String) Handles TbxPACK_TYPE.KeyChange
        ClearControl()
        If TbxPACK_TYPE.Text.Trim = "" Then Exit Sub

        ' LoadDetail already runs CheckLevel in its Finally block, so rights are applied again
        ' after the load.
        LoadDetail()
        CheckLevel()
    End Sub

    Private Sub TbxPACK_TYPE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPACK_TYPE.Leave
        ClearControl()
        If TbxPACK_TYPE.Text.Trim = "" Then Exit Sub

        LoadDetail()
    End Sub

    Private Sub TbxImageFile_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbxImageFile.ButtonClick
        ' Button 0 browses for an image file and button 1 clears the picture.
        If e.Button Is TbxImageFile.Properties.Buttons(0) Then
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                TbxImageFile.Text = OpenFileDialog1.FileName
                Dim OldImage As Image = PictureEdit1.Image
                ' Reading the bytes into memory first means the chosen file is not held open by
                ' the image.
                PictureEdit1.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
                ' The old image is disposed only after it has been replaced, so the picture box
                ' never shows a disposed image.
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
        If ValidateSave Then
            SaveData()
            ' Reloading refreshes the user and update time from the database and turns the caption
            ' to UPDATE after an add.
            LoadDetail()
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPACK_TYPE.Text = ""
        TbxPACK_TYPE.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If BtnDelete.Text = "RE-USE" Then
            ' Recovering asks for no confirmation, unlike deleting.
            ReUseData()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ClearControl()
                ' The key text survives ClearControl, so the row is read again. The form then
                ' shows RE-USE if the procedure only flagged the row as cancelled, or ADD if the
                ' row is gone.
                LoadDetail()
            End If
        End If

    End Sub

End Class
