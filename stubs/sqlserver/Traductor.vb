' Stand-in for Microsoft SQL Server: rewrites one T-SQL statement (from ScriptDom's tokens, with
' edits found by walking its syntax tree) into PostgreSQL SQL. Names are folded to lower case,
' variables become Npgsql parameters (@v_name), system values @s_name.

Public Class Traductor
    Inherits TSqlFragmentVisitor

    Public ReadOnly Tokens As IList(Of TSqlParserToken)
    Private ReadOnly reemplazo As New Dictionary(Of Integer, String)
    Private ReadOnly mapaAntes As New Dictionary(Of Integer, String)
    Private ReadOnly mapaDespues As New Dictionary(Of Integer, String)
    ''' <summary>Names of parameters the text uses: "v_x" for @x, "s_rowcount" etc.</summary>
    Public ReadOnly Parametros As New HashSet(Of String)
    ''' <summary>Table names that stand for INSERTED and DELETED inside a trigger body.</summary>
    Public Insertados, Borrados As String
    ''' <summary>The declared variables in scope: text ones are read as the domain tci, so they compare
    ''' case-insensitively as text columns do.</summary>
    Public Variables As Dictionary(Of String, Variable)

    Private Shared ReadOnly Reservadas As New HashSet(Of String)(("all analyse analyze and any array as asc asymmetric both case cast check collate column constraint create " &
        "current_catalog current_date current_role current_time current_timestamp current_user default deferrable desc distinct do else end except false fetch for " &
        "foreign from grant group having in initially intersect into lateral leading limit localtime localtimestamp not null offset on only or order placing primary " &
        "references returning select session_user some symmetric table then to trailing true union unique user using variadic when where window with authorization " &
        "binary collation concurrently cross current_schema freeze full ilike inner is isnull join left like natural notnull outer overlaps right similar tablesample verbose").Split(" "c))

    Public Sub New(tokens As IList(Of TSqlParserToken))
        Me.Tokens = tokens
    End Sub

    Public Sub Preparar(f As TSqlFragment)
        f.Accept(Me)
    End Sub

    ' ---------- assembling ----------

    Public Function Texto(f As TSqlFragment) As String
        If f Is Nothing Then Return ""
        Return Texto(f.FirstTokenIndex, f.LastTokenIndex)
    End Function

    Public Function Texto(desde As Integer, hasta As Integer) As String
        Dim sb As New StringBuilder
        For i = desde To hasta
            Dim s As String = Nothing
            If mapaAntes.TryGetValue(i, s) Then sb.Append(s)
            If reemplazo.TryGetValue(i, s) Then sb.Append(s) Else sb.Append(TokenPg(i))
            If mapaDespues.TryGetValue(i, s) Then sb.Append(s)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>Token ranges already rewritten whole by a parent node; edits of children there are dropped.</summary>
    Private ReadOnly bloqueados As New List(Of (Integer, Integer))
    Private Function Bloqueado(i As Integer) As Boolean
        Return bloqueados.Any(Function(b) i >= b.Item1 AndAlso i <= b.Item2)
    End Function
    Private Sub Bloquear(desde As Integer, hasta As Integer)
        If hasta >= desde Then bloqueados.Add((desde, hasta))
    End Sub

    Private Sub Reemplazar(i As Integer, s As String)
        If Not Bloqueado(i) Then reemplazo(i) = s
    End Sub
    Private Sub Borrar(desde As Integer, hasta As Integer)
        For i = desde To hasta
            Reemplazar(i, If(Tokens(i).TokenType = TSqlTokenType.WhiteSpace, " ", ""))
        Next
    End Sub
    Private Sub Antes(i As Integer, s As String)
        Dim v As String = Nothing
        If Not Bloqueado(i) Then mapaAntes(i) = If(mapaAntes.TryGetValue(i, v), v & s, s)
    End Sub
    Private Sub Despues(i As Integer, s As String)
        Dim v As String = Nothing
        If Not Bloqueado(i) Then mapaDespues(i) = If(mapaDespues.TryGetValue(i, v), s & v, s)
    End Sub

    Private Function SiguienteUtil(i As Integer) As Integer
        i += 1
        While i < Tokens.Count AndAlso (Tokens(i).TokenType = TSqlTokenType.WhiteSpace OrElse Tokens(i).TokenType = TSqlTokenType.SingleLineComment OrElse Tokens(i).TokenType = TSqlTokenType.MultilineComment)
            i += 1
        End While
        Return i
    End Function
    Private Function AnteriorUtil(i As Integer) As Integer
        i -= 1
        While i >= 0 AndAlso (Tokens(i).TokenType = TSqlTokenType.WhiteSpace OrElse Tokens(i).TokenType = TSqlTokenType.SingleLineComment OrElse Tokens(i).TokenType = TSqlTokenType.MultilineComment)
            i -= 1
        End While
        Return i
    End Function

    Public Shared Function Nombre(s As String) As String
        s = s.ToLowerInvariant()
        If s.StartsWith("#") OrElse Reservadas.Contains(s) OrElse Not Text.RegularExpressions.Regex.IsMatch(s, "^[a-z_][a-z0-9_$]*$") Then
            ' Names are folded to lower case and quoted only when reserved or not plain, so
            ' identifiers that differ only in case become one name; SQL Server keeps each name's
            ' case and compares names under its collation.
            Return """" & s.Replace("""", """""") & """"
        End If
        Return s
    End Function

    Public Shared Function TextoDe(f As TSqlFragment) As String
        Dim sb As New StringBuilder
        For i = f.FirstTokenIndex To Math.Min(f.LastTokenIndex, f.FirstTokenIndex + 400)
            sb.Append(f.ScriptTokenStream(i).Text)
        Next
        Return sb.ToString().Replace(vbCr, " ").Replace(vbLf, " ")
    End Function

    Public Shared Function SinComillas(t As String) As String
        If t.StartsWith("[") Then Return t.Substring(1, t.Length - 2).Replace("]]", "]")
        If t.StartsWith("""") Then Return t.Substring(1, t.Length - 2).Replace("""""", """")
        Return t
    End Function

    ''' <summary>The plain translation of one token.</summary>
    Public Function TokenPg(i As Integer) As String
        Dim t = Tokens(i)
        Select Case t.TokenType
            Case TSqlTokenType.Identifier, TSqlTokenType.QuotedIdentifier
                Dim n = SinComillas(t.Text)
                Dim sig = SiguienteUtil(i)
                If n.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso sig < Tokens.Count AndAlso Tokens(sig).TokenType = TSqlTokenType.Dot Then
                    ' The dbo prefix and its dot are dropped, so a dbo-qualified name is looked up
                    ' with no schema at all rather than in a schema named dbo.
                    Return ""
                End If
                If Insertados IsNot Nothing AndAlso n.Equals("inserted", StringComparison.OrdinalIgnoreCase) Then Return Insertados
                If Borrados IsNot Nothing AndAlso n.Equals("deleted", StringComparison.OrdinalIgnoreCase) Then Return Borrados
                If t.TokenType = TSqlTokenType.Identifier AndAlso sig < Tokens.Count AndAlso Tokens(sig).TokenType = TSqlTokenType.LeftParenthesis Then Return n.ToLowerInvariant()
                Return Nombre(n)
            Case TSqlTokenType.Dot
                Dim ant = AnteriorUtil(i)
                If ant >= 0 AndAlso (Tokens(ant).TokenType = TSqlTokenType.Identifier OrElse Tokens(ant).TokenType = TSqlTokenType.QuotedIdentifier) AndAlso
                   SinComillas(Tokens(ant).Text).Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso Not reemplazo.ContainsKey(ant) Then Return ""
                Return "."
            Case TSqlTokenType.Variable
                Return Variable(t.Text)
            Case TSqlTokenType.Clustered, TSqlTokenType.NonClustered
                ' CLUSTERED and NONCLUSTERED vanish from the text, so no clustered index is built
                ' where SQL Server would build one.
                Return ""
            Case Else
                Return t.Text
        End Select
    End Function

    Private Function Variable(texto As String) As String
        If texto.StartsWith("@@") Then
            Dim p = "s_" & texto.Substring(2).ToLowerInvariant()
            Parametros.Add(p)
            Return "@" & p
        End If
        Dim n = "v_" & texto.Substring(1).ToLowerInvariant()
        Parametros.Add(n)
        Dim v As Variable = Nothing
        If Variables IsNot Nothing AndAlso Variables.TryGetValue(texto.Substring(1), v) AndAlso Sesion.TipoNpgsql(v.Tipo) = NpgsqlTypes.NpgsqlDbType.Text Then Return "(@" & n & "::tci)"
        Return "@" & n
    End Function

    ' ---------- types ----------

    Public Shared Function TipoPg(dt As DataTypeReference, Optional columna As Boolean = False) As String
        Dim nombre = dt.Name.BaseIdentifier.Value.ToLowerInvariant()
        Dim ps As New List(Of String)
        Dim sdt = TryCast(dt, ParameterizedDataTypeReference)
        If sdt IsNot Nothing Then
            For Each p In sdt.Parameters
                ps.Add(If(TypeOf p Is MaxLiteral, "max", p.Value))
            Next
        End If
        Return TipoPg(nombre, ps, columna)
    End Function

    Public Shared Function TipoPg(nombre As String, ps As List(Of String), columna As Boolean) As String
        Dim col = If(columna, " COLLATE ci", "")
        Select Case nombre
            Case "int", "integer" : Return "integer"
            Case "bit" : Return "tbit"
            Case "decimal"
                If ps.Count = 0 Then Return "numeric(18,0)"
                Return $"numeric({ps(0)},{If(ps.Count > 1, ps(1), "0")})"
            Case "varchar", "nvarchar"
                If ps.Count = 0 OrElse ps(0) = "max" Then Return "text" & col
                Return $"varchar({ps(0)})" & col
            ' datetime becomes millisecond precision, while SQL Server's datetime keeps
            ' 1/300-second ticks, so stored times can differ in the last digit.
            Case "datetime" : Return "timestamp(3)"
            Case "image" : Return "bytea"
            Case Else : Return nombre
        End Select
    End Function

    Private Shared Function EsTipoTexto(dt As DataTypeReference) As Boolean
        Dim n = dt.Name.BaseIdentifier.Value.ToLowerInvariant()
        Return n = "varchar" OrElse n = "nvarchar"
    End Function

    ' ---------- edits found in the tree ----------

    Public Overrides Sub Visit(node As SqlDataTypeReference)
        Borrar(node.FirstTokenIndex, node.LastTokenIndex)
        Reemplazar(node.FirstTokenIndex, TipoPg(node))
        Bloquear(node.FirstTokenIndex, node.LastTokenIndex)
    End Sub

    Public Overrides Sub Visit(node As QuerySpecification)
        If node.TopRowFilter IsNot Nothing Then
            Dim top = node.TopRowFilter
            Dim limite = Texto(top.Expression)
            Borrar(top.FirstTokenIndex, top.LastTokenIndex)
            Bloquear(top.FirstTokenIndex, top.LastTokenIndex)
            ' TOP ... PERCENT is removed with no LIMIT, so every row comes back, whereas SQL
            ' Server returns that percentage; WITH TIES is ignored too, so LIMIT never adds tied
            ' rows.
            If Not top.Percent Then Despues(node.LastTokenIndex, " LIMIT " & limite)
        End If
    End Sub

    Public Overrides Sub Visit(node As NamedTableReference)
        If node.TableHints.Count > 0 Then
            For i = node.SchemaObject.LastTokenIndex + 1 To node.LastTokenIndex
                If node.Alias IsNot Nothing AndAlso i >= node.Alias.FirstTokenIndex AndAlso i <= node.Alias.LastTokenIndex Then Continue For
                If Tokens(i).TokenType = TSqlTokenType.As Then Continue For
                Borrar(i, i)
            Next
        End If
        If node.Alias IsNot Nothing Then
            Dim a = node.Alias.FirstTokenIndex
            If Tokens(a).TokenType = TSqlTokenType.AsciiStringLiteral Then Reemplazar(a, Nombre(node.Alias.Value))
        End If
    End Sub

    Public Overrides Sub Visit(node As SelectScalarExpression)
        If node.ColumnName Is Nothing Then Return
        Dim a = node.ColumnName.FirstTokenIndex
        Dim alias_ = Nombre(If(node.ColumnName.Identifier IsNot Nothing, node.ColumnName.Identifier.Value, node.ColumnName.Value))
        If a < node.Expression.FirstTokenIndex Then
            ' alias = expression
            Borrar(a, node.Expression.FirstTokenIndex - 1)
            Despues(node.Expression.LastTokenIndex, " AS " & alias_)
        Else
            Reemplazar(a, alias_)
            Dim ant = AnteriorUtil(a)
            If Tokens(ant).TokenType <> TSqlTokenType.As Then Antes(a, "AS ")
        End If
    End Sub

    Public Overrides Sub Visit(node As SelectSetVariable)
        Borrar(node.FirstTokenIndex, node.Expression.FirstTokenIndex - 1)
    End Sub

    Public Overrides Sub Visit(node As FunctionCall)
        Dim n = node.FunctionName.Value.ToLowerInvariant()
        Select Case n
            Case "datepart"
                If node.Parameters.Count > 0 AndAlso Not TypeOf node.Parameters(0) Is StringLiteral AndAlso node.Parameters(0).FirstTokenIndex = node.Parameters(0).LastTokenIndex Then
                    Dim p = node.Parameters(0)
                    Borrar(p.FirstTokenIndex, p.LastTokenIndex)
                    Reemplazar(p.FirstTokenIndex, "'" & Tokens(p.FirstTokenIndex).Text.ToLowerInvariant() & "'")
                    Bloquear(p.FirstTokenIndex, p.LastTokenIndex)
                End If
            Case "replace"
                If node.Parameters.Count > 0 Then Envolver(node.Parameters(0))
            Case "error_number", "error_message", "scope_identity"
                Borrar(node.FirstTokenIndex, node.LastTokenIndex)
                Reemplazar(node.FirstTokenIndex, "@s_" & n)
                Parametros.Add("s_" & n)
        End Select
    End Sub

    ''' <summary>Text functions that search inside a string need a deterministic collation.</summary>
    Private Sub Envolver(e As ScalarExpression)
        Antes(e.FirstTokenIndex, "(")
        Despues(e.LastTokenIndex, ")::text COLLATE ""und-x-icu""")
    End Sub

    Public Overrides Sub Visit(node As ExistsPredicate)
        ' ScriptDom starts the predicate at the subquery's parenthesis, after EXISTS
        If Tokens(node.FirstTokenIndex).Text.Equals("exists", StringComparison.OrdinalIgnoreCase) Then Return
        Dim ant = AnteriorUtil(node.FirstTokenIndex)
        If ant >= 0 AndAlso Tokens(ant).Text.Equals("exists", StringComparison.OrdinalIgnoreCase) Then Borrar(ant, ant)
        Antes(node.FirstTokenIndex, "EXISTS ")
    End Sub

    Public Overrides Sub Visit(node As LikePredicate)
        Antes(node.FirstExpression.FirstTokenIndex, "(")
        Despues(node.FirstExpression.LastTokenIndex, ")::text COLLATE ""und-x-icu""")
        For i = node.FirstExpression.LastTokenIndex + 1 To node.SecondExpression.FirstTokenIndex - 1
            If Tokens(i).TokenType = TSqlTokenType.Like Then Reemplazar(i, "ILIKE")
        Next
    End Sub

    Public Overrides Sub Visit(node As IIfCall)
        ' IIF(c, a, b) -> CASE WHEN c THEN a ELSE b END
        Borrar(node.FirstTokenIndex, node.Predicate.FirstTokenIndex - 1)
        Reemplazar(node.FirstTokenIndex, "CASE WHEN ")
        Borrar(node.Predicate.LastTokenIndex + 1, node.ThenExpression.FirstTokenIndex - 1)
        Reemplazar(node.Predicate.LastTokenIndex + 1, " THEN ")
        Borrar(node.ThenExpression.LastTokenIndex + 1, node.ElseExpression.FirstTokenIndex - 1)
        Reemplazar(node.ThenExpression.LastTokenIndex + 1, " ELSE ")
        Borrar(node.ElseExpression.LastTokenIndex + 1, node.LastTokenIndex)
        Reemplazar(node.LastTokenIndex, " END")
    End Sub

    Public Overrides Sub Visit(node As ConvertCall)
        Convertir(node, node.DataType, node.Parameter, node.Style)
    End Sub

    Private Sub Convertir(node As TSqlFragment, dt As DataTypeReference, p As ScalarExpression, estilo As ScalarExpression)
        ' CONVERT(type, x [, style]) -> CAST((x) AS type), or the date text of that style
        Dim textoEstilo = If(estilo Is Nothing, "", Texto(estilo))
        Borrar(node.FirstTokenIndex, p.FirstTokenIndex - 1)
        Borrar(p.LastTokenIndex + 1, node.LastTokenIndex)
        Dim tipo = TipoPg(dt)
        ' A style is honored only when the target is varchar or nvarchar; for any other target,
        ' such as text parsed to datetime, the style tokens are deleted, whereas SQL Server reads
        ' the input by that style.
        If estilo IsNot Nothing AndAlso EsTipoTexto(dt) Then
            Reemplazar(node.FirstTokenIndex, "CAST(sys.convert_date_text((")
            Reemplazar(node.LastTokenIndex, ")::timestamp, " & textoEstilo & ") AS " & tipo & ")")
        Else
            Reemplazar(node.FirstTokenIndex, "CAST((")
            Reemplazar(node.LastTokenIndex, ") AS " & tipo & ")")
        End If
        Bloquear(node.FirstTokenIndex, p.FirstTokenIndex - 1)
        Bloquear(p.LastTokenIndex + 1, node.LastTokenIndex)
    End Sub

    ''' <summary>CASE with one branch cast to a number and others not: SQL Server converts the others
    ''' (type precedence), PostgreSQL refuses; cast them too.</summary>
    Public Overrides Sub Visit(node As SearchedCaseExpression)
        Dim ramas As New List(Of ScalarExpression)(node.WhenClauses.Select(Function(w) w.ThenExpression))
        If node.ElseExpression IsNot Nothing Then ramas.Add(node.ElseExpression)
        Dim tipo As DataTypeReference = Nothing
        For Each r In ramas
            Dim dt = If(TypeOf r Is CastCall, CType(r, CastCall).DataType, If(TypeOf r Is ConvertCall, CType(r, ConvertCall).DataType, Nothing))
            If dt IsNot Nothing AndAlso {"int", "bigint", "smallint", "decimal", "numeric"}.Contains(dt.Name.BaseIdentifier.Value.ToLowerInvariant()) Then tipo = dt
        Next
        If tipo Is Nothing Then Return
        For Each r In ramas
            ' Only a searched CASE with a branch explicitly cast to an integer or decimal type is
            ' adjusted, and literal or cast branches are left untouched; SQL Server applies type
            ' precedence across all branches of any CASE.
            If TypeOf r Is CastCall OrElse TypeOf r Is ConvertCall OrElse TypeOf r Is Literal Then Continue For
            Antes(r.FirstTokenIndex, "CAST((")
            Despues(r.LastTokenIndex, ") AS " & TipoPg(tipo) & ")")
        Next
    End Sub

    Public Overrides Sub Visit(node As WithCtesAndXmlNamespaces)
        For Each cte In node.CommonTableExpressions
            Dim nombreCte = cte.ExpressionName.Value
            For i = cte.QueryExpression.FirstTokenIndex To cte.QueryExpression.LastTokenIndex
                If (Tokens(i).TokenType = TSqlTokenType.Identifier OrElse Tokens(i).TokenType = TSqlTokenType.QuotedIdentifier) AndAlso
                   SinComillas(Tokens(i).Text).Equals(nombreCte, StringComparison.OrdinalIgnoreCase) Then
                    Despues(node.FirstTokenIndex, " RECURSIVE")
                    Return
                End If
            Next
        Next
    End Sub
End Class
