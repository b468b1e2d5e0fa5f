' Declares the fields of a DevExpress XtraForm used as a main menu: the path of an ini file in the
' program's folder, a server-selection form and a login form, a component container, and a set of
' navigation-bar items plus one navigation-bar group. Because the class is Partial, these members
' join any other Partial declaration of MainMenu1 in one type. INIPATH and the two form fields are
' set by their initializers as each MainMenu1 instance is constructed, so both forms exist before
' the menu is shown.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Dim at class level makes this field Private. It names the ini file beside the program.
    ''' </summary>
    Dim INIPATH As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "FenvoRix.ini")

    ''' <summary>
    ''' Not declared WithEvents, so no Handles clause can bind to this form's events. Handlers have
    ''' to be attached with AddHandler and removed with RemoveHandler.
    ''' </summary>
    Private FormSelectserver As New SelectServerForm
    ''' <summary>
    ''' Same rule as FormSelectserver: no WithEvents, so events are wired only through AddHandler.
    ''' </summary>
    Private FormLogin As New LoginForm

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until code assigns it, and anything that disposes
    ''' through it must check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each navigation item is declared WithEvents, so a method whose Handles clause names the
    ''' field receives that item's events, and assigning a new object to the field moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents NavCSP31 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP32 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem37 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem38 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem39 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem40 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem41 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem42 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem43 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem44 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem51 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem52 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem55 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem56 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem57 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem58 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem59 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM60 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM60_EXCEL As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF019 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF020 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem36 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP33 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR063_06 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSNSC As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM62 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM63_Excel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF021 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' This is the only NavBarGroup among these fields; the rest are items, which a NavBar shows
    ''' inside groups.
    ''' </summary>
    Friend WithEvents NavBarGroup56 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSP34 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP35 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP36 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarCSA009E As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPO2 As DevExpress.XtraNavBar.NavBarItem
End Class
