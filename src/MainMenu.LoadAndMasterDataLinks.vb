' Runs the application's startup on load: server entries are read from the INI file, the user
' picks one when there is not exactly one, and a login dialog follows that ends the program if
' authentication fails. After login the form may switch skin for one branch code, shows itself and
' writes connection details into its labels. CheckGroup reads one user-group row and hides each
' module tab not marked "*". The remaining handlers each open a new instance of a form from a
' navigation link and then disable that link.
Imports System.Data.SqlClient
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order is needed: the menu is hidden while the modal dialogs run, server choice comes
    ''' before login because the login label reads Configuration.CFDescription, and the menu is
    ''' shown only after authentication has passed.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim list As ArrayList = Configuration.ConfigLoader(INIPATH)
        Me.Hide()
        ' Exactly one configured server skips the selection dialog. Zero or several open it. For
        ' example, a list of 3 entries shows the dialog, and a list of 1 goes straight to login.
        If list.Count = 0 Or list.Count > 1 Then
            ' The INI path and the list are handed over before ShowDialog, which blocks until the
            ' selection dialog closes.
            FormSelectserver.inipath = INIPATH
            FormSelectserver.FiltedServerList = list
            FormSelectserver.ShowDialog()
        End If
        FormLogin.LblServer.Text = "Server : " & Configuration.CFDescription.ToString
        ' ShowDialog is modal, so AuthenStatus is checked only after the login form has closed.
        FormLogin.ShowDialog()
        ' End stops the whole process at once, skipping form closing events, so the main menu
        ' never appears.
        If Configuration.AuthenStatus = False Then 'กรณีไม่สำเร็จ
            End
        End If
        ' Only the branch code "CSNBOI" switches the skin and shows the BOI label. Every other
        ' code keeps the current look.
        If Configuration.CF_ACC_BRANCH_CODE = "CSNBOI" Then
            Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "The Asphalt World"
            Me.LblBOI.Visible = True
        End If
        Me.Show()
        ' Runs after login, because the labels read configuration values filled in during server
        ' selection and login.
        Call GetProgramInfo()
    End Sub

    Private Sub GetProgramInfo()
        Me.LblUserName.Text = "Connected Server:" & Configuration.CFDataSource & "   Database:" & Configuration.CFDatabase & "  UserID:" & Configuration.LoginUser
        Me.LblVersion.Text = "Version : " & Application.ProductVersion
        ' Appends to the existing caption, so a title "Main Menu" with description "Prod" becomes
        ' "Main Menu   [ Prod ]". Calling this twice would append the description twice.
        Me.Text = Me.Text & "   [ " & Configuration.CFDescription & " ]"
    End Sub

    ''' <summary>
    ''' Looks up the group in CS_USER_GROUP and uses only the first row. Each of five module columns
    ''' must equal "*" to keep its tab. Any other value, including empty or NULL (which ToString
    ''' turns into ""), hides the tab. For example, MASTER="*" and SALES="" keeps tab 1 and hides
    ''' tab 4.
    ''' </summary>
    Private Function CheckGroup(ByVal Group As Integer) As Boolean
        ' The connection string is reassigned on each call from Configuration, so the query goes
        ' to the server chosen at startup.
        SqlConnection1.ConnectionString = Configuration.GetSqlConnString
        Dim SqlcmC As SqlCommand = SqlConnection1.CreateCommand
        Dim SqlStr As String = "SELECT * FROM CS_USER_GROUP WHERE [GROUP] = @GROUP "
        SqlcmC.CommandText = SqlStr
        ' The group number is sent as a string parameter rather than concatenated into the SQL
        ' text.
        SqlcmC.Parameters.AddWithValue("@GROUP", CStr(Group))
        Try
            SqlConnection1.Open()
            Dim dr As SqlDataReader = SqlcmC.ExecuteReader
            ' If no row matches the group, nothing is hidden and every tab stays visible.
            If dr.Read Then 'ดูทุกfeild
                If dr("MASTER").ToString <> "*" Then Me.XtraTabPage1.Hide()
                If dr("INVENT").ToString <> "*" Then Me.XtraTabPage2.Hide()
                If dr("PRODUCT").ToString <> "*" Then Me.XtraTabPage3.Hide()
                If dr("SALES").ToString <> "*" Then Me.XtraTabPage4.Hide()
                If dr("INVENT_CHECK").ToString <> "*" Then Me.XtraTabPage5.Hide()
            End If
        Catch ex As Exception
            ' On any database error the message is shown and the tabs keep whatever visibility
            ' they had.
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the shared connection on both the success and the error path, so the
            ' next call can open it again.
            SqlConnection1.Close()
        End Try
    End Function

    ''' <summary>
    ''' Every navigation handler below follows one pattern: create a new form, show it non-modally
    ''' so the menu stays usable, then disable the link that was clicked.
    ''' </summary>
    Private Sub NavPF001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF001.LinkClicked
        Dim M_form As PF001 = New PF001
        M_form.Show()
        ' Disabling the link after Show stops a second click from opening another copy of the same
        ' form.
        Me.NavPF001.Enabled = False
    End Sub

    Private Sub NavPF002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF002.LinkClicked
        Dim M_form As PF002 = New PF002
        M_form.Show()
        Me.NavPF002.Enabled = False
    End Sub

    Private Sub NavPF003_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF003.LinkClicked
        Dim M_form As PF003 = New PF003
        M_form.Show()
        Me.NavPF003.Enabled = False
    End Sub
    Private Sub NavPF004_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF004.LinkClicked
        Dim M_form As PF004 = New PF004
        M_form.Show()
        Me.NavPF004.Enabled = False
    End Sub

    Private Sub NavPF005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF005.LinkClicked
        Dim M_form As PF005 = New PF005
        M_form.Show()
        Me.NavPF005.Enabled = False
    End Sub

    Private Sub NavPF006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF006.LinkClicked
        Dim M_form As PF006 = New PF006
        M_form.Show()
        Me.NavPF006.Enabled = False
    End Sub


    Private Sub NavPF007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF007.LinkClicked
        Dim M_form As PF007 = New PF007
        M_form.Show()
        Me.NavPF007.Enabled = False
    End Sub

    Private Sub NavPF008_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF008.LinkClicked
        Dim M_form As PF008 = New PF008
        M_form.Show()
        Me.NavPF008.Enabled = False
    End Sub

    Private Sub NavPF009_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPF009.LinkClicked
        Dim M_form As PF009 = New PF009
        M_form.Show()
        Me.NavPF009.Enabled = False
    End Sub
    ''' <summary>
    ''' The search form for the PF group uses the same open-then-disable pattern as the numbered
    ''' forms.
    ''' </summary>
    Private Sub NavPFFIND_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPFFIND.LinkClicked
        Dim M_form As PFFIND = New PFFIND
        M_form.Show()
        Me.NavPFFIND.Enabled = False
    End Sub

    Private Sub NavRF001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF001.LinkClicked
        Dim M_form As RF001 = New RF001
        M_form.Show()
        Me.NavRF001.Enabled = False
    End Sub

    Private Sub NavRF002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF002.LinkClicked
        Dim M_form As RF002 = New RF002
        M_form.Show()
        Me.NavRF002.Enabled = False
    End Sub


    Private Sub NavRF003_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF003.LinkClicked
        Dim M_form As RF003 = New RF003
        M_form.Show()
        Me.NavRF003.Enabled = False
    End Sub

    ''' <summary>
    ''' RF003A has its own link and handler, separate from RF003, so each can be opened once.
    ''' </summary>
    Private Sub NavRF003A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF003A.LinkClicked
        Dim M_form As RF003A = New RF003A
        M_form.Show()
        Me.NavRF003A.Enabled = False
    End Sub

    Private Sub NavRF004_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF004.LinkClicked
        Dim M_form As RF004 = New RF004
        M_form.Show()
        Me.NavRF004.Enabled = False
    End Sub

    Private Sub NavRF005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF005.LinkClicked
        Dim M_form As RF005 = New RF005
        M_form.Show()
        Me.NavRF005.Enabled = False
    End Sub

    Private Sub NavRF006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF006.LinkClicked
        Dim M_form As RF006 = New RF006
        M_form.Show()
        Me.NavRF006.Enabled = False
    End Sub


    Private Sub NavRF007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF007.LinkClicked
        Dim M_form As RF007 = New RF007
        M_form.Show()
        Me.NavRF007.Enabled = False
    End Sub

    Private Sub NavRF008_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF008.LinkClicked
        Dim M_form As RF008 = New RF008
        M_form.Show()
        Me.NavRF008.Enabled = False
    End Sub

    Private Sub NavRF009_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF009.LinkClicked
        Dim M_form As RF009 = New RF009
        M_form.Show()
        Me.NavRF009.Enabled = False
    End Sub

    Private Sub NavRF010_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF010.LinkClicked
        Dim M_form As RF010 = New RF010
        M_form.Show()
        Me.NavRF010.Enabled = False
    End Sub

    Private Sub NavRF011_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF011.LinkClicked
        Dim M_form As RF011 = New RF011
        M_form.Show()
        Me.NavRF011.Enabled = False
    End Sub

    Private Sub NavRF012_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF012.LinkClicked
        Dim M_form As RF012 = New RF012
        M_form.Show()
        Me.NavRF012.Enabled = False
    End Sub

    ''' <summary>
    ''' RF017 is wired the same way as the other RF links, whatever their order in this file.
    ''' </summary>
    Private Sub NavRF017_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF017.LinkClicked
        Dim M_form As RF017 = New RF017
        M_form.Show()
        Me.NavRF017.Enabled = False
    End Sub

    ''' <summary>
    ''' The RF search form is opened like the numbered RF forms, and its link is disabled the same
    ''' way.
    ''' </summary>
    Private Sub NavRFFIND_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFFIND.LinkClicked
        Dim M_form As RFFIND = New RFFIND
        M_form.Show()
        Me.NavRFFIND.Enabled = False
    End Sub

    Private Sub NavRF013_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF013.LinkClicked
        Dim M_form As RF013 = New RF013
        M_form.Show()
        Me.NavRF013.Enabled = False
    End Sub

    Private Sub NavSEFIND_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSEFIND.LinkClicked
        ' "As New" creates the instance exactly as the explicit New in the handlers above does.
        Dim M_form As New SEFIND
        M_form.Show()
        Me.NavSEFIND.Enabled = False
    End Sub
    Private Sub NavSMFIND_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSMFIND.LinkClicked
        Dim M_form As New SMFIND
        M_form.Show()
        Me.NavSMFIND.Enabled = False
    End Sub

    ''' <summary>
    ''' CSPD and CSSD follow the same open-then-disable behaviour as every other link in this menu.
    ''' </summary>
    Private Sub NavCSPD_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPD.LinkClicked
        Dim M_form As New CSPD
        M_form.Show()
        Me.NavCSPD.Enabled = False
    End Sub
    Private Sub NavCSSD_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSD.LinkClicked
        Dim M_form As New CSSD
        M_form.Show()
        Me.NavCSSD.Enabled = False
    End Sub

End Class
