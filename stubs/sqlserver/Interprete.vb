' Stand-in for Microsoft SQL Server: the T-SQL statements, run one by one. Control flow and variables
' are run here; each other statement is rewritten (Traductor) and sent to PostgreSQL.

Partial Public Class Sesion

    Private Function NuevoTraductor(f As TSqlFragment, m As Marco) As Traductor
        Dim tr As New Traductor(f.ScriptTokenStream) With {.Insertados = m.Ins, .Borrados = m.Del, .Variables = m.Vars}
        tr.Preparar(f)
        Return tr
    End Function

    Private Sub Ejecutar(st As TSqlStatement, m As Marco)
        Select Case True
            Case TypeOf st Is BeginEndBlockStatement
                EjecutarLista(CType(st, BeginEndBlockStatement).StatementList.Statements, m)
            Case TypeOf st Is DeclareVariableStatement
                For Each d In CType(st, DeclareVariableStatement).Declarations
                    Dim v = NuevaVariable(d.DataType)
                    ' A second DECLARE of the same name replaces the variable, where SQL Server
                    ' refuses the batch.
                    m.Vars(d.VariableName.Value.Substring(1)) = v
                    If d.Value IsNot Nothing Then v.Valor = Convertir(Evaluar(d.Value, m), v)
                Next
            Case TypeOf st Is SetVariableStatement
                Dim s = CType(st, SetVariableStatement)
                Dim v = BuscarVar(s.Variable.Name, m)
                v.Valor = Convertir(Evaluar(s.Expression, m), v)
            Case TypeOf st Is IfStatement
                Dim s = CType(st, IfStatement)
                If Condicion(s.Predicate, m) Then
                    Ejecutar(s.ThenStatement, m)
                ElseIf s.ElseStatement IsNot Nothing Then
                    Ejecutar(s.ElseStatement, m)
                End If
            Case TypeOf st Is WhileStatement
                Dim s = CType(st, WhileStatement)
                While Condicion(s.Predicate, m)
                    Ejecutar(s.Statement, m)
                End While
            Case TypeOf st Is ReturnStatement
                Dim s = CType(st, ReturnStatement)
                Throw New RetornoExc With {.Valor = If(s.Expression Is Nothing, 0, CInt(Convertir(Evaluar(s.Expression, m), New Variable With {.Tipo = "int"})))}
            Case TypeOf st Is TryCatchStatement
                Dim s = CType(st, TryCatchStatement)
                m.EnTry += 1
                Try
                    EjecutarLista(s.TryStatements.Statements, m)
                    m.EnTry -= 1
                Catch ex As ErrorSql
                    m.EnTry -= 1
                    m.ErrNum = ex.Numero : m.ErrMsg = ex.Message
                    EjecutarLista(s.CatchStatements.Statements, m)
                End Try
            Case TypeOf st Is PredicateSetStatement
                Dim s = CType(st, PredicateSetStatement)
                ' Of the SET ON/OFF options only NOCOUNT takes effect; the others are accepted and
                ' ignored.
                If (s.Options And SetOptions.NoCount) <> 0 Then NoCount = s.IsOn
            ' SET TRANSACTION ISOLATION LEVEL is accepted and changes nothing.
            Case TypeOf st Is SetTransactionIsolationLevelStatement
            Case TypeOf st Is SetCommandStatement
                For Each c In CType(st, SetCommandStatement).Commands
                    If TypeOf c Is GeneralSetCommand AndAlso CType(c, GeneralSetCommand).CommandType = GeneralSetCommandType.DateFormat Then
                        Dim p = CType(c, GeneralSetCommand).Parameter
                        Dim f = Convert.ToString(If(TypeOf p Is Literal, CType(p, Literal).Value, Evaluar(p, m))).ToUpperInvariant()
                        ' Only the first letter chooses the order. DMY and DYM both give DMY, YMD
                        ' and YDM give YMD, and MDY, MYD and anything else give MDY, while SQL
                        ' Server keeps all six orders apart.
                        FijarFormatoFecha(If(f.StartsWith("D"), "DMY", If(f.StartsWith("Y"), "YMD", "MDY")))
                    End If
                Next
            Case TypeOf st Is BeginTransactionStatement
                If TranCount = 0 Then Pgx("BEGIN") : EnvTransaccion(True)
                TranCount += 1
            Case TypeOf st Is CommitTransactionStatement
                If TranCount = 0 Then Throw New ErrorSql(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                TranCount -= 1
                If TranCount = 0 Then Pgx("COMMIT") : EnvTransaccion(False, 9)
            Case TypeOf st Is RollbackTransactionStatement
                If TranCount = 0 Then Throw New ErrorSql(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                ' Any ROLLBACK, even one naming a savepoint, undoes the whole transaction and sets
                ' the count to 0, where SQL Server would roll back only to that savepoint.
                TranCount = 0
                Pgx("ROLLBACK") : EnvTransaccion(False, 10)
            Case TypeOf st Is CreateDatabaseStatement
                Dim n = CType(st, CreateDatabaseStatement).DatabaseName.Value
                If BasesPg.Existe(n) Then Throw New ErrorSql(1801, $"Database '{n}' already exists. Choose a different database name.")
                BasesPg.Crear(n)
            Case TypeOf st Is ExecuteStatement
                EjecutarExec(CType(st, ExecuteStatement), m)
            Case TypeOf st Is DeclareCursorStatement
                Dim s = CType(st, DeclareCursorStatement)
                m.Cursores(s.Name.Value) = New Cursor With {.Consulta = s.CursorDefinition.Select}
            Case TypeOf st Is OpenCursorStatement
                Dim c = m.Cursores(CType(st, OpenCursorStatement).Cursor.Name.Value)
                Dim tr = NuevoTraductor(c.Consulta, m)
                c.Filas = If(Correr(tr.Texto(c.Consulta), tr, m, False), New List(Of Object()))
                c.Pos = 0
            Case TypeOf st Is FetchCursorStatement
                ' Every FETCH takes the next row whatever its orientation: FIRST, PRIOR, ABSOLUTE
                ' and the rest are read as NEXT.
                Dim s = CType(st, FetchCursorStatement)
                Dim c = m.Cursores(s.Cursor.Name.Value)
                If c.Pos < c.Filas.Count Then
                    Dim f = c.Filas(c.Pos)
                    c.Pos += 1
                    For i = 0 To s.IntoVariables.Count - 1
                        Dim v = BuscarVar(s.IntoVariables(i).Name, m)
                        v.Valor = Convertir(f(i), v)
                    Next
                    FetchStatus = 0
                Else
                    FetchStatus = -1
                End If
            ' CLOSE keeps the rows and the position, so a FETCH after it goes on reading, where
            ' SQL Server reports that the cursor is not open.
            Case TypeOf st Is CloseCursorStatement
            Case TypeOf st Is DeallocateCursorStatement
                m.Cursores.Remove(CType(st, DeallocateCursorStatement).Cursor.Name.Value)
            Case TypeOf st Is ProcedureStatementBody
                GuardarProcedimiento(CType(st, ProcedureStatementBody))
                Done(m, 0, 0)
            Case TypeOf st Is TriggerStatementBody
                GuardarDisparador(CType(st, TriggerStatementBody))
                Done(m, 0, 0)
            Case TypeOf st Is DropTriggerStatement
                Dim s = CType(st, DropTriggerStatement)
                For Each o In s.Objects
                    If Not BorrarDisparador(o.BaseIdentifier.Value) AndAlso Not s.IsIfExists Then
                        Throw New ErrorSql(3701, $"Cannot drop the trigger '{o.BaseIdentifier.Value}', because it does not exist or you do not have permission.", 11)
                    End If
                Next
            Case TypeOf st Is EnableDisableTriggerStatement
                Dim s = CType(st, EnableDisableTriggerStatement)
                Dim activar = s.TriggerEnforcement = TriggerEnforcement.Enable
                For Each t In s.TriggerNames
                    ActivarDisparador(t.BaseIdentifier.Value, activar)
                Next
            Case TypeOf st Is SelectStatement AndAlso TypeOf CType(st, SelectStatement).QueryExpression Is QuerySpecification AndAlso
                 CType(CType(st, SelectStatement).QueryExpression, QuerySpecification).SelectElements.Any(Function(e) TypeOf e Is SelectSetVariable)
                AsignarSelect(CType(st, SelectStatement), m)
            Case Else
                EjecutarSql(st, m)
        End Select
    End Sub

    Private Sub EnvTransaccion(empieza As Boolean, Optional tipo As Integer = 8)
        If empieza Then
            descriptor += 1
            Salida.EnvChangeBytes(8, BitConverter.GetBytes(descriptor), {})
        Else
            Salida.EnvChangeBytes(tipo, {}, BitConverter.GetBytes(descriptor))
        End If
    End Sub

    ' ---------- variables and expressions ----------

    Private Function BuscarVar(nombre As String, m As Marco) As Variable
        Dim v As Variable = Nothing
        If Not m.Vars.TryGetValue(nombre.Substring(1), v) Then Throw New ErrorSql(137, $"Must declare the scalar variable ""{nombre}"".", 15)
        Return v
    End Function

    Public Shared Function NuevaVariable(dt As DataTypeReference) As Variable
        Dim v As New Variable With {.Tipo = dt.Name.BaseIdentifier.Value.ToLowerInvariant()}
        Dim p = TryCast(dt, ParameterizedDataTypeReference)
        If p IsNot Nothing Then
            If v.Tipo = "decimal" Then v.Escala = If(p.Parameters.Count > 1, CInt(p.Parameters(1).Value), 0)
            If p.Parameters.Count > 0 AndAlso Not TypeOf p.Parameters(0) Is MaxLiteral AndAlso v.Tipo.Contains("char") Then v.Largo = CInt(p.Parameters(0).Value)
        End If
        Return v
    End Function

    Public Shared Function Convertir(valor As Object, v As Variable) As Object
        If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return DBNull.Value
        Dim ci = Globalization.CultureInfo.InvariantCulture
        Try
            Select Case v.Tipo
                Case "int" : Return CInt(Math.Truncate(Convert.ToDecimal(valor, ci)))
                Case "smallint" : Return CShort(Math.Truncate(Convert.ToDecimal(valor, ci)))
                Case "decimal"
                    Dim d = Convert.ToDecimal(valor, ci)
                    Return If(v.Escala >= 0, Math.Round(d, Math.Min(v.Escala, 28), MidpointRounding.AwayFromZero), d)
                Case "varchar", "nvarchar", "sysname"
                    Dim s = If(TypeOf valor Is DateTime, CDate(valor).ToString("MMM d yyyy h:mmtt", ci), Convert.ToString(valor, ci))
                    If v.Largo > 0 AndAlso s.Length > v.Largo Then s = s.Substring(0, v.Largo)
                    Return s
                Case "datetime"
                    If TypeOf valor Is DateTime Then Return valor
                    Return DateTime.Parse(Convert.ToString(valor, ci), ci)
                ' char and nchar fall here, so their values are neither padded nor cut to the
                ' declared length as SQL Server would do.
                Case Else : Return valor
            End Select
        Catch ex As Exception When Not TypeOf ex Is ErrorSql
            Throw New ErrorSql(245, $"Conversion failed when converting the value '{valor}' to data type {v.Tipo}.")
        End Try
    End Function

    Private Function Evaluar(e As ScalarExpression, m As Marco) As Object
        If TypeOf e Is IntegerLiteral Then Return CInt(CType(e, IntegerLiteral).Value)
        If TypeOf e Is StringLiteral Then Return CType(e, StringLiteral).Value
        If TypeOf e Is NullLiteral Then Return DBNull.Value
        If TypeOf e Is VariableReference Then Return BuscarVar(CType(e, VariableReference).Name, m).Valor
        Dim tr = NuevoTraductor(e, m)
        Dim filas = Correr("SELECT (" & tr.Texto(e) & ")", tr, m, False)
        Return If(filas Is Nothing OrElse filas.Count = 0, DBNull.Value, filas(0)(0))
    End Function

    Private Function Condicion(p As BooleanExpression, m As Marco) As Boolean
        Dim tr = NuevoTraductor(p, m)
        Dim filas = Correr("SELECT CASE WHEN " & tr.Texto(p) & " THEN 1 ELSE 0 END", tr, m, False)
        Return CInt(filas(0)(0)) = 1
    End Function

    Private Sub AsignarSelect(st As SelectStatement, m As Marco)
        Dim q = CType(st.QueryExpression, QuerySpecification)
        Dim tr = NuevoTraductor(st, m)
        Dim filas = Correr(tr.Texto(st), tr, m, False)
        If filas Is Nothing OrElse filas.Count = 0 Then Return
        Dim ultima = filas(filas.Count - 1)
        For i = 0 To q.SelectElements.Count - 1
            Dim sv = TryCast(q.SelectElements(i), SelectSetVariable)
            If sv Is Nothing Then Continue For
            Dim v = BuscarVar(sv.Variable.Name, m)
            v.Valor = Convertir(ultima(i), v)
        Next
    End Sub

    ' ---------- statements for PostgreSQL ----------

    Private Shared Function EsDml(st As TSqlStatement) As Boolean
        Return TypeOf st Is InsertStatement OrElse TypeOf st Is UpdateStatement OrElse TypeOf st Is DeleteStatement
    End Function

    Private Sub EjecutarSql(st As TSqlStatement, m As Marco)
        Dim tr = NuevoTraductor(st, m)
        Dim nombres As Dictionary(Of String, String) = Nothing
        Dim sql = Reescribir(st, tr, m, nombres)
        If sql Is Nothing Then Return
        Dim dml = EsDml(st)
        Dim abrir = dml AndAlso Not EnTransaccion()
        If abrir Then Pgx("BEGIN") : implicita = True
        Try
            Correr(sql, tr, m, True, nombres)
            Dim filasSt = Filas
            If TypeOf st Is InsertStatement AndAlso filasSt > 0 Then GuardarIdentidad(CType(st, InsertStatement), m)
            If dml Then ProcesarDisparadores(m)
            Filas = filasSt
            If abrir Then implicita = False : Pgx("COMMIT")
            If dml Then
                Done(m, If(NoCount, 0, &H10), filasSt, If(TypeOf st Is InsertStatement, &HC3, If(TypeOf st Is DeleteStatement, &HC4, &HC5)))
            ElseIf Not TypeOf st Is SelectStatement Then
                EsquemaCambiado()
                Done(m, 0, 0)
            End If
        Catch ex As Exception
            If abrir Then implicita = False : Pgx("ROLLBACK")
            Throw
        End Try
    End Sub

    ''' <summary>For SCOPE_IDENTITY(): after an insert into a table with an identity column, the value
    ''' this session last took from that column's sequence.</summary>
    Private Sub GuardarIdentidad(st As InsertStatement, m As Marco)
        Dim t = TryCast(st.InsertSpecification.Target, NamedTableReference)
        If t Is Nothing Then Return
        Dim n = Traductor.Nombre(t.SchemaObject.BaseIdentifier.Value).Replace("'", "''")
        Try
            Dim f = Correr($"SELECT currval(pg_get_serial_sequence('{n}', attname)) FROM pg_attribute WHERE attrelid = to_regclass('{n}') AND attidentity <> ''", Nothing, m, False)
            If f IsNot Nothing AndAlso f.Count > 0 AndAlso Not IsDBNull(f(0)(0)) Then m.Identidad = f(0)(0)
        Catch ex As ErrorSql
        End Try
    End Sub

    ''' <summary>The PostgreSQL text of a statement, or Nothing when it was carried out here.</summary>
    Private Function Reescribir(st As TSqlStatement, tr As Traductor, m As Marco, ByRef nombres As Dictionary(Of String, String)) As String
        Select Case True
            Case TypeOf st Is SelectStatement
                Return SqlSelect(CType(st, SelectStatement), tr, nombres)
            Case TypeOf st Is InsertStatement
                Dim s = CType(st, InsertStatement).InsertSpecification
                Dim texto = tr.Texto(st)
                If s.InsertOption <> InsertOption.Into Then
                    Return tr.Texto(st.FirstTokenIndex, s.Target.FirstTokenIndex - 1) & "INTO " & tr.Texto(s.Target.FirstTokenIndex, st.LastTokenIndex)
                End If
                Return texto
            Case TypeOf st Is UpdateStatement
                Return SqlUpdate(CType(st, UpdateStatement), tr)
            Case TypeOf st Is DeleteStatement
                Return SqlDelete(CType(st, DeleteStatement), tr)
            Case TypeOf st Is TruncateTableStatement
                Return tr.Texto(st).TrimEnd(";"c, " "c) & " RESTART IDENTITY"
            Case TypeOf st Is CreateTableStatement
                Return SqlCreateTable(CType(st, CreateTableStatement), tr)
            Case TypeOf st Is AlterTableAddTableElementStatement
                Return SqlAlterAdd(CType(st, AlterTableAddTableElementStatement), tr)
            Case TypeOf st Is AlterTableAlterColumnStatement
                Return SqlAlterColumn(CType(st, AlterTableAlterColumnStatement), tr)
            Case TypeOf st Is ViewStatementBody
                CrearVista(CType(st, ViewStatementBody), tr, m)
                Return Nothing
            Case TypeOf st Is DropTableStatement
                ' CASCADE makes PostgreSQL also drop the views and foreign keys that depend on the
                ' table, which SQL Server's DROP TABLE does not do.
                Return tr.Texto(st).TrimEnd(";"c, " "c) & " CASCADE"
            Case Else
                Return tr.Texto(st)
        End Select
    End Function

    Private Function SqlSelect(st As SelectStatement, tr As Traductor, ByRef nombres As Dictionary(Of String, String)) As String
        Dim q = st.QueryExpression
        While TypeOf q Is BinaryQueryExpression
            q = CType(q, BinaryQueryExpression).FirstQueryExpression
        End While
        Dim spec = TryCast(q, QuerySpecification)
        nombres = New Dictionary(Of String, String)
        Dim extra As New Dictionary(Of Integer, String)
        If spec IsNot Nothing Then
            For Each e In spec.SelectElements
                For i = e.FirstTokenIndex To e.LastTokenIndex
                    Dim t = st.ScriptTokenStream(i)
                    If t.TokenType = TSqlTokenType.Identifier OrElse t.TokenType = TSqlTokenType.QuotedIdentifier OrElse t.TokenType = TSqlTokenType.AsciiStringLiteral Then
                        Dim n = If(t.TokenType = TSqlTokenType.AsciiStringLiteral, t.Text.Trim("'"c), Traductor.SinComillas(t.Text))
                        If Not nombres.ContainsKey(n.ToLowerInvariant()) Then nombres(n.ToLowerInvariant()) = n
                    End If
                Next
                Dim se = TryCast(e, SelectScalarExpression)
                If se IsNot Nothing AndAlso se.ColumnName Is Nothing AndAlso Not TypeOf se.Expression Is ColumnReferenceExpression Then
                    extra(se.LastTokenIndex) = " AS ""?column?"""
                End If
            Next
        End If
        Dim sb As New StringBuilder
        For i = st.FirstTokenIndex To st.LastTokenIndex
            sb.Append(tr.Texto(i, i))
            If extra.ContainsKey(i) Then sb.Append(extra(i))
        Next
        Return sb.ToString()
    End Function

    ''' <summary>UPDATE t SET ... FROM t JOIN ... becomes UPDATE t AS ss_u SET c = ss_q.ss_vN FROM (SELECT alias.ctid
    ''' and the SET values FROM (the same FROM) WHERE ...) AS ss_q WHERE ss_u.ctid = ss_q.ss_ctid: the values and
    ''' the WHERE see that FROM alone, so unqualified columns resolve as in SQL Server.</summary>
    Private Function SqlUpdate(st As UpdateStatement, tr As Traductor) As String
        Dim u = st.UpdateSpecification
        Dim destino = TryCast(u.Target, NamedTableReference)
        Dim where = If(u.WhereClause Is Nothing, "", " WHERE " & tr.Texto(u.WhereClause.SearchCondition))
        Dim tabla As String = Nothing, alias_ As String = Nothing
        If u.FromClause IsNot Nothing Then ResolverDestino(destino, u.FromClause, tr, tabla, alias_)
        Dim valores As New StringBuilder
        Dim sets = String.Join(", ", u.SetClauses.Select(Function(c, i)
                                                             Dim a = TryCast(c, AssignmentSetClause)
                                                             ' Only SET column = value is carried. SQL Server's
                                                             ' other forms, such as SET @variable = column or
                                                             ' .WRITE, end in error 50000 here.
                                                             If a Is Nothing OrElse a.Column Is Nothing Then Throw New ErrorSql(50000, "UPDATE SET form not supported by the stand-in")
                                                             Dim col = Traductor.Nombre(a.Column.MultiPartIdentifier.Identifiers.Last().Value)
                                                             Dim valor = tr.Texto(a.NewValue)
                                                             If alias_ IsNot Nothing AndAlso Not TypeOf a.NewValue Is Literal Then
                                                                 valores.Append($", ({valor}) AS ss_v{i}")
                                                                 valor = "ss_q.ss_v" & i
                                                             End If
                                                             Return col & " = " & valor
                                                         End Function))
        If u.FromClause Is Nothing Then Return $"UPDATE {tr.Texto(u.Target)} SET {sets}{where}"
        Dim desde = tr.Texto(u.FromClause.TableReferences(0).FirstTokenIndex, u.FromClause.LastTokenIndex)
        If alias_ Is Nothing Then Return $"UPDATE {tr.Texto(u.Target)} SET {sets} FROM {desde}{where}"
        Return $"UPDATE {tabla} AS ss_u SET {sets} FROM (SELECT {alias_}.ctid AS ss_ctid{valores} FROM {desde}{where}) AS ss_q WHERE ss_u.ctid = ss_q.ss_ctid"
    End Function

    ''' <summary>DELETE t WHERE ... and DELETE FROM t WHERE ..., both as DELETE FROM t WHERE ....</summary>
    Private Function SqlDelete(st As DeleteStatement, tr As Traductor) As String
        Dim d = st.DeleteSpecification
        Dim where = If(d.WhereClause Is Nothing, "", " WHERE " & tr.Texto(d.WhereClause.SearchCondition))
        ' A DELETE's own FROM clause is left out and only the target and WHERE reach PostgreSQL,
        ' so SQL Server's DELETE t FROM t JOIN ... loses its joins.
        Return $"DELETE FROM {tr.Texto(d.Target)}{where}"
    End Function

    ''' <summary>Finds the table reference in FROM that the UPDATE target names (by alias or table name).</summary>
    Private Sub ResolverDestino(destino As NamedTableReference, from As FromClause, tr As Traductor, ByRef tabla As String, ByRef alias_ As String)
        If destino Is Nothing Then Return
        Dim nombre = destino.SchemaObject.BaseIdentifier.Value
        Dim encontrado As NamedTableReference = Nothing
        Dim buscar As Action(Of TableReference) = Nothing
        buscar = Sub(t)
                     If encontrado IsNot Nothing Then Return
                     If TypeOf t Is NamedTableReference Then
                         Dim n = CType(t, NamedTableReference)
                         If (n.Alias IsNot Nothing AndAlso n.Alias.Value.Equals(nombre, StringComparison.OrdinalIgnoreCase)) OrElse
                            (n.Alias Is Nothing AndAlso n.SchemaObject.BaseIdentifier.Value.Equals(nombre, StringComparison.OrdinalIgnoreCase)) Then encontrado = n
                     ElseIf TypeOf t Is JoinTableReference Then
                         buscar(CType(t, JoinTableReference).FirstTableReference)
                         buscar(CType(t, JoinTableReference).SecondTableReference)
                     End If
                 End Sub
        For Each t In from.TableReferences
            buscar(t)
        Next
        If encontrado Is Nothing Then Return
        tabla = Traductor.Nombre(encontrado.SchemaObject.BaseIdentifier.Value)
        alias_ = Traductor.Nombre(If(encontrado.Alias IsNot Nothing, encontrado.Alias.Value, encontrado.SchemaObject.BaseIdentifier.Value))
    End Sub
End Class
