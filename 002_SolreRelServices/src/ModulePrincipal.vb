' Process-wide state for the service, plus helpers that fill it. LeerArchivoConfiguracionBD builds
' CadenaConex, which BuscarTipoMonedaBd and the queries in funciones and SyncherInc use, so it
' must run before them. BuscarDatosSaint takes a branch connection string and overwrites the Saint
' name, serials and factors from that database. All fields are shared, so the last routine to
' write one wins.
Imports System.Data.SqlClient
Imports System.IO

Module ModulePrincipal

    Public strSqlSelect As SqlCommand
    ''' <summary>
    ''' Shared connection that BaseDatos.ProbarConexion reconfigures and opens on each test.
    ''' </summary>
    Public Cnn As New SqlConnection
    Public Cnnn As New SqlConnection
    Public FechaActivacionWEB, FechaVencimientoWEB, FechaVerifyWEB, FechaDiaWEB As Date
    Public BDServerGranGardano As String = ""
    Public BDNameGranGardano As String = ""
    Public BDUserGranGardano As String = ""
    Public BDpassGranGardano As String = ""
    Public BDPortGranGardano As String = ""

    Public BDServerSyncher As String = ""
    Public BDNameSyncher As String = ""
    Public BDUserSyncher As String = ""
    Public BDpassSyncher As String = ""
    Public BDPortSyncher As String = ""
    Public BDRespaldo As String = ""
    Public BDIntervalo As String = ""
    Public BDPath_PHP As String = ""
    Public BDLogin As String = ""
    Public BDClave As String = ""
    ''' <summary>
    ''' Declared without a type, so it is Object. LeerArchivoConfiguracionBD fills it, and callers
    ''' hand it to BaseDatos as the connection string.
    ''' </summary>
    Public CadenaConex = ""
    Public CadenaConexSucursales = ""
    Public CadenaConexBDSyncher = ""
    ''' <summary>
    ''' The configuration reader and VerificarSerialLocal build their own local Simple3Des with
    ''' another key, so this instance does not decrypt those values.
    ''' </summary>
    Public wrapper As New Simple3Des("CLAVE_CIFRADO")
    Public MensajeError As String = ""
    Public varUrl As String = ""
    Public varTiempo As String = ""
    Public LicSaint As String = ""
    Public LicSucursal As String = ""
    Public NombreSaint As String = ""
    Public NombreSaintSucursal As String = ""
    Public VersionSaint As Integer = 0
    Public Factor As Double = 0
    Public Factorm As Double = 0

    Public FechaActivacionWEB2 As String = ""
    Public FechaVencimientoWEB2 As String = ""
    Public FechaDiaWEB2 As String = ""
    Public varDiasActivos As Integer = 0
    Public varTipoServidor As Integer
    Public CodUsuarioWEB As Integer = 0
    Public UrlWeb As String = "http://licencias.example/"
    Public DiasDisponibles As Integer = 0
    Public valor As String = ""
    Public varHoraSyncher As String = ""
    Public varRutaSucursal As String = ""

    Public SiglasIsoBase As String = ""
    Public SiglasIsoRef As String = ""
    Public CodIsoBase As String = ""
    Public CodigoMoneda As String = ""
    Public TipoCalculo As String = ""
    Public TipoRep As String = ""
    ''' <summary>
    ''' Reads four lines in order: server, database, user and encrypted password. A missing file
    ''' changes nothing. A read or decrypt error leaves the later fields as they were, but
    ''' CadenaConex is still rebuilt.
    ''' </summary>
    Public Sub LeerArchivoConfiguracionBD()
        Dim wrapper As New Simple3Des("SU_CLAVE_DE_CIFRADO")
        Dim ruta_archivoConfig As String
        ruta_archivoConfig = "C:\SolreRel\configuracion.ini"

        Dim objReader As StreamReader
        If Not System.IO.File.Exists(ruta_archivoConfig) Then
            Exit Sub
        End If
        'Lee la linea del servidor,nombre base,user y pass
        objReader = New StreamReader(ruta_archivoConfig)

        Try
            'Lee la linea del servidor,nombre base,user y pass
            BDServerGranGardano = objReader.ReadLine()
            BDNameGranGardano = objReader.ReadLine()
            BDUserGranGardano = objReader.ReadLine()
            BDpassGranGardano = wrapper.DecryptData(objReader.ReadLine())

        Catch ex As Exception
            objReader.Close()

        End Try

        ' With lines srv, db and usr and a password decrypting to pw, this gives Data
        ' Source=srv;Initial Catalog=db;User ID =usr;Password=pw.
        CadenaConex = "Data Source=" & BDServerGranGardano & ";Initial Catalog=" & BDNameGranGardano & ";User ID =" & BDUserGranGardano & ";Password=" & BDpassGranGardano & ""

        objReader.Close()

    End Sub
    ''' <summary>
    ''' Without the file, sets varTiempo to 60000, the hour to now and the branch path to empty.
    ''' With the file, reads the hour and branch path from its first two lines and leaves varTiempo
    ''' alone.
    ''' </summary>
    Public Sub LeerArchivoHoraSyncher()
        Dim ruta_archivoConfig As String
        ruta_archivoConfig = "C:\DsDashboard\horasyncher.ini"

        Dim objReader As StreamReader
        If Not System.IO.File.Exists(ruta_archivoConfig) Then
            varTiempo = "60000"
            varHoraSyncher = Now
            varRutaSucursal = ""
            Exit Sub
        End If
        objReader = New StreamReader(ruta_archivoConfig)
        Try
            varHoraSyncher = objReader.ReadLine()
            varRutaSucursal = objReader.ReadLine()

        Catch ex As Exception
            objReader.Close()

        End Try
        objReader.Close()
    End Sub
    ''' <summary>
    ''' Chooses year-first or day-first by whether the first four characters are numeric. 2024/03/25
    ''' takes the month from positions 6-7, 25/03/2024 takes it from positions 4-5, and both give
    ''' 2024-03-25.
    ''' </summary>
    Public Function FechaMysql(ByVal mskFecha As String) As String
        Dim fechaC As String
        Dim FechaP As String
        FechaP = ""
        fechaC = ""
        FechaC = Microsoft.VisualBasic.Left(mskFecha, 4)
        If IsNumeric(FechaC) Then
            FechaP = Microsoft.VisualBasic.Left(mskFecha, 4) & "-" & Microsoft.VisualBasic.Mid(mskFecha, 6, 2) & "-" & Microsoft.VisualBasic.Right(mskFecha, 2)
        Else
            FechaP = Microsoft.VisualBasic.Right(mskFecha, 4) & "-" & Microsoft.VisualBasic.Mid(mskFecha, 4, 2) & "-" & Microsoft.VisualBasic.Left(mskFecha, 2)
        End If
        fechaMySQL = FechaP
        Return fechaMySQL
    End Function
    ''' <summary>
    ''' Returns the last address DNS lists for the local host, IPv4 or IPv6 depending on list order,
    ''' or an empty string when none is listed.
    ''' </summary>
    Public Function ObtenerDatosMaquina() As String
        'Obtiene en Nombre de la maquina y la direccion IP
        Dim Maquina, IpMaquina As String
        Maquina = ""
        IpMaquina = ""
        Dim Host As String
        Host = System.Net.Dns.GetHostName()
        Dim envHost As System.Net.IPHostEntry
        envHost = System.Net.Dns.GetHostEntry(Host)
        Maquina = envHost.HostName.ToString()
        For Each IP As System.Net.IPAddress In envHost.AddressList
            IpMaquina = IP.ToString
        Next
        Return IpMaquina
    End Function
    ''' <summary>
    ''' Reads only the first SACONF row. With no rows or a failed query, the Saint fields keep their
    ''' previous values. Both license fields get the same serial.
    ''' </summary>
    Public Sub BuscarDatosSaint(CadenaConexSuc As String)
        Dim tabla As New DataTable
        Dim sql As String = "SELECT Descrip,Nroserial,Factor,FactorM,IdVersion FROM SACONF"
        tabla = BaseDatos.HacerQuery(sql, CadenaConexSuc).Copy
        If tabla.Rows.Count > 0 Then
            NombreSaint = CStr(tabla.Rows(0)("Descrip"))
            LicSaint = CStr(tabla.Rows(0)("Nroserial"))
            LicSucursal = CStr(tabla.Rows(0)("Nroserial"))
            Factor = CDbl(tabla.Rows(0)("Factor"))
            ' DataRow lookup falls back to a case-insensitive match, so Factorm finds the FactorM
            ' column.
            Factorm = CDbl(tabla.Rows(0)("Factorm"))
            VersionSaint = CInt(tabla.Rows(0)("IdVersion"))
        End If
    End Sub
    ''' <summary>
    ''' Returns Object: the named column of the first SolreRelMoneda row matching CodTipoBd, or an
    ''' empty string when none matches. Doubling quotes turns a code A'B into 'A''B'.
    ''' </summary>
    Public Function BuscarTipoMonedaBd(ByVal campo As String, ByVal codigo As String)

        Dim tabla As New DataTable
        Dim sql As String = "SELECT * FROM SolreRelMoneda WHERE CodTipoBd = '" & Replace(codigo, "'", "''") & "' "
        tabla = BaseDatos.HacerQuery(sql, CadenaConex).Copy
        If tabla.Rows.Count > 0 Then
            Return tabla.Rows(0)(campo)
        Else
            Return ""
        End If
    End Function


End Module
