' Stands in for Microsoft.Reporting.WinForms.LocalReport: a report processed in this process from an .rdlc
' file (ReportPath), its data sources and its parameters. SetParameters refuses a name the .rdlc does not
' declare, as the real one does. Render("Image") draws the parameters and the bound rows as plain pages.
Imports System.Drawing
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

    Public Sub SetParameters(parameter As ReportParameter)
        SetParameters({parameter})
    End Sub

    ''' <summary>Checks the definition again; the viewer shows the data on its RefreshReport.</summary>
    Public Sub Refresh()
        CargarDefinicion()
    End Sub

    ''' <summary>The rows bound to a data set name, as a table (Nothing when none is bound).</summary>
    Friend Function Tabla(nombre As String) As DataTable
        Dim ds = DataSources.FirstOrDefault(Function(d) d.Name = nombre)
        If ds Is Nothing Then Return Nothing
        If TypeOf ds.Value Is DataTable Then Return DirectCast(ds.Value, DataTable)
        If TypeOf ds.Value Is DataView Then Return DirectCast(ds.Value, DataView).ToTable()
        Return Nothing
    End Function

    ''' <summary>
    ''' "Image": one PNG per page (the stand-in draws no EMF; a warning says so), each page listing the
    ''' parameters and the rows of every declared data set, handed out through createStream.
    ''' </summary>
    Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
        If Not String.Equals(format, "Image", StringComparison.OrdinalIgnoreCase) Then
            Throw New NotSupportedException("The rendering extension '" & format & "' is not supported by this stand-in.")
        End If
        CargarDefinicion()
        Dim info = XElement.Parse(If(String.IsNullOrEmpty(deviceInfo), "<DeviceInfo/>", deviceInfo))
        Dim pulgadas = Function(nombre As String, defecto As Double)
                           Dim v = CStr(info.Element(nombre))
                           If String.IsNullOrEmpty(v) Then Return defecto
                           Return Double.Parse(v.Replace("in", ""), Globalization.CultureInfo.InvariantCulture)
                       End Function
        Dim ancho = CInt(pulgadas("PageWidth", 8.5) * 96), alto = CInt(pulgadas("PageHeight", 11) * 96)
        Dim lineas = LineasTexto()
        Dim fuente As New Font(FontFamily.GenericMonospace, 8)
        Dim porPagina = Math.Max(1, (alto - 40) \ 14)
        Dim pagina = 0
        Do
            Using bmp As New Bitmap(ancho, alto), g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Dim y = 20
                For Each l In lineas.Skip(pagina * porPagina).Take(porPagina)
                    g.DrawString(l, fuente, Brushes.Black, 20, y)
                    y += 14
                Next
                Dim s = createStream(IO.Path.GetFileNameWithoutExtension(_reportPath) & "_" & pagina, "png", Nothing, "image/png", False)
                bmp.Save(s, Imaging.ImageFormat.Png)
            End Using
            pagina += 1
        Loop While pagina * porPagina < lineas.Count
        warnings = {New Warning With {.Message = "EMF is not available in this stand-in: pages are PNG."}}
    End Sub

    ''' <summary>The parameters and rows as text lines, the plain form the stand-in prints.</summary>
    Friend Function LineasTexto() As List(Of String)
        Dim lineas As New List(Of String)
        For Each p In ParametrosDeclarados
            lineas.Add(p & ": " & If(Valores.ContainsKey(p), String.Join(", ", Valores(p)), ""))
        Next
        For Each nombre In DataSetsDeclarados
            Dim t = Tabla(nombre)
            If t Is Nothing Then Continue For
            lineas.Add("")
            lineas.Add(String.Join(" | ", t.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
            For Each r As DataRow In t.Rows
                lineas.Add(String.Join(" | ", r.ItemArray.Select(Function(v) Convert.ToString(v))))
            Next
        Next
        Return lineas
    End Function
End Class
