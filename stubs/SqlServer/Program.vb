' Stand-in for Microsoft SQL Server used only for running and testing this project.
' It speaks enough TDS for System.Data.SqlClient (Mono 6.8 / corefx) and runs the SQL on SQLite.
'
' dotnet run --project stubs/SqlServer -- --port 1433 --data <folder> --user <login> --password <pwd>
'            [--init NAME=FILE ...]

Module Program
    Private ReadOnly Opt As New ServerOptions()

    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim k = 0
        While k < args.Length
            Dim a = args(k)
            Dim v = If(k + 1 < args.Length, args(k + 1), Nothing)
            Select Case a
                Case "--port" : Opt.Port = Integer.Parse(v) : k += 2
                Case "--data" : Opt.DataDir = v : k += 2
                Case "--user" : Opt.User = v : k += 2
                Case "--password" : Opt.Password = v : k += 2
                Case "--init"
                    Dim eq = If(v, "").IndexOf("="c)
                    If eq <= 0 Then Return Usage("--init needs NAME=FILE")
                    Opt.Inits(v.Substring(0, eq)) = Path.GetFullPath(v.Substring(eq + 1))
                    k += 2
                Case "-h", "--help" : Return Usage(Nothing)
                Case Else : Return Usage("unknown argument " & a)
            End Select
        End While
        Opt.DataDir = Path.GetFullPath(Opt.DataDir)
        Directory.CreateDirectory(Opt.DataDir)
        For Each kv In Opt.Inits
            If Not File.Exists(kv.Value) Then Console.Error.WriteLine($"warning: init script for {kv.Key} not found: {kv.Value}")
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, Opt.Port)
        listener.Start()
        Console.WriteLine($"listening on 127.0.0.1:{Opt.Port}")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim s As New Session(client, Opt)
            Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Private Function Usage(err As String) As Integer
        If err IsNot Nothing Then Console.Error.WriteLine(err)
        Console.Error.WriteLine("usage: SqlServer --port 1433 --data <folder> --user <login> --password <pwd> [--init NAME=FILE ...]")
        Return If(err Is Nothing, 0, 2)
    End Function

    ''' Creates a database file and runs its init script batch by batch (split on GO), as sqlcmd would.
    Public Sub InitDatabase(name As String, file As String, script As String)
        Console.WriteLine($"creating database {name} from {script}")
        Using db = Engine.Open(file)
            Dim e As New Engine(db, name, New TdsWriter()) With {.LogErrors = True}
            For Each batch In TSql.SplitGo(IO.File.ReadAllText(script))
                If batch.Trim() = "" Then Continue For
                e.W = New TdsWriter()
                e.RunBatch(batch)
            Next
        End Using
    End Sub
End Module
