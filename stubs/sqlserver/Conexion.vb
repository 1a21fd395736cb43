' Stand-in for Microsoft SQL Server: one client connection (PRELOGIN, LOGIN7, then SQL batches, RPC
' requests, transaction manager requests and attentions), served by one PostgreSQL session.
Imports System.Collections.Concurrent

Public Class Conexion
    Private ReadOnly cliente As TcpClient
    Private ReadOnly canal As CanalTds
    Private sesion As Sesion
    Private ReadOnly cola As New BlockingCollection(Of Tuple(Of Byte, Byte(), Boolean))

    Public Sub New(c As TcpClient)
        cliente = c
        canal = New CanalTds(c.GetStream())
    End Sub

    Public Sub Atender()
        Try
            Dim tipo As Byte
            Dim datos = canal.LeerMensaje(tipo)
            If datos IsNot Nothing AndAlso tipo = &H12 Then
                canal.Enviar(4, PreLogin())
                datos = canal.LeerMensaje(tipo)
            End If
            If datos Is Nothing OrElse tipo <> &H10 OrElse Not Login(datos) Then Return
            Dim lector As New Threading.Thread(AddressOf Leer) With {.IsBackground = True}
            lector.Start()
            For Each m In cola.GetConsumingEnumerable()
                If m.Item3 Then sesion.Reiniciar()
                Select Case m.Item1
                    Case &H1 : sesion.Lote(m.Item2)
                    Case &H3 : sesion.Rpc(m.Item2)
                    Case &HE : sesion.Transaccion(m.Item2)
                    Case &H6
                        Dim w As New EscritorTds
                        w.Done(&HFD, &H20, 0)
                        canal.Enviar(4, w.ToArray())
                End Select
            Next
        Catch ex As Exception
            If Not TypeOf ex Is IOException Then Console.Error.WriteLine(ex.ToString())
        Finally
            sesion?.Cerrar()
            cliente.Close()
        End Try
    End Sub

    Private Sub Leer()
        Try
            Do
                Dim tipo As Byte, reinicio As Boolean
                Dim datos = canal.LeerMensaje(tipo, reinicio)
                If datos Is Nothing Then Exit Do
                If tipo = &H6 Then sesion.Cancelar()
                cola.Add(Tuple.Create(tipo, datos, reinicio))
            Loop
        Catch
        End Try
        cola.CompleteAdding()
    End Sub

    Private Shared Function PreLogin() As Byte()
        ' VERSION, ENCRYPTION (NOT_SUP), INSTOPT, THREADID, MARS, terminator
        Dim ops As New List(Of Byte())
        ' ENCRYPTION answers NOT_SUP. SQL Server can negotiate TLS, but this server carries the
        ' login and every later message unencrypted.
        ops.Add({16, 0, 0, 0, 0, 0}) : ops.Add({2}) : ops.Add({0}) : ops.Add({0, 0, 0, 0}) : ops.Add({0})
        Dim ms As New MemoryStream
        Dim desplaz = ops.Count * 5 + 1
        For i = 0 To ops.Count - 1
            ms.WriteByte(CByte(i)) : ms.WriteByte(CByte(desplaz >> 8)) : ms.WriteByte(CByte(desplaz And 255))
            ms.WriteByte(0) : ms.WriteByte(CByte(ops(i).Length))
            desplaz += ops(i).Length
        Next
        ms.WriteByte(&HFF)
        For Each o In ops
            ms.Write(o, 0, o.Length)
        Next
        Return ms.ToArray()
    End Function

    Private Function Login(d As Byte()) As Boolean
        Dim version = BitConverter.ToUInt32(d, 4)
        Dim tamPaquete = BitConverter.ToInt32(d, 8)
        Dim campo = Function(pos As Integer) As String
                        Dim desde = BitConverter.ToUInt16(d, pos), largo = BitConverter.ToUInt16(d, pos + 2)
                        Return Encoding.Unicode.GetString(d, desde, largo * 2)
                    End Function
        Dim usuario = campo(40)
        Dim pb = BitConverter.ToUInt16(d, 44), pl = BitConverter.ToUInt16(d, 46)
        Dim claveB(pl * 2 - 1) As Byte
        For i = 0 To pl * 2 - 1
            Dim b = CInt(d(pb + i)) Xor &HA5
            claveB(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim clave = Encoding.Unicode.GetString(claveB)
        Dim baseDatos = campo(68)
        ' With no database named in the login, master is used, where SQL Server would use the
        ' login's default database.
        If baseDatos = "" Then baseDatos = "master"
        If tamPaquete >= 512 AndAlso tamPaquete <= 32767 Then canal.TamPaquete = tamPaquete
        Dim w As New EscritorTds
        ' One user name and one password stand for every SQL Server login. The name compares
        ' ignoring case and the password exactly.
        If Not String.Equals(usuario, Programa.Usuario, StringComparison.OrdinalIgnoreCase) OrElse clave <> Programa.Clave Then
            w.Mensaje(18456, 14, $"Login failed for user '{usuario}'.", "", 1)
            w.Done(&HFD, 2, 0)
            canal.Enviar(4, w.ToArray())
            Return False
        End If
        Try
            If Not BasesPg.Existe(baseDatos) Then
                w.Mensaje(4060, 11, $"Cannot open database ""{baseDatos}"" requested by the login. The login failed.", "", 1)
                w.Mensaje(18456, 14, $"Login failed for user '{usuario}'.", "", 1)
                w.Done(&HFD, 2, 0)
                canal.Enviar(4, w.ToArray())
                Return False
            End If
            sesion = New Sesion(canal, baseDatos)
        Catch ex As Exception
            w.Mensaje(4060, 11, $"Cannot open database ""{baseDatos}"": {ex.Message}", "", 1)
            w.Done(&HFD, 2, 0)
            canal.Enviar(4, w.ToArray())
            Return False
        End Try
        w.EnvChange(1, baseDatos, "master")
        w.EnvChangeBytes(7, EscritorTds.Colacion, {})
        w.EnvChange(2, "Español", "")
        w.LoginAck(If(version >= &H74000004UI, &H74000004UI, version))
        w.EnvChange(4, canal.TamPaquete.ToString(), "4096")
        w.Done(&HFD, 0, 0)
        canal.Enviar(4, w.ToArray())
        Return True
    End Function
End Class
