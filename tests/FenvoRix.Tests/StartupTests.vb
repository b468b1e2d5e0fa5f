' Start-up: MainMenu1 (the start form) reads the ini, asks for the login, and shows the menu
' with the server and user in its labels. Needs MariaDB with db/ loaded and the SQL Server
' replacement on 127.0.0.1:1433 (tests/run.sh starts them), and a display (xvfb-run).
<Collection("Configuration")>
Public Class StartupTests

    <Fact>
    Public Sub SeededUserLogsInAndMenuShowsServerAndUser()
        Ui.WhenShown(Of FenvoRix.LoginForm)(Sub(f)
                                                f.TbxUserID.Text = "admin"
                                                f.TbxPassword.Text = "admin"
                                                f.BtnOK.PerformClick()
                                            End Sub)
        Dim menu = Ui.Get(Function() Ui.DefaultForm(Of FenvoRix.MainMenu1)())
        Ui.Run(Sub() menu.Show())
        Assert.True(FenvoRix.Configuration.AuthenStatus)
        Assert.Equal("1", CStr(FenvoRix.Configuration.LoginLevel))
        Dim label = Ui.Get(Function() menu.LblUserName.Text)
        Assert.Contains("127.0.0.1", label)
        Assert.Contains("LORROZA_FACTORY", label)
        Assert.Contains("UserID:admin", label)
        Assert.True(Ui.Get(Function() menu.Visible AndAlso menu.XtraTabControl1.TabPages.Count > 0))
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndLeavesTheUserOut()
        FenvoRix.Configuration.AuthenStatus = False
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
        Dim stayedOpen As Boolean
        Ui.WhenShown(Of FenvoRix.LoginForm)(Sub(f)
                                                f.TbxUserID.Text = "admin"
                                                f.TbxPassword.Text = "wrong"
                                                f.BtnOK.PerformClick()
                                                ' The dialog stays open after the refusal; the user gives up.
                                                stayedOpen = f.Visible
                                                f.BtnCancel.PerformClick()
                                            End Sub)
        Ui.Run(Sub()
                   Using f As New FenvoRix.LoginForm
                       f.ShowDialog()
                   End Using
               End Sub)
        Assert.True(stayedOpen)
        Assert.False(FenvoRix.Configuration.AuthenStatus)
        Assert.Contains(Ui.Messages, Function(m) m.Contains("Wrong user ID or password"))
    End Sub
End Class
