''' <summary>
''' Server picker shown at start-up when the ini file lists no server or several. The chosen
''' entry becomes the current server (Configuration.UseServer); Cancel leaves it unset.
''' </summary>
Public Class SelectServerForm

    ' Path of the ini file the list was read from; shown to the user.
    Public inipath As String = ""
    ' The ArrayList of ServerEntry that Configuration.ConfigLoader returned.
    Public FiltedServerList As New ArrayList

    Private Sub SelectServerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LstServer.Items.Clear()
        If FiltedServerList IsNot Nothing Then
            For Each s As ServerEntry In FiltedServerList
                LstServer.Items.Add(s)
            Next
        End If
        If LstServer.Items.Count > 0 Then
            LstServer.SelectedIndex = 0
            LblFile.Text = "File : " & inipath
        Else
            LblFile.Text = "No server found in : " & inipath
        End If
        BtnOK.Enabled = LstServer.Items.Count > 0
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        If LstServer.SelectedItem Is Nothing Then Exit Sub
        Configuration.UseServer(CType(LstServer.SelectedItem, ServerEntry))
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub LstServer_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LstServer.DoubleClick
        BtnOK.PerformClick()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
