Imports System.IO

''' <summary>Program 002: the scale file that each tick writes, and the licence refusal.</summary>
Public Class ServicioTests

    ''' <summary>
    ''' The scale file is written under the run's base directory. Each Preparar stores this path as
    ''' the host row's ruta.
    ''' </summary>
    Private Shared ReadOnly Ruta As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "balanza")

    ''' <summary>The service reads C:\SolreRel\configuracion.ini, the file 001 writes, and gets a host row.</summary>
    Private Shared Sub Preparar(ByVal hostname As String, ByVal tipopvp As String, ByVal moneda As String, ByVal separador As String)
        Entorno.Preparar()
        ' True overwrites any file already there, so each test starts from the bundled
        ' configuration.
        File.Copy("configuracion.ini", "C:\SolreRel\configuracion.ini", True)
        ' Mono maps "C:\SolreRel\x" to C:/SolreRel/x when it opens a file, but File.Exists looks the name up as written.
        Process.Start("ln", "-sf C:/SolreRel/configuracion.ini ""C:\SolreRel\configuracion.ini""").WaitForExit()
        ' Read after the copy and the link, so the service picks up the configuration just put in
        ' place.
        SolreRelServices.ModulePrincipal.LeerArchivoConfiguracionBD()
        Directory.CreateDirectory(Ruta)
        ' The previous file is removed first, so a check for its absence depends only on the call
        ' under test. File.Delete does not throw when the file is missing.
        File.Delete(Path.Combine(Ruta, "balanza01.txt"))
        ' Delete followed by insert keeps one row per hostname, so a test can call Preparar twice
        ' with new settings.
        Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "DELETE FROM DS_Balanza_Conf WHERE hostname = @h; INSERT INTO DS_Balanza_Conf (ruta, hostname, mac, tipopvp, codbalanza, balanza, separador_decimal, moneda) VALUES (@r, @h, '00:11:22:33:44:55', @t, '01', 'BALANZA DIBAL ( Tickets )', @s, @m)",
                         "@r", Ruta, "@h", hostname, "@t", tipopvp, "@s", separador, "@m", moneda)
    End Sub

    <Fact>
    Public Sub ElArchivoDeLaBalanzaLlevaLosProductosActivosConElPrecioElegido()
        ' Price type 2 in USD with a comma separator: the expected price comes from Pvpdolar2 in
        ' SAPROD_10.
        Preparar("BALANZA-USD", "2", "USD", ",")
        Assert.True(SolreRelServices.ServicioBalanzas.GenerarArchivoBalanza("BALANZA-USD"))
        Dim lineas = File.ReadAllLines(Path.Combine(Ruta, "balanza01.txt"))
        Dim precio = Entorno.Valor("Sucursal1", "SELECT Pvpdolar2 FROM SAPROD_10 WHERE CodProd = 'P002'")
        ' The price is formatted with two decimals, and any dot is replaced by the comma that this
        ' host row asks for.
        Assert.Contains("P002;HARINA 1KG;" & Format(CDbl(precio), "0.00").Replace(".", ","), lineas)
        Assert.DoesNotContain(lineas, Function(l) l.StartsWith("P004;"))

        ' Same file path, now with price type 3 in VES and a dot separator. The file is rewritten,
        ' and the price comes from Precio3 in SAPROD.
        Preparar("BALANZA-VES", "3", "VES", ".")
        Assert.True(SolreRelServices.ServicioBalanzas.GenerarArchivoBalanza("BALANZA-VES"))
        precio = Entorno.Valor("Sucursal1", "SELECT Precio3 FROM SAPROD WHERE CodProd = 'P002'")
        ' The invariant culture guarantees a dot as the decimal separator, matching the one
        ' configured.
        Assert.Contains("P002;HARINA 1KG;" & CDbl(precio).ToString("0.00", Globalization.CultureInfo.InvariantCulture), File.ReadAllLines(Path.Combine(Ruta, "balanza01.txt")))
    End Sub

    <Fact>
    Public Sub UnaEstacionSinBalanzaNoRecibeArchivo()
        Preparar("BALANZA-USD", "1", "USD", ".")
        ' A hostname with no row gets False. Preparar deleted the file beforehand, so its absence
        ' comes from this call.
        Assert.False(SolreRelServices.ServicioBalanzas.GenerarArchivoBalanza("SIN-BALANZA"))
        Assert.False(File.Exists(Path.Combine(Ruta, "balanza01.txt")))
    End Sub

    <Fact>
    Public Sub SinLicenciaElTickNoEscribeNadaYDicePorQue()
        Preparar("BALANZA-USD", "1", "USD", ".")
        ' SolreRelCon is emptied before the tick, and the old log is deleted so the check reads
        ' only the text this tick writes.
        Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "DELETE FROM SolreRelCon")
        File.Delete("C:\SolreRel\Log_Licencia_Services.txt")
        SolreRelServices.ServicioBalanzas.ProcesarBalanza("BALANZA-USD")
        Assert.False(File.Exists(Path.Combine(Ruta, "balanza01.txt")))
        Assert.Contains("Licencia no activa", File.ReadAllText("C:\SolreRel\Log_Licencia_Services.txt"))
    End Sub

End Class
