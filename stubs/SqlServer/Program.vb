' Stand-in for Microsoft SQL Server: a TDS server on 127.0.0.1:1433 for System.Data.SqlClient that hands
' each statement, translated from T-SQL, to MariaDB through MySqlConnector.
' Settings (command line --name=value, or environment): SQLSERVER_PORT (1433), SQLSERVER_USER (sa),
' SQLSERVER_PASSWORD (YOUR_DB_PASSWORD), MARIADB_HOST (127.0.0.1), MARIADB_PORT (3306),
' MARIADB_USER (fenvorix), MARIADB_PASSWORD (fenvorix), SQLSERVER_LOG (log each statement when 1).
' With --translate it only prints the MariaDB SQL for the T-SQL on standard input.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module Program
    Public Settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"SQLSERVER_PORT", "1433"}, {"SQLSERVER_USER", "sa"}, {"SQLSERVER_PASSWORD", "YOUR_DB_PASSWORD"},
        {"MARIADB_HOST", "127.0.0.1"}, {"MARIADB_PORT", "3306"}, {"MARIADB_USER", "fenvorix"},
        {"MARIADB_PASSWORD", "fenvorix"}, {"SQLSERVER_LOG", "0"}}

    Public Function Setting(name As String) As String
        Return Settings(name)
    End Function

    Public Sub Log(text As String)
        SyncLock Settings
            Console.Error.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
        End SyncLock
    End Sub

    Public Function Main(args As String()) As Integer
        For Each k In Settings.Keys.ToList()
            Dim v = Environment.GetEnvironmentVariable(k)
            If Not String.IsNullOrEmpty(v) Then Settings(k) = v
        Next
        For Each a In args
            Dim i = a.IndexOf("="c)
            If a.StartsWith("--") AndAlso i > 2 Then Settings(a.Substring(2, i - 2).Replace("-", "_")) = a.Substring(i + 1)
        Next
        If args.Contains("--translate") Then
            ' Prints the MariaDB SQL for the T-SQL read from standard input (one statement per line).
            For Each stmt In Translator.Translate(Console.In.ReadToEnd())
                Console.WriteLine(stmt)
            Next
            Return 0
        End If
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        TdsConst.AnsiEncoding = Encoding.GetEncoding(874)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(Setting("SQLSERVER_PORT")))
        listener.Start()
        Log("listening on 127.0.0.1:" & Setting("SQLSERVER_PORT"))
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(Sub() Call New Session(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Function
End Module
