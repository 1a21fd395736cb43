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
                Case "--run", "--db" : i += 1
                Case "--port" : Puerto = CInt(args(i + 1))
            End Select
        Next
        Try
            BasesPg.Asegurar("master")
        Catch ex As Exception
            Console.Error.WriteLine("PostgreSQL: " & ex.Message)
            Return 1
        End Try
        If args.Contains("--run") Then Return Cargar(args(Array.IndexOf(args, "--run") + 1), If(args.Contains("--db"), args(Array.IndexOf(args, "--db") + 1), "master"))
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

    ''' <summary>Loader for T-SQL files (start.sh): batches split on GO lines, $(VAR) from the environment
    ''' (an unset or empty VAR stops the load), run in one session as client batches are. Prints
    ''' FILE:LINE: message and stops at the first failure.</summary>
    Private Function Cargar(archivo As String, base As String) As Integer
        Dim sesion As New Sesion(Nothing, base)
        Dim lineas = File.ReadAllLines(archivo)
        Dim lote As New StringBuilder, inicio = 1
        For n = 0 To lineas.Length
            If n = lineas.Length OrElse Text.RegularExpressions.Regex.IsMatch(lineas(n), "^\s*GO\s*$", Text.RegularExpressions.RegexOptions.IgnoreCase) Then
                Dim sql = Text.RegularExpressions.Regex.Replace(lote.ToString(), "\$\((\w+)\)", Function(mm) Environment.GetEnvironmentVariable(mm.Groups(1).Value))
                If sql.Trim() <> "" Then
                    Dim errores = sesion.EjecutarSuelto(sql)
                    If errores.Count > 0 Then
                        For Each e In errores
                            Console.Error.WriteLine($"{archivo}:{inicio + e.Item1 - 1}: {e.Item2}")
                        Next
                        sesion.Cerrar()
                        Return 1
                    End If
                End If
                lote.Clear() : inicio = n + 2
            Else
                For Each v As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(lineas(n).Split({"--"}, StringSplitOptions.None)(0), "\$\((\w+)\)")
                    If String.IsNullOrEmpty(Environment.GetEnvironmentVariable(v.Groups(1).Value)) Then
                        Console.Error.WriteLine($"{archivo}:{n + 1}: '{v.Groups(1).Value}' scripting variable not defined: set {v.Groups(1).Value} in the environment.")
                        sesion.Cerrar()
                        Return 1
                    End If
                Next
                lote.AppendLine(lineas(n))
            End If
        Next
        sesion.Cerrar()
        Return 0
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
