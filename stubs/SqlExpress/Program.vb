' Stand-in for SQL Server Express (instance SQLEXPRESS), which no machine here runs.
' It listens on 127.0.0.1 and speaks as much TDS 7.4 as System.Data.SqlClient uses (see TdsSession.vb);
' SQLite, through Microsoft.Data.Sqlite, does the SQL work (see Catalog.vb).
'
' Usage: SqlExpress [--port 1433] [--data folder] [--seed Catalog=script.sql ...]
' Each catalog lives in SQLite files in the data folder, made from its seed script the first time
' a login names it; saved changes survive a restart.
Module Program

    Function Main(ByVal args() As String) As Integer
        Dim port As Integer = 1433
        Dim i As Integer = 0
        Do While i < args.Length - 1
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--data" : Catalog.DataFolder = Path.GetFullPath(args(i + 1))
                Case "--seed"
                    Dim pair() As String = args(i + 1).Split("="c)
                    Catalog.Seeds(pair(0)) = Path.GetFullPath(pair(1))
                Case Else
                    Console.Error.WriteLine("unknown argument " & args(i))
                    Return 2
            End Select
            i += 2
        Loop
        Directory.CreateDirectory(Catalog.DataFolder)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & Catalog.DataFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client)
            Dim worker As New Threading.Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

End Module
