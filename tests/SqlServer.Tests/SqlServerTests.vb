' Tests of the SQL Server replacement: each kind of statement the program sends through System.Data.SqlClient,
' and each rule of the T-SQL translation that can go wrong, against MariaDB.
Public Class SqlServerTests
    Implements IClassFixture(Of ServerFixture)

    ''' <summary>
    ''' Each call gives a new, already opened connection, and the caller disposes it.
    ''' </summary>
    Private Shared Function Open() As SqlConnection
        Dim c As New SqlConnection(ServerFixture.ConnString)
        c.Open()
        Return c
    End Function

    ''' <summary>
    ''' prms holds name and value pairs in turn, so an odd count throws on prms(i + 1). A new
    ''' connection is opened and closed per call.
    ''' </summary>
    Private Shared Function Scalar(sql As String, ParamArray prms As Object()) As Object
        Using c = Open(), cmd As New SqlCommand(sql, c)
            For i = 0 To prms.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(prms(i)), prms(i + 1))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub WrongPasswordIsRefused()
        ' Only the password text changes, so the open must fail on the login itself and report
        ' 18456.
        Using c As New SqlConnection(ServerFixture.ConnString.Replace("YOUR_DB_PASSWORD", "nope"))
            Dim ex = Assert.Throws(Of SqlException)(Sub() c.Open())
            Assert.Equal(18456, ex.Number)
        End Using
    End Sub

    <Fact>
    Public Sub ParameterisedSelectReturnsTypedRows()
        ' With @NAME empty, LIKE '' + '%' matches every name. AND binds tighter than OR, so row 2
        ' passes through AMT IS NULL, and row 1 passes only if AMT and D match to the millisecond.
        Using c = Open(), cmd As New SqlCommand("SELECT ID, NAME, AMT, D, FLAG, BIN, F FROM T_SQLTEST_A WHERE ID >= @ID AND NAME LIKE @NAME + '%' AND (AMT IS NULL OR AMT = @AMT AND D = @D) ORDER BY ID", c)
            cmd.Parameters.AddWithValue("@ID", 1)
            cmd.Parameters.Add("@NAME", SqlDbType.VarChar, 50).Value = ""
            cmd.Parameters.Add("@AMT", SqlDbType.Decimal).Value = 12.345D
            cmd.Parameters.AddWithValue("@D", New DateTime(2026, 12, 14, 13, 5, 9, 123))
            Using r = cmd.ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal(1, r.GetInt32(0))
                Assert.Equal("COIL", r.GetString(1))
                Assert.Equal(12.345D, r.GetDecimal(2))
                Assert.Equal(New DateTime(2026, 12, 14, 13, 5, 9, 123), r.GetDateTime(3))
                Assert.True(r.GetBoolean(4))
                Assert.Equal(New Byte() {1, 2}, CType(r.GetValue(5), Byte()))
                Assert.Equal(2.5, r.GetDouble(6))
                Assert.True(r.Read())
                Assert.True(r.IsDBNull(2) AndAlso r.IsDBNull(3) AndAlso r.IsDBNull(5))
                Assert.False(r.Read())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DataAdapterFillsTable()
        Using c = Open(), da As New SqlDataAdapter("SELECT *, YR + 1 FROM T_SQLTEST_B WHERE YR = @YR", c)
            ' The year is sent as text against an INT column, so the comparison must convert it;
            ' only the 2026 row matches.
            da.SelectCommand.Parameters.AddWithValue("@YR", "2026")
            Dim dt As New DataTable
            da.Fill(dt)
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("this year", dt.Rows(0)("NOTE"))
            ' an expression without alias has no name, as in SQL Server
            Assert.Equal(2027L, CLng(dt.Rows(0)("Column1")))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateReportsRowsAffected()
        ' SET NOTE = NOTE changes no value, so the expected 2 is the count of rows matched by YR >
        ' 2000, not of rows changed.
        Using c = Open(), cmd As New SqlCommand("UPDATE T_SQLTEST_B SET NOTE = NOTE WHERE YR > @YR", c)
            cmd.Parameters.AddWithValue("@YR", 2000)
            Assert.Equal(2, cmd.ExecuteNonQuery())
        End Using
    End Sub

    <Fact>
    Public Sub ProcedureReturnsRowsOutputAndStatus()
        ' With p_ADD 41 the procedure sets p_OUT_NO to COIL-42, counts both rows of T_SQLTEST_A
        ' into p_OUT_CNT and returns the one COIL row. The return value must be 0 even though the
        ' procedure has no RETURN.
        Using c = Open(), cmd As New SqlCommand("T_SQLTEST_PROC", c)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@p_NAME", "COIL")
            cmd.Parameters.Add("@p_ADD", SqlDbType.Int).Value = 41
            cmd.Parameters.Add("@p_OUT_NO", SqlDbType.VarChar, 20).Direction = ParameterDirection.Output
            cmd.Parameters.Add("@p_OUT_CNT", SqlDbType.Int).Direction = ParameterDirection.Output
            cmd.Parameters.Add("@RETURN_VALUE", SqlDbType.Int).Direction = ParameterDirection.ReturnValue
            Dim dt As New DataTable
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
            Assert.Equal(1, dt.Rows.Count)
            Assert.Equal("COIL-42", cmd.Parameters("@p_OUT_NO").Value)
            Assert.Equal(2, cmd.Parameters("@p_OUT_CNT").Value)
            Assert.Equal(0, cmd.Parameters("@RETURN_VALUE").Value)
        End Using
    End Sub

    <Fact>
    Public Sub RolledBackTransactionLeavesNoRow()
        ' Row 7 is rolled back, row 8 is committed, and row 9 is left in an open transaction when
        ' the connection is disposed. The counts assume a freshly created T_SQLTEST_TX, so row 8
        ' is found once.
        Using c = Open()
            Dim tx = c.BeginTransaction()
            Using cmd As New SqlCommand("INSERT INTO T_SQLTEST_TX (ID) VALUES (@ID)", c, tx)
                cmd.Parameters.AddWithValue("@ID", 7)
                cmd.ExecuteNonQuery()
            End Using
            tx.Rollback()
            tx = c.BeginTransaction()
            Using cmd As New SqlCommand("INSERT INTO T_SQLTEST_TX (ID) VALUES (@ID)", c, tx)
                cmd.Parameters.AddWithValue("@ID", 8)
                cmd.ExecuteNonQuery()
            End Using
            tx.Commit()
            ' closed with the transaction still open, as the program's Finally blocks do: rolled back
            tx = c.BeginTransaction()
            Using cmd As New SqlCommand("INSERT INTO T_SQLTEST_TX (ID) VALUES (9)", c, tx)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' Scalar opens a new connection, so these counts see only committed rows.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM T_SQLTEST_TX WHERE ID = 9")))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM T_SQLTEST_TX WHERE ID = 7")))
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM T_SQLTEST_TX WHERE ID = 8")))
    End Sub

    <Fact>
    Public Sub SqlErrorReachesCaller()
        ' The error text must name the missing column.
        Dim ex = Assert.Throws(Of SqlException)(Sub() Scalar("SELECT NO_SUCH_COLUMN FROM T_SQLTEST_A"))
        Assert.Contains("NO_SUCH_COLUMN", ex.Message)
        ' the connection stays usable after an error
        Using c = Open(), cmd As New SqlCommand("NO_SUCH_PROC", c)
            cmd.CommandType = CommandType.StoredProcedure
            ' The missing procedure must raise 2812, and the same connection must then still run
            ' SELECT 1.
            Assert.Equal(2812, Assert.Throws(Of SqlException)(Sub() cmd.ExecuteNonQuery()).Number)
            Assert.Equal(1, CInt(New SqlCommand("SELECT 1", c).ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertStylesReadBack()
        ' Row 1's D is 2026-12-14 13:05:09.123. Style 103 must give day/month/year, and style 113
        ' must give day, month name, year and time with a colon before the milliseconds.
        Assert.Equal("14/12/2026", Scalar("SELECT CONVERT(VARCHAR(10), D, 103) FROM T_SQLTEST_A WHERE ID = 1"))
        Assert.Equal("14 Dec 2026 13:05:09:123", Scalar("SELECT CONVERT(VARCHAR(30), D, 113) FROM T_SQLTEST_A WHERE ID = 1"))
        ' The window runs from 2026-12-14 up to but not including the next day, so row 1 counts
        ' and row 2, whose D is NULL, does not.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM T_SQLTEST_A WHERE D < DATEADD(DAY, 1, CONVERT(DATETIME, @DO_DATE, 20)) AND D >= CONVERT(DATETIME, @DO_DATE, 20)", "@DO_DATE", "2026-12-14")))
    End Sub

    <Fact>
    Public Sub OldOuterJoinKeepsUnmatchedRows()
        ' *= keeps every A row, and B.YR = @YR must act as part of the join. B row 2 has YR 2020,
        ' so A row 2 stays with a NULL NOTE instead of being dropped.
        Dim sql = "SELECT A.ID, B.NOTE FROM T_SQLTEST_A A, T_SQLTEST_B B WHERE A.ID *= B.ID AND B.YR = @YR ORDER BY A.ID"
        Using c = Open(), cmd As New SqlCommand(sql, c)
            cmd.Parameters.AddWithValue("@YR", 2026)
            Dim dt As New DataTable
            Call New SqlDataAdapter(cmd).Fill(dt)
            Assert.Equal(2, dt.Rows.Count)
            Assert.Equal("this year", dt.Rows(0)("NOTE"))
            Assert.Equal(DBNull.Value, dt.Rows(1)("NOTE"))
        End Using
    End Sub

    <Fact>
    Public Sub StringPlusWithNullIsNull()
        ' Row 2's AMT is NULL, so the concatenation is NULL. The last query checks that + between
        ' numbers still adds, with 1 + 2 giving 3.
        Assert.Equal(DBNull.Value, Scalar("SELECT 'X:' + AMT FROM T_SQLTEST_A WHERE ID = 2"))
        Assert.Equal("COIL[OK]", Scalar("SELECT NAME + '[' + ISNULL([CONDITION], '') + ']' FROM T_SQLTEST_A WHERE ID = 1"))
        Assert.Equal(3L, CLng(Scalar("SELECT ID + 2 FROM T_SQLTEST_A WHERE ID = 1")))
    End Sub

    ' One row per translation rule: T-SQL as the program writes it, and the value it must give.
    <Theory>
    <InlineData("SELECT TOP 1 NAME FROM T_SQLTEST_A ORDER BY ID DESC", "SHEET")>
    <InlineData("SELECT ISNULL(AMT, 0) + 1 FROM T_SQLTEST_A WHERE ID = 2", "1.000")>
    <InlineData("SELECT [GROUP] FROM [LORROZA_FACTORY].[dbo].[T_SQLTEST_A] WHERE [ID] = 1", "G1")>
    <InlineData("SELECT CASE WHEN 1 = 1 THEN 'ALLOW' ELSE 'DENY' END CONDITION", "ALLOW")>
    <InlineData("SELECT A.CONDITION FROM lorroza_factory.dbo.T_SQLTEST_A A WHERE A.ID = 1", "OK")>
    <InlineData("SELECT COUNT(*) FROM dbo.T_SQLTEST_A WHERE ID = 1 --AND ID = 2" & vbLf, "1")>
    <InlineData("SELECT REPLACE(STR(AMT, 4), ' ', '0') + REPLACE(STR(F * 1000, 7), ' ', '0') + NAME FROM T_SQLTEST_A WHERE ID = 1", "00120002500COIL")>
    <InlineData("SELECT STR(123456, 4)", "****")>
    <InlineData("SELECT DBO.T_SQLTEST_FN(@X)", "4")>
    <InlineData("SELECT 'C:\temp\' + 'x''s'", "C:\temp\x's")>
    <InlineData("SELECT SUBSTRING(NAME, 2, 2) + CAST(LEN('AB  ') AS VARCHAR(10)) FROM T_SQLTEST_A WHERE ID = 1", "OI2")>
    <InlineData("SELECT CASE WHEN YEAR(D) = 2026 AND MONTH(D) = 12 AND DATEDIFF(DD, D, GETDATE()) < 36500 THEN 'Y' ELSE 'N' END FROM T_SQLTEST_A WHERE ID = 1", "Y")>
    <InlineData("SELECT CONVERT(DECIMAL(18,3), '1.5') + CONVERT(INT, '2')", "3.500")>
    Public Sub TranslationRule(sql As String, expected As String)
        ' Each query also gets @X = 2, which only the function row uses (2 * 2 = 4). The invariant
        ' culture keeps the decimal point in 1.000 and 3.500. In the STR row, AMT 12.345 becomes '
        ' 12' and then 0012, and F * 1000 = 2500 becomes '   2500' and then 0002500. 123456 does
        ' not fit in four characters and gives ****. LEN('AB  ') is 2 because trailing spaces are
        ' not counted.
        Assert.Equal(expected, Convert.ToString(Scalar(sql, "@X", 2), Globalization.CultureInfo.InvariantCulture))
    End Sub

    <Fact>
    Public Sub CommandBuilderWritesChangedRow()
        ' The builder derives its UPDATE from this lowercase SELECT, which includes the primary
        ' key ID.
        Using c = Open(), da As New SqlDataAdapter("select ID, NOTE from T_SQLTEST_B", c)
            Dim cb As New SqlCommandBuilder(da)
            Dim dt As New DataTable
            da.Fill(dt)
            ' Row 2's NOTE goes from old to changed, so Update sends one UPDATE for that row.
            dt.Select("ID = 2")(0)("NOTE") = "changed"
            da.Update(dt)
        End Using
        Assert.Equal("changed", Scalar("SELECT NOTE FROM T_SQLTEST_B WHERE ID = 2"))
    End Sub

    <Fact>
    Public Sub DateTextIsReadMonthFirst()
        Using c = Open()
            ' Both the literal and the text parameter are month first. Read back with styles 103
            ' and 108, the literal gives 14/12/2026 13:05:09.
            Call New SqlCommand("INSERT INTO T_SQLTEST_TX (ID, D) VALUES (50, '12/14/2026 13:05:09')", c).ExecuteNonQuery()
            Dim cmd As New SqlCommand("INSERT INTO T_SQLTEST_TX (ID, D) VALUES (51, @D)", c)
            cmd.Parameters.AddWithValue("@D", "12/14/2026")
            cmd.ExecuteNonQuery()
        End Using
        Assert.Equal("14/12/2026 13:05:09", Scalar("SELECT CONVERT(VARCHAR(10), D, 103) + ' ' + CONVERT(VARCHAR(8), D, 108) FROM T_SQLTEST_TX WHERE ID = 50"))
        Assert.Equal("14/12/2026", Scalar("SELECT CONVERT(VARCHAR(10), D, 103) FROM T_SQLTEST_TX WHERE ID = 51"))
    End Sub

    <Fact>
    Public Sub DeleteWithoutFrom()
        Using c = Open()
            Call New SqlCommand("INSERT INTO T_SQLTEST_TX (ID) VALUES (99)", c).ExecuteNonQuery()
            ' delete without FROM must still remove row 99; the check asks only for at least one
            ' row.
            Assert.True(New SqlCommand("delete T_SQLTEST_TX WHERE ID = 99", c).ExecuteNonQuery() >= 1)
        End Using
    End Sub

    <Fact>
    Public Sub LongTextAndBinaryComeBackWhole()
        ' 3000 copies of ab make 6000 characters, and the 10000-byte array must arrive whole.
        Assert.Equal(6000, CStr(Scalar("SELECT REPLICATE('ab', 3000)")).Length)
        Assert.Equal(10000L, CLng(Scalar("SELECT DATALENGTH(@B)", "@B", New Byte(9999) {})))
        ' The 5000-character comment lengthens the statement, and the Image parameter of 100 zero
        ' bytes must still be counted in full.
        Using c = Open(), cmd As New SqlCommand("SELECT DATALENGTH(@B) /*" & New String("x"c, 5000) & "*/", c)
            cmd.Parameters.Add("@B", SqlDbType.Image).Value = New Byte(99) {}
            Assert.Equal(100L, CLng(cmd.ExecuteScalar()))
        End Using
    End Sub

    <Fact>
    Public Sub TextParametersRoundTrip()
        ' Thai text must survive as a parameter value.
        Assert.Equal("ทดสอบ", Scalar("SELECT @A", "@A", "ทดสอบ"))
        ' The SQL says @a and the parameter is @A, so names must match regardless of case. The
        ' quote and backslash must come back unchanged.
        Assert.Equal("a'b\c", Scalar("SELECT @a", "@A", "a'b\c"))
        Using c = Open(), cmd As New SqlCommand("SELECT @A", c)
            ' Even when typed as VarChar, the Thai text must come back intact.
            cmd.Parameters.Add("@A", SqlDbType.VarChar, 20).Value = "ทดสอบ"
            Assert.Equal("ทดสอบ", cmd.ExecuteScalar())
        End Using
    End Sub
End Class
