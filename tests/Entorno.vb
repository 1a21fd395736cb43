Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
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

    ''' <summary>Runs sql on database bd with its values given as name/value pairs ("@x", x, ...); returns the rows read.</summary>
    Public Function Consultar(ByVal bd As String, ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(Conexion(bd)), da As New SqlDataAdapter(sql, cn)
            For i = 0 To valores.Length - 1 Step 2
                da.SelectCommand.Parameters.AddWithValue(CStr(valores(i)), If(valores(i + 1), DBNull.Value))
            Next
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>The first column of the first row Consultar reads.</summary>
    Public Function Valor(ByVal bd As String, ByVal sql As String, ByVal ParamArray valores() As Object) As Object
        Return Consultar(bd, sql, valores).Rows(0)(0)
    End Function

    ''' <summary>Consultar for a statement that reads nothing (INSERT, UPDATE, DELETE).</summary>
    Public Sub Ejecutar(ByVal bd As String, ByVal sql As String, ByVal ParamArray valores() As Object)
        Consultar(bd, sql, valores)
    End Sub

    ''' <summary>The web stand-in's data folder (stubs/web/README.md).</summary>
    Public Function DatosWeb() As String
        Return If(Environment.GetEnvironmentVariable("SOLREREL_WEB_DATA"),
                  Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "web", "data")))
    End Function

    ''' <summary>
    ''' Opens a T as its menu handler does (entrada; by default New T and ShowDialog) while v answers the
    ''' windows; pasos run on it once it is up, then it closes; an exception in pasos fails the test here.
    ''' Returns how many T opened.
    ''' </summary>
    Public Function Abrir(Of T As Form)(ByVal v As Ventanas, ByVal pasos As Action(Of T), Optional ByVal entrada As Action = Nothing) As Integer
        Preparar()
        Dim abiertas As Integer = 0, fallo As Exception = Nothing
        v.Al(Of T)(Sub(f)
                       abiertas += 1
                       Try
                           pasos(f)
                       Catch ex As Exception
                           fallo = ex
                       Finally
                           If Not f.IsDisposed Then f.Close()
                       End Try
                   End Sub)
        If entrada IsNot Nothing Then
            entrada()
        Else
            Dim frm As T = Activator.CreateInstance(Of T)()
            frm.ShowDialog()
        End If
        If fallo IsNot Nothing Then ExceptionDispatchInfo.Capture(fallo).Throw()
        Return abiertas
    End Function

    ''' <summary>
    ''' Abrir with windows of its own: messages answered respuesta, frmLoginPermiso by Entrar, other windows
    ''' as ventanas sets; T must open. Returns the messages shown.
    ''' </summary>
    Public Function Abrir(Of T As Form)(ByVal pasos As Action(Of T), Optional ByVal respuesta As DialogResult = DialogResult.Yes,
                                        Optional ByVal ventanas As Action(Of Ventanas) = Nothing, Optional ByVal entrada As Action = Nothing) As List(Of String)
        Using v As New Ventanas(respuesta)
            v.Al(Of frmLoginPermiso)(Sub(l) Entrar(l))
            ventanas?.Invoke(v)
            Assert.NotEqual(0, Abrir(v, pasos, entrada))
            Return v.Mensajes
        End Using
    End Function

    ''' <summary>Opens T as the menu handlers behind the login do: frmLoginPermiso, then New T only when it answers OK.</summary>
    Public Sub TrasLogin(Of T As {Form, New})()
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()
        If frmLogin.DialogResult = DialogResult.OK Then
            Dim frm As New T
            frm.ShowDialog()
        End If
    End Sub

    ''' <summary>Answers frmLoginPermiso as user 001 with clave; Cancelar when it refuses.</summary>
    Public Sub Entrar(ByVal l As frmLoginPermiso, Optional ByVal clave As String = "1234")
        l.txtUsuario.Text = "001"
        l.txtClave.Text = clave
        l.btnAceptar.PerformClick()
        If l.DialogResult <> DialogResult.OK Then l.btnCancelar.PerformClick()
    End Sub

    ''' <summary>Picks a value in a combo as the user does (the item, or the value of a bound list), then SelectionChangeCommitted.</summary>
    Public Sub Elegir(ByVal combo As ComboBox, ByVal valor As Object)
        If combo.DataSource Is Nothing Then combo.SelectedItem = valor Else combo.SelectedValue = valor
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(combo, {EventArgs.Empty})
    End Sub

    ''' <summary>A click on a control with no PerformClick (the PictureBox buttons).</summary>
    Public Sub Clic(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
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
