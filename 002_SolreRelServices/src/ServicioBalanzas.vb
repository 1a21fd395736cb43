Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.ServiceProcess

''' <summary>
''' The Windows service "SolreRelServices" that ProjectInstaller registers: on each tick of its
''' timer it writes the scale TXT file that frmConfigurarConexion (program 001) configured in
''' DS_Balanza_Conf for this host, while the licence check lets it.
''' </summary>
Public Class ServicioBalanzas
    Inherits ServiceBase

    Private WithEvents Temporizador As New Timers.Timer

    Public Sub New()
        ServiceName = "SolreRelServices"
    End Sub

    Public Shared Sub Main()
        ServiceBase.Run(New ServicioBalanzas())
    End Sub

    Protected Overrides Sub OnStart(ByVal args() As String)
        LeerArchivoConfiguracionBD()
        LeerArchivoHoraSyncher()
        If IsNumeric(varTiempo) Then Temporizador.Interval = CDbl(varTiempo)
        Temporizador.Start()
    End Sub

    Protected Overrides Sub OnStop()
        Temporizador.Stop()
    End Sub

    Private Sub Temporizador_Elapsed(sender As Object, e As Timers.ElapsedEventArgs) Handles Temporizador.Elapsed
        Temporizador.Stop()
        Try
            ProcesarBalanza(System.Net.Dns.GetHostName())
        Catch ex As Exception
            RegistrarLog(Now & " Error: " & ex.Message)
        End Try
        Temporizador.Start()
    End Sub

    ''' <summary>
    ''' One tick: nothing is written unless the local licence row still has active days.
    ''' </summary>
    Public Shared Sub ProcesarBalanza(ByVal hostname As String)
        If VerificarSerialLocal() <= 0 Then
            RegistrarLog(Now & " Licencia no activa: no se genera el archivo de la balanza")
            Exit Sub
        End If
        GenerarArchivoBalanza(hostname)
    End Sub

    ''' <summary>
    ''' Writes ruta\balanza{codbalanza}.txt for the host's DS_Balanza_Conf row, one line per product
    ''' "CodProd;Descrip;Precio" with the price tipopvp picks, in the row's moneda and with its
    ''' separador_decimal. Returns False when the host has no row.
    ''' </summary>
    Public Shared Function GenerarArchivoBalanza(ByVal hostname As String) As Boolean
        Dim conf As DataTable = Consultar("SELECT * FROM DS_Balanza_Conf WHERE hostname = @hostname", "@hostname", hostname)
        If conf.Rows.Count = 0 Then
            RegistrarLog(Now & " La estación " & hostname & " no tiene balanza configurada")
            Return False
        End If
        Dim fila As DataRow = conf.Rows(0)
        Dim campoPrecio As String = "Precio" & CInt(fila("tipopvp"))
        Dim moneda As String = fila("moneda").ToString
        Dim separador As String = fila("separador_decimal").ToString

        BuscarDatosSaint(CadenaConex)
        Dim sucursal As DataTable = Consultar("SELECT CodTipoBd FROM sucursales WHERE basededatos = @bd", "@bd", BDNameGranGardano)
        If sucursal.Rows.Count > 0 Then CodigoMoneda = sucursal.Rows(0)("CodTipoBd").ToString
        SiglasIsoBase = BuscarTipoMonedaBd("SiglasIsoBase", CodigoMoneda).ToString
        SiglasIsoRef = BuscarTipoMonedaBd("SiglasIsoRef", CodigoMoneda).ToString
        TipoRep = BuscarTipoMonedaBd("TipoRep", CodigoMoneda).ToString

        Dim productos As DataTable = BaseDatos.HacerQuery("SELECT CodProd, Descrip, " & campoPrecio & " AS Precio FROM SAPROD ORDER BY CodProd", CadenaConex)
        Using sw As New StreamWriter(fila("ruta").ToString & "\balanza" & fila("codbalanza").ToString & ".txt", False)
            For Each p As DataRow In productos.Rows
                Dim precio As Double = CDbl(p("Precio"))
                ' The ERP keeps prices in the base currency; the reference currency goes through the rate.
                If moneda = SiglasIsoRef And moneda <> SiglasIsoBase And Factor > 0 Then
                    precio = If(TipoRep = "/", precio / Factor, precio * Factor)
                End If
                sw.WriteLine(p("CodProd").ToString.Trim & ";" & p("Descrip").ToString.Trim & ";" & precio.ToString("0.00", CultureInfo.InvariantCulture).Replace(".", separador))
            Next
        End Using
        Return True
    End Function

    Private Shared Function Consultar(ByVal sql As String, ByVal parametro As String, ByVal valor As String) As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(CadenaConex)
            Dim da As New SqlDataAdapter(sql, cn)
            da.SelectCommand.Parameters.AddWithValue(parametro, valor)
            da.Fill(dt)
        End Using
        Return dt
    End Function

End Class
