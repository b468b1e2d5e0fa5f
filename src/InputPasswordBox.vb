''' <summary>
''' Modal password prompt whose ShowDialog overload sets the title, prompt and default text, shows
''' the form, and passes the text accepted with OK back through EnteredText.
''' </summary>
Public Class InputPasswordBox

    Protected m_BlankValid As Boolean = True        ' flags if blank user input is acceptable
    Protected m_ReturnText As String = ""           ' text to be returned to calling form


    Public Overloads Function ShowDialog(ByVal TitleText As String, ByVal PromptText As String, ByVal DefaultText As String, _
                                         ByRef EnteredText As String, ByVal BlankValid As Boolean) As System.Windows.Forms.DialogResult

        m_BlankValid = BlankValid
        Lbl_Prompt.Text = PromptText
        Me.Text = TitleText
        TbxPassword.Text = DefaultText
        ' Called directly so the OK button matches BlankValid even when setting Text raised no
        ' TextChanged, for example when the default equals the current text.
        TbxPassword_TextChanged(TbxPassword, System.EventArgs.Empty)

        Me.ShowDialog()

        ' m_ReturnText is set only by the OK button, so cancelling leaves whatever value it held
        ' before.
        EnteredText = m_ReturnText  ' get any text entered by the user

        Return Me.DialogResult

    End Function

    Private Sub TbxPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPassword.TextChanged

        If TbxPassword.Text = "" Then
            BtnOK.Enabled = m_BlankValid
        Else
            BtnOK.Enabled = True
        End If

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        m_ReturnText = TbxPassword.Text

        Me.Close()

    End Sub

End Class
