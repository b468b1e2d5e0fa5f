' Declares the fields of the MainMenu form: a long set of DevExpress navigation bar controls,
' groups and items, one SQL Server connection, an ini file path and two dialog forms. The control
' fields are declared WithEvents and without New, so each stays Nothing until something assigns
' it, and any Handles clause in the class binds to whatever object the field holds at that moment.
' The ini path and the two dialog forms are built by field initializers instead, which run
' whenever a MainMenu is constructed, before its constructor body. The DesignerGenerated attribute
' marks the class as one the Windows Forms designer maintains.
Imports DevExpress.XtraNavBar
Imports DevExpress.Utils
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend opens these fields to the whole assembly, not just this form. Assigning a new object
    ''' to a WithEvents field detaches the handlers from the old object and attaches them to the new
    ''' one, so replacing an item at run time keeps its Handles bindings.
    ''' </summary>
    Friend WithEvents NavCSCTR_UNP As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM25 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup32 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSR063_01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR063_02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR063_03 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR063_04 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM26 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPD As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCS_CLAIM As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM28 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSD As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSP As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' Bars, groups and items are separate, unrelated fields, so the order of declaration here does
    ''' not decide which item sits in which group or which group sits in which bar.
    ''' </summary>
    Friend WithEvents NavBarControl18 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavCSCHSTK1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup33 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSCHSTK2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCHSTK3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl19 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup34 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSRO64_01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRO64_02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRO64_03 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRO64_04 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSMT As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSMTC As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCHSTK4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM29 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCHSTK5 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM30 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCHSTK6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR070 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR070_S As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCS_INB As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCHSTK7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCHSTK8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM31 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem9 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl5 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup39 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSA001 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA002 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA003 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA004 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA005 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA006 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA007 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA008 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSINC As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA009 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA010 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM32 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM33 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' Because the connection is declared WithEvents, its StateChange and InfoMessage events can be
    ''' handled with Handles clauses. As a form field it lives as long as the form, so it is not
    ''' closed just by a method returning.
    ''' </summary>
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents NavCSPM As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM34 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF017 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM35 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSA As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSAR As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup40 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSBP As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSBI As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSBB As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSBN As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM36 As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' Class-level Dim fields are Private. INIPATH names the ini file beside the program.
    ''' </summary>
    Dim INIPATH As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "FenvoRix.ini")
    ''' <summary>
    ''' The field initializer gives each MainMenu its own SelectServerForm at construction, even if
    ''' the dialog is never shown, and the instance lasts as long as this field refers to it.
    ''' </summary>
    Dim FormSelectserver As New SelectServerForm
    ''' <summary>
    ''' LoginForm is built the same way, so an exception thrown by its constructor surfaces as a
    ''' failure to construct MainMenu itself.
    ''' </summary>
    Dim FormLogin As New LoginForm

End Class
