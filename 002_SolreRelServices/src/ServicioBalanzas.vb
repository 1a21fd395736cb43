Imports System.ServiceProcess

''' <summary>
''' The Windows service "SolreRelServices" that ProjectInstaller registers.
''' </summary>
Public Class ServicioBalanzas
    Inherits ServiceBase

    Public Sub New()
        ServiceName = "SolreRelServices"
    End Sub

    Public Shared Sub Main()
        ServiceBase.Run(New ServicioBalanzas())
    End Sub

End Class
