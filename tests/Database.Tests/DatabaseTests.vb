' Tests of db/90-functions.sql on MariaDB: the size parts, a customer's receivable amount and the running
' numbers. Connection from FENVORIX_MARIADB (default: the MariaDB that stubs/SqlServer/start-mariadb.sh starts).
' Each test that writes works inside a transaction that it rolls back.
Public Class DatabaseTests

    ''' <summary>
    ''' Reads the connection string from FENVORIX_MARIADB and falls back to a local default when
    ''' that is unset or empty; the connection comes back open, so each caller wraps it in Using.
    ''' </summary>
    Private Shared Function Open() As MySqlConnection
        Dim cs = Environment.GetEnvironmentVariable("FENVORIX_MARIADB")
        If String.IsNullOrEmpty(cs) Then cs = "Server=127.0.0.1;Port=3306;User ID=fenvorix;Password=fenvorix;Database=LORROZA_FACTORY"
        Dim conn As New MySqlConnection(cs)
        conn.Open()
        Return conn
    End Function

    ''' <summary>
    ''' Returns the first column of the first row. tx is Nothing in the read-only tests, and
    ''' statements with no result set are run through it too.
    ''' </summary>
    Private Shared Function Scalar(conn As MySqlConnection, tx As MySqlTransaction, sql As String) As Object
        Using cmd As New MySqlCommand(sql, conn, tx)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' args are bound by position to the procedure's parameter names: SEQ_MC_MATNO takes commodity
    ''' code, consign flag and date, and every other procedure only a date, so more args than names
    ''' fails on the index. The number comes back in out_seq, at most 20 characters long.
    ''' </summary>
    Private Shared Function NextNo(conn As MySqlConnection, tx As MySqlTransaction, proc As String, ParamArray args() As Object) As String
        Using cmd As New MySqlCommand(proc, conn, tx)
            cmd.CommandType = CommandType.StoredProcedure
            Dim names = If(proc = "SEQ_MC_MATNO", {"p_commodity_code", "p_consign_flag", "p_date"}, {"p_date"})
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue(names(i), args(i))
            Next
            cmd.Parameters.Add("out_seq", MySqlDbType.VarChar, 20).Direction = ParameterDirection.Output
            cmd.ExecuteNonQuery()
            Return cmd.Parameters("out_seq").Value.ToString()
        End Using
    End Function

    <Fact>
    Public Sub SizePartsAreNumbersAndCoilOrMissingPartsAreNull()
        Using conn = Open()
            Assert.Equal(0.5D, CDec(Scalar(conn, Nothing, "SELECT UTIL_GETSIZE_T('0.5X1219X2438')")))
            ' A lower-case x with spaces around it splits the size the same way as "X".
            Assert.Equal(1219D, CDec(Scalar(conn, Nothing, "SELECT UTIL_GETSIZE_W('0.5 x 1219 x 2438')")))
            Assert.Equal(2438D, CDec(Scalar(conn, Nothing, "SELECT UTIL_GETSIZE_L('0.5X1219X2438')")))
            Assert.Equal(1219D, CDec(Scalar(conn, Nothing, "SELECT UTIL_GETSIZE_W('0.5X1219XCOIL')")))
            ' COIL is not a number, so the length is NULL while the width is still read; an empty
            ' size or a missing third part also gives NULL.
            Assert.IsType(Of DBNull)(Scalar(conn, Nothing, "SELECT UTIL_GETSIZE_L('0.5X1219XCOIL')"))
            Assert.IsType(Of DBNull)(Scalar(conn, Nothing, "SELECT UTIL_GETSIZE_T('')"))
            Assert.IsType(Of DBNull)(Scalar(conn, Nothing, "SELECT UTIL_GETSIZE_L('0.5X1219')"))
        End Using
    End Sub

    <Fact>
    Public Sub SeriesStartAtOneInANewPeriodAndCountOn()
        Using conn = Open()
            Using tx = conn.BeginTransaction()
                Dim d As New DateTime(2031, 7, 15)
                ' Clearing LAST_PERIOD makes each series take the next call as a new period, so
                ' the first numbers end in 0001 whatever counters the database already holds.
                Scalar(conn, tx, "UPDATE CS_SEQUENCE_CONFIG SET LAST_PERIOD = NULL WHERE SEQUENCE_NAME IN ('PPD_PACKNO', 'MC_MATNO', 'MC_MATNO_CONSIGN')")
                ' The number is a prefix, the two-digit year and month of the date, then a
                ' four-digit counter: P, 3107, 0001.
                Assert.Equal("P31070001", NextNo(conn, tx, "SEQ_PPD_PACKNO", d))
                Assert.Equal("P31070002", NextNo(conn, tx, "SEQ_PPD_PACKNO", d))
                ' A month later is a new period, so the counter starts again at 0001.
                Assert.Equal("P31080001", NextNo(conn, tx, "SEQ_PPD_PACKNO", d.AddMonths(1)))
                ' The commodity code becomes the prefix, but S and A share one counter (0001, then
                ' 0002). The consign flag "*" moves to a series of its own, with C after the
                ' prefix and its counter starting at 0001.
                Assert.Equal("S31070001", NextNo(conn, tx, "SEQ_MC_MATNO", "S", DBNull.Value, d))
                Assert.Equal("A31070002", NextNo(conn, tx, "SEQ_MC_MATNO", "A", DBNull.Value, d))
                Assert.Equal("SC31070001", NextNo(conn, tx, "SEQ_MC_MATNO", "S", "*", d))
                Assert.Equal("I", Scalar(conn, tx, "SELECT UTIL_GETSEQ_SYMBOL1('IDO_DONO')").ToString())
                ' Rolling back undoes the reset and every counter step, so the stored series stay
                ' as they were.
                tx.Rollback()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ReceivableCountsInvoicedDeliveriesWithinTheCreditTerm()
        Using conn = Open()
            Using tx = conn.BeginTransaction()
                ' One multi-statement command sets up a customer with 30 days' credit and three
                ' D/Os: one inside the term, one older than it and one cancelled. Invoice lines
                ' are joined to D/O lines by pack number. All of it is rolled back at the end.
                Scalar(conn, tx, "INSERT INTO CS_CUSTOMER (CUST_CODE, CREDIT) VALUES ('T_AR', 30);
                    INSERT INTO CS_DO (DO_NO, CUST_CODE, DO_DATE, CANCEL_FLAG) VALUES
                      ('T_AR1', 'T_AR', '2030-01-20', NULL), ('T_AR2', 'T_AR', '2029-12-01', NULL), ('T_AR3', 'T_AR', '2030-01-25', '*');
                    INSERT INTO CS_DO_ITEM (DO_NO, ITEM, PACK_NO, DO_QTY, DO_WT) VALUES
                      ('T_AR1', 1, 'T_P1', 1, 100), ('T_AR1', 2, 'T_P2', 3, 50), ('T_AR2', 1, 'T_P3', 1, 100), ('T_AR3', 1, 'T_P4', 1, 100);
                    INSERT INTO CS_INVOICE_ITEM (INV_NO, PACK_NO, PRC_TYPE, PRICE) VALUES
                      ('T_AR1', 'T_P1', 'KGS', 2), ('T_AR1', 'T_P2', 'PCS', 5), ('T_AR2', 'T_P3', 'KGS', 7), ('T_AR3', 'T_P4', 'KGS', 9)")
                ' 215 on the later asked day: T_P1 is priced per KGS, 100 × 2 = 200, and T_P2 per
                ' PCS, 3 × 5 = 15. T_AR2 (100 × 7) lies outside the 30-day term and T_AR3 is
                ' cancelled, so neither adds.
                Assert.Equal(215D, CDec(Scalar(conn, tx, "SELECT GET_AR_AMT_BY_CUST('T_AR', '2030-02-01')")))
                ' T_AR1 is dated after this asked day and T_AR2 is still outside the term, so
                ' nothing is due.
                Assert.Equal(0D, CDec(Scalar(conn, tx, "SELECT GET_AR_AMT_BY_CUST('T_AR', '2030-01-19')")))
                ' An unknown customer gives 0, not NULL.
                Assert.Equal(0D, CDec(Scalar(conn, tx, "SELECT GET_AR_AMT_BY_CUST('T_NONE', '2030-02-01')")))
                tx.Rollback()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SeededAdminHasEveryRight()
        Using conn = Open()
            Assert.Equal("admin", Scalar(conn, Nothing, "SELECT PASSWORD FROM CS_USER WHERE ID = 'admin'").ToString())
            ' The backticks are needed because READ, ADD, DELETE and LEVEL are reserved words.
            ' CONCAT yields NULL if any flag is NULL, so "****" holds only when all four rights
            ' are "*".
            Assert.Equal("****", Scalar(conn, Nothing, "SELECT CONCAT(`READ`, `ADD`, `EDIT`, `DELETE`) FROM CS_USER_LEVEL L JOIN CS_USER U ON U.`LEVEL` = L.`LEVEL` WHERE U.ID = 'admin'").ToString())
            ' The same check for the five module flags, joined through the reserved column name
            ' GROUP.
            Assert.Equal("*****", Scalar(conn, Nothing, "SELECT CONCAT(MASTER, INVENT, PRODUCT, SALES, INVENT_CHECK) FROM CS_USER_GROUP G JOIN CS_USER U ON U.`GROUP` = G.`GROUP` WHERE U.ID = 'admin'").ToString())
        End Using
    End Sub

End Class
