Imports System.Data.SqlClient

''' <summary>
''' Lookup box of the master-data screens: the key text with a pop-up list of the keys that start
''' with what was typed, 50 to a page (|&lt; &lt;&lt; &gt;&gt; &gt;|). Picking a row, or Enter, commits the
''' key and raises KeyChange. PageUp/PageDown step to the previous/next key, Ctrl+Home/Ctrl+End to
''' the first/last. The connection is the caller's; it is opened and closed around each query
''' when it is closed.
''' </summary>
Public Class TextBoxSearchPFRF

    Private SearchSqlconn As SqlConnection
    Private ItemPerPage As Integer = 50
    Private SelectedPage As Integer = 0
    Private TotalPage As Integer = 0
    Private DBField As String = ""
    Private DBTable As String = ""
    Private IsDistinct As Boolean = False
    Private SearchOnKeyUp As Boolean = True
    ' Queries given by the caller (InitControlDisableKeyUp/InitControlCustom); the text _@KEY in
    ' them stands for the key. Empty ones are built from DBField and DBTable.
    Private SqlSearch As String = ""
    Private SqlSearchCount As String = ""
    Private SqlFirst As String = ""
    Private SqlNext As String = ""
    Private SqlLast As String = ""
    Private SqlPrev As String = ""
    Private SqlFind As String = ""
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

    Public Sub InitControl(ByVal sqlconn As SqlConnection, ByVal KeyField As String, ByVal Table As String)
        SearchSqlconn = sqlconn
        DBField = KeyField
        DBTable = Table
        IsDistinct = False
        SearchOnKeyUp = True
        SqlSearch = "" : SqlSearchCount = "" : SqlFirst = "" : SqlNext = "" : SqlLast = "" : SqlPrev = "" : SqlFind = ""
    End Sub

    Public Sub InitControlDistinct(ByVal sqlconn As SqlConnection, ByVal KeyField As String, ByVal Table As String)
        InitControl(sqlconn, KeyField, Table)
        IsDistinct = True
    End Sub

    ''' <summary>
    ''' The list comes from the caller's queries and opens only on the button or F4, not while
    ''' typing.
    ''' </summary>
    Public Sub InitControlDisableKeyUp(ByVal sqlconn As SqlConnection, ByVal KeyField As String, ByVal Table As String, _
                                       ByVal SelectSql As String, ByVal CountSql As String)
        InitControl(sqlconn, KeyField, Table)
        SqlSearch = SelectSql
        SqlSearchCount = CountSql
        SearchOnKeyUp = False
    End Sub

    Public Sub InitControlCustom(ByVal sqlconn As SqlConnection, ByVal KeyField As String, ByVal Table As String, _
                                 ByVal sqlSearchText As String, ByVal sqlSearchCountText As String, ByVal sqlFirstText As String, _
                                 ByVal sqlNextText As String, ByVal sqlLastText As String, ByVal sqlPrevText As String, ByVal sqlFindText As String)
        InitControl(sqlconn, KeyField, Table)
        SqlSearch = sqlSearchText
        SqlSearchCount = sqlSearchCountText
        SqlFirst = sqlFirstText
        SqlNext = sqlNextText
        SqlLast = sqlLastText
        SqlPrev = sqlPrevText
        SqlFind = sqlFindText
    End Sub

    ''' <summary>
    ''' True when the key in the box exists in the table.
    ''' </summary>
    Public ReadOnly Property IsDataExist() As Boolean
        Get
            If Me.Text.Trim = "" OrElse SearchSqlconn Is Nothing Then Return False
            Dim sql As String = SqlFind
            If sql = "" Then sql = "SELECT " & DBField & " FROM " & DBTable & " WHERE " & DBField & " = @KEY"
            Try
                Return QueryTable(sql, Me.Text.Trim, 0, 1).Rows.Count > 0
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
        End Get
    End Property

#Region " Queries "

    ' The caller's queries get the key pasted in place of _@KEY (quotes doubled); the built ones
    ' take it as the parameter @KEY.
    Private Function MakeCommand(ByVal sql As String, ByVal key As String) As SqlCommand
        Dim cmd As SqlCommand = SearchSqlconn.CreateCommand
        If sql.Contains("_@KEY") Then
            cmd.CommandText = sql.Replace("_@KEY", key.Replace("'", "''"))
        Else
            cmd.CommandText = sql
            If sql.Contains("@KEY") Then cmd.Parameters.AddWithValue("@KEY", key)
        End If
        Return cmd
    End Function

    Private Function QueryTable(ByVal sql As String, ByVal key As String, ByVal startRecord As Integer, ByVal maxRecords As Integer) As DataTable
        Dim dt As New DataTable
        Dim wasOpen As Boolean = SearchSqlconn.State = ConnectionState.Open
        Try
            If Not wasOpen Then SearchSqlconn.Open()
            Dim da As New SqlDataAdapter(MakeCommand(sql, key))
            da.Fill(startRecord, maxRecords, dt)
        Finally
            If Not wasOpen Then SearchSqlconn.Close()
        End Try
        Return dt
    End Function

    Private Function QueryValue(ByVal sql As String, ByVal key As String) As Object
        Dim dt As DataTable = QueryTable(sql, key, 0, 1)
        If dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)(0)
    End Function

    Private Function DistinctWord() As String
        If IsDistinct Then Return "DISTINCT "
        Return ""
    End Function

    Private Sub LoadPage()
        Dim key As String = Me.Text.Trim
        Dim sql As String = SqlSearch
        If sql = "" Then sql = "SELECT " & DistinctWord() & DBField & " FROM " & DBTable & " WHERE " & DBField & " LIKE @KEY + '%' ORDER BY " & DBField
        Dim countSql As String = SqlSearchCount
        If countSql = "" Then countSql = "SELECT COUNT(" & DistinctWord() & DBField & ") ITEM_COUNT FROM " & DBTable & " WHERE " & DBField & " LIKE @KEY + '%'"

        Dim itemCount As Integer = CInt(Val(QueryValue(countSql, key) & ""))
        TotalPage = Math.Max(1, CInt(Math.Ceiling(itemCount / ItemPerPage)))
        If SelectedPage >= TotalPage Then SelectedPage = TotalPage - 1
        If SelectedPage < 0 Then SelectedPage = 0

        DataUpdating = True
        SearchDT = QueryTable(sql, key, SelectedPage * ItemPerPage, ItemPerPage)
        GridControl1.DataSource = SearchDT
        DataUpdating = False
        LblPage.Text = "Page : " & (SelectedPage + 1) & " of " & TotalPage
        LblItemCount.Text = "Total " & itemCount & " Items"
    End Sub

    ' The key column of the list: DBField when the query returns it, else the first column.
    Private Function KeyColumn() As String
        If SearchDT.Columns.Contains(DBField) Then Return DBField
        Return SearchDT.Columns(0).ColumnName
    End Function

#End Region

    ''' <summary>
    ''' Lists the keys that start with the text, first page, in the pop-up.
    ''' </summary>
    Public Sub ShowList()
        If Not RunSearch(0) Then Exit Sub
        If Not PopUpTextBox.IsPopupOpen Then
            Opening = True
            PopUpTextBox.ShowPopup()
            Opening = False
        End If
    End Sub

    ' Fills the list with page Page; False when the search failed (the message was shown).
    Private Function RunSearch(ByVal Page As Integer) As Boolean
        If SearchSqlconn Is Nothing Then Return False
        Try
            SelectedPage = Page
            LoadPage()
            Return True
        Catch ex As Exception
            DataUpdating = False
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ' The pop-up opened by its button or F4 lists the keys for the text.
    Private Sub PopUpTextBox_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PopUpTextBox.Popup
        If Not Opening Then RunSearch(0)
    End Sub

    ''' <summary>
    ''' Takes the key of row RowIndex of the list into the box, closes the pop-up and raises
    ''' KeyChange.
    ''' </summary>
    Public Sub PickRow(ByVal RowIndex As Integer)
        If RowIndex < 0 OrElse RowIndex >= SearchDT.Rows.Count Then Exit Sub
        PopUpTextBox.Text = SearchDT.Rows(RowIndex)(KeyColumn()).ToString
        CommitKey()
    End Sub

    Private Sub CommitKey()
        If PopUpTextBox.IsPopupOpen Then PopUpTextBox.ClosePopup()
        RaiseEvent KeyChange(PopUpTextBox.Text.Trim)
    End Sub

    ' Record navigation: the first, next, previous or last key of the table.
    Private Sub MoveTo(ByVal sql As String)
        If SearchSqlconn Is Nothing Then Exit Sub
        Try
            Dim value As Object = QueryValue(sql, Me.Text.Trim)
            If value Is Nothing OrElse IsDBNull(value) Then Exit Sub
            PopUpTextBox.Text = value.ToString
            CommitKey()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PopUpTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PopUpTextBox.KeyDown
        Dim t As String = DBTable
        Dim f As String = DBField
        Select Case e.KeyCode
            Case Keys.Enter
                CommitKey()
            Case Keys.Escape
                If PopUpTextBox.IsPopupOpen Then PopUpTextBox.ClosePopup()
            Case Keys.PageUp
                MoveTo(IIf(SqlPrev <> "", SqlPrev, "SELECT MAX(" & f & ") FROM " & t & " WHERE " & f & " < @KEY").ToString)
            Case Keys.PageDown
                MoveTo(IIf(SqlNext <> "", SqlNext, "SELECT MIN(" & f & ") FROM " & t & " WHERE " & f & " > @KEY").ToString)
            Case Keys.Home
                If e.Control Then MoveTo(IIf(SqlFirst <> "", SqlFirst, "SELECT MIN(" & f & ") FROM " & t).ToString)
            Case Keys.End
                If e.Control Then MoveTo(IIf(SqlLast <> "", SqlLast, "SELECT MAX(" & f & ") FROM " & t).ToString)
        End Select
    End Sub

    Private Sub PopUpTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PopUpTextBox.KeyUp
        If Not SearchOnKeyUp OrElse e.Control OrElse e.Alt Then Exit Sub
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

    ' Takes the key of the focused row of the list into the box.
    Private Function TakeFocusedRow() As Boolean
        If SearchDT.Rows.Count = 0 OrElse GridView1.FocusedRowHandle < 0 Then Return False
        PopUpTextBox.Text = GridView1.GetFocusedRowCellValue(KeyColumn()).ToString
        Return True
    End Function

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

    Private Sub ChangePage(ByVal Page As Integer)
        RunSearch(Page)
    End Sub

    Private Sub BtnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTop.Click
        ChangePage(0)
    End Sub

    Private Sub BtnPreviousPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreviousPage.Click
        ChangePage(SelectedPage - 1)
    End Sub

    Private Sub BtnNexPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNexPage.Click
        ChangePage(SelectedPage + 1)
    End Sub

    Private Sub BtnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLast.Click
        ChangePage(TotalPage - 1)
    End Sub

End Class
