' SqlServerStub: a stand-in for SQL Server, for HCPdll's development and tests.
' It speaks TDS 7.4 (as System.Data.SqlClient does: PRELOGIN without encryption, LOGIN7, SQL batches,
' sp_executesql RPCs, attention and transaction manager requests) on 127.0.0.1 and hands storage and
' SQL to SQLite, translating the few T-SQL forms that HCPdll uses and SQLite lacks (SqlEngine.vb).
'
' Start: dotnet SqlServerStub.dll <port> <database file> <schema script>
' A database file that does not exist yet is created by running the schema script (batches split on
' GO lines). When ready it prints "SqlServerStub listening on 127.0.0.1:<port>"; it runs until killed.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: dotnet SqlServerStub.dll <port> <database file> <schema script>")
            Return 2
        End If
        System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance)
        Dim port = Integer.Parse(args(0))
        Dim dbFile = IO.Path.GetFullPath(args(1))

        If Not IO.File.Exists(dbFile) Then
            Dim failure = CreateDatabase(dbFile, IO.File.ReadAllText(args(2)))
            If failure IsNot Nothing Then
                Console.Error.WriteLine("schema script failed: " & failure)
                Microsoft.Data.Sqlite.SqliteConnection.ClearAllPools()
                IO.File.Delete(dbFile)
                Return 1
            End If
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine($"SqlServerStub listening on 127.0.0.1:{port}")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, dbFile)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

    ' Runs the schema script batch by batch; returns the first error, or Nothing.
    Private Function CreateDatabase(dbFile As String, script As String) As String
        Using engine As New SqlEngine(dbFile)
            Dim batches = Text.RegularExpressions.Regex.Split(script, "^\s*GO\s*$",
                Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
            For Each batch In batches
                Dim results As New List(Of StatementResult)
                Dim failure = engine.Execute(batch, New Dictionary(Of String, Object), results)
                If failure IsNot Nothing Then Return failure
            Next
        End Using
        Return Nothing
    End Function
End Module
