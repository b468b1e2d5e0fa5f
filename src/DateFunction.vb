Imports System.Globalization
Imports System.Data.SqlClient

''' <summary>
''' The on-screen date form of the program is dd/MM/yyyy (Gregorian years). These helpers turn it
''' into the text that SQL and DateTime.Parse(x, en-US) accept, give today in the on-screen form,
''' and tell whether a month is closed.
''' </summary>
Public Module DateFunction

    Private ReadOnly ScreenFormats() As String = {"d/M/yyyy", "d/M/yyyy H:mm", "d/M/yyyy H:mm:ss"}

    ''' <summary>
    ''' dd/MM/yyyy text (or a date value) to yyyy-MM-dd text; a time part that is not midnight is
    ''' kept as yyyy-MM-dd HH:mm:ss. Blank, Nothing and DBNull give "" (callers wrap this in
    ''' IIf, which evaluates it even for a blank box). Text that is no date is returned as it is.
    ''' </summary>
    Public Function ThDate2DBDate(ByVal ThDate As Object) As String
        If ThDate Is Nothing OrElse IsDBNull(ThDate) Then Return ""
        Dim d As DateTime
        If TypeOf ThDate Is DateTime Then
            d = CType(ThDate, DateTime)
        Else
            Dim text As String = ThDate.ToString.Trim
            If text = "" Then Return ""
            If Not DateTime.TryParseExact(text, ScreenFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then
                Return text
            End If
        End If
        If d.TimeOfDay = TimeSpan.Zero Then
            Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        End If
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Today as dd/MM/yyyy, the form the date boxes use.
    ''' </summary>
    Public Function THDateNow() As String
        Return DateTime.Now.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' True when CS_PROCESS_LOCK has a LOCK_FLAG for that year and month (the month as unpadded
    ''' text, as screen CSINB stores it).
    ''' </summary>
    Public Function IsYearMonthLocked(ByVal Year As String, ByVal Month As String) As Boolean
        Using conn As New SqlConnection(GetSqlConnString())
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.CommandText = "SELECT COUNT(*) FROM CS_PROCESS_LOCK WHERE YEAR = @YEAR AND MONTH = @MONTH AND LOCK_FLAG IS NOT NULL"
            cmd.Parameters.AddWithValue("@YEAR", Year.Trim)
            cmd.Parameters.AddWithValue("@MONTH", CStr(Val(Month)))
            conn.Open()
            Return CInt(cmd.ExecuteScalar()) > 0
        End Using
    End Function

End Module
