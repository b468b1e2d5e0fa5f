' Declares the fields of one part of a Windows Forms class: three DevExpress buttons, a SQL Server
' connection, a DataSet holding four DataTables with their DataColumn fields, a grid lookup
' editor, a data navigator and two DataViews. No methods appear here, so no call order or data
' path is fixed by this code.
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DataMatrix.net
Imports DevExpress.XtraPrinting.BarCode
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports DevExpress.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CSCTR_UNP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The buttons are declared WithEvents, so methods of this class can bind to their Click events
    ''' with Handles clauses instead of AddHandler.
    ''' </summary>
    Private WithEvents BtnCancel As DevExpress.XtraEditors.SimpleButton
    Private WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Private WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Being WithEvents, the connection's own events, such as StateChange, can be handled by
    ''' Handles clauses in this class.
    ''' </summary>
    Private WithEvents sqlconn As System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' The DataSet is the container for the four DataTables declared below; each DataColumn field
    ''' is a separate object reference, and the declaration alone does not fix which table it is
    ''' added to.
    ''' </summary>
    Private WithEvents DataSet1 As System.Data.DataSet
    Private WithEvents DataTable_RemainMat As System.Data.DataTable
    Private WithEvents DataColumn15 As System.Data.DataColumn
    Private WithEvents DataColumn16 As System.Data.DataColumn
    Private WithEvents DataColumn20 As System.Data.DataColumn
    Private WithEvents DataColumn21 As System.Data.DataColumn
    Private WithEvents DataColumn22 As System.Data.DataColumn
    Private WithEvents DataColumn23 As System.Data.DataColumn
    Private WithEvents DataColumn24 As System.Data.DataColumn
    Private WithEvents DataColumn36 As System.Data.DataColumn
    Private WithEvents DataColumn37 As System.Data.DataColumn
    Private WithEvents DataTable_FG As System.Data.DataTable
    Private WithEvents DataColumn38 As System.Data.DataColumn
    Private WithEvents DataColumn39 As System.Data.DataColumn
    Private WithEvents DataColumn40 As System.Data.DataColumn
    Private WithEvents DataColumn41 As System.Data.DataColumn
    Private WithEvents DataColumn42 As System.Data.DataColumn
    Private WithEvents DataColumn43 As System.Data.DataColumn
    Private WithEvents DataColumn44 As System.Data.DataColumn
    Private WithEvents DataColumn45 As System.Data.DataColumn
    Private WithEvents DataColumn46 As System.Data.DataColumn
    Private WithEvents DataColumn47 As System.Data.DataColumn
    Private WithEvents DataColumn48 As System.Data.DataColumn
    Private WithEvents DataTable_Defect As System.Data.DataTable
    Private WithEvents DataColumn1 As System.Data.DataColumn
    Private WithEvents DataColumn2 As System.Data.DataColumn
    Private WithEvents DataColumn3 As System.Data.DataColumn
    Private WithEvents DataColumn4 As System.Data.DataColumn
    Private WithEvents DataColumn5 As System.Data.DataColumn
    Private WithEvents DataColumn6 As System.Data.DataColumn
    Private WithEvents DataColumn7 As System.Data.DataColumn
    Private WithEvents DataColumn8 As System.Data.DataColumn
    Private WithEvents DataColumn9 As System.Data.DataColumn
    Private WithEvents DataColumn10 As System.Data.DataColumn
    Private WithEvents DataColumn11 As System.Data.DataColumn
    Private WithEvents DataColumn12 As System.Data.DataColumn
    Private WithEvents DataTable_CustPoNo As System.Data.DataTable
    Private WithEvents DataColumn13 As System.Data.DataColumn

    ''' <summary>
    ''' A class-level Dim declares a Private field; without WithEvents these four cannot use Handles
    ''' clauses, so any event wiring for them needs AddHandler.
    ''' </summary>
    Dim gridLookup As GridLookUpEdit
    Dim dataNav As DataNavigator
    ''' <summary>
    ''' Each DataView keeps its own sort and row filter over a DataTable, so two views can show the
    ''' same table's rows differently without copying them.
    ''' </summary>
    Dim dvMain As DataView
    Dim dvDropDown As DataView
End Class
