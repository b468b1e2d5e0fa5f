' Looks up, adds, updates, cancels and restores records in CS_LIMIT_SAMPLE, each holding a picture
' and remarks. Changing or leaving the key box clears the editors and reloads the record by key.
' That load decides whether the save button reads ADD or UPDATE and whether the delete button
' reads DELETE or RE-USE. Writes go through three stored procedures, and each click reloads
' afterwards so captions and stamp fields follow the stored row. Every database step opens and
' closes the shared sqlconn itself, and CheckLevel then disables whatever the login level lacks
' rights for.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls


Public Class RF020

    ''' <summary>
    ''' DataStream is untyped so a DBNull column maps to no picture, while a byte array is wrapped
    ''' over its full length; the stream is not disposed because Image.FromStream needs it open for
    ''' the image's lifetime.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream) As Image

        If DataStream Is DBNull.Value Then
            Return Nothing
        End If

        Dim ms As New MemoryStream(DataStream, 0, DataStream.Length)
        Return Image.FromStream(ms)

    End Function

    Private Function ImageToStream(ByVal InputImage As Image) As Byte()

        Dim ms As New MemoryStream
        If InputImage Is Nothing Then
            ' With no picture the Blank resource is saved as BMP, so the picture parameter never
            ' carries null; real pictures are stored as PNG.
            My.Resources.Blank.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        Else
            InputImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
        End If

        Return ms.ToArray

    End Function

    ''' <summary>
    ''' Resets the editors to the new-record state but leaves the key box alone, so the key handlers
    ''' can still load by it.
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

    Private Sub LoadDetail()

        Try

            sqlconn.Open()
            Dim zCmd As SqlCommand = sqlconn.CreateCommand
            ' Style 113 makes the server format UPDATE_TIME as day, month name, year and time with
            ' milliseconds, so the box shows that text as is.
            zCmd.CommandText = " select LIMIT_SAMPLE, REMARKS, PICTURE, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG " & _
                               " from CS_LIMIT_SAMPLE " & _
                               " where LIMIT_SAMPLE = @LIMIT_SAMPLE "
            zCmd.Parameters.AddWithValue("@LIMIT_SAMPLE", TbxLimitSample.Text.Trim)

            Dim zRd As SqlDataReader
            zRd = zCmd.ExecuteReader
            If zRd.Read Then
                TbxLimitSample.Text = zRd.Item("LIMIT_SAMPLE").ToString
                PictureEdit1.Image = ImageFromStream(zRd.Item("PICTURE"))
                tbxRemark.Text = zRd.Item("REMARKS").ToString
                TbxUserID.Text = zRd.Item("USER_ID").ToString
                TbxUpdateTime.Text = zRd.Item("UPDATE_TIME").ToString
                ' Only CANCEL_FLAG equal to "*" counts as cancelled; any other value, NULL
                ' included, reads as active.
                ChkCancelled.Checked = IIf(zRd.Item("CANCEL_FLAG").ToString = "*", True, False)

                BtnSave.Text = "UPDATE"
                If ChkCancelled.Checked = True Then
                    ' The delete button doubles as the restore button, and BtnDelete_Click tells
                    ' the two apart by this caption only.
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
            ' Closing comes before CheckLevel because CheckLevel opens this same sqlconn; being in
            ' Finally, rights are applied even when the load fails.
            sqlconn.Close()

            CheckLevel()

        End Try

    End Sub

    Private Function ValidateSave() As Boolean

        If TbxLimitSample.Text.Trim = "" Then
            MsgBox("Please Fill [LIMIT SAMPLE] Before Save.")
            TbxLimitSample.Focus()
            Return False
        End If

      
        Return True

    End Function

    Private Sub SaveData()

        ' Action is "U" when the key box reports an existing record and "A" otherwise, so one
        ' procedure serves both adding and updating.
        Dim zAction As String = IIf(TbxLimitSample.IsDataExist = True, "U", "A")
        Try

            sqlconn.Open()
            Dim zCmd As SqlCommand = sqlconn.CreateCommand
            zCmd.CommandType = CommandType.StoredProcedure
            zCmd.CommandText = "[RF020_PROC001]"

            zCmd.Parameters.AddWithValue("@p_ACTION", zAction)
            zCmd.Parameters.AddWithValue("@p_LIMIT_SAMPLE", TbxLimitSample.Text.Trim)

            zCmd.Parameters.AddWithValue("@p_picture", ImageToStream(PictureEdit1.Image))

            ' An empty or blank remark is stored as NULL rather than an empty string.
            zCmd.Parameters.AddWithValue("@p_remarks", IIf(tbxRemark.Text.Trim = "", DBNull.Value, tbxRemark.Text.Trim))
            zCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)


            zCmd.ExecuteNonQuery()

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
            Dim zCmd As SqlCommand = sqlconn.CreateCommand
            zCmd.CommandType = CommandType.StoredProcedure
            zCmd.CommandText = "[RF020_PROC002]"
            ' Only the key and the user are sent, so what deleting does to the row is left to the
            ' procedure.
            zCmd.Parameters.AddWithValue("@p_LIMIT_SAMPLE", TbxLimitSample.Text.Trim)

            zCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            zCmd.ExecuteNonQuery()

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
            Dim zCmd As SqlCommand = sqlconn.CreateCommand
            zCmd.CommandType = CommandType.StoredProcedure
            zCmd.CommandText = "[RF020_PROC003]"
            ' Restoring takes the same two values as deleting and is reached only through the
            ' RE-USE caption.
            zCmd.Parameters.AddWithValue("@p_LIMIT_SAMPLE", TbxLimitSample.Text.Trim)

            zCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            zCmd.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Looks up the rights for LoginLevel. A Nothing level is sent as "". Rights are only ever
    ''' taken away here, never given back. If no row matches or the query fails, all are taken away.
    ''' </summary>
    Sub CheckLevel()
        Dim zCmd As SqlCommand = sqlconn.CreateCommand
        Dim sql As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        zCmd.CommandText = sql
        zCmd.Parameters.AddWithValue("@LEVEL", If(LoginLevel, ""))
        Try
            sqlconn.Open()
            Dim re As SqlDataReader
            re = zCmd.ExecuteReader
            If re.Read Then
                If Not re.Item("READ").ToString = "*" Then
                    TbxLimitSample.Enabled = False
                End If
                ' One button serves both adding and updating, so lacking either the ADD or the
                ' EDIT right disables saving.
                If Not re.Item("ADD").ToString = "*" Then
                    BtnSave.Enabled = False
                End If
                If Not re.Item("EDIT").ToString = "*" Then
                    BtnSave.Enabled = False
                End If
                ' The checkbox and the delete button share the DELETE right, which therefore also
                ' governs RE-USE.
                If Not re.Item("DELETE").ToString = "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                TbxLimitSample.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If

        Catch ex As Exception
            TbxLimitSample.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False

            MessageBox.Show(ex.Message)

        Finally
            sqlconn.Close()
        End Try


    End Sub

    Private Sub RF020_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The connection string must be set before InitControl hands sqlconn to the key box.
        sqlconn.ConnectionString = GetSqlConnString()

        TbxLimitSample.InitControl(sqlconn, "LIMIT_SAMPLE", "CS_LIMIT_SAMPLE")

        ClearControl()

    End Sub

    Private Sub RF020_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once it closes.
        My.Forms.MainMenu1.NavRF020.Enabled = True
    End Sub

    Private Sub TbxLimitSample_KeyChange(ByVal key As String) Handles TbxLimitSample.KeyChange
        ClearControl()
        ' A blank key skips the lookup and keeps the cleared state with an ADD caption.
        If TbxLimitSample.Text.Trim = "" Then Exit Sub
        LoadDetail()
        CheckLevel()
    End Sub

    Private Sub TbxLimitSample_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLimitSample.Leave
        ClearControl()
        If TbxLimitSample.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxImageFile_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TbxImageFile.ButtonClick

        ' The old image is kept so it is disposed only after the editor holds its replacement,
        ' which frees memory and any file lock from Image.FromFile.
        Dim zOldImage As Image = PictureEdit1.Image
        ' Button 0 browses for an image file; button 1 clears the picture and the file name.
        If e.Button Is TbxImageFile.Properties.Buttons(0) Then
            If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
                TbxImageFile.Text = OpenFileDialog1.FileName
                PictureEdit1.Image = Image.FromFile(OpenFileDialog1.FileName)
                If zOldImage IsNot Nothing Then zOldImage.Dispose()
            End If
        ElseIf e.Button Is TbxImageFile.Properties.Buttons(1) Then
            PictureEdit1.Image = Nothing
            If zOldImage IsNot Nothing Then zOldImage.Dispose()
            TbxImageFile.Text = ""
        End If

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If ValidateSave() = True Then

            SaveData()
            ' Reloading after a save turns ADD into UPDATE and refreshes the user and time stamps;
            ' it runs even if the save reported an error.
            LoadDetail()
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click

        ClearControl()
        TbxLimitSample.Text = ""
        TbxLimitSample.Focus()

    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click

        ' Restoring needs no confirmation, unlike deleting.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ' Clearing first drops the old picture and remark, so the reload shows only what
            ' remains stored for the key.
            ClearControl()
            LoadDetail()
        End If

    End Sub

End Class
