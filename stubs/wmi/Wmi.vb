' Stand-in for WMI's "winmgmts:" moniker (GetObject("winmgmts:...")), which ModulePrincipal.ObtenerMac
' uses to read the network adapters' MAC addresses. Mono has no COM/WMI, and its GetObject fails with
' "Cannot create ActiveX component". This GetObject stands in the SolreRel namespace, so the existing
' unqualified call reaches it before Microsoft.VisualBasic.Interaction.GetObject; it answers only that
' moniker. Win32_NetworkAdapterConfiguration is answered from System.Net.NetworkInformation.
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Public Module WmiGetObject

    Public Function GetObject(ByVal PathName As String) As Object
        Return New SWbemServices()
    End Function

End Module

''' <summary>The services object the moniker gives: ExecQuery answers ObtenerMac's WQL SELECT on the local machine.</summary>
Public Class SWbemServices

    Public Function ExecQuery(ByVal strQuery As String) As List(Of Object)
        If Not Regex.IsMatch(strQuery, "^\s*select\s+.+?\s+from\s+Win32_NetworkAdapterConfiguration\s+where\s+IPEnabled\s*=\s*TRUE\s*$", RegexOptions.IgnoreCase) Then
            Throw New COMException("Consulta no válida (WBEM_E_INVALID_QUERY): " & strQuery, &H80041017)
        End If
        Dim lista As New List(Of Object)
        For Each nic In NetworkInterface.GetAllNetworkInterfaces()
            If nic.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For
            Dim adaptador As New Win32_NetworkAdapterConfiguration(nic)
            If adaptador.IPEnabled Then lista.Add(adaptador)
        Next
        Return lista
    End Function

End Class

''' <summary>One row of Win32_NetworkAdapterConfiguration: MACAddress as WMI writes it (AA:BB:CC:DD:EE:FF).</summary>
Public Class Win32_NetworkAdapterConfiguration

    Public ReadOnly Property MACAddress As String
    Public ReadOnly Property IPEnabled As Boolean

    Friend Sub New(ByVal nic As NetworkInterface)
        Dim bytes = nic.GetPhysicalAddress().GetAddressBytes()
        If bytes.Length > 0 Then MACAddress = String.Join(":", bytes.Select(Function(b) b.ToString("X2")))
        IPEnabled = nic.OperationalStatus = OperationalStatus.Up AndAlso nic.GetIPProperties().UnicastAddresses.Count > 0
    End Sub

End Class
