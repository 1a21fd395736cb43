' Stand-in for WMI's "winmgmts:" moniker (GetObject("winmgmts:...")), which ModulePrincipal.ObtenerMac
' uses to read the network adapters' MAC addresses. Mono has no COM/WMI, and its GetObject fails with
' "Cannot create ActiveX component". This GetObject stands in the SolreRel namespace, so the existing
' unqualified call reaches it before Microsoft.VisualBasic.Interaction.GetObject; other monikers and
' file paths go on to the runtime's GetObject. Win32_NetworkAdapterConfiguration is answered from
' System.Net.NetworkInformation.
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Public Module WmiGetObject

    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If PathName IsNot Nothing AndAlso PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then
            Return New SWbemServices()
        End If
        Return Interaction.GetObject(PathName, [Class])
    End Function

End Module

''' <summary>The services object the moniker gives: ExecQuery runs a WQL SELECT on the local machine.</summary>
Public Class SWbemServices

    Public Function ExecQuery(ByVal strQuery As String) As List(Of Object)
        Dim m = Regex.Match(strQuery, "^\s*select\s+.+?\s+from\s+(\w+)(?:\s+where\s+(\w+)\s*=\s*(\w+))?\s*$", RegexOptions.IgnoreCase)
        If Not m.Success OrElse Not m.Groups(1).Value.Equals("Win32_NetworkAdapterConfiguration", StringComparison.OrdinalIgnoreCase) Then
            Throw New COMException("Consulta no válida (WBEM_E_INVALID_QUERY): " & strQuery, &H80041017)
        End If
        Dim lista As New List(Of Object)
        For Each nic In NetworkInterface.GetAllNetworkInterfaces()
            If nic.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For
            Dim adaptador As New Win32_NetworkAdapterConfiguration(nic)
            If m.Groups(2).Success Then
                If Not m.Groups(2).Value.Equals("IPEnabled", StringComparison.OrdinalIgnoreCase) Then
                    Throw New COMException("Consulta no válida (WBEM_E_INVALID_QUERY): " & strQuery, &H80041017)
                End If
                If adaptador.IPEnabled <> m.Groups(3).Value.Equals("TRUE", StringComparison.OrdinalIgnoreCase) Then Continue For
            End If
            lista.Add(adaptador)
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
