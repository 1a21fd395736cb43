' Stand-in for Microsoft SQL Server: the TDS side (packets, PRELOGIN/LOGIN7 reading and the
' response tokens) of the endpoint that Mono's System.Data.SqlClient talks to.

''' <summary>Kinds of column the stand-in sends, each with its TDS type.</summary>
Public Enum TipoTds
    Entero      ' INTN
    Bit         ' BITN
    Flotante    ' FLTN
    [Decimal]   ' DECIMALN
    Texto       ' NVARCHAR(n) or NVARCHAR(MAX) (PLP)
    FechaHora   ' DATETIMN
    Binario     ' BIGVARBINARY
End Enum

Public Class ColumnaTds
    Public Nombre As String
    Public Tipo As TipoTds
    Public Largo As Integer        ' bytes for INTN/FLTN; chars for Texto (0 = MAX); bytes for Binario (0 = MAX)
    Public Precision As Byte = 38
    Public Escala As Byte
End Class

''' <summary>Reads client messages (one or more packets up to EOM) and sends server messages.</summary>
Public Class CanalTds
    Private ReadOnly red As Stream
    Public TamPaquete As Integer = 4096
    Private ReadOnly candado As New Object

    Public Sub New(s As Stream)
        red = s
    End Sub

    Private Function LeerExacto(n As Integer) As Byte()
        Dim b(n - 1) As Byte, leidos = 0
        While leidos < n
            Dim r = red.Read(b, leidos, n - leidos)
            If r <= 0 Then Return Nothing
            leidos += r
        End While
        Return b
    End Function

    ''' <summary>Returns Nothing when the client has gone. reinicio: the first packet asks to reset the
    ''' connection (status 0x08 / 0x10, a pooled connection taken again).</summary>
    Public Function LeerMensaje(ByRef tipo As Byte, Optional ByRef reinicio As Boolean = False) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim cab = LeerExacto(8)
            If cab Is Nothing Then Return Nothing
            If ms.Length = 0 Then reinicio = (cab(1) And &H18) <> 0
            tipo = cab(0)
            Dim largo = cab(2) * 256 + cab(3)
            Dim cuerpo = LeerExacto(largo - 8)
            If cuerpo Is Nothing Then Return Nothing
            ms.Write(cuerpo, 0, cuerpo.Length)
            If (cab(1) And 1) = 1 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub Enviar(tipo As Byte, datos As Byte())
        SyncLock candado
            ' The SPID and window bytes of every packet header are sent as zero, whereas SQL
            ' Server puts the session's process id in the SPID field.
            Dim maximo = TamPaquete - 8, pos = 0, id As Byte = 1
            Do
                Dim n = Math.Min(maximo, datos.Length - pos)
                Dim fin = pos + n >= datos.Length
                Dim cab As Byte() = {tipo, CByte(If(fin, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, id, 0}
                red.Write(cab, 0, 8)
                red.Write(datos, pos, n)
                pos += n : id = CByte((id + 1) Mod 256)
                If fin Then Exit Do
            Loop
            red.Flush()
        End SyncLock
    End Sub
End Class

''' <summary>Builds a server response: a run of TDS tokens.</summary>
Public Class EscritorTds
    Public ReadOnly Ms As New MemoryStream
    Private ReadOnly w As New BinaryWriter(Ms, Encoding.Unicode)
    Public Shared ReadOnly Colacion As Byte() = {&H9, &H4, &HD0, &H0, &H34}   ' SQL_Latin1_General_CP1_CI_AS

    Public Sub Byte1(b As Integer)
        w.Write(CByte(b And 255))
    End Sub
    Public Sub U16(v As Integer)
        w.Write(CUShort(v And &HFFFF))
    End Sub
    Public Sub I32(v As Integer)
        w.Write(v)
    End Sub
    Public Sub I64(v As Long)
        w.Write(v)
    End Sub
    Public Sub BVarchar(s As String)
        s = If(s, "")
        If s.Length > 255 Then s = s.Substring(0, 255)
        Byte1(s.Length) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarchar(s As String)
        s = If(s, "")
        U16(s.Length) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub Bytes(b As Byte())
        w.Write(b)
    End Sub

    Private Sub ConLargo(token As Integer, cuerpo As Action(Of EscritorTds))
        Dim t As New EscritorTds
        cuerpo(t)
        Byte1(token) : U16(CInt(t.Ms.Length)) : Bytes(t.Ms.ToArray())
    End Sub

    Public Sub EnvChange(tipo As Integer, nuevo As String, viejo As String)
        ConLargo(&HE3, Sub(t)
                           t.Byte1(tipo) : t.BVarchar(nuevo) : t.BVarchar(viejo)
                       End Sub)
    End Sub

    Public Sub EnvChangeBytes(tipo As Integer, nuevo As Byte(), viejo As Byte())
        ConLargo(&HE3, Sub(t)
                           t.Byte1(tipo)
                           t.Byte1(nuevo.Length) : t.Bytes(nuevo)
                           t.Byte1(viejo.Length) : t.Bytes(viejo)
                       End Sub)
    End Sub

    Public Sub LoginAck(versionTds As UInteger)
        ConLargo(&HAD, Sub(t)
                           t.Byte1(1)
                           t.Byte1(CInt(versionTds >> 24)) : t.Byte1(CInt((versionTds >> 16) And 255))
                           t.Byte1(CInt((versionTds >> 8) And 255)) : t.Byte1(CInt(versionTds And 255))
                           t.BVarchar("Microsoft SQL Server")
                           ' The program version is fixed at 16.0 with build number 4096 (high
                           ' byte 16, low byte 0), whereas a real server reports its own build.
                           t.Byte1(16) : t.Byte1(0) : t.Byte1(16) : t.Byte1(0)
                       End Sub)
    End Sub

    ''' <summary>ERROR token.</summary>
    Public Sub Mensaje(numero As Integer, clase As Integer, texto As String, proc As String, linea As Integer)
        ConLargo(&HAA, Sub(t)
                           t.I32(numero) : t.Byte1(1) : t.Byte1(clase)
                           ' The state is always 1 and the server name is a fixed string, whereas
                           ' SQL Server sends each error's own state and its instance name.
                           t.UsVarchar(texto) : t.BVarchar("SOLREREL-STANDIN") : t.BVarchar(proc) : t.I32(linea)
                       End Sub)
    End Sub

    ''' <summary>DONE (&HFD), DONEPROC (&HFE) or DONEINPROC (&HFF).</summary>
    Public Sub Done(token As Integer, estado As Integer, filas As Long, Optional orden As Integer = &HC1)
        Byte1(token) : U16(estado) : U16(orden) : I64(filas)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        Byte1(&H79) : I32(v)
    End Sub

    Public Sub TipoInfo(c As ColumnaTds)
        Select Case c.Tipo
            Case TipoTds.Entero : Byte1(&H26) : Byte1(c.Largo)
            Case TipoTds.Bit : Byte1(&H68) : Byte1(1)
            Case TipoTds.Flotante : Byte1(&H6D) : Byte1(c.Largo)
            Case TipoTds.Decimal : Byte1(&H6A) : Byte1(17) : Byte1(c.Precision) : Byte1(c.Escala)
            ' Every text column carries this one fixed collation, where SQL Server sends each
            ' column's own collation.
            Case TipoTds.Texto : Byte1(&HE7) : U16(If(c.Largo > 0 AndAlso c.Largo <= 4000, c.Largo * 2, &HFFFF)) : Bytes(Colacion)
            Case TipoTds.FechaHora : Byte1(&H6F) : Byte1(8)
            Case TipoTds.Binario : Byte1(&HA5) : U16(If(c.Largo > 0 AndAlso c.Largo <= 8000, c.Largo, &HFFFF))
        End Select
    End Sub

    Public Sub ColMetadata(cols As List(Of ColumnaTds))
        Byte1(&H81) : U16(cols.Count)
        For Each c In cols
            ' Every column is flagged nullable with user type 0, whereas SQL Server reports each
            ' column's actual nullability.
            I32(0) : U16(&H9) ' nullable, updateable unknown
            TipoInfo(c)
            BVarchar(c.Nombre)
        Next
    End Sub

    Public Sub Fila(cols As List(Of ColumnaTds), valores As Object())
        Byte1(&HD1)
        For i = 0 To cols.Count - 1
            Valor(cols(i), valores(i))
        Next
    End Sub

    Public Sub Valor(c As ColumnaTds, v As Object)
        Dim nulo = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Tipo
            Case TipoTds.Entero
                If nulo Then Byte1(0) : Return
                Byte1(c.Largo)
                Select Case c.Largo
                    Case 2 : w.Write(CShort(v))
                    Case 4 : w.Write(CInt(v))
                    Case Else : w.Write(CLng(v))
                End Select
            Case TipoTds.Bit
                If nulo Then Byte1(0) : Return
                Byte1(1) : Byte1(If(Convert.ToDecimal(v) <> 0, 1, 0))
            Case TipoTds.Flotante
                If nulo Then Byte1(0) : Return
                Byte1(8) : w.Write(CDbl(v))
            Case TipoTds.Decimal
                If nulo Then Byte1(0) : Return
                Dim d As Decimal = CDec(v)
                Dim entero = Escalar(d, c.Escala)
                ' The value length is always 17, a 16-byte magnitude, whatever the precision, and
                ' TipoInfo fixes the maximum length the same way; SQL Server sends 5, 9, 13 or 17
                ' bytes according to the precision.
                Byte1(17) : Byte1(If(d < 0, 0, 1))
                Dim b = entero.ToByteArray()
                Dim b16(15) As Byte
                Array.Copy(b, b16, Math.Min(16, b.Length))
                Bytes(b16)
            Case TipoTds.Texto
                Dim s = If(nulo, Nothing, Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                If c.Largo > 0 AndAlso c.Largo <= 4000 Then
                    If s Is Nothing Then U16(&HFFFF) : Return
                    Dim b = Encoding.Unicode.GetBytes(s)
                    U16(b.Length) : Bytes(b)
                Else
                    Plp(If(s Is Nothing, Nothing, Encoding.Unicode.GetBytes(s)))
                End If
            Case TipoTds.FechaHora
                If nulo Then Byte1(0) : Return
                Dim f As DateTime = CDate(v)
                Dim base As New DateTime(1900, 1, 1)
                Dim dias = CInt(Math.Floor((f.Date - base).TotalDays))
                Dim tics = CLng(Math.Round((f - f.Date).TotalMilliseconds * 0.3))
                If tics >= 25920000 Then tics = 25919999
                Byte1(8) : I32(dias) : I32(CInt(tics))
            Case TipoTds.Binario
                Dim b = If(nulo, Nothing, CType(v, Byte()))
                If c.Largo > 0 AndAlso c.Largo <= 8000 Then
                    If b Is Nothing Then U16(&HFFFF) : Return
                    U16(b.Length) : Bytes(b)
                Else
                    Plp(b)
                End If
        End Select
    End Sub

    Private Sub Plp(b As Byte())
        If b Is Nothing Then I64(-1) : Return
        I64(b.Length)
        If b.Length > 0 Then I32(b.Length) : Bytes(b)
        I32(0)
    End Sub

    Private Shared Function Escalar(d As Decimal, escala As Integer) As Numerics.BigInteger
        Dim r = Math.Round(d, Math.Min(escala, 28), MidpointRounding.AwayFromZero)
        Dim s = Math.Abs(r).ToString("F" & escala, Globalization.CultureInfo.InvariantCulture).Replace(".", "")
        Return Numerics.BigInteger.Parse(s)
    End Function

    Public Function ToArray() As Byte()
        w.Flush()
        Return Ms.ToArray()
    End Function
End Class
