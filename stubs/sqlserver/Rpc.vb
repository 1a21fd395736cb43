' Stand-in for Microsoft SQL Server: RPC requests (sp_executesql and stored procedures called with
' CommandType.StoredProcedure) and transaction manager requests (SqlTransaction).

Partial Public Class Sesion

    Private Class LectorRpc
        Public d As Byte(), pos As Integer
        Public Function B() As Integer
            pos += 1
            Return d(pos - 1)
        End Function
        Public Function U16() As Integer
            pos += 2
            Return BitConverter.ToUInt16(d, pos - 2)
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim r(n - 1) As Byte
            Array.Copy(d, pos, r, 0, n)
            pos += n
            Return r
        End Function
        Public Function Cadena(chars As Integer) As String
            pos += chars * 2
            Return Encoding.Unicode.GetString(d, pos - chars * 2, chars * 2)
        End Function
        Public Function Plp() As Byte()
            Dim total = BitConverter.ToUInt64(d, pos)
            pos += 8
            If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
            Dim ms As New MemoryStream
            Do
                Dim n = BitConverter.ToInt32(d, pos)
                pos += 4
                If n = 0 Then Exit Do
                ms.Write(d, pos, n)
                pos += n
            Loop
            Return ms.ToArray()
        End Function
    End Class

    Private Class ParamRpc
        Public Nombre As String
        Public Var As New Variable
    End Class

    ''' <summary>One parameter, of the types SqlClient sends for the project's values: INTN, BITN, FLTN,
    ''' DATETIMN, DECIMALN/NUMERICN, NVARCHAR and VARCHAR (PLP for a long value).</summary>
    Private Shared Function LeerParametro(r As LectorRpc) As ParamRpc
        Dim p As New ParamRpc
        p.Nombre = r.Cadena(r.B())
        ' Status flags, which mark output parameters, are dropped, and only a return status comes
        ' back, whereas SQL Server also returns output parameter values.
        r.B()   ' status flags
        Dim tipo = r.B()
        Dim v As Object = DBNull.Value
        Select Case tipo
            Case &H26, &H68, &H6D, &H6F
                Dim largoTipo = r.B()
                Dim n = r.B()
                Dim b = r.Bytes(n)
                Select Case tipo
                    Case &H26
                        p.Var.Tipo = If(largoTipo = 1, "tinyint", If(largoTipo = 2, "smallint", If(largoTipo = 4, "int", "bigint")))
                        If n > 0 Then v = If(n = 1, CInt(b(0)), If(n = 2, CInt(BitConverter.ToInt16(b, 0)), If(n = 4, BitConverter.ToInt32(b, 0), CObj(BitConverter.ToInt64(b, 0)))))
                    Case &H68
                        p.Var.Tipo = "bit"
                        If n > 0 Then v = CShort(b(0))
                    Case &H6D
                        p.Var.Tipo = If(largoTipo = 4, "real", "float")
                        If n > 0 Then v = If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6F
                        p.Var.Tipo = "datetime"
                        ' A 4-byte smalldatetime value is left NULL in this stub, while SQL Server
                        ' reads it.
                        If n = 8 Then v = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(BitConverter.ToUInt32(b, 4) / 0.3)
                End Select
            Case &H6A, &H6C
                r.B() : r.B()
                Dim escala = r.B()
                p.Var.Tipo = "decimal" : p.Var.Escala = escala
                Dim n = r.B()
                If n > 0 Then
                    Dim signo = r.B()
                    Dim mag = r.Bytes(n - 1)
                    Dim ent = New Numerics.BigInteger(mag.Concat(New Byte() {0}).ToArray())
                    Dim dv = CDec(ent) / CDec(Math.Pow(10, escala))
                    v = If(signo = 0, -dv, dv)
                End If
            Case &HE7, &HA7
                Dim maximo = r.U16()
                r.Bytes(5)
                Dim b As Byte()
                If maximo = &HFFFF Then
                    b = r.Plp()
                Else
                    Dim n = r.U16()
                    b = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                p.Var.Tipo = "cadena"
                ' VARCHAR bytes are decoded as Latin-1 whatever the skipped collation names,
                ' whereas SQL Server uses the collation's code page.
                If b IsNot Nothing Then v = If(tipo = &HE7, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b))
            Case Else
                ' Types such as varbinary or uniqueidentifier fail here with 8016, though SQL
                ' Server accepts them.
                Throw New ErrorSql(8016, $"The incoming RPC parameter {p.Nombre} has a TDS type (0x{tipo:X2}) the stand-in does not read.")
        End Select
        p.Var.Valor = v
        Return p
    End Function

    Public Sub Rpc(d As Byte())
        Dim r As New LectorRpc With {.d = d, .pos = BitConverter.ToInt32(d, 0)}
        Empezar()
        Try
            While r.pos < d.Length
                Dim largo = r.U16()
                Dim nombre As String
                If largo = &HFFFF Then
                    Dim id = r.U16()
                    nombre = If(id = 10, "sp_executesql", "sp_" & id)
                Else
                    nombre = r.Cadena(largo)
                End If
                r.U16()
                Dim ps As New List(Of ParamRpc)
                While r.pos < d.Length AndAlso d(r.pos) <> &HFF AndAlso d(r.pos) <> &HFE AndAlso d(r.pos) <> &H80
                    ps.Add(LeerParametro(r))
                End While
                Llamada(nombre, ps)
                If r.pos < d.Length Then r.pos += 1
            End While
        Catch ex As ErrorSql
            Informar(ex, Nothing)
        Catch ex As Exception
            Informar(New ErrorSql(50000, ex.Message), Nothing)
        End Try
        Terminar(&HFE)
    End Sub

    Private Sub Llamada(nombre As String, ps As List(Of ParamRpc))
        Dim estado = 0
        Dim m As New Marco With {.EnProc = True}
        Try
            If nombre.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                ' The declaration list in the second parameter is not read, so each value keeps
                ' the type it came in with, whereas SQL Server converts each value to its declared
                ' type.
                For Each p In ps.Skip(2)
                    m.Vars(p.Nombre.TrimStart("@"c)) = p.Var
                Next
                Dim opc = Opciones()
                Try
                    If ps.Count > 0 Then EjecutarTexto(Convert.ToString(ps(0).Var.Valor), m)
                Finally
                    Restaurar(opc)
                End Try
            Else
                Dim args = ps.Select(Function(p) New Argumento With {.Nombre = If(p.Nombre = "", Nothing, p.Nombre), .Valor = p.Var.Valor}).ToList()
                estado = LlamarProcedimiento(nombre.Split("."c).Last().Trim("["c, "]"c), args, False)
            End If
        Catch ex As ErrorSql
            Informar(ex, m)
            estado = If(estado = 0, -6, estado)
        End Try
        Salida.ReturnStatus(estado)
        ultimoDonePos = Salida.Ms.Length
        Salida.Done(&HFE, 1, 0)
        ultimoDoneFin = Salida.Ms.Length
    End Sub

    Public Sub Transaccion(d As Byte())
        Dim r As New LectorRpc With {.d = d, .pos = BitConverter.ToInt32(d, 0)}
        Dim tipo = r.U16()
        Empezar()
        Try
            ' Other request types, such as save transaction, get only the closing DONE in this
            ' stub, while SQL Server acts on them.
            Select Case tipo
                Case 5
                    If TranCount = 0 Then Pgx("BEGIN")
                    TranCount += 1
                    EnvTransaccion(True)
                Case 7
                    If TranCount > 0 Then Pgx("COMMIT")
                    TranCount = 0
                    EnvTransaccion(False, 9)
                Case 8
                    If TranCount > 0 Then Pgx("ROLLBACK")
                    TranCount = 0
                    EnvTransaccion(False, 10)
            End Select
        Catch ex As PostgresException
            Informar(Traducir(ex), Nothing)
        End Try
        Terminar(&HFD)
    End Sub
End Class
