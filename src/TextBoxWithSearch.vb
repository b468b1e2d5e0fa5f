Imports System.Data.SqlClient

''' <summary>
''' Lookup box with the caller's own SQL: typing lists the rows of the search query (the text
''' @_KEY in it stands for the typed text) in a pop-up; picking a row, or Enter, commits the key.
''' On commit the key query (parameter @KEY) is run, and when it finds the row the key is taken
''' from it. KeyChange is raised with the key. The connection is the caller's; it is opened and
''' closed around each query when it is closed.
''' </summary>
Public Class TextBoxWithSearch

    Private SearchSqlconn As SqlConnection
    Private DBField As String = ""
    Private SqlSearch As String = ""
    Private SqlKey As String = ""
    ' The last argument of InitControl: the key is written in upper case (True for codes such as
    ' customer and spec, False for names).
    Private KeyUpperCase As Boolean = False
    Private SearchDT As New DataTable
    Private DataUpdating As Boolean = False
    Private Opening As Boolean = False

    ''' <summary>
    ''' Raised with the trimmed key when the user commits a key.
    ''' </summary>
    Public Event KeyChange(ByVal key As String)

    Public Overrides Property Text() As String
        Get
            Return PopUpTextBox.Text
        End Get
        Set(ByVal Value As String)
            PopUpTextBox.Text = Value
        End Set
    End Property

    Public Sub InitControl(ByVal sqlconn As SqlConnection, ByVal KeyField As String, ByVal SearchSql As Object, ByVal KeySql As Object, _
                           ByVal Mask As DevExpress.XtraEditors.Mask.MaskProperties, ByVal UpperCase As Boolean)
        SearchSqlconn = sqlconn
        DBField = KeyField
        SqlSearch = CStr(SearchSql)
        SqlKey = CStr(KeySql)
        KeyUpperCase = UpperCase
        If Mask IsNot Nothing AndAlso Mask.EditMask <> "" Then
            PopUpTextBox.Properties.Mask.MaskType = Mask.MaskType
            PopUpTextBox.Properties.Mask.EditMask = Mask.EditMask
        End If
    End Sub

    Private Function QueryTable(ByVal cmd As SqlCommand) As DataTable
        Dim dt As New DataTable
        Dim wasOpen As Boolean = SearchSqlconn.State = ConnectionState.Open
        Try
            If Not wasOpen Then SearchSqlconn.Open()
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        Finally
            If Not wasOpen Then SearchSqlconn.Close()
        End Try
        Return dt
    End Function

    Private Function KeyColumn(ByVal dt As DataTable) As String
        If dt.Columns.Contains(DBField) Then Return DBField
        Return dt.Columns(0).ColumnName
    End Function

    ''' <summary>
    ''' Lists the rows of the search query for the text in the pop-up.
    ''' </summary>
    Public Sub ShowList()
        If Not RunSearch() Then Exit Sub
        If Not PopUpTextBox.IsPopupOpen Then
            Opening = True
            PopUpTextBox.ShowPopup()
            Opening = False
        End If
    End Sub

    ' Fills the list; False when there is no query or the search failed (the message was shown).
    Private Function RunSearch() As Boolean
        If SearchSqlconn Is Nothing OrElse SqlSearch = "" Then Return False
        Try
            Dim cmd As SqlCommand = SearchSqlconn.CreateCommand
            cmd.CommandText = SqlSearch.Replace("@_KEY", Me.Text.Trim.Replace("'", "''"))
            DataUpdating = True
            SearchDT = QueryTable(cmd)
            GridControl1.DataSource = SearchDT
            DataUpdating = False
            Return True
        Catch ex As Exception
            DataUpdating = False
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ' The pop-up opened by its button or F4 lists the rows for the text.
    Private Sub PopUpTextBox_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopUpTextBox.Popup
        If Not Opening Then RunSearch()
    End Sub

    ''' <summary>
    ''' Takes the key of row RowIndex of the list into the box and commits it.
    ''' </summary>
    Public Sub PickRow(ByVal RowIndex As Integer)
        If RowIndex < 0 OrElse RowIndex >= SearchDT.Rows.Count Then Exit Sub
        PopUpTextBox.Text = SearchDT.Rows(RowIndex)(KeyColumn(SearchDT)).ToString
        CommitKey()
    End Sub

    Private Sub CommitKey()
        If PopUpTextBox.IsPopupOpen Then PopUpTextBox.ClosePopup()
        Dim key As String = PopUpTextBox.Text.Trim
        If KeyUpperCase Then key = key.ToUpper
        If key <> "" AndAlso SearchSqlconn IsNot Nothing AndAlso SqlKey <> "" Then
            Try
                Dim cmd As SqlCommand = SearchSqlconn.CreateCommand
                cmd.CommandText = SqlKey
                cmd.Parameters.AddWithValue("@KEY", key)
                Dim dt As DataTable = QueryTable(cmd)
                If dt.Rows.Count > 0 Then key = dt.Rows(0)(KeyColumn(dt)).ToString.Trim
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        PopUpTextBox.Text = key
        RaiseEvent KeyChange(key)
    End Sub

    Private Function TakeFocusedRow() As Boolean
        If SearchDT.Rows.Count = 0 OrElse GridView1.FocusedRowHandle < 0 Then Return False
        PopUpTextBox.Text = GridView1.GetFocusedRowCellValue(KeyColumn(SearchDT)).ToString
        Return True
    End Function

    Private Sub PopUpTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PopUpTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                CommitKey()
            Case Keys.Escape
                If PopUpTextBox.IsPopupOpen Then PopUpTextBox.ClosePopup()
        End Select
    End Sub

    Private Sub PopUpTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PopUpTextBox.KeyUp
        If e.Control OrElse e.Alt Then Exit Sub
        Select Case e.KeyCode
            Case Keys.Enter, Keys.Escape, Keys.Tab, Keys.F4, Keys.Up, Keys.Down, Keys.Left, Keys.Right, _
                 Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End, Keys.ShiftKey, Keys.ControlKey, Keys.Menu
                Exit Sub
        End Select
        If Me.Text.Trim = "" Then Exit Sub
        ShowList()
        ' Typing goes on in the box while the list is open.
        PopUpTextBox.Focus()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If TakeFocusedRow() Then CommitKey()
    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyDown
        If e.KeyCode = Keys.Enter AndAlso TakeFocusedRow() Then CommitKey()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If DataUpdating OrElse Not GridControl1.IsFocused Then Exit Sub
        TakeFocusedRow()
    End Sub

End Class
