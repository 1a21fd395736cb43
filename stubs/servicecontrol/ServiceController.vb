' Stand-in for System.ServiceProcess.ServiceController (the Windows service manager), which
' frmConfigurarConexion's cmdPlay and cmdStop use to start and stop the scale service
' "SolreRelServices" (program 002). Mono has no Windows service manager: Start runs 002 under
' mono-service, Stop sends kill to the pid that mono-service writes in its lock file, and Status is
' Running while that process lives.
' Join: this class stands in 001's root namespace SolreRel, and VB finds a type of the code's own
' namespace before one of an imported namespace, so the form's unqualified ServiceController (its
' files keep Imports System.ServiceProcess) reaches it, while ServiceControllerStatus and
' TimeoutException stay the real System.ServiceProcess types. No line of the form changes and 001
' keeps its reference to the real assembly.
' Where: the service's exe is SOLREREL_SERVICE_EXE, else <name>.exe beside this program; it runs in
' this program's current directory (as on Windows both see C:\SolreRel) with lock file <name>.lock.
Imports System.IO
Imports System.ServiceProcess

Public Class ServiceController

    Private ReadOnly nombre As String

    Public Sub New(ByVal name As String)
        nombre = name
    End Sub

    Private ReadOnly Property Bloqueo As String
        Get
            Return Path.Combine(Environment.CurrentDirectory, nombre & ".lock")
        End Get
    End Property

    ''' <summary>The pid in the lock file while that process lives, else 0.</summary>
    Private Function Pid() As Integer
        Dim n As Integer
        If Not File.Exists(Bloqueo) OrElse Not Integer.TryParse(File.ReadAllText(Bloqueo).Trim(), n) Then Return 0
        Try
            Using p As Process = Process.GetProcessById(n)
                Return If(p.HasExited, 0, n)
            End Using
        Catch ex As ArgumentException
            Return 0
        End Try
    End Function

    Public ReadOnly Property Status As ServiceControllerStatus
        Get
            Return If(Pid() > 0, ServiceControllerStatus.Running, ServiceControllerStatus.Stopped)
        End Get
    End Property

    Public Sub Start()
        If Pid() > 0 Then Throw New InvalidOperationException("El servicio " & nombre & " ya está iniciado.")
        Dim exe As String = If(Environment.GetEnvironmentVariable("SOLREREL_SERVICE_EXE"), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, nombre & ".exe"))
        If Not File.Exists(exe) Then Throw New InvalidOperationException("No se encuentra el servicio " & exe)
        ' A lock left by a process that died would keep its old pid's digits under a shorter new one.
        File.Delete(Bloqueo)
        Dim psi As New ProcessStartInfo("mono-service", "-l:" & Bloqueo & " -d:" & Environment.CurrentDirectory & " -n:" & nombre & " " & exe) With {.UseShellExecute = False}
        Using p As Process = Process.Start(psi)
            p.WaitForExit()
        End Using
        ' mono-service goes to the background at once. As StartService does, return only once the
        ' service's process is up (its pid is in the lock file), at most 30 seconds.
        Dim limite As Date = Now.AddSeconds(30)
        While Pid() = 0
            If Now > limite Then Throw New InvalidOperationException("El servicio " & nombre & " no respondió al inicio.")
            Threading.Thread.Sleep(100)
        End While
    End Sub

    Public Sub [Stop]()
        Dim n As Integer = Pid()
        If n = 0 Then Throw New InvalidOperationException("El servicio " & nombre & " no está iniciado.")
        Using p As Process = Process.Start(New ProcessStartInfo("kill", n.ToString()) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
    End Sub

    ''' <summary>Waits for the state, at most a minute (the real one waits for ever).</summary>
    Public Sub WaitForStatus(ByVal desiredStatus As ServiceControllerStatus)
        Dim limite As Date = Now.AddMinutes(1)
        While Status <> desiredStatus
            If Now > limite Then Throw New System.ServiceProcess.TimeoutException("El servicio " & nombre & " no llegó a " & desiredStatus.ToString())
            Threading.Thread.Sleep(250)
        End While
    End Sub

    ''' <summary>Status is read afresh on each call, so there is nothing to refresh.</summary>
    Public Sub Refresh()
    End Sub

    Public Sub Close()
    End Sub

End Class
