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
        Public Salida As Boolean
        Public Col As New ColumnaTds
        Public Var As New Variable
    End Class

    Private Shared Function LeerParametro(r As LectorRpc) As ParamRpc
        Dim p As New ParamRpc
        p.Nombre = r.Cadena(r.B())
        p.Salida = (r.B() And 1) = 1
        Dim tipo = r.B()
        Dim v As Object = DBNull.Value
        Select Case tipo
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24, &H30, &H34, &H38, &H7F, &H32, &H3E, &H3D, &H3C, &H3B, &H7A
                Dim fijo = Array.IndexOf(New Integer() {&H30, &H34, &H38, &H7F, &H32, &H3E, &H3D, &H3C, &H3B, &H7A}, tipo)
                Dim largoTipo = If(fijo >= 0, {1, 2, 4, 8, 1, 8, 8, 8, 4, 4}(fijo), r.B())
                Dim n = If(fijo >= 0, largoTipo, r.B())
                Dim b = r.Bytes(n)
                Dim t = If(fijo >= 0, {&H26, &H26, &H26, &H26, &H68, &H6D, &H6F, &H6E, &H6F, &H6E}(fijo), tipo)
                Select Case t
                    Case &H26
                        p.Col.Tipo = TipoTds.Entero : p.Col.Largo = largoTipo
                        p.Var.Tipo = If(largoTipo = 1, "tinyint", If(largoTipo = 2, "smallint", If(largoTipo = 4, "int", "bigint")))
                        If n > 0 Then v = If(n = 1, CInt(b(0)), If(n = 2, CInt(BitConverter.ToInt16(b, 0)), If(n = 4, BitConverter.ToInt32(b, 0), CObj(BitConverter.ToInt64(b, 0)))))
                    Case &H68
                        p.Col.Tipo = TipoTds.Bit : p.Var.Tipo = "bit"
                        If n > 0 Then v = CShort(b(0))
                    Case &H6D
                        p.Col.Tipo = TipoTds.Flotante : p.Col.Largo = largoTipo : p.Var.Tipo = If(largoTipo = 4, "real", "float")
                        If n > 0 Then v = If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        p.Col.Tipo = TipoTds.Decimal : p.Col.Precision = 19 : p.Col.Escala = 4 : p.Var.Tipo = "money" : p.Var.Escala = 4
                        If n = 8 Then v = CDec((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                        If n = 4 Then v = CDec(BitConverter.ToInt32(b, 0)) / 10000D
                    Case &H6F
                        p.Col.Tipo = TipoTds.FechaHora : p.Var.Tipo = "datetime"
                        If n = 8 Then v = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(BitConverter.ToUInt32(b, 4) / 0.3)
                        If n = 4 Then v = New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                    Case &H24
                        p.Col.Tipo = TipoTds.Guid : p.Var.Tipo = "uniqueidentifier"
                        If n = 16 Then v = New Guid(b)
                End Select
            Case &H6A, &H6C
                r.B()
                p.Col.Tipo = TipoTds.Decimal : p.Col.Precision = CByte(r.B()) : p.Col.Escala = CByte(r.B())
                p.Var.Tipo = "decimal" : p.Var.Escala = p.Col.Escala
                Dim n = r.B()
                If n > 0 Then
                    Dim signo = r.B()
                    Dim mag = r.Bytes(n - 1)
                    Dim ent = New Numerics.BigInteger(mag.Concat(New Byte() {0}).ToArray())
                    Dim dv = CDec(ent) / CDec(Math.Pow(10, p.Col.Escala))
                    v = If(signo = 0, -dv, dv)
                End If
            Case &H28
                p.Col.Tipo = TipoTds.Fecha : p.Var.Tipo = "date"
                Dim n = r.B()
                If n = 3 Then
                    Dim b = r.Bytes(3)
                    v = New DateTime(1, 1, 1).AddDays(b(0) Or (b(1) << 8) Or (b(2) << 16))
                End If
            Case &H29, &H2A, &H2B
                Dim escala = r.B()
                p.Col.Tipo = TipoTds.FechaHora : p.Var.Tipo = If(tipo = &H29, "time", "datetime2")
                Dim n = r.B()
                If n > 0 Then
                    Dim b = r.Bytes(n)
                    Dim lt = If(escala <= 2, 3, If(escala <= 4, 4, 5))
                    Dim tics As Long = 0
                    For i = lt - 1 To 0 Step -1
                        tics = (tics << 8) Or b(i)
                    Next
                    Dim tiempo = TimeSpan.FromTicks(tics * CLng(Math.Pow(10, 7 - escala)))
                    If tipo = &H29 Then
                        v = tiempo
                    Else
                        v = New DateTime(1, 1, 1).AddDays(b(lt) Or (b(lt + 1) << 8) Or (b(lt + 2) << 16)).Add(tiempo)
                    End If
                End If
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD
                Dim maximo = r.U16()
                Dim texto = tipo <> &HA5 AndAlso tipo <> &HAD
                If texto Then r.Bytes(5)
                Dim b As Byte()
                If maximo = &HFFFF Then
                    b = r.Plp()
                Else
                    Dim n = r.U16()
                    b = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                If texto Then
                    p.Col.Tipo = TipoTds.Texto : p.Col.Largo = If(maximo = &HFFFF, 0, If(tipo = &HE7 OrElse tipo = &HEF, maximo \ 2, maximo))
                    p.Var.Tipo = "cadena"
                    If b IsNot Nothing Then v = If(tipo = &HE7 OrElse tipo = &HEF, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b))
                Else
                    p.Col.Tipo = TipoTds.Binario : p.Col.Largo = If(maximo = &HFFFF, 0, maximo) : p.Var.Tipo = "varbinary"
                    If b IsNot Nothing Then v = b
                End If
            Case &H63, &H23, &H22
                r.pos += 4
                If tipo <> &H22 Then r.Bytes(5)
                r.Cadena(0)
                Dim n = BitConverter.ToInt32(r.d, r.pos)
                r.pos += 4
                Dim b = If(n < 0, Nothing, r.Bytes(n))
                p.Col.Tipo = If(tipo = &H22, TipoTds.Binario, TipoTds.Texto)
                p.Var.Tipo = If(tipo = &H22, "varbinary", "cadena")
                If b IsNot Nothing Then v = If(tipo = &H22, CObj(b), If(tipo = &H63, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b)))
            Case Else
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
                Dim args = ps.Select(Function(p) New Argumento With {.Nombre = If(p.Nombre = "", Nothing, p.Nombre), .Valor = p.Var.Valor, .Salida = p.Salida}).ToList()
                estado = LlamarProcedimiento(nombre.Split("."c).Last().Trim("["c, "]"c), args, False)
                For i = 0 To ps.Count - 1
                    ps(i).Var.Valor = args(i).Valor
                Next
            End If
        Catch ex As ErrorSql
            Informar(ex, m)
            estado = If(estado = 0, -6, estado)
        End Try
        Salida.ReturnStatus(estado)
        For i = 0 To ps.Count - 1
            If ps(i).Salida Then Salida.ReturnValue(i, ps(i).Nombre, ps(i).Col, ps(i).Var.Valor)
        Next
        ultimoDonePos = Salida.Ms.Length
        Salida.Done(&HFE, 1, 0)
        ultimoDoneFin = Salida.Ms.Length
    End Sub

    Public Sub Transaccion(d As Byte())
        Dim r As New LectorRpc With {.d = d, .pos = BitConverter.ToInt32(d, 0)}
        Dim tipo = r.U16()
        Empezar()
        Try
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
                    Dim nombre = r.Cadena(r.B())
                    If nombre <> "" AndAlso TranCount > 0 Then
                        Pgx($"ROLLBACK TO SAVEPOINT {Traductor.Nombre(nombre)}")
                    Else
                        If TranCount > 0 Then Pgx("ROLLBACK")
                        TranCount = 0
                        EnvTransaccion(False, 10)
                    End If
                Case 9
                    Pgx($"SAVEPOINT {Traductor.Nombre(r.Cadena(r.B()))}")
            End Select
        Catch ex As PostgresException
            Informar(Traducir(ex), Nothing)
        End Try
        Terminar(&HFD)
    End Sub
End Class
