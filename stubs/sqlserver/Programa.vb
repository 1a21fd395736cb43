' Stand-in for Microsoft SQL Server: a TDS endpoint on 127.0.0.1 that runs the T-SQL of SolreRel on
' PostgreSQL. This file holds the command line and the listener; one thread per client connection.
Imports System.Net

Module Programa
    Public Puerto As Integer = 1433
    Public CadenaPg As String = "Host=127.0.0.1;Port=5432;Username=postgres;Password=SolreRel.2024"
    Public DirSql As String
    Public Const Usuario As String = "sa"
    Public Const Clave As String = "SolreRel.2024"

    Function Main(args As String()) As Integer
        If Environment.GetEnvironmentVariable("SOLREREL_SQL_PORT") <> "" Then Puerto = CInt(Environment.GetEnvironmentVariable("SOLREREL_SQL_PORT"))
        If Environment.GetEnvironmentVariable("SOLREREL_PG") <> "" Then CadenaPg = Environment.GetEnvironmentVariable("SOLREREL_PG")
        DirSql = BuscarDirSql()
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : Puerto = CInt(args(i + 1))
                Case "--pg" : CadenaPg = args(i + 1)
                Case "--sql" : DirSql = args(i + 1)
            End Select
        Next
        Try
            BasesPg.Asegurar("master")
        Catch ex As Exception
            Console.Error.WriteLine("PostgreSQL: " & ex.Message)
            Return 1
        End Try
        Dim oyente As New TcpListener(IPAddress.Loopback, Puerto)
        oyente.Start()
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1,{Puerto} (PostgreSQL databases p{Puerto}_*)")
        Do
            Dim cliente = oyente.AcceptTcpClient()
            cliente.NoDelay = True
            Dim hilo As New Threading.Thread(Sub() Call New Conexion(cliente).Atender()) With {.IsBackground = True}
            hilo.Start()
        Loop
    End Function

    ''' <summary>The folder sql/ beside the .vbproj (walking up from the binary), for the compatibility SQL.</summary>
    Private Function BuscarDirSql() As String
        Dim d = New DirectoryInfo(AppContext.BaseDirectory)
        While d IsNot Nothing
            If File.Exists(Path.Combine(d.FullName, "SqlServerStandIn.vbproj")) Then Return Path.Combine(d.FullName, "sql")
            d = d.Parent
        End While
        Return Path.Combine(AppContext.BaseDirectory, "sql")
    End Function
End Module
