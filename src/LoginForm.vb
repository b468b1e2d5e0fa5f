Imports System.Data.SqlClient

''' <summary>
''' Log-in dialog shown at start-up. OK checks the user ID and password against CS_USER of the
''' chosen server; on success it fills the login fields of Configuration, sets AuthenStatus and
''' closes. A wrong ID or password is refused with a message and the dialog stays open.
''' </summary>
Public Class LoginForm

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        If CheckLogin(TbxUserID.Text.Trim, TbxPassword.Text) Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            TbxPassword.Text = ""
            TbxPassword.Focus()
        End If
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Configuration.AuthenStatus = False
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' True when CS_USER has the ID with that password; the user's NAME, LEVEL and GROUP are then
    ''' taken into Configuration. Otherwise a message says why and AuthenStatus stays False.
    ''' </summary>
    Private Function CheckLogin(ByVal UserID As String, ByVal Password As String) As Boolean
        Configuration.AuthenStatus = False
        If UserID = "" Then
            MessageBox.Show("Please enter the user ID.", "Login")
            Return False
        End If
        Try
            Using conn As New SqlConnection(Configuration.GetSqlConnString())
                Dim cmd As SqlCommand = conn.CreateCommand
                cmd.CommandText = "SELECT [ID], [NAME], [LEVEL], [GROUP] FROM CS_USER WHERE [ID] = @ID AND [PASSWORD] = @PASSWORD"
                cmd.Parameters.AddWithValue("@ID", UserID)
                cmd.Parameters.AddWithValue("@PASSWORD", Password)
                conn.Open()
                Using rd As SqlDataReader = cmd.ExecuteReader
                    If Not rd.Read Then
                        MessageBox.Show("Wrong user ID or password.", "Login")
                        Return False
                    End If
                    Configuration.LoginUser = rd("ID").ToString
                    Configuration.LoginName = rd("NAME").ToString
                    Configuration.LoginLevel = rd("LEVEL").ToString
                    Configuration.Group = CStr(Val(rd("GROUP").ToString))
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Login")
            Return False
        End Try
        Configuration.AuthenStatus = True
        Return True
    End Function

End Class
