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
    ''' Writes ruta\balanza{codbalanza}.txt for the host's DS_Balanza_Conf row, one line per active
    ''' product of the principal branch, "CodProd;Descrip;Precio": tipopvp picks price 1 to 3, moneda USD
    ''' takes it from SAPROD_10 (Pvpdolar) and any other from SAPROD, written with separador_decimal.
    ''' Returns False when the host has no row.
    ''' </summary>
    Public Shared Function GenerarArchivoBalanza(ByVal hostname As String) As Boolean
        Dim conf As DataTable = Consultar("SELECT * FROM DS_Balanza_Conf WHERE hostname = @hostname", "@hostname", hostname)
        If conf.Rows.Count = 0 Then
            RegistrarLog(Now & " La estación " & hostname & " no tiene balanza configurada")
            Return False
        End If
        Dim fila As DataRow = conf.Rows(0)
        Dim sucursal As DataTable = BaseDatos.HacerQuery("SELECT * FROM sucursales WHERE principal = 'S'", CadenaConex)
        If sucursal.Rows.Count = 0 Then
            RegistrarLog(Now & " No hay sucursal principal en sucursales")
            Return False
        End If
        With sucursal.Rows(0)
            CadenaConexSucursales = "Data Source=" & .Item("servidor") & ";Initial Catalog=" & .Item("basededatos") & ";User ID =" & .Item("usuario") & ";Password=" & .Item("clave") & ""
        End With

        Dim n As Integer = CInt(fila("tipopvp"))
        Dim sql As String = "SELECT p.CodProd, p.Descrip, p.Precio" & n & " AS Precio FROM SAPROD p WHERE p.Activo = 1 ORDER BY p.CodProd"
        If fila("moneda").ToString = "USD" Then
            sql = "SELECT p.CodProd, p.Descrip, d.Pvpdolar" & n & " AS Precio FROM SAPROD p INNER JOIN SAPROD_10 d ON d.CodProd = p.CodProd WHERE p.Activo = 1 ORDER BY p.CodProd"
        End If
        Dim productos As DataTable = BaseDatos.HacerQuery(sql, CadenaConexSucursales)
        Dim separador As String = fila("separador_decimal").ToString
        Using sw As New StreamWriter(fila("ruta").ToString & "\balanza" & fila("codbalanza").ToString & ".txt", False)
            For Each p As DataRow In productos.Rows
                sw.WriteLine(p("CodProd").ToString.Trim & ";" & p("Descrip").ToString.Trim & ";" & CDbl(p("Precio")).ToString("0.00", CultureInfo.InvariantCulture).Replace(".", separador))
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
