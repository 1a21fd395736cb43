' Stand-in for Microsoft SQL Server: one client session. Runs T-SQL batches, RPC calls and
' transaction requests on its own PostgreSQL connection, and writes the TDS response.
Imports System.Reflection

Public Class ErrorSql
    Inherits Exception
    Public Numero As Integer, Clase As Integer
    Public Sub New(numero As Integer, mensaje As String, Optional clase As Integer = 16)
        MyBase.New(mensaje)
        Me.Numero = numero : Me.Clase = clase
    End Sub
End Class

Public Class Variable
    Public Tipo As String       ' T-SQL type name, lower case ("int", "varchar", "decimal", ...)
    Public Escala As Integer = -1
    Public Largo As Integer = -1
    Public Valor As Object = DBNull.Value
End Class

Public Class Cursor
    Public Consulta As SelectStatement
    Public Filas As List(Of Object())
    Public Pos As Integer
End Class

''' <summary>One scope: a batch, a procedure body, a trigger body or dynamic SQL.</summary>
Public Class Marco
    Public Vars As New Dictionary(Of String, Variable)(StringComparer.OrdinalIgnoreCase)
    Public Cursores As New Dictionary(Of String, Cursor)(StringComparer.OrdinalIgnoreCase)
    Public Ins, Del As String
    Public EnProc As Boolean
    Public Silencio As Boolean
    Public EnTry As Integer
    Public ErrNum As Object = DBNull.Value, ErrMsg As Object = DBNull.Value
    ''' <summary>SCOPE_IDENTITY(): the identity value of this scope's last insert into a table that has one.</summary>
    Public Identidad As Object = DBNull.Value
End Class

Friend Class RetornoExc : Inherits Exception
    Public Valor As Integer
End Class

Partial Public Class Sesion
    Private ReadOnly canal As CanalTds
    Public Pg As NpgsqlConnection
    Public Base As String
    Private Salida As EscritorTds
    Private ultimoDonePos As Long = -1, ultimoDoneFin As Long = -1
    Public TranCount As Integer
    Private descriptor As Long
    Private implicita As Boolean
    Public Filas As Long, UltError As Integer, FetchStatus As Integer = -1
    Public NoCount As Boolean
    ''' <summary>The login's DATEFORMAT: dmy, as with a Spanish-language login; the program writes dates
    ''' to datetime columns as dd/MM/yyyy text (DsAuditoria.FechaDoc in frmMesTrabajo, frmEditSaComp).</summary>
    Public Const FormatoLogin As String = "DMY"
    Private FormatoFecha As String = FormatoLogin
    Private comando As NpgsqlCommand
    Private cancelado As Boolean
    Private ReadOnly activos As New List(Of String)
    Private Shared ReadOnly GetField As MethodInfo = GetType(NpgsqlDataReader).GetMethod("GetField", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, {GetType(Integer)}, Nothing)

    Public Sub New(canal As CanalTds, base As String)
        Me.canal = canal
        Abrir(base)
    End Sub

    Private Sub Abrir(base As String)
        Dim c As New NpgsqlConnection(BasesPg.Cadena(base))
        c.Open()
        Using cm As New NpgsqlCommand($"CREATE TEMP TABLE IF NOT EXISTS ss_cola(n bigint, nombre text, ins text, del text); SET DateStyle = 'ISO, {FormatoFecha}'", c)
            cm.ExecuteNonQuery()
        End Using
        Pg?.Dispose()
        Pg = c
        Me.Base = base
        TranCount = 0
    End Sub

    Public Sub Cerrar()
        Try
            Pg?.Dispose()
        Catch
        End Try
    End Sub

    Public Sub Cancelar()
        cancelado = True
        Try
            comando?.Cancel()
        Catch
        End Try
    End Sub

    ''' <summary>SET NOCOUNT / DATEFORMAT run inside a procedure, trigger or dynamic SQL revert when it
    ''' ends, as in SQL Server: save them before the body, put them back after.</summary>
    Private Function Opciones() As (Boolean, String)
        Return (NoCount, FormatoFecha)
    End Function
    Private Sub Restaurar(o As (Boolean, String))
        NoCount = o.Item1
        If FormatoFecha <> o.Item2 Then FijarFormatoFecha(o.Item2)
    End Sub
    Private Sub FijarFormatoFecha(f As String)
        Pgx($"SET DateStyle = 'ISO, {f}'")
        FormatoFecha = f
    End Sub

    ''' <summary>A pooled connection taken again (the reset flag of the client's packet): the session's
    ''' SET options go back to their defaults, as sp_reset_connection does.</summary>
    Public Sub Reiniciar()
        ' Only NOCOUNT and DATEFORMAT go back to their defaults in this stub, whereas
        ' sp_reset_connection in SQL Server also drops the session's temporary tables and resets
        ' its other SET options.
        Restaurar((False, FormatoLogin))
    End Sub

    ' ---------- response ----------

    Private Sub Empezar()
        Salida = New EscritorTds
        ultimoDoneFin = -1
        cancelado = False
    End Sub

    Private Sub Done(m As Marco, estado As Integer, filas As Long, Optional orden As Integer = &HC1)
        If m IsNot Nothing AndAlso m.Silencio Then Return
        ultimoDonePos = Salida.Ms.Length
        Salida.Done(If(m IsNot Nothing AndAlso m.EnProc, &HFF, &HFD), estado Or 1, filas, orden)
        ultimoDoneFin = Salida.Ms.Length
    End Sub

    Private Sub Terminar(tokenFinal As Integer)
        Dim b = Salida.ToArray()
        If ultimoDoneFin = b.Length AndAlso b(CInt(ultimoDonePos)) = tokenFinal Then
            b(CInt(ultimoDonePos) + 1) = CByte(b(CInt(ultimoDonePos) + 1) And &HFE)
        Else
            Salida.Done(tokenFinal, 0, 0)
            b = Salida.ToArray()
        End If
        canal.Enviar(4, b)
    End Sub

    Private lineaActual As Integer = 1
    Private sentenciaActual As String = ""
    Private errores As List(Of (Integer, String))

    ''' <summary>Runs a batch without a client (the loader); returns the errors with their lines.</summary>
    Public Function EjecutarSuelto(sql As String) As List(Of (Integer, String))
        Empezar()
        errores = New List(Of (Integer, String))
        Try
            EjecutarTexto(sql, New Marco)
        Catch ex As ErrorSql
            Informar(ex, Nothing)
        Catch ex As Exception
            Informar(New ErrorSql(50000, ex.ToString()), Nothing)
        End Try
        Return errores
    End Function

    Private Sub Informar(ex As ErrorSql, m As Marco)
        errores?.Add((lineaActual, $"Msg {ex.Numero}: {ex.Message}"))
        If errores Is Nothing Then Console.Error.WriteLine($"[{Base}] Msg {ex.Numero}: {ex.Message}{vbLf}    in: {Left(sentenciaActual, 400)}")
        Salida.Mensaje(ex.Numero, ex.Clase, ex.Message, "", lineaActual)
        UltError = ex.Numero
        Done(New Marco With {.EnProc = m IsNot Nothing AndAlso m.EnProc}, 2, 0)
    End Sub

    ' ---------- requests ----------

    Public Sub Lote(d As Byte())
        Dim largo = BitConverter.ToInt32(d, 0)
        Dim sql = Encoding.Unicode.GetString(d, largo, d.Length - largo)
        Empezar()
        Try
            EjecutarTexto(sql, New Marco)
        Catch ex As ErrorSql
            Informar(ex, Nothing)
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            Informar(New ErrorSql(50000, ex.Message), Nothing)
        End Try
        Terminar(&HFD)
    End Sub

    Public Sub EjecutarTexto(sql As String, m As Marco)
        Dim arbol = Analizar(sql)
        For Each b In arbol.Batches
            EjecutarLista(b.Statements, m)
        Next
    End Sub

    Private Shared ReadOnly cacheArboles As New Concurrent.ConcurrentDictionary(Of String, TSqlScript)

    Public Shared Function Analizar(sql As String) As TSqlScript
        Dim arbol As TSqlScript = Nothing
        If cacheArboles.TryGetValue(sql, arbol) Then Return arbol
        Dim errores As IList(Of ParseError) = Nothing
        arbol = CType(New TSql160Parser(True).Parse(New StringReader(sql), errores), TSqlScript)
        If errores.Count > 0 Then Throw New ErrorSql(102, $"Incorrect syntax near line {errores(0).Line}: {errores(0).Message}", 15)
        If sql.Length < 20000 AndAlso cacheArboles.Count < 5000 Then cacheArboles.TryAdd(sql, arbol)
        Return arbol
    End Function

    Public Sub EjecutarLista(sts As IEnumerable(Of TSqlStatement), m As Marco)
        For Each st In sts
            If cancelado Then Throw New ErrorSql(3617, "Operation cancelled by user.", 11)
            lineaActual = st.StartLine
            If Not m.Silencio Then sentenciaActual = Traductor.TextoDe(st)
            Try
                Ejecutar(st, m)
            Catch ex As ErrorSql When m.EnTry = 0 AndAlso Not m.Silencio
                Informar(ex, m)
            End Try
        Next
    End Sub

    ' ---------- running PostgreSQL statements ----------

    Private Function EnTransaccion() As Boolean
        Return TranCount > 0 OrElse implicita
    End Function

    Private Sub Pgx(sql As String)
        Using cm As New NpgsqlCommand(sql, Pg)
            cm.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Parametro(nombre As String, m As Marco) As NpgsqlParameter
        If nombre.StartsWith("v_") Then
            Dim v As Variable = Nothing
            If Not m.Vars.TryGetValue(nombre.Substring(2), v) Then Throw New ErrorSql(137, $"Must declare the scalar variable ""@{nombre.Substring(2)}"".", 15)
            Return New NpgsqlParameter(nombre, TipoNpgsql(v.Tipo)) With {.Value = If(v.Valor, DBNull.Value)}
        End If
        Dim valor As Object = DBNull.Value, tipo = NpgsqlTypes.NpgsqlDbType.Integer
        Select Case nombre
            Case "s_error" : valor = UltError
            Case "s_fetch_status" : valor = FetchStatus
            Case "s_error_number" : valor = m.ErrNum
            Case "s_error_message" : valor = m.ErrMsg : tipo = NpgsqlTypes.NpgsqlDbType.Text
            Case "s_scope_identity" : valor = m.Identidad : tipo = NpgsqlTypes.NpgsqlDbType.Bigint
            Case Else : tipo = NpgsqlTypes.NpgsqlDbType.Unknown
        End Select
        Return New NpgsqlParameter(nombre, tipo) With {.Value = valor}
    End Function

    Public Shared Function TipoNpgsql(tipo As String) As NpgsqlTypes.NpgsqlDbType
        Select Case tipo
            Case "int" : Return NpgsqlTypes.NpgsqlDbType.Integer
            Case "bigint" : Return NpgsqlTypes.NpgsqlDbType.Bigint
            Case "smallint", "tinyint", "bit" : Return NpgsqlTypes.NpgsqlDbType.Smallint
            Case "decimal" : Return NpgsqlTypes.NpgsqlDbType.Numeric
            Case "float" : Return NpgsqlTypes.NpgsqlDbType.Double
            Case "real" : Return NpgsqlTypes.NpgsqlDbType.Real
            Case "varchar", "nvarchar", "sysname" : Return NpgsqlTypes.NpgsqlDbType.Text
            Case "datetime" : Return NpgsqlTypes.NpgsqlDbType.Timestamp
            Case Else : Return NpgsqlTypes.NpgsqlDbType.Unknown
        End Select
    End Function

    ''' <summary>Runs one PostgreSQL statement. With enviar, result sets go to the client; the rows of
    ''' the last result set are returned. Errors come back as SQL Server errors.</summary>
    Private Function Correr(sql As String, tr As Traductor, m As Marco, enviar As Boolean, Optional nombres As Dictionary(Of String, String) = Nothing) As List(Of Object())
        Dim filasRes As List(Of Object()) = Nothing
        Dim punto = EnTransaccion()
        If punto Then Pgx("SAVEPOINT ss_p")
        Try
            Using cm As New NpgsqlCommand(sql, Pg)
                If tr IsNot Nothing Then
                    For Each p In tr.Parametros
                        cm.Parameters.Add(Parametro(p, m))
                    Next
                End If
                comando = cm
                Dim catalogo = Me.Nombres(), conBit = ColumnasBit()
                Using rd = cm.ExecuteReader()
                    Do
                        If rd.FieldCount > 0 Then
                            Dim cols = Columnas(rd, nombres, catalogo, conBit)
                            filasRes = New List(Of Object())
                            While rd.Read()
                                Dim v(rd.FieldCount - 1) As Object
                                For i = 0 To rd.FieldCount - 1
                                    v(i) = Leer(rd, i, cols(i))
                                Next
                                filasRes.Add(v)
                            End While
                            Filas = filasRes.Count
                            If enviar AndAlso Not m.Silencio Then
                                AjustarEscalas(cols, filasRes)
                                Salida.ColMetadata(cols)
                                For Each f In filasRes
                                    Salida.Fila(cols, f)
                                Next
                                Done(m, &H10, filasRes.Count)
                            End If
                        Else
                            Filas = Math.Max(rd.RecordsAffected, 0)
                        End If
                    Loop While rd.NextResult()
                End Using
            End Using
            If punto Then Pgx("RELEASE SAVEPOINT ss_p")
            UltError = 0
        Catch ex As PostgresException
            If punto Then Pgx("ROLLBACK TO SAVEPOINT ss_p; RELEASE SAVEPOINT ss_p")
            Throw Traducir(ex)
        Catch ex As NpgsqlException
            Throw New ErrorSql(50000, ex.Message)
        Finally
            comando = Nothing
        End Try
        Return filasRes
    End Function

    Public Shared Function Traducir(ex As PostgresException) As ErrorSql
        Dim objeto = Function() As String
                         Dim mm = Text.RegularExpressions.Regex.Match(ex.MessageText, """([^""]+)""")
                         Return If(mm.Success, mm.Groups(1).Value, "")
                     End Function
        Select Case ex.SqlState
            Case "42P01" : Return New ErrorSql(208, $"Invalid object name '{objeto()}'.")
            Case "42703" : Return New ErrorSql(207, $"Invalid column name '{objeto()}'. ({ex.MessageText})")
            ' Every unique violation comes back as 2627 with a PRIMARY KEY message in this stub,
            ' whereas SQL Server gives 2601 for a unique index and names a UNIQUE KEY constraint
            ' for a unique constraint.
            Case "23505" : Return New ErrorSql(2627, $"Violation of PRIMARY KEY constraint '{ex.ConstraintName}'. Cannot insert duplicate key in object 'dbo.{ex.TableName}'. {ex.Detail}", 14)
            ' A deadlock (40P01) is reported here as lock timeout 1222, whereas SQL Server reports
            ' a deadlock victim as error 1205.
            Case "55P03", "40P01" : Return New ErrorSql(1222, "Lock request time out period exceeded.")
            Case "42P07", "42710", "42723" : Return New ErrorSql(2714, $"There is already an object named '{objeto()}' in the database.")
            Case "42701" : Return New ErrorSql(2705, $"Column names in each table must be unique. Column name '{objeto()}' is specified more than once.")
            Case "23502" : Return New ErrorSql(515, $"Cannot insert the value NULL into column '{ex.ColumnName}', table '{ex.TableName}'; column does not allow nulls.")
            Case "23503" : Return New ErrorSql(547, ex.MessageText)
            Case "22012" : Return New ErrorSql(8134, "Divide by zero error encountered.")
            Case "22P02", "22007", "22008" : Return New ErrorSql(245, "Conversion failed: " & ex.MessageText)
            Case "22001" : Return New ErrorSql(8152, "String or binary data would be truncated.")
            Case "57014" : Return New ErrorSql(3617, "Operation cancelled by user.", 11)
            Case "42601" : Return New ErrorSql(102, "Incorrect syntax: " & ex.MessageText, 15)
            Case "42883" : Return New ErrorSql(195, ex.MessageText & If(ex.Hint <> "", " " & ex.Hint, ""))
            Case Else : Return New ErrorSql(50000, ex.MessageText & If(ex.Detail <> "", " " & ex.Detail, ""))
        End Select
    End Function

    ' ---------- result columns ----------

    Private Shared ReadOnly bits As New Concurrent.ConcurrentDictionary(Of String, HashSet(Of Long))
    Private Shared ReadOnly nombresBase As New Concurrent.ConcurrentDictionary(Of String, Concurrent.ConcurrentDictionary(Of String, String))

    Public Sub EsquemaCambiado()
        Dim x As HashSet(Of Long) = Nothing
        bits.TryRemove(Base.ToLowerInvariant(), x)
    End Sub

    Private Function ColumnasBit() As HashSet(Of Long)
        Return bits.GetOrAdd(Base.ToLowerInvariant(), Function(k)
                                                           Dim h As New HashSet(Of Long)
                                                           Using cm As New NpgsqlCommand("SELECT attrelid::int8 * 10000 + attnum FROM pg_attribute WHERE atttypid = 'tbit'::regtype", Pg), rd = cm.ExecuteReader()
                                                               While rd.Read()
                                                                   h.Add(rd.GetInt64(0))
                                                               End While
                                                           End Using
                                                           Return h
                                                       End Function)
    End Function

    Public Function Nombres() As Concurrent.ConcurrentDictionary(Of String, String)
        Return nombresBase.GetOrAdd(Base.ToLowerInvariant(), Function(k)
                                                                 Dim d As New Concurrent.ConcurrentDictionary(Of String, String)
                                                                 Using cm As New NpgsqlCommand("SELECT clave, nombre FROM ss_nombres", Pg), rd = cm.ExecuteReader()
                                                                     While rd.Read()
                                                                         d(rd.GetString(0)) = rd.GetString(1)
                                                                     End While
                                                                 End Using
                                                                 Return d
                                                             End Function)
    End Function

    ''' <summary>Keeps the spelling of names a CREATE or ALTER gave, for result column names.</summary>
    Public Sub RegistrarNombres(lista As IEnumerable(Of String))
        Dim d = Nombres()
        For Each n In lista.Distinct()
            Dim k = n.ToLowerInvariant()
            If d.ContainsKey(k) OrElse n = k Then Continue For
            d(k) = n
            Using cm As New NpgsqlCommand("INSERT INTO ss_nombres VALUES (@k, @n) ON CONFLICT (clave) DO NOTHING", Pg)
                cm.Parameters.AddWithValue("k", k) : cm.Parameters.AddWithValue("n", n)
                cm.ExecuteNonQuery()
            End Using
        Next
    End Sub

    Private Function Columnas(rd As NpgsqlDataReader, nombres As Dictionary(Of String, String), catalogo As Concurrent.ConcurrentDictionary(Of String, String), conBit As HashSet(Of Long)) As List(Of ColumnaTds)
        Dim cols As New List(Of ColumnaTds)
        For i = 0 To rd.FieldCount - 1
            Dim c As New ColumnaTds
            Dim n = rd.GetName(i)
            Dim s As String = Nothing
            If n = "?column?" Then
                n = ""
            ElseIf nombres IsNot Nothing AndAlso nombres.TryGetValue(n, s) Then
                n = s
            ElseIf catalogo.TryGetValue(n, s) Then
                n = s
            End If
            c.Nombre = n
            Dim tipo = rd.GetDataTypeName(i)
            Dim base = Text.RegularExpressions.Regex.Replace(tipo, "\(.*?\)", "").Trim()
            Dim mods = Text.RegularExpressions.Regex.Match(tipo, "\((\d+)(?:,\s*(\d+))?\)")
            Select Case base
                Case "smallint"
                    c.Tipo = TipoTds.Entero : c.Largo = 2
                    If GetField IsNot Nothing Then
                        Dim f = GetField.Invoke(rd, New Object() {i})
                        Dim oid = Convert.ToInt64(f.GetType().GetProperty("TableOID", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(f))
                        Dim att = Convert.ToInt64(f.GetType().GetProperty("ColumnAttributeNumber", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(f))
                        If oid <> 0 AndAlso conBit.Contains(oid * 10000 + att) Then c.Tipo = TipoTds.Bit : c.Largo = 1
                    End If
                Case "integer" : c.Tipo = TipoTds.Entero : c.Largo = 4
                Case "bigint" : c.Tipo = TipoTds.Entero : c.Largo = 8
                Case "numeric"
                    c.Tipo = TipoTds.Decimal
                    If mods.Success Then c.Precision = CByte(Math.Min(38, CInt(mods.Groups(1).Value))) : c.Escala = CByte(If(mods.Groups(2).Success, CInt(mods.Groups(2).Value), 0)) Else c.Escala = 255
                Case "double precision" : c.Tipo = TipoTds.Flotante : c.Largo = 8
                Case "timestamp without time zone", "timestamp with time zone" : c.Tipo = TipoTds.FechaHora
                Case "bytea" : c.Tipo = TipoTds.Binario
                Case "character varying", "character"
                    c.Tipo = TipoTds.Texto
                    If mods.Success Then c.Largo = CInt(mods.Groups(1).Value)
                ' Types not listed here, such as real, boolean, date or time, go to the client as
                ' text in this stub, whereas SQL Server sends each with its own TDS type.
                Case Else : c.Tipo = TipoTds.Texto
            End Select
            cols.Add(c)
        Next
        Return cols
    End Function

    Private Shared Function Leer(rd As NpgsqlDataReader, i As Integer, c As ColumnaTds) As Object
        If rd.IsDBNull(i) Then Return DBNull.Value
        Select Case c.Tipo
            Case TipoTds.Texto
                Dim v = rd.GetValue(i)
                If TypeOf v Is String Then Return v
                Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
            Case TipoTds.Decimal
                Try
                    Return rd.GetDecimal(i)
                Catch ex As OverflowException
                    Return CDec(rd.GetDouble(i))
                End Try
            Case TipoTds.FechaHora
                Dim v = rd.GetValue(i)
                If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).LocalDateTime
                Return CDate(v)
            Case Else
                Return rd.GetValue(i)
        End Select
    End Function

    Private Shared Sub AjustarEscalas(cols As List(Of ColumnaTds), filas As List(Of Object()))
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            If c.Tipo <> TipoTds.Decimal OrElse c.Escala <> 255 Then Continue For
            Dim escala = 0
            For Each f In filas
                If TypeOf f(i) Is Decimal Then escala = Math.Max(escala, (Decimal.GetBits(CDec(f(i)))(3) >> 16) And 255)
            Next
            ' A numeric with no declared precision and scale is sent as precision 38 with the
            ' largest scale found in the rows, capped at 18, so the scale can change from one
            ' result to the next; in SQL Server a column's scale comes from its declared or
            ' derived type.
            c.Precision = 38 : c.Escala = CByte(Math.Min(escala, 18))
        Next
    End Sub
End Class
