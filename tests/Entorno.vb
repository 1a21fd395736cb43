Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' Shared test setup: the working directory (the test binaries' folder) holds configuracion.ini and
''' the folder C:/SolreRel; the main database SolreRelPpal on the SQL Server stand-in
''' (127.0.0.1,SOLREREL_SQL_PORT) is written through the program's CrearArchivoConfiguracionBD and read
''' with LeerArchivoConfiguracionBD; SplashPreciosDs' migration runs once on the main and branch databases.
''' </summary>
Public Module Entorno

    Public ReadOnly PuertoSql As String = If(Environment.GetEnvironmentVariable("SOLREREL_SQL_PORT"), "1433")
    Public ReadOnly PuertoWeb As String = If(Environment.GetEnvironmentVariable("SOLREREL_WEB_PORT"), "8089")
    Public ReadOnly Servidor As String = "127.0.0.1," & PuertoSql
    Public Const BaseDatosPrincipal As String = "SolreRelPpal"
    Public Const Usuario As String = "sa"
    Public Const Clave As String = "SolreRel.2024"

    Private preparado As Boolean

    ''' <summary>Connection string of a database on the stand-in, as the program builds them.</summary>
    Public Function Conexion(ByVal baseDatos As String) As String
        Return "Data Source=" & Servidor & ";Initial Catalog=" & baseDatos & ";User ID =" & Usuario & ";Password=" & Clave
    End Function

    ''' <summary>Writes configuracion.ini for the main database and reads it back (CadenaConex etc.).</summary>
    Public Sub Configurar()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Directory.CreateDirectory(Path.Combine(Environment.CurrentDirectory, "C:", "SolreRel"))
        ModulePrincipal.CrearArchivoConfiguracionBD(Servidor, BaseDatosPrincipal, Usuario, Clave)
        ModulePrincipal.LeerArchivoConfiguracionBD()
    End Sub

    ''' <summary>Configurar, then (once per test run) the splash and its migration, then the seed's rows that
    ''' need SolreRel's own tables (stubs/start.sh --after-migration).</summary>
    Public Sub Preparar()
        Configurar()
        If preparado Then Return
        Application.Run(New SplashPreciosDs())
        Dim raiz = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        If File.Exists(Path.Combine(raiz, "stubs", "start.sh")) Then
            Dim p = Process.Start(New ProcessStartInfo("bash", "stubs/start.sh --after-migration") With {.WorkingDirectory = raiz, .UseShellExecute = False})
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("stubs/start.sh --after-migration failed")
        End If
        preparado = True
    End Sub

End Module

''' <summary>
''' Answers the windows the program opens modally on this thread while the test drives it: every
''' MessageBox is answered with Respuesta and its text kept in Mensajes; a window of a type given to
''' Al(Of T) is handed once to its action (set fields, PerformClick).
''' </summary>
Public Class Ventanas
    Implements IDisposable

    Public ReadOnly Mensajes As New List(Of String)
    Public Respuesta As DialogResult
    Private ReadOnly acciones As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly atendidas As New HashSet(Of Form)
    Private WithEvents reloj As New Timer With {.Interval = 100}

    Public Sub New(Optional ByVal respuesta As DialogResult = DialogResult.OK)
        Me.Respuesta = respuesta
        reloj.Start()
    End Sub

    Public Function Al(Of T As Form)(ByVal accion As Action(Of T)) As Ventanas
        acciones(GetType(T)) = Sub(f) accion(CType(f, T))
        Return Me
    End Function

    Private Sub reloj_Tick(sender As Object, e As EventArgs) Handles reloj.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse atendidas.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                atendidas.Add(f)
                Mensajes.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Respuesta
            ElseIf acciones.ContainsKey(f.GetType()) Then
                atendidas.Add(f)
                Dim accion = acciones(f.GetType())
                f.BeginInvoke(Sub() accion(f))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
    End Sub

End Class
