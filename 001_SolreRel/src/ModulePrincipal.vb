Imports System.Data.SqlClient
Imports System.IO
Imports Newtonsoft.Json
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

''' <summary>
''' Public fields in this module hold the program's shared state: connection strings, company and
''' branch data, licence dates, printer settings and option flags. The routines here fill those
''' fields from the main database, a branch database, local text files, the registry and a licence
''' web service, so callers must run the loaders before reading the fields.
''' </summary>
Module ModulePrincipal

    ''' <summary>
    ''' Binds the exported ImprimirRPT entry point of a native library at an absolute path. The nine
    ''' arguments are passed as strings, and the returned pointer is handed back unchanged for the
    ''' caller to interpret.
    ''' </summary>
    Public Declare Function ImprimirRPT_Ds2 Lib "C:\SolreRel\PrnReports_Ds2.dll" Alias "ImprimirRPT" (ByVal CadConex As String, ByVal X As String, ByVal NombreReporte As String, ByVal Destino As String, ByVal Valor As String, ByVal CamposSolicitados As String, ByVal ValorConsultado As String, ByVal OperadorConsulta As String, ByVal TipoConsulta As String) As IntPtr
    ''' <summary>
    ''' Has the same entry point name and signature as ImprimirRPT_Ds2 but loads from a second
    ''' library, so the caller picks the library only by which alias it calls. The library loads on
    ''' the first call, so a missing file shows up then and not at startup.
    ''' </summary>
    Public Declare Function ImprimirRPT_Ds1 Lib "C:\SolreRel\PrnReports_Ds1.dll" Alias "ImprimirRPT" (ByVal CadConex As String, ByVal X As String, ByVal NombreReporte As String, ByVal Destino As String, ByVal Valor As String, ByVal CamposSolicitados As String, ByVal ValorConsultado As String, ByVal OperadorConsulta As String, ByVal TipoConsulta As String) As IntPtr
    Public Cnn As New SqlConnection

    ' Cadena de Conex SQL Principal

    Public BDServer As String = ""
    ''' <summary>
    ''' BDServer, BDName, BDUser and BDpass first hold the main database values read by
    ''' LeerArchivoConfiguracionBD. ConfiguracionEmpresasBD later overwrites all four with the
    ''' selected branch, so after a branch switch they no longer describe the main database.
    ''' </summary>
    Public BDName As String = ""
    Public BDUser As String = ""
    Public BDpass As String = ""
    Public BDPort As String = ""
    Public BDDepo As String = ""
    Public BDCodDepo As String = ""
    Public BDCodUserDepo As String = ""

    ''' <summary>
    ''' These connection strings have no declared type, so they are Object values holding strings.
    ''' CadenaConex is built once from the configuration file and serves the licence, menu and
    ''' permission lookups. CadenaConexSucursal is built only by ConfiguracionEmpresasBD and serves
    ''' every branch query here, so it stays empty until a branch is chosen.
    ''' </summary>
    Public CadenaConex = ""
    Public CadenaConexSucursal = ""
    ''' <summary>
    ''' Holds a semicolon list in the form server;database;user;password;No rather than an ADO.NET
    ''' connection string. It is first set for the main database and then replaced for each branch,
    ''' while CadenaConexReportPpal keeps the main database version.
    ''' </summary>
    Public CadenaConexReport = ""
    ''' <summary>
    ''' Holds an ADO.NET style string with a trailing No; segment, rebuilt by
    ''' ConfiguracionEmpresasBD just like CadenaConexReport.
    ''' </summary>
    Public CadenaConexReportDs1 = ""
    Public CadenaConexReportPpal = ""
    Public CadenaConexProbar = ""

    ''' <summary>
    ''' BuscarDatosSaint fills these from the first SACONF row of the main database. NombreSaint and
    ''' LicSaint are then sent as the cliente and serial parameters of the licence requests.
    ''' </summary>
    Public NombreSaint As String = ""
    Public LicSaint As String = ""
    Public VersionSaint As Integer = 0

    Public versionSaintSuc As Integer = 0
    Public RifSuc As String = ""
    Public CodUsua As String = ""
    Public CodUsuaLogin As String = ""
    Public CodEstaLogin As String = ""
    Public DescripLogin As String = ""
    Public UsuarioSaint As String = ""

    ''' <summary>
    ''' Factor and Factorm mirror the SACONF Factor and FactorM columns loaded by BuscarDatosSaint.
    ''' They stay 0 until that routine runs, and also when SACONF is empty.
    ''' </summary>
    Public Factor As Double = 0.0
    Public Factorm As Double = 0.0
    Public FactorSympli As Double = 0.0
    Public existesimply As Boolean = False

    Public strSqlSelect As SqlCommand
    Public varDatosMaquina As String = ""

    ''' <summary>
    ''' Licence dates: FechaDiaWEB is the server's current day, FechaVencimientoWEB the expiry and
    ''' FechaVerifyWEB the last successful online check, as set by VerificarSerial and
    ''' ValidarLicenciaWEB.
    ''' </summary>
    Public FechaActivacionWEB As Date
    Public FechaVencimientoWEB As Date
    Public FechaVerifyWEB As Date
    Public FechaDiaWEB As Date

    'datos usuario de base de datos
    Public CodUsuarioWEB As String = ""

    ''' <summary>
    ''' Base address of the licence service. Endpoint names and query strings are appended directly,
    ''' so the value must end with a slash.
    ''' </summary>
    Public UrlWeb As String = "https://licencias-api.example/api/"

    Public printerSerial As String = ""
    Public printerUsb As String = ""
    Public printerTamaño As Integer = 0
    Public printerImpresora As String = ""

    Public Mnu_Actualizar As Boolean = False
    Public Mnu_Reportes As Boolean = False

    Public Mnu_Usuarios As Boolean = False
    Public Mnu_Activar As Boolean = False
    'Validacion
    Public FechaActivacionWEB2 As String = ""
    Public FechaVencimientoWEB2 As String = ""
    Public FechaDiaWEB2 As String = ""
    ''' <summary>
    ''' Whole days from FechaDiaWEB to FechaVencimientoWEB, computed in VerificarSerial. Zero or a
    ''' negative value means the licence has expired and forces an online check.
    ''' </summary>
    Public varDiasActivos As Integer = 0

    Public originalImage As Image

    Public BDIva As String = ""
    Public BDIvaCosto As String = ""
    Public BDUSD As String = "0"

    Public ActCompraChk As String = ""
    Public ActProrrateoCompraChk As String = ""
    Public ActCxCChk As String = ""
    Public ActSAACXC As String = ""
    Public ActSAACXP As String = ""
    Public ActNeIvaChk As String = ""
    Public ActPresuChk As String = ""

    Public Impuesto As Double = 0

    Public tempDifTabla As String = ""

    Public ActSP_Chk As String = ""

    ''' <summary>
    ''' Set from the licence response: the Canal field when the response carries Error = true,
    ''' otherwise the empresa field.
    ''' </summary>
    Public CanalInstalador As String = ""

    Public estatus_licencia As String = "0"

    Public TasaAct As Double = 0
    Public VersionNew As Boolean = False
    Public NumVersionNew As String = ""
    ' Variable de conexion del inventario principal
    Public BDNamePrincipal As String = ""

    ' Redondeo del sistema
    Public Redondeo As Integer = 0

    Public UsaProdImp As Boolean = False

    Public querySP As String = ""

    Public SP_CodInst As String = ""
    Public SP_Marca As String = ""
    Public SP_Existen As String = ""

    Public SiglasIsoBase As String = ""
    Public SiglasIsoRef As String = ""
    Public CodIsoBase As String = ""
    Public CodigoMoneda As String = ""

    Public TipoCalculo As String = ""
    Public TipoRep As String = ""

    Public _notificarFactor As Boolean = False
    Public _tokenTelegram As String = "SU_TOKEN_TELEGRAM"
    Public TasaEUR As Double = 1
    Public TasaUSD As Double = 1
    Public var_chkPrecio1 As Boolean = False
    Public var_chkPrecio2 As Boolean = False
    Public var_chkPrecio3 As Boolean = False
    Public var_chkPrecioU1 As Boolean = False
    Public var_chkPrecioU2 As Boolean = False
    Public var_chkPrecioU3 As Boolean = False

    Public var_chkCostos As Boolean = False
    Public var_chkCostoPro As Boolean = False
    Public var_chkCostoAnt As Boolean = False

    Public var_chkIva As Boolean = False
    Public var_chkIvaCosto As Boolean = False

    ''' <summary>
    ''' Module-private cache written by ObtenerMac. It keeps the last address found, so a later call
    ''' that finds no adapter returns the earlier value.
    ''' </summary>
    Dim strMAC As String = ""
    ''' <summary>
    ''' ObtenerIP writes this field; read it after that call to get the chosen address.
    ''' </summary>
    Public strIP As String = ""
    Public strHost As String = ""
    ''' <summary>
    ''' Private working directory captured once, with a trailing backslash, when the module is first
    ''' initialised. The configuration routines below compute their own paths instead.
    ''' </summary>
    Dim path As String = Environment.CurrentDirectory & "\"

    Public msgprocedure As String = ""

    ''' <summary>
    ''' Default width of a correlative number. BuscarCorrelativo replaces it with the LenCorrel
    ''' column each time it finds its row, so the value reflects the last successful lookup of any
    ''' field.
    ''' </summary>
    Public lencorrel As Integer = 8

    Public revisionVersion As Integer = 0
    ''' <summary>
    ''' versionRevisionBD and revisionBD are filled by BuscarUrlConex from the active DS_CONEX row.
    ''' </summary>
    Public versionRevisionBD As String = ""
    Public versionRBD As String = ""
    Public revisionBD As Integer = 0

    Public NombreSaintSucursal As String = ""
    Public LicSucursal As String = ""
    Public VersionSaintSucursal As Integer = 0

    Public CodProvN As String = ""
    Public ProveedorN As String = ""

    Public CodProdS As String = ""
    Public ProductoS As String = ""

    Public CodOperS As String = ""
    Public OperacionS As String = ""

    Public errorQuery As String = ""

    Public CanalSaint As String = ""
    Public CanalEmail As String = ""
    Public CanalTelefono As String = ""

    Public base64Logo As String = ""

    ''' <summary>
    ''' KeySerial and IdVersion come from SACONF through BuscarDatosSaint and are sent as keyserial
    ''' and idversion by VerificarSerial, so that loader must run first.
    ''' </summary>
    Public KeySerial As String = ""
    Public IdVersion As Integer = 0

    Public DsInactivo As Boolean = False

    Public versionSaintConPuntos As String = ""

    ''' <summary>
    ''' Flags of 1 or 0 copied from the comprasImportadasLibro and comprasTesoroLibro columns of the
    ''' chosen branch in ConfiguracionEmpresasBD.
    ''' </summary>
    Public comprasImpLibro As Integer = 0
    Public comprasTesLibro As Integer = 0

    ''' <summary>
    ''' Makes a value fit inside a single-quoted SQL literal by doubling each apostrophe, so it's
    ''' becomes it''s. Convert.ToString turns Nothing into an empty string, so a missing value
    ''' yields ''.
    ''' </summary>
    Private Function TextoSql(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reports whether any SolreRelPlanillaImp row has the given NroPlanilla. The
    ''' CadenaConexSucursal parameter shadows the module field of the same name, so the query runs
    ''' on whatever connection the caller passes. Untyped parameters and return make the result an
    ''' Object holding a Boolean.
    ''' </summary>
    Public Function buscarComprasIvaForma99086(ByVal formaNro, ByVal codSeguridadNro, ByVal CadenaConexSucursal)
        Dim dtDatosForma As New DataTable
        Dim strsqlForma = "SELECT * FROM SolreRelPlanillaImp WHERE NroPlanilla = '" & TextoSql(formaNro) & "' "
        dtDatosForma = HacerQuery(strsqlForma, CadenaConexSucursal).Copy
        If (dtDatosForma.Rows.Count > 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True when SACOMP holds a purchase of type H whose NumeroD equals the given number.
    ''' As in the previous function, the connection comes from the shadowing parameter, not the
    ''' module field.
    ''' </summary>
    Public Function buscarComprasIvaNroExpediente(ByVal nroAutoliquidacion, ByVal CadenaConexSucursal)
        Dim dtCompras As New DataTable
        Dim strsqlForma = "SELECT * FROM SACOMP WHERE TipoCom = 'H' AND NumeroD = '" & TextoSql(nroAutoliquidacion) & "'"
        dtCompras = HacerQuery(strsqlForma, CadenaConexSucursal).Copy
        If (dtCompras.Rows.Count > 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Copies company data from the first SACONF row of the main database into the module fields,
    ''' with IdVersion going into both VersionSaint and IdVersion. It needs CadenaConex from
    ''' LeerArchivoConfiguracionBD, and with no row the fields keep their earlier values. DataRow
    ''' column lookup falls back to a case-insensitive match, so Factorm finds the FactorM column.
    ''' </summary>
    Public Sub BuscarDatosSaint()
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT Descrip,Nroserial,Factor,FactorM,IdVersion,KeySerial FROM SACONF"
        dtDatos = HacerQuery(strSql, CadenaConex).Copy
        If dtDatos.Rows.Count > 0 Then
            NombreSaint = dtDatos.Rows(0)("Descrip")
            LicSaint = dtDatos.Rows(0)("Nroserial")

            Factor = dtDatos.Rows(0)("Factor")
            Factorm = dtDatos.Rows(0)("Factorm")

            VersionSaint = dtDatos.Rows(0)("IdVersion")

            IdVersion = dtDatos.Rows(0)("IdVersion")
            KeySerial = dtDatos.Rows(0)("KeySerial")
        End If
    End Sub

    ''' <summary>
    ''' Returns the exchange factor from SACONF on the given connection, or 0 when the table has no
    ''' row.
    ''' </summary>
    Function BuscarFactorSaint(ByVal Conexion As String) As Double
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT Factor FROM SACONF"
        dtDatos = HacerQuery(strSql, Conexion).Copy
        If dtDatos.Rows.Count > 0 Then
            Return dtDatos.Rows(0)("Factor")
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Proposes the next correlative for FieldName: if SACORRELSIS holds ValueInt 41, the result is
    ''' "42" and lencorrel takes that row's LenCorrel. It only reads, so the stored counter is not
    ''' advanced here. With no matching row it returns "0" and leaves lencorrel unchanged.
    ''' </summary>
    Function BuscarCorrelativo(ByVal FieldName As String, ByVal Conexion As String) As String
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT ValueInt,LenCorrel FROM SACORRELSIS WHERE FieldName = '" & TextoSql(FieldName) & "' "
        dtDatos = HacerQuery(strSql, Conexion).Copy
        If dtDatos.Rows.Count > 0 Then
            lencorrel = dtDatos.Rows(0)("LenCorrel")

            ' ValueInt + 1 is computed as a number and then converted to the String return type.
            Return dtDatos.Rows(0)("ValueInt") + 1
        Else
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Returns IdVersion of the first SACONF row on the given connection, or 0.
    ''' </summary>
    Function BuscarVersionSaintSuc(ByVal Conexion As String) As Integer
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT IdVersion FROM SACONF"
        dtDatos = HacerQuery(strSql, Conexion).Copy
        If dtDatos.Rows.Count > 0 Then
            Return dtDatos.Rows(0)("IdVersion")
        End If
        Return 0
    End Function

    Function FormatVersionSaintSuc(ByVal valor As String) As String
        Dim test As Char() = valor.ToCharArray()
        test(1) = "."c
        test(3) = "."c
        test(5) = "."c

        Dim res As String = New String(test)
        Return res

    End Function

    ''' <summary>
    ''' Returns the RIF of the first SACONF row on the given connection, or an empty string.
    ''' </summary>
    Function BuscarRifSuc(ByVal Conexion As String) As String
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT RIF FROM SACONF"
        dtDatos = HacerQuery(strSql, Conexion).Copy
        If dtDatos.Rows.Count > 0 Then
            Return dtDatos.Rows(0)("RIF")
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Takes the date from the database server instead of the local clock. FORMAT yields a
    ''' yyyy-MM-dd string that converts to a Date at midnight. When no row comes back, the local
    ''' date and time of day are joined and converted, so that fallback carries a time component.
    ''' Callers compare with DateDiff by day, which ignores the time.
    ''' </summary>
    Public Function BuscarFechaLocal() As Date
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT FORMAT(GETDATE(), 'yyyy-MM-dd') as Fecha "
        dtDatos = HacerQuery(strSql, CadenaConex).Copy
        If dtDatos.Rows.Count > 0 Then
            Return dtDatos.Rows(0)("Fecha")
        Else
            Return Today & " " & TimeOfDay
        End If
    End Function

    ''' <summary>
    ''' Normalises a date string to yyyy-mm-dd by position only. When the first four characters are
    ''' numeric, the input is read as yyyy-mm-dd and rebuilt from positions 1-4, 6-7 and the last
    ''' two characters; otherwise it is read as dd/mm/yyyy. The input must end with the day part. An
    ''' empty or Nothing input gives "--", which throws when assigned to a Date.
    ''' </summary>
    Public Function FechaMysql(ByVal mskFecha As String) As String
        Dim nAno, cadena As String
        nAno = ""

        nAno = Left(mskFecha, 4)

        If IsNumeric(nAno) Then
            'yyyy-mm-dd
            cadena = Left(mskFecha, 4) & "-" & Mid(mskFecha, 6, 2) & "-" & Right(mskFecha, 2)
        Else
            'dd/mm/yyyy
            cadena = Right(mskFecha, 4) & "-" & Mid(mskFecha, 4, 2) & "-" & Left(mskFecha, 2)
        End If
        Return cadena
    End Function

    ''' <summary>
    ''' Queries WMI through late binding, which needs Option Strict Off, for network adapters with
    ''' IP enabled. It keeps the MACAddress of the first adapter enumerated and also caches it in
    ''' strMAC.
    ''' </summary>
    Public Function ObtenerMac() As String
        Dim strComputer As String = "." 'Estación de trabajo actual

        Dim objWMIObj, colItems As Object
        objWMIObj = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")

        colItems = objWMIObj.ExecQuery("Select * from Win32_NetworkAdapterConfiguration where IPEnabled=TRUE")

        For Each objItem As Object In colItems
            strMAC = objItem.MACAddress
            Exit For
        Next
        Return strMAC
    End Function

    Public Function ObtenerIP() As String
        Dim strHostName As String = System.Net.Dns.GetHostName()
        Dim strIPAddress As System.Net.IPAddress() =
        System.Net.Dns.GetHostAddresses(strHostName)

        Dim ip As System.Net.IPAddress =
        strIPAddress.FirstOrDefault(Function(addr) addr.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork)

        If ip IsNot Nothing Then
            strIP = ip.ToString()
        Else
            strIP = "127.0.0.1"
        End If

    End Function

    ''' <summary>
    ''' Index 0 of the command-line arguments is the executable itself. A workstation name passed as
    ''' the first real argument therefore takes precedence over the DNS host name.
    ''' </summary>
    Public Function ObtenerNombreEstacion() As String
        Dim NombreEstacionTrabajo As String

        If Environment.GetCommandLineArgs.Length > 1 Then
            NombreEstacionTrabajo = Environment.GetCommandLineArgs(1)
        Else
            NombreEstacionTrabajo = System.Net.Dns.GetHostName()
        End If
        Return NombreEstacionTrabajo
    End Function

    ''' <summary>
    ''' Writes configuracion.ini in the current directory as four lines: server, database, user and
    ''' the encrypted password, replacing any existing file. LeerArchivoConfiguracionBD reads the
    ''' same lines in the same order with the same key, so the order, the line count and the key
    ''' must stay in step between the two.
    ''' </summary>
    Public Sub CrearArchivoConfiguracionBD(ByVal varBDServer As String, ByVal varBDName As String, ByVal varBDUser As String, ByVal varBDpass As String)
        Dim Secure As Simple3Des
        Secure = New Simple3Des("SU_CLAVE_DE_CIFRADO")

        Dim Path As String = Environment.CurrentDirectory & "\configuracion.ini"
        Dim SW As New StreamWriter(Path)

        Dim varBDServer1 As String = varBDServer
        Dim varBDName1 As String = varBDName
        Dim varBDUser1 As String = varBDUser
        Dim varBDpass1 As String = varBDpass
        SW.WriteLine(varBDServer1)
        SW.WriteLine(varBDName1)
        SW.WriteLine(varBDUser1)
        SW.WriteLine(Secure.EncryptData(varBDpass1))

        SW.Flush()
        SW.Close()
    End Sub

    ''' <summary>
    ''' Builds the main connection strings from configuracion.ini and must run before any query that
    ''' uses CadenaConex. With no file, it only shows the frmBdConex dialog and returns, leaving
    ''' CadenaConex as it was. If reading or decrypting throws, the file goes to the recycle bin and
    ''' the dialog is shown; the strings are then still built from the current field values.
    ''' </summary>
    Public Sub LeerArchivoConfiguracionBD()
        Dim Secure As Simple3Des
        Secure = New Simple3Des("SU_CLAVE_DE_CIFRADO")
        Dim Path As String = Environment.CurrentDirectory & "\configuracion.ini"
        If Not File.Exists(Path) Then

            If Not File.Exists(Path) Then
                Dim varForm As New frmBdConex()
                varForm.ShowDialog()
            End If

        Else

            Dim SR As New StreamReader(Path)
            Try
                BDServer = SR.ReadLine()
                BDName = SR.ReadLine()
                BDUser = SR.ReadLine()
                ' The fourth line is decrypted with the same key CrearArchivoConfiguracionBD uses.
                ' A damaged line or a key mismatch ends up in the Catch.
                BDpass = Secure.DecryptData(SR.ReadLine())
            Catch ex As Exception
                SR.Close()
                My.Computer.FileSystem.DeleteFile(Path, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)
                Dim varFormN As New frmBdConex()
                varFormN.ShowDialog()
            End Try
            ' Saves the main database name before ConfiguracionEmpresasBD can overwrite BDName
            ' with a branch.
            BDNamePrincipal = BDName

            CadenaConex = "Data Source=" & BDServer & ";Initial Catalog=" & BDName & ";User ID =" & BDUser & ";Password=" & BDpass & ""
            CadenaConexReportPpal = BDServer & ";" & BDName & ";" & BDUser & ";" & BDpass & ";No"
            CadenaConexReport = BDServer & ";" & BDName & ";" & BDUser & ";" & BDpass & ";No"
            CadenaConexReportDs1 = "Data Source=" & BDServer & ";Initial Catalog=" & BDName & ";User ID =" & BDUser & ";Password=" & BDpass + ";No;"
            ' On the Catch path the reader was already closed there; calling Close again on a
            ' StreamReader has no further effect.
            SR.Close()
        End If

    End Sub

    ''' <summary>
    ''' Reads configprinter.ini as serial port, printer name, USB flag and paper width. The width
    ''' defaults to 40 when the fourth line is empty or missing, because ReadLine returns Nothing
    ''' past the end and Nothing equals an empty string in a VB comparison. Any other text must be
    ''' numeric to convert. Without the file, prompt texts and the width 40 are used.
    ''' </summary>
    Public Sub LeerArchivoConfiguracionPrinter()
        Dim Path As String = Environment.CurrentDirectory & "\configprinter.ini"
        If File.Exists(Path) Then

            Dim SR As New StreamReader(Path)
            Dim data As String = ""
            printerSerial = SR.ReadLine()
            printerImpresora = SR.ReadLine()
            printerUsb = SR.ReadLine()
            data = SR.ReadLine

            If data = "" Then
                printerTamaño = 40
            Else
                printerTamaño = data
            End If


            SR.Close()
        Else
            printerSerial = "Seleccione..."
            printerImpresora = "Seleccione una Impresora..."
            ' printerUsb is a String, so the Boolean becomes the text False.
            printerUsb = False
            printerTamaño = 40
        End If
    End Sub

    ''' <summary>
    ''' Registers or refreshes the licence with a GET to GuardarLicencia, then stores the returned
    ''' dates. Only the first response line is read and parsed, and for a JSON array each element
    ''' overwrites the previous values, so the last element wins. It returns False when Error is the
    ''' text True or when any exception occurs, otherwise True, boxed as Object. CodUsuarioWEB,
    ''' NombreSaint and LicSaint must be set beforehand.
    ''' </summary>
    Public Function ValidarLicenciaWEB() As Object
        Dim SecurePropio As New Simple3Des("SU_CLAVE_DE_CIFRADO")
        Try
            Dim url As String = UrlWeb & "GuardarLicencia?id_usuario=" & CodUsuarioWEB & "&codsistema=1&cliente=" & NombreSaint & "&serial=" & LicSaint & "&newversion=1"
            Dim json As String = ""
            Dim result As String()
            result = {""}

            Dim cliente As New WebClient()
            cliente.Encoding = Encoding.UTF8

            ' Sets the protocol list for the whole process, so it affects every later request, not
            ' just this one.
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12

            Dim wrGETURL As WebRequest
            wrGETURL = WebRequest.Create(url)
            wrGETURL.Proxy = WebRequest.GetSystemWebProxy
            wrGETURL.Method = "GET"

            Dim objStreamMRec As Stream = wrGETURL.GetResponse.GetResponseStream

            Dim objReaderMREC As New StreamReader(objStreamMRec)
            Dim totClientes As String = ""
            Dim myobjectRegistro_licencia As String = ""
            Dim c As Integer = 0
            Dim dataJson

            myobjectRegistro_licencia = objReaderMREC.ReadLine()
            objReaderMREC.Close()
            dataJson = JsonConvert.DeserializeObject(Of Object)(myobjectRegistro_licencia)
            Dim objLicencia As JObject
            Dim Error_Text As String = ""
            Dim ErrorMensaje_Text As String = ""
            Dim fechaActivacion As String = ""
            Dim fechaVencimiento As String = ""
            Dim inactivo As String = "0"

            Dim i = 0
            Dim registroLicencia

            ' With an empty array the loop never runs and the date strings stay empty. FechaMysql
            ' then returns "--", the Date assignment throws, and the Catch returns False.
            For Each registroLicencia In dataJson
                i += 1
                objLicencia = Newtonsoft.Json.Linq.JObject.Parse(registroLicencia.ToString())
                Error_Text = objLicencia.SelectToken("Error")
                ErrorMensaje_Text = objLicencia.SelectToken("ErrorMensaje")
                fechaActivacion = objLicencia.SelectToken("fecha_act")
                fechaVencimiento = objLicencia.SelectToken("fecha_venc")
                inactivo = objLicencia.SelectToken("inactivo")
            Next


            ' Error is compared as text; a missing Error token converts to Nothing and does not
            ' match.
            If Error_Text = "True" Then
                Return False
            End If

            FechaDiaWEB = BuscarFechaLocal()

            FechaActivacionWEB = FechaMysql(fechaActivacion)
            FechaVencimientoWEB = FechaMysql(fechaVencimiento)

            ' Each date is encrypted twice with Simple3Des and saved through SaveSetting under the
            ' application's registry section. VerificarSerial writes the same keys.
            SaveSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)))
            SaveSetting("Garrarix_Prices", "Counts", "FechaActivacionWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaActivacionWEB)))
            SaveSetting("Garrarix_Prices", "Counts", "FechaVencimientoWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaVencimientoWEB)))
            SaveSetting("Garrarix_Prices", "Counts", "Serial", LicSaint)
            SaveSetting("Garrarix_Prices", "Counts", "inactivo", inactivo)

            Return True

        Catch ex As Exception
            'mensaje de error
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Asks the licence service for the current version of system 1. It returns the version field
    ''' of the last element on the first response line, or an empty string when the array is empty
    ''' or any step throws.
    ''' </summary>
    Public Function BuscarVersion() As Object

        Try
            Dim url As String = UrlWeb & "BuscarVersion?codsistema=1"
            Dim json As String = ""
            Dim result As String()
            result = {""}

            Dim cliente As New WebClient()
            cliente.Encoding = Encoding.UTF8

            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12

            Dim wrGETURL As WebRequest
            wrGETURL = WebRequest.Create(url)
            wrGETURL.Proxy = WebRequest.GetSystemWebProxy
            wrGETURL.Method = "GET"

            Dim objStreamMRec As Stream = wrGETURL.GetResponse.GetResponseStream

            Dim objReaderMREC As New StreamReader(objStreamMRec)
            Dim totClientes As String = ""
            Dim myobjectRegistro_licencia As String = ""
            Dim c As Integer = 0
            Dim dataJson

            myobjectRegistro_licencia = objReaderMREC.ReadLine()
            objReaderMREC.Close()
            dataJson = JsonConvert.DeserializeObject(Of Object)(myobjectRegistro_licencia)
            Dim objLicencia As JObject
            Dim fechaActivacion As String = ""
            Dim fechaVencimiento As String = ""
            Dim version As String = ""
            Dim inactivo As String = ""

            Dim i = 0
            Dim registroLicencia

            For Each registroLicencia In dataJson
                i += 1
                objLicencia = Newtonsoft.Json.Linq.JObject.Parse(registroLicencia.ToString())
                version = objLicencia.SelectToken("version")
            Next

            Return version

        Catch ex As Exception
            'mensaje de error
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Checks the licence locally and revalidates it online from time to time, treating SolreRelCon
    ''' as a one-row table of dates encrypted twice. With a row, the server date is compared with
    ''' the stored expiry and last verification, and the service is called only when the licence has
    ''' expired or 15 or more days have passed since the last check. With no row, the licence is
    ''' registered online and a row is inserted. Failures are shown in a message box and are never
    ''' thrown to the caller.
    ''' </summary>
    Public Sub VerificarSerial()
        Dim SecurePropio As New Simple3Des("SU_CLAVE_DE_CIFRADO")
        Dim dt As New DataTable

        dt = HacerQuery("SELECT * FROM SolreRelCon ", CadenaConex).Copy
        Dim DiasActivo As Integer = 0
        If dt.Rows.Count > 0 Then ' Existe Licencia
            FechaDiaWEB = BuscarFechaLocal()
            FechaVencimientoWEB = SecurePropio.DecryptData(SecurePropio.DecryptData(dt.Rows(0)("date_exp")))
            FechaVerifyWEB = SecurePropio.DecryptData(SecurePropio.DecryptData(dt.Rows(0)("date_verify")))
            ' Example: an expiry 30 days after today gives varDiasActivos 30, and a last
            ' verification 16 days before today gives DiasActivo 16, which triggers the online
            ' check below.
            varDiasActivos = DateDiff(DateInterval.Day, FechaDiaWEB, FechaVencimientoWEB)
            DiasActivo = DateDiff(DateInterval.Day, FechaVerifyWEB, FechaDiaWEB)

            SaveSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)))
            ' Affects every row of SolreRelCon, in line with the table holding one row. It records
            ' today and the remaining days but leaves date_verify alone, so a failed online check
            ' is retried on the next call.
            NonQuery("UPDATE SolreRelCon SET date_now='" & SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)) & "',day='" & SecurePropio.EncryptData(SecurePropio.EncryptData(varDiasActivos)) & "'", CadenaConex)

            ' Zero or negative days left means expired. DiasActivo of 15 or more forces a periodic
            ' recheck even while the licence is still valid.
            If varDiasActivos <= 0 Or DiasActivo >= 15 Then


                Try
                    Dim url As String = UrlWeb & "GuardarLicencia?id_usuario=" & CodUsuarioWEB & "&codsistema=1&cliente=" & NombreSaint & "&serial=" & LicSaint & "&newversion=1&keyserial=" & KeySerial & "&idversion=" & IdVersion
                    Dim json As String = ""
                    Dim result As String()
                    result = {""}

                    Dim cliente As New WebClient()
                    cliente.Encoding = Encoding.UTF8

                    System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12

                    Dim wrGETURL As WebRequest
                    wrGETURL = WebRequest.Create(url)
                    wrGETURL.Proxy = WebRequest.GetSystemWebProxy
                    wrGETURL.Method = "Get"

                    Dim objStreamMRec As Stream = wrGETURL.GetResponse.GetResponseStream

                    Dim objReaderMREC As New StreamReader(objStreamMRec)
                    Dim totClientes As String = ""
                    Dim myobjectRegistro_licencia As String = ""
                    Dim c As Integer = 0
                    Dim dataJson

                    myobjectRegistro_licencia = objReaderMREC.ReadLine()
                    objReaderMREC.Close()
                    dataJson = JsonConvert.DeserializeObject(Of Object)(myobjectRegistro_licencia)
                    Dim objLicencia As JObject
                    Dim fechaActivacion As String = ""
                    Dim fechaVencimiento As String = ""
                    Dim inactivo As String = "0"
                    Dim Error_Text As Boolean = False

                    Dim i = 0
                    Dim registroLicencia

                    For Each registroLicencia In dataJson
                        i += 1
                        objLicencia = Newtonsoft.Json.Linq.JObject.Parse(registroLicencia.ToString())
                        fechaActivacion = objLicencia.SelectToken("fecha_act")
                        fechaVencimiento = objLicencia.SelectToken("fecha_venc")
                        inactivo = objLicencia.SelectToken("inactivo")
                        ' A missing Error token counts as no error; a token that is present is
                        ' converted to Boolean.
                        If IsNothing(objLicencia.SelectToken("Error")) Then
                            Error_Text = False
                        Else
                            Error_Text = objLicencia.SelectToken("Error")
                        End If
                        If Error_Text Then
                            CanalInstalador = objLicencia.SelectToken("Canal")
                        Else
                            CanalInstalador = objLicencia.SelectToken("empresa")
                        End If

                    Next


                    ' Response dates are parsed even after an error response. If they are missing,
                    ' FechaMysql yields "--", the Date assignment throws, and the Catch shows the
                    ' message without touching the table.
                    FechaDiaWEB = BuscarFechaLocal()

                    FechaActivacionWEB = FechaMysql(fechaActivacion)
                    FechaVencimientoWEB = FechaMysql(fechaVencimiento)

                    SaveSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)))
                    SaveSetting("Garrarix_Prices", "Counts", "FechaActivacionWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaActivacionWEB)))
                    SaveSetting("Garrarix_Prices", "Counts", "FechaVencimientoWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaVencimientoWEB)))
                    SaveSetting("Garrarix_Prices", "Counts", "Serial", LicSaint)
                    SaveSetting("Garrarix_Prices", "Counts", "Canal", CanalInstalador)
                    SaveSetting("Garrarix_Prices", "Counts", "inactivo", inactivo)

                    ' Recomputed from the fresh expiry before being written back, with date_verify
                    ' set to today, which restarts the 15-day window.
                    varDiasActivos = DateDiff(DateInterval.Day, FechaDiaWEB, FechaVencimientoWEB)

                    NonQuery("UPDATE SolreRelCon SET date_now= '" & SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)) & "', date_exp='" & SecurePropio.EncryptData(SecurePropio.EncryptData(FechaVencimientoWEB)) & "', date_verify='" & SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)) & "', day='" & SecurePropio.EncryptData(SecurePropio.EncryptData(varDiasActivos)) & "' ", CadenaConex)

                Catch ex As Exception
                    'mensaje de error
                    MessageBox.Show(ex.Message.ToString & " Problemas al VALIDAR LICENCIA. Seleccione ACEPTAR para continuar.", "Validar Licencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

        Else ' Para el caso que no este definido
            'Guardar Licencia
            Try
                ' First run with no stored row: the same registration call, but the outcome is
                ' inserted rather than updated.
                Dim url As String = UrlWeb & "GuardarLicencia?id_usuario=" & CodUsuarioWEB & "&codsistema=1&cliente=" & NombreSaint & "&serial=" & LicSaint & "&newversion=1&keyserial=" & KeySerial & "&idversion=" & IdVersion
                Dim json As String = ""
                Dim result As String()
                result = {""}

                Dim cliente As New WebClient()
                cliente.Encoding = Encoding.UTF8

                System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls12

                Dim wrGETURL As WebRequest
                wrGETURL = WebRequest.Create(url)
                wrGETURL.Proxy = WebRequest.GetSystemWebProxy
                wrGETURL.Method = "Get"

                Dim objStreamMRec As Stream = wrGETURL.GetResponse.GetResponseStream

                Dim objReaderMREC As New StreamReader(objStreamMRec)
                Dim totClientes As String = ""
                Dim myobjectRegistro_licencia As String = ""
                Dim c As Integer = 0
                Dim dataJson

                myobjectRegistro_licencia = objReaderMREC.ReadLine()
                objReaderMREC.Close()
                dataJson = JsonConvert.DeserializeObject(Of Object)(myobjectRegistro_licencia)
                Dim objLicencia As JObject
                Dim fechaActivacion As String = ""
                Dim fechaVencimiento As String = ""
                Dim inactivo As String = "0"
                Dim Error_Text As Boolean = False

                Dim i = 0
                Dim registroLicencia

                For Each registroLicencia In dataJson
                    i += 1
                    objLicencia = Newtonsoft.Json.Linq.JObject.Parse(registroLicencia.ToString())
                    fechaActivacion = objLicencia.SelectToken("fecha_act")
                    fechaVencimiento = objLicencia.SelectToken("fecha_venc")
                    inactivo = objLicencia.SelectToken("inactivo")
                    If IsNothing(objLicencia.SelectToken("Error")) Then
                        Error_Text = False
                    Else
                        Error_Text = objLicencia.SelectToken("Error")
                    End If
                    If Error_Text Then
                        CanalInstalador = objLicencia.SelectToken("Canal")
                    Else
                        CanalInstalador = objLicencia.SelectToken("empresa")
                    End If
                Next


                FechaDiaWEB = BuscarFechaLocal()
                FechaActivacionWEB = FechaMysql(fechaActivacion)
                FechaVencimientoWEB = FechaMysql(fechaVencimiento)

                SaveSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)))
                SaveSetting("Garrarix_Prices", "Counts", "FechaActivacionWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaActivacionWEB)))
                SaveSetting("Garrarix_Prices", "Counts", "FechaVencimientoWEB", SecurePropio.EncryptData(SecurePropio.EncryptData(FechaVencimientoWEB)))
                SaveSetting("Garrarix_Prices", "Counts", "Serial", LicSaint)
                SaveSetting("Garrarix_Prices", "Counts", "Canal", CanalInstalador)
                SaveSetting("Garrarix_Prices", "Counts", "inactivo", inactivo)

                ' The days left go into the new row. If anything above threw, no row is inserted
                ' and the next call tries registration again.
                varDiasActivos = DateDiff(DateInterval.Day, FechaDiaWEB, FechaVencimientoWEB)
                ' Inserta Registro
                NonQuery("INSERT INTO SolreRelCon (date_now,date_exp,date_verify,day) VALUES ('" & SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)) & "','" & SecurePropio.EncryptData(SecurePropio.EncryptData(FechaVencimientoWEB)) & "','" & SecurePropio.EncryptData(SecurePropio.EncryptData(FechaDiaWEB)) & "','" & SecurePropio.EncryptData(SecurePropio.EncryptData(varDiasActivos)) & "') ", CadenaConex)
            Catch ex As Exception
                'mensaje de error
                MessageBox.Show(ex.Message.ToString & " Problemas al VALIDAR LICENCIA. Seleccione ACEPTAR para continuar.", "Validar Licencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Switches the module to the branch whose seq matches varCodEmpresa, read from the sucursales
    ''' table of the main database. It overwrites BDServer, BDName, BDUser and BDpass and rebuilds
    ''' CadenaConexSucursal, CadenaConexProbar (the same text), CadenaConexReport and
    ''' CadenaConexReportDs1. CadenaConex and CadenaConexReportPpal keep pointing at the main
    ''' database. With no matching row nothing changes and the previous branch stays active.
    ''' </summary>
    Public Sub ConfiguracionEmpresasBD(ByVal varCodEmpresa As Integer)
        Dim dt As New DataTable

        Dim strSql As String = "Select * FROM sucursales WHERE seq='" & varCodEmpresa & "'"
        dt = HacerQuery(strSql, CadenaConex).Copy
        If dt.Rows.Count > 0 Then
            BDServer = dt.Rows(0)("servidor")
            BDName = dt.Rows(0)("basededatos")
            BDUser = dt.Rows(0)("usuario")
            BDpass = dt.Rows(0)("clave")
            CadenaConexSucursal = "Data Source=" & BDServer & ";Initial Catalog=" & BDName & ";User ID =" & BDUser & ";Password=" & BDpass & ""
            CadenaConexProbar = "Data Source=" & BDServer & ";Initial Catalog=" & BDName & ";User ID =" & BDUser & ";Password=" & BDpass & ""
            CadenaConexReport = BDServer & ";" & BDName & ";" & BDUser & ";" & BDpass & ";No"
            CadenaConexReportDs1 = "Data Source=" & BDServer & ";Initial Catalog=" & BDName & ";User ID =" & BDUser & ";Password=" & BDpass + ";No;"

            ' IIf evaluates both branches, and the bit columns become 1 or 0.
            comprasImpLibro = IIf(dt.Rows(0)("comprasImportadasLibro") = True, 1, 0)
            comprasTesLibro = IIf(dt.Rows(0)("comprasTesoroLibro") = True, 1, 0)
        End If

    End Sub

    ''' <summary>
    ''' Loads the IVA rate of the current branch into Impuesto, so ConfiguracionEmpresasBD must run
    ''' first. Impuesto is left unchanged when no IVA row exists.
    ''' </summary>
    Public Sub BuscarImpuesto()
        Dim dt As New DataTable
        Dim strSql As String = "SELECT * FROM SATAXES WHERE CodTaxs='IVA'"
        dt = HacerQuery(strSql, CadenaConexSucursal).Copy
        If dt.Rows.Count > 0 Then
            Impuesto = dt.Rows(0)("MtoTax")
        End If
    End Sub

    ''' <summary>
    ''' Performs the same IVA lookup on any connection and returns 0 when the row is absent. WITH
    ''' (NOLOCK) reads without waiting for locks, so an uncommitted rate can be returned.
    ''' </summary>
    Public Function BuscarTasaImpuesto(ByVal CadenaConexConsulta As String) As Decimal
        Dim dt As New DataTable

        Dim strSql As String = "SELECT TOP 1 Descrip,EsPorct,MtoTax FROM SATAXES WITH (NOLOCK) WHERE (CodTaxs='IVA')"
        dt = HacerQuery(strSql, CadenaConexConsulta).Copy
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)("MtoTax")
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns the value of the column named by campo from the first SolreRelMoneda row whose
    ''' CodTipoBd equals codigo, or an empty string when none matches. An unknown column name makes
    ''' the DataRow indexer throw.
    ''' </summary>
    Public Function BuscarTipoMonedaBd(ByVal campo As String, ByVal codigo As String)
        Dim dt As New DataTable
        Dim strSql As String = "SELECT * FROM SolreRelMoneda WHERE CodTipoBd = '" & TextoSql(codigo) & "' "

        dt = HacerQuery(strSql, CadenaConexSucursal).Copy
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)(campo)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Returns MtoTax for the given tax code on the given connection, or 0.
    ''' </summary>
    Function BuscarSataxes(ByVal Conexion As String, ByVal CodTaxs As String) As Double
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT * FROM SATAXES WHERE CodTaxs='" & TextoSql(CodTaxs) & "' "
        dtDatos = HacerQuery(strSql, Conexion).Copy
        If dtDatos.Rows.Count > 0 Then
            Return dtDatos.Rows(0)("MtoTax")
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Random.Next returns a non-negative Int32, and only its first five decimal digits are kept
    ''' and converted back. For example, 1234567890 gives 12345, a value with fewer than five digits
    ''' is returned whole, and the result always lies between 0 and 99999.
    ''' </summary>
    Public Function GenerarNumeroAleatorioSin() As Integer
        Dim aleatorio As Random = New Random
        Dim A As String = CStr(Convert.ToString(aleatorio.Next))
        Return Mid$(A, 1, 5)
    End Function

    ''' <summary>
    ''' Looks in the SAFIEL field catalogue of the current branch and returns the field name as
    ''' stored there, or an empty string when the table has no such field.
    ''' </summary>
    Public Function BuscarCampoTabla(ByVal Tabla As String, ByVal Campo As String) As String
        Dim dt As New DataTable
        Dim strSql As String = "SELECT fieldname FROM SAFIEL WHERE tablename = '" & TextoSql(Tabla) & "' AND fieldname = '" & TextoSql(Campo) & "' "
        dt = HacerQuery(strSql, CadenaConexSucursal).Copy
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)("fieldname")
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Boolean form of BuscarCampoTabla against the current branch.
    ''' </summary>
    Public Function ExisteCampoTabla(ByVal Tabla As String, ByVal Campo As String) As Boolean
        Dim dt As New DataTable
        Dim strSql As String = "SELECT fieldname FROM SAFIEL WHERE tablename = '" & TextoSql(Tabla) & "' AND fieldname = '" & TextoSql(Campo) & "' "
        dt = HacerQuery(strSql, CadenaConexSucursal).Copy
        If dt.Rows.Count > 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Same check against an explicit connection, for databases other than the current branch.
    ''' </summary>
    Public Function ExisteCampoTablaConex(ByVal Tabla As String, ByVal Campo As String, ByVal Conex As String) As Boolean
        Dim dt As New DataTable
        Dim strSql As String = "SELECT fieldname FROM SAFIEL WHERE tablename = '" & TextoSql(Tabla) & "' AND fieldname = '" & TextoSql(Campo) & "' "
        dt = HacerQuery(strSql, Conex).Copy
        If dt.Rows.Count > 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns the commission from SAPROD_11 for the product in the current branch. A missing
    ''' product and a NULL value both give 0.
    ''' </summary>
    Public Function BuscarComision(ByVal varCodProd As String) As Double
        Dim dt As New DataTable
        Dim strSql As String = "SELECT Comision FROM SAPROD_11 where CodProd='" & TextoSql(varCodProd) & "'"

        dt = HacerQuery(strSql, CadenaConexSucursal).Copy
        If dt.Rows.Count > 0 Then
            If IsDBNull(dt.Rows(0)("Comision")) Then
                Return 0
            Else
                Dim result As Double = dt.Rows(0)("Comision")
                Return result
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns the stock (Existen) from SAPROD in the current branch, with 0 for a missing product
    ''' or a NULL value.
    ''' </summary>
    Public Function BuscarExistencia(ByVal varCodProd As String) As Double
        Dim dt As New DataTable
        Dim strSql As String = "SELECT Existen FROM SAPROD where CodProd='" & TextoSql(varCodProd) & "'"

        dt = HacerQuery(strSql, CadenaConexSucursal).Copy
        If dt.Rows.Count > 0 Then
            If IsDBNull(dt.Rows(0)("Existen")) Then
                Return 0
            Else
                Dim result As Double = dt.Rows(0)("Existen")
                Return result
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Fills the Sucursal fields from the first SACONF row of the given connection; the fields keep
    ''' their earlier values when there is no row.
    ''' </summary>
    Public Sub BuscarDatosSaintSucursal(ByVal CadenaConexSuc As String)
        Dim dtDatos As New DataTable
        Dim strSql As String = "SELECT Descrip,Nroserial,Factor,FactorM,IdVersion FROM SACONF"
        dtDatos = HacerQuery(strSql, CadenaConexSuc).Copy
        If dtDatos.Rows.Count > 0 Then
            NombreSaintSucursal = dtDatos.Rows(0)("Descrip")
            LicSucursal = dtDatos.Rows(0)("NroSerial")
            VersionSaintSucursal = dtDatos.Rows(0)("IdVersion")
        End If
    End Sub

    ''' <summary>
    ''' Reads the first active DS_CONEX row of the main database, stores its Revision and Version in
    ''' revisionBD and versionRevisionBD, and returns its url. With no active row it returns an
    ''' empty string and leaves both fields untouched. There is no ORDER BY, so when several rows
    ''' are active the server decides which one comes first.
    ''' </summary>
    Public Function BuscarUrlConex() As String
        Dim dtbancos As New DataTable
        Dim strsql As String = "SELECT Id,url,Revision,Version FROM DS_CONEX WHERE Activo = '1' "
        dtbancos = HacerQuery(strsql, CadenaConex).Copy

        If (dtbancos.Rows.Count > 0) Then
            revisionBD = dtbancos.Rows(0)("Revision")
            versionRevisionBD = dtbancos.Rows(0)("Version")
            Return dtbancos.Rows(0)("url")
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Uses the same active row but falls back to a fixed default address when no row is active.
    ''' </summary>
    Public Function BuscarUrlConexLogin() As String
        Dim dtbancos As New DataTable
        Dim strsql As String = "SELECT url FROM DS_CONEX WHERE Activo = '1' "
        dtbancos = HacerQuery(strsql, CadenaConex).Copy

        If (dtbancos.Rows.Count > 0) Then
            Return dtbancos.Rows(0)("url")
        Else
            Return "http://admin-licencias.example/"
        End If
    End Function

    ''' <summary>
    ''' Returns the Id of the active row converted to String; the fallback Integer 1 becomes "1".
    ''' </summary>
    Public Function BuscarIdUrlConex() As String
        Dim dtbancos As New DataTable
        Dim strsql As String = "SELECT Id,url FROM DS_CONEX WHERE Activo = '1' "
        dtbancos = HacerQuery(strsql, CadenaConex).Copy

        If (dtbancos.Rows.Count > 0) Then
            Return dtbancos.Rows(0)("Id")
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Returns the raw bytes of the SACONF Imagen column, or Nothing when there is no row or the
    ''' column is NULL.
    ''' </summary>
    Public Function BuscarImagenSaint() As Byte()
        Dim dt As New DataTable
        Dim strSql As String = "SELECT Imagen FROM SACONF"
        dt = HacerQuery(strSql, CadenaConex).Copy
        If dt.Rows.Count > 0 Then
            If Not IsDBNull(dt.Rows(0)("Imagen")) Then
                Return dt.Rows(0)("Imagen")
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Codinst is an Integer and is appended unquoted. Ordering by the selected column itself means
    ''' the smallest ORDERBYFIELD is returned.
    ''' </summary>
    Public Function BuscarOrderByField(ByVal Codinst As Integer) As String
        Dim dt As New DataTable
        Dim strSql As String = "SELECT ORDERBYFIELD FROM dbo.VW_ADM_INSTANCIAS WHERE CODINST=" & Codinst & " ORDER BY ORDERBYFIELD "
        dt = HacerQuery(strSql, CadenaConexSucursal).Copy
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)("ORDERBYFIELD")
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Grants access when the DsPermisoMenu row for this level and menu has Resp equal to "1". No
    ''' row, or any other value, denies.
    ''' </summary>
    Public Function permisoMenu(ByVal CodNivel As String, ByVal CodMenu As String) As Boolean

        Dim dt As New DataTable

        Dim strSql As String = "Select * From DsPermisoMenu where CodNivel= '" & TextoSql(CodNivel) & "' and CodMenu= '" & TextoSql(CodMenu) & "' "
        dt = HacerQuery(strSql, CadenaConex).Copy
        If dt.Rows.Count > 0 Then


            If dt.Rows(0)("Resp") = "1" Then
                Return True
            End If

        End If
        Return False
    End Function
    ''' <summary>
    ''' Performs the same lookup as permisoMenu but tests the Clave column for "1".
    ''' </summary>
    Public Function claveMenu(ByVal CodNivel As String, ByVal CodMenu As String) As Boolean

        Dim dt As New DataTable

        Dim strSql As String = "Select * From DsPermisoMenu where CodNivel= '" & TextoSql(CodNivel) & "' and CodMenu= '" & TextoSql(CodMenu) & "' "
        dt = HacerQuery(strSql, CadenaConex).Copy
        If dt.Rows.Count > 0 Then

            If dt.Rows(0)("Clave") = "1" Then
                Return True
            End If

        End If
        Return False
    End Function


    ''' <summary>
    ''' Per-user variant: SP_DsPermisoMenu receives the user code and the menu number as quoted text
    ''' and must return a result set with a Resp column. Resp "1" grants; any other value, or no
    ''' row, denies.
    ''' </summary>
    Public Function buscarPermisoMenu(ByVal CodUsua As String, ByVal CodMenu As Integer) As Boolean

        Dim dt As New DataTable

        Dim strSql As String = "EXEC SP_DsPermisoMenu '" & TextoSql(CodUsua) & "', '" & CodMenu & "'; "

        dt = HacerQuery(strSql, CadenaConex).Copy

        If dt.Rows.Count > 0 Then
            If dt.Rows(0)("Resp") = "1" Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Runs the same procedure as buscarPermisoMenu and tests its Clave column instead.
    ''' </summary>
    Public Function buscarClaveMenu(ByVal CodUsua As String, ByVal CodMenu As Integer) As Boolean

        Dim dt As New DataTable

        Dim strSql As String = "EXEC SP_DsPermisoMenu '" & TextoSql(CodUsua) & "', '" & CodMenu & "'; "

        dt = HacerQuery(strSql, CadenaConex).Copy

        If dt.Rows.Count > 0 Then
            If dt.Rows(0)("Clave") = "1" Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Maps a menu description to its numeric CodMenu, which matches the Integer menu parameter of
    ''' buscarPermisoMenu and buscarClaveMenu. Returns 0 when the description is unknown.
    ''' </summary>
    Public Function buscarCodigoMenu(ByVal Name As String) As Integer
        Dim dt As New DataTable

        Dim strSql As String = "Select * From SolreRelMenu where Descrip= '" & TextoSql(Name) & "' "
        dt = HacerQuery(strSql, CadenaConex).Copy
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)("CodMenu")
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Seeds SAPROD_10 and SASERV_10 with one zeroed row per product and per service, stamped with
    ''' the server time and user '001'. Each table is seeded only while it is empty, so products or
    ''' services added after the first seeding are not added here.
    ''' </summary>
    Public Sub ImportarDatos(ByVal ConexSql As String)

        Dim dt As DataTable = HacerQuery("SELECT * FROM SAPROD_10 ", ConexSql)
        If dt.Rows.Count = 0 Then
            NonQuery("INSERT INTO SAPROD_10 (CodProd,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua) SELECT CodProd,0 as Dolar,0 as PvpDolar1,0 as PvpDolar2,0 as PvpDolar3,0 as Costodolar,GETDATE() as Fecha, '001' As CodUsua FROM SAPROD ", ConexSql)
        End If

        dt = HacerQuery("SELECT * FROM SASERV_10 ", ConexSql)
        If dt.Rows.Count = 0 Then
            NonQuery("INSERT INTO SASERV_10 (CodServ,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua) SELECT CodServ,0 as Dolar,0 as PvpDolar1,0 as PvpDolar2,0 as PvpDolar3,0 as Costodolar,GETDATE() as Fecha, '001' As CodUsua FROM SASERV ", ConexSql)
        End If

    End Sub

    ''' <summary>
    ''' Right-aligns text in a 32-character field by prefixing spaces. The table brings lengths 1 to
    ''' 16 to 31 characters and lengths 17 to 31 to 32, and the Len = 31 check adds the last space.
    ''' Length 5 gets 26 spaces and then one more, while length 20 gets 12. Empty input, Nothing and
    ''' values of 32 or more characters come back unchanged.
    ''' </summary>
    Public Function RellenarEspacios(ByVal varValor As String) As String
        Select Case Len(varValor)
            Case 1 : varValor = "                              " & varValor
            Case 2 : varValor = "                             " & varValor
            Case 3 : varValor = "                            " & varValor
            Case 4 : varValor = "                           " & varValor
            Case 5 : varValor = "                          " & varValor
            Case 6 : varValor = "                         " & varValor
            Case 7 : varValor = "                        " & varValor
            Case 8 : varValor = "                       " & varValor
            Case 9 : varValor = "                      " & varValor
            Case 10 : varValor = "                     " & varValor
            Case 11 : varValor = "                    " & varValor
            Case 12 : varValor = "                   " & varValor
            Case 13 : varValor = "                  " & varValor
            Case 14 : varValor = "                 " & varValor
            Case 15 : varValor = "                " & varValor
            Case 16 : varValor = "               " & varValor
            Case 17 : varValor = "               " & varValor
            Case 18 : varValor = "              " & varValor
            Case 19 : varValor = "             " & varValor
            Case 20 : varValor = "            " & varValor
            Case 21 : varValor = "           " & varValor
            Case 22 : varValor = "          " & varValor
            Case 23 : varValor = "         " & varValor
            Case 24 : varValor = "        " & varValor
            Case 25 : varValor = "       " & varValor
            Case 26 : varValor = "      " & varValor
            Case 27 : varValor = "     " & varValor
            Case 28 : varValor = "    " & varValor
            Case 29 : varValor = "   " & varValor
            Case 30 : varValor = "  " & varValor
            Case 31 : varValor = " " & varValor
            Case 32 : varValor = "" & varValor
        End Select
        If Len(varValor) = 31 Then varValor = " " & varValor
        Return varValor
    End Function

    ''' <summary>
    ''' Left-aligned counterpart of RellenarEspacios: the same space counts are appended instead of
    ''' prefixed, and the final check appends the 32nd character.
    ''' </summary>
    Public Function RellenarEspaciosD(ByVal varValor As String) As String
        Select Case Len(varValor)
            Case 1 : varValor = varValor + "                              "
            Case 2 : varValor = varValor + "                             "
            Case 3 : varValor = varValor + "                            "
            Case 4 : varValor = varValor + "                           "
            Case 5 : varValor = varValor + "                          "
            Case 6 : varValor = varValor + "                         "
            Case 7 : varValor = varValor + "                        "
            Case 8 : varValor = varValor + "                       "
            Case 9 : varValor = varValor + "                      "
            Case 10 : varValor = varValor + "                     "
            Case 11 : varValor = varValor + "                    "
            Case 12 : varValor = varValor + "                   "
            Case 13 : varValor = varValor + "                  "
            Case 14 : varValor = varValor + "                 "
            Case 15 : varValor = varValor + "                "
            Case 16 : varValor = varValor + "               "
            Case 17 : varValor = varValor + "               "
            Case 18 : varValor = varValor + "              "
            Case 19 : varValor = varValor + "             "
            Case 20 : varValor = varValor + "            "
            Case 21 : varValor = varValor + "           "
            Case 22 : varValor = varValor + "          "
            Case 23 : varValor = varValor + "         "
            Case 24 : varValor = varValor + "        "
            Case 25 : varValor = varValor + "       "
            Case 26 : varValor = varValor + "      "
            Case 27 : varValor = varValor + "     "
            Case 28 : varValor = varValor + "    "
            Case 29 : varValor = varValor + "   "
            Case 30 : varValor = varValor + "  "
            Case 31 : varValor = varValor + " "
            Case 32 : varValor = "" & varValor
        End Select
        If Len(varValor) = 31 Then varValor = varValor + " "
        Return varValor
    End Function

    ''' <summary>
    ''' Writes one audit record to Ds_Precio_AuditTable in the current branch database, with every
    ''' value escaped by TextoSql. The return value is always an empty string.
    ''' </summary>
    Public Function InsertAuditTable(ByVal Type As String, ByVal TableName As String, ByVal FieldName As String, ByVal OldValue As String, ByVal NewValue As String,
                                     ByVal CodUsua As String, ByVal Descrip As String) As String
        'Insertar en inventario
        NonQuery("INSERT INTO Ds_Precio_AuditTable (Type,TableName,FieldName,OldValue,NewValue,CodUsua,Descrip) VALUES ('" & TextoSql(Type) & "','" & TextoSql(TableName) & "','" & TextoSql(FieldName) & "','" & TextoSql(OldValue) & "','" & TextoSql(NewValue) & "','" & TextoSql(CodUsua) & "','" & TextoSql(Descrip) & "')", CadenaConexSucursal)
        Return ""
    End Function

    ''' <summary>
    ''' Encodes the image in the given format into memory and returns those bytes as Base64. The
    ''' Using block disposes the buffer even if Save throws.
    ''' </summary>
    Public Function ImageToBase64(ByVal image As Image, ByVal format As System.Drawing.Imaging.ImageFormat) As String
        Using ms As New MemoryStream()
            '' Convert Image to byte[]
            image.Save(ms, format)
            Dim imageBytes As Byte() = ms.ToArray()

            '' Convert byte[] to Base64 String
            Dim base64String As String = Convert.ToBase64String(imageBytes)
            Return base64String
        End Using
    End Function
    ''' <summary>
    ''' Decodes Base64 back into an Image; malformed text makes Convert.FromBase64String throw
    ''' FormatException. The MemoryStream is left open because GDI+ needs the source stream for as
    ''' long as the image lives.
    ''' </summary>
    Public Function Base64ToImage(ByVal base64String As String) As Image
        '' Convert Base64 String to byte[]
        Dim imageBytes As Byte() = Convert.FromBase64String(base64String)
        Dim ms As MemoryStream = New MemoryStream(imageBytes, 0, imageBytes.Length)

        '' Convert byte[] to Image
        ms.Write(imageBytes, 0, imageBytes.Length)
        Dim image As Image = Image.FromStream(ms, True)

        Return image
    End Function

End Module
