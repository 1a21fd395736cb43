' Stands in for Microsoft.Reporting.WinForms.LocalReport: a report processed in this process from an .rdlc
' file (ReportPath), its data sources and its parameters. SetParameters refuses a name the .rdlc does not
' declare, as the real one does. Render draws no pages: it refuses.
Imports System.Xml.Linq

Public Class LocalReport
    Private _reportPath As String = ""
    Private _declarados As List(Of String)
    Private _dataSets As List(Of String)

    Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)

    ''' <summary>Values given through SetParameters, by parameter name.</summary>
    Friend ReadOnly Valores As New Dictionary(Of String, String())(StringComparer.Ordinal)

    Public Property ReportPath As String
        Get
            Return _reportPath
        End Get
        Set(value As String)
            _reportPath = If(value, "")
            _declarados = Nothing
            _dataSets = Nothing
            Valores.Clear()
        End Set
    End Property

    ''' <summary>Reads the parameter and data set names the .rdlc declares (once per ReportPath).</summary>
    Private Sub CargarDefinicion()
        If _declarados IsNot Nothing Then Return
        If _reportPath = "" Then
            Throw New InvalidOperationException("The report definition for report '' has not been specified.")
        End If
        Dim doc = XDocument.Load(_reportPath)
        _declarados = (From e In doc.Descendants() Where e.Name.LocalName = "ReportParameter"
                       Select CStr(e.Attribute("Name"))).ToList()
        _dataSets = (From e In doc.Descendants() Where e.Name.LocalName = "DataSet"
                     Select CStr(e.Attribute("Name"))).ToList()
    End Sub

    Friend ReadOnly Property ParametrosDeclarados As List(Of String)
        Get
            CargarDefinicion()
            Return _declarados
        End Get
    End Property

    Friend ReadOnly Property DataSetsDeclarados As List(Of String)
        Get
            CargarDefinicion()
            Return _dataSets
        End Get
    End Property

    Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
        CargarDefinicion()
        For Each p In parameters
            If Not _declarados.Contains(p.Name) Then
                Throw New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report.")
            End If
        Next
        For Each p In parameters
            Valores(p.Name) = p.Values.Cast(Of String)().ToArray()
        Next
    End Sub

    ''' <summary>Checks the definition again; the viewer shows the data on its RefreshReport.</summary>
    Public Sub Refresh()
        CargarDefinicion()
    End Sub

    ''' <summary>The rows bound to a data set name, as a table (Nothing when none is bound).</summary>
    Friend Function Tabla(nombre As String) As DataTable
        Dim ds = DataSources.FirstOrDefault(Function(d) d.Name = nombre)
        Return If(ds Is Nothing, Nothing, TryCast(ds.Value, DataTable))
    End Function

    ''' <summary>Pages are not drawn by this stand-in (frmReporte's Export, the only caller, is never called).</summary>
    Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
        Throw New NotSupportedException("Rendering is not available in this stand-in.")
    End Sub
End Class
