' Handles startup and navigation for the main menu form. At load it reads server entries from the
' configuration file, asks the user to pick a server unless exactly one was found, then runs a
' modal login and ends the process if authentication failed. Only after that is the form shown and
' its status labels filled from the shared Configuration values. Each link handler opens a new
' production or report form and disables the link that opened it. A helper looks up a user-group
' row and hides the tab pages that group may not use.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors

Imports System.Data.SqlClient
Partial Public Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Load & Close Application "
    Private Sub MainMenu1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim FilterServerList As ArrayList
        FilterServerList = Configuration.ConfigLoader(INIPATH)
        ' Keeps the menu hidden while the server and login dialogs run, so nothing is usable
        ' before authentication.
        Me.Hide()
        ' The picker is skipped only when the list holds exactly one entry. For example, a count
        ' of 0 or 3 opens it, and a count of 1 goes straight to login.
        If FilterServerList.Count = 0 Or FilterServerList.Count > 1 Then
            FormSelectserver.inipath = INIPATH
            FormSelectserver.FiltedServerList = FilterServerList
            FormSelectserver.ShowDialog()
        End If

        ' Configuration.CFDescription is read after the picker closes, so the login label shows
        ' the server that was chosen.
        FormLogin.LblServer.Text = "Server : " & Configuration.CFDescription.ToString
        FormLogin.ShowDialog()
        ' End stops the process at once, so a failed or cancelled login never reaches Me.Show.
        If Configuration.AuthenStatus = False Then
            End
        End If
        ' For this one branch code the skin is switched and the extra label is shown. All other
        ' branches keep the default look.
        If Configuration.CF_ACC_BRANCH_CODE = "CSNBOI" Then
            DefaultLookAndFeel1.LookAndFeel.SkinName = "The Asphalt World"
            LblBOI.Visible = True
        End If
        Me.Show()
        Call GetProgramInfo()
        ' Only these exact login IDs see the NavCS_INB link. Any other user, including an unknown
        ' one, gets it hidden.
        If Configuration.LoginUser = "jdoe" Or Configuration.LoginUser = "00226" Or Configuration.LoginUser = "00394" Or Configuration.LoginUser = "00450" Or Configuration.LoginUser = "00001" Or Configuration.LoginUser = "00493" Or Configuration.LoginUser = "00494" Then
            NavCS_INB.Visible = True
        Else
            NavCS_INB.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Reads the first CS_USER_GROUP row for the group and hides a tab unless its permission column
    ''' is exactly "*". If no row matches, every tab stays visible. For example, MASTER "*" with
    ''' SALES empty keeps XtraTabPage1 and hides XtraTabPage4.
    ''' </summary>
    Private Function CheckGroup(ByVal Group As Integer) As Boolean
        ' The connection string is set again on every call, so a change to the selected server is
        ' picked up before Open.
        SqlConnection1.ConnectionString = Configuration.GetSqlConnString
        Dim mycmd As SqlCommand = SqlConnection1.CreateCommand()
        Dim sql As String = ""
        sql = "SELECT * FROM CS_USER_GROUP WHERE [GROUP] = @GROUP "
        mycmd.CommandText = sql
        ' The group number is sent as text, so 3 is passed as "3".
        mycmd.Parameters.AddWithValue("@GROUP", CStr(Group))


        Try
            SqlConnection1.Open()
            Dim reader As SqlDataReader = mycmd.ExecuteReader()

            If reader.Read() Then
                If Not reader("MASTER").ToString = "*" Then
                    Me.XtraTabPage1.Hide()
                End If

                If Not reader("INVENT").ToString = "*" Then
                    Me.XtraTabPage2.Hide()
                End If

                If Not reader("PRODUCT").ToString = "*" Then
                    Me.XtraTabPage3.Hide()
                End If

                If Not reader("SALES").ToString = "*" Then
                    Me.XtraTabPage4.Hide()
                End If

                If Not reader("INVENT_CHECK").ToString = "*" Then
                    Me.XtraTabPage5.Hide()
                End If
            End If


        Catch ex As Exception
            ' Any database error is only shown to the user. Tabs that were hidden before the
            ' failure stay hidden, and the rest stay visible.
            MessageBox.Show(ex.Message)

        Finally
            ' Runs on success and on error, so the shared SqlConnection1 is closed and can be
            ' opened again by the next call.
            Call SqlConnection1.Close()
        End Try

    End Function

    ''' <summary>
    ''' Fills the status labels from the values chosen during login and adds the server description
    ''' to the title bar.
    ''' </summary>
    Private Sub GetProgramInfo()

        LblUserName.Text = "Connected Server:" & Configuration.CFDataSource & "   Database:" & Configuration.CFDatabase & "  UserID:" & Configuration.LoginUser
        LblVersion.Text = "Version : " & Application.ProductVersion
        ' Adds to the existing caption rather than replacing it, so each call appends another
        ' bracketed description.
        Me.Text = Me.Text & "   [ " & Configuration.CFDescription & " ]"
    End Sub

#End Region

#Region " Link Click Event "
    '*********************************************
    '*********************************************
    '***        PRODUCTION MODULE   **************      
    '*********************************************
    '*********************************************
    Private Sub NavPF001_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF001.LinkClicked
        ' A new form instance is made on each click. Disabling the link right after Show keeps
        ' this link from opening a second copy, and nothing in this handler enables it again.
        Dim PF001 As New PF001
        PF001.Show()
        NavPF001.Enabled = False
    End Sub

    Private Sub NavPF002_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF002.LinkClicked
        Dim PF002 As New PF002
        PF002.Show()
        NavPF002.Enabled = False
    End Sub

    Private Sub NavPF004_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF004.LinkClicked
        Dim PF004 As New PF004
        PF004.Show()
        NavPF004.Enabled = False
    End Sub

    Private Sub NavPF005_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF005.LinkClicked
        Dim PF005 As New PF005
        PF005.Show()
        NavPF005.Enabled = False
    End Sub

    Private Sub NavPF008_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF008.LinkClicked
        Dim PF008 As New PF008
        PF008.Show()
        NavPF008.Enabled = False
    End Sub

    Private Sub NavPF009_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF009.LinkClicked
        Dim PF009 As New PF009
        PF009.Show()
        NavPF009.Enabled = False
    End Sub

    Private Sub NavPF010_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF010.LinkClicked
        Dim PF010 As New PF010
        PF010.Show()
        NavPF010.Enabled = False
    End Sub

    Private Sub NavPFFIND_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPFFIND.LinkClicked
        Dim PFFIND As New PFFIND
        PFFIND.Show()
        NavPFFIND.Enabled = False
    End Sub

    '*********************************************
    '*********************************************
    '***        REPORT INVENTORY MODULE   ********      
    '*********************************************
    '*********************************************
    Private Sub NavRF001_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF001.LinkClicked
        ' Report links follow the same pattern as the production links: create a new form, show it
        ' without blocking, then disable the link so it cannot be clicked again.
        Dim RF001 As New RF001
        RF001.Show()
        NavRF001.Enabled = False
    End Sub

    Private Sub NavRF002_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF002.LinkClicked
        Dim RF002 As New RF002
        RF002.Show()
        NavRF002.Enabled = False
    End Sub

    Private Sub NavRF003_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF003.LinkClicked
        Dim RF003 As New RF003
        RF003.Show()
        NavRF003.Enabled = False
    End Sub

    Private Sub NavRF003A_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF003A.LinkClicked
        Dim RF003A As New RF003A
        RF003A.Show()
        NavRF003A.Enabled = False
    End Sub

    Private Sub NavRF004_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF004.LinkClicked
        Dim RF004 As New RF004
        RF004.Show()
        NavRF004.Enabled = False
    End Sub

    Private Sub NavRF005_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF005.LinkClicked
        Dim RF005 As New RF005
        RF005.Show()
        NavRF005.Enabled = False
    End Sub

    Private Sub NavRF006_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF006.LinkClicked
        Dim RF006 As New RF006
        RF006.Show()
        NavRF006.Enabled = False
    End Sub

    Private Sub NavRF007_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF007.LinkClicked
        Dim RF007 As New RF007
        RF007.Show()
        NavRF007.Enabled = False
    End Sub

    Private Sub NavRF008_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF008.LinkClicked
        Dim RF008 As New RF008
        RF008.Show()
        NavRF008.Enabled = False
    End Sub

    Private Sub NavRF009_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF009.LinkClicked
        Dim RF009 As New RF009
        RF009.Show()
        NavRF009.Enabled = False
    End Sub

#End Region


End Class
