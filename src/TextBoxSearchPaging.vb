' Holds paging settings and an SQL connection for a search control, and exposes the inner
' PopUpTextBox's text as the control's own Text.
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient

Public Class TextBoxSearchPaging
    Dim SearchSqlconn As SqlConnection
    Dim ItemPerPage As Integer = 50
    Dim SelectedPage As Integer = 0
    Dim TotalPage As Integer = 0
    Dim DBField As String = ""
    Dim DBTable As String = ""

    ''' <summary>
    ''' Reads and writes go straight to PopUpTextBox, so the control keeps no separate text value.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return PopUpTextBox.Text
        End Get
        Set(ByVal Value As String)
            PopUpTextBox.Text = Value
        End Set
    End Property

    Public Sub InitControl()
    End Sub

End Class
