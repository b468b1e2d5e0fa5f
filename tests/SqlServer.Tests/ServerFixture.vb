' Tests of the SQL Server replacement: starts MariaDB and the replacement with the scripts in stubs/SqlServer
' when their ports (3306, 1433) do not answer, and creates the tables, procedure and function the tests use.
Imports System.Diagnostics
Imports System.IO
Imports System.Net.Sockets

Public Class ServerFixture
    ''' <summary>
    ''' Uses port 1433, the port the constructor probes. WrongPasswordIsRefused edits the password
    ''' by text replacement, so that text must stay in this string.
    ''' </summary>
    Public Const ConnString As String = "Data Source=127.0.0.1,1433;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    Public Sub New()
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir, "stubs", "SqlServer"))
            ' BaseDirectory ends with a slash, so it is trimmed before stepping up:
            ' /repo/tests/bin/ becomes /repo/tests.
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        End While
        Dim scripts = Path.Combine(dir, "stubs", "SqlServer")
        ' A server is started only when nothing accepts a connection on its port; MARIADB_PORT
        ' overrides 3306.
        If Not Answers(CInt(Env("MARIADB_PORT", "3306"))) Then Run("bash", Path.Combine(scripts, "start-mariadb.sh"), "")
        If Not Answers(1433) Then Run("bash", Path.Combine(scripts, "start-sqlserver.sh"), "")
        ' The script is fed on standard input. DELIMITER lets the procedure body keep its
        ' semicolons, and the DROP statements reset the rows the tests count on.
        Run("mariadb", "-h127.0.0.1 -P" & Env("MARIADB_PORT", "3306") & " -u" & Env("MARIADB_USER", "fenvorix") &
            " -p" & Env("MARIADB_PASSWORD", "fenvorix") & " LORROZA_FACTORY", "
DROP TABLE IF EXISTS T_SQLTEST_A, T_SQLTEST_B, T_SQLTEST_TX;
CREATE TABLE T_SQLTEST_A (ID INT PRIMARY KEY, NAME VARCHAR(50), AMT DECIMAL(18,3), D DATETIME(3), FLAG BIT, BIN VARBINARY(10), F DOUBLE, `CONDITION` VARCHAR(10), `GROUP` VARCHAR(10));
INSERT INTO T_SQLTEST_A VALUES (1, 'COIL', 12.345, '2026-12-14 13:05:09.123', 1, 0x0102, 2.5, 'OK', 'G1'), (2, 'SHEET', NULL, NULL, 0, NULL, NULL, NULL, NULL);
CREATE TABLE T_SQLTEST_B (ID INT PRIMARY KEY, NOTE VARCHAR(20), YR INT);
INSERT INTO T_SQLTEST_B VALUES (1, 'this year', 2026), (2, 'old', 2020);
CREATE TABLE T_SQLTEST_TX (ID INT, D DATETIME);
DROP PROCEDURE IF EXISTS T_SQLTEST_PROC;
DELIMITER //
CREATE PROCEDURE T_SQLTEST_PROC(IN p_NAME VARCHAR(50), IN p_ADD INT, OUT p_OUT_NO VARCHAR(20), OUT p_OUT_CNT INT)
BEGIN
  SET p_OUT_NO = CONCAT(p_NAME, '-', p_ADD + 1);
  SELECT COUNT(*) INTO p_OUT_CNT FROM T_SQLTEST_A;
  SELECT ID, NAME FROM T_SQLTEST_A WHERE NAME = p_NAME;
END //
DELIMITER ;
DROP FUNCTION IF EXISTS T_SQLTEST_FN;
CREATE FUNCTION T_SQLTEST_FN(p_X INT) RETURNS INT RETURN p_X * 2;
")
    End Sub

    ''' <summary>
    ''' Falls back only when the variable is unset; an empty value is kept.
    ''' </summary>
    Private Shared Function Env(name As String, def As String) As String
        Return If(Environment.GetEnvironmentVariable(name), def)
    End Function

    ''' <summary>
    ''' Any failure to connect returns False.
    ''' </summary>
    Private Shared Function Answers(port As Integer) As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch
            Return False
        End Try
    End Function

    Private Shared Sub Run(file As String, args As String, input As String)
        Dim psi As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using p = Process.Start(psi)
            ' Closing standard input gives the child end of input, so the client can finish
            ' reading the script.
            p.StandardInput.Write(input)
            p.StandardInput.Close()
            p.WaitForExit()
            ' WaitForExit has no time limit, and a nonzero exit fails the fixture.
            If p.ExitCode <> 0 Then Throw New Exception(file & " " & args & " failed: " & p.ExitCode)
        End Using
    End Sub
End Class
