' Shows RDLC reports in a ReportViewer. When the form loads it runs the sql query on conex, using
' sqlParametros when that array is set, and wraps the rows as the data source "DataSet1". It then
' loads the .rdlc file named by nombrereporte and sends report parameters taken from the public
' var* fields that the matching Case branch picks. Load does all this work once, so callers set
' sql, conex, nombrereporte and the fields the chosen report reads before showing the form.
' Export, CreateStream and PrintPage form a separate path: they render a LocalReport to in-memory
' EMF pages and draw one page per printed sheet, sharing m_streams and m_currentPageIndex.
Imports System.Drawing.Printing
''' <summary>
''' The form takes its inputs through public fields, not constructor arguments, so one instance
''' serves one report. The values the fields hold at Load decide the query, the .rdlc file and the
''' parameter values. Changing them after Load has no effect on the report on screen, because
''' nothing in the class binds again.
''' </summary>
Public Class frmReporte

    ''' <summary>
    ''' Receives the warnings that LocalReport.Render hands back in Export; the on-screen binding
    ''' path never writes to it.
    ''' </summary>
    Public warnings() As Microsoft.Reporting.WinForms.Warning
    ''' <summary>
    ''' SQL text run once at Load and passed unchanged to the query helper. The caller must set it
    ''' before the form is shown.
    ''' </summary>
    Public sql As String = ""
    ''' <summary>The values of sql's @parameters; when set, sql runs with them (HacerQueryParam).</summary>
    Public sqlParametros As System.Data.SqlClient.SqlParameter() = Nothing
    ''' <summary>
    ''' Has two roles. It is the .rdlc file name, without extension, that CargarReporte looks up,
    ''' and it is the key the Select Case in BindReporteVentas matches to choose the report
    ''' parameters. A name must fit both for the report to get its data and parameters.
    ''' </summary>
    Public nombrereporte As String = ""
    ''' <summary>
    ''' Connection string passed unchanged to the query helper on Load.
    ''' </summary>
    Public conex As String = ""
    Public varNombreExportador As String = ""
    Public varNombreConsignatario As String = ""
    Public varFecha As DateTime
    Public varNumeroFactura As String = ""
    Public varDireccionExportador As String = ""
    Public varDireccionConsignatario As String = ""
    Public varPersonaContactoExp As String = ""
    Public varPersonaContactoCons As String = ""
    Public varTelefonoExp As String = ""
    Public varTelefonoCons As String = ""
    Public varNombrePais As String = ""
    Public varValorDolar As Double = 0
    Public varMontoTotal1 As Double = 0
    Public varMontoTotal2 As Double = 0
    Public varRazonExportacion As String = ""
    Public varNacionalidadExp As String = ""
    Public varCedulaCA As String = ""
    Public varPais As String = ""
    Public varSerie As String = ""
    Public varNombreOficina As String = ""
    Public varDireccionOficina As String = ""
    Public varSiglasServicio As String = ""
    Public varNombreCliente As String = ""
    Public varDireccionCliente As String = ""
    Public varAlicuota As String = ""
    Public varBaseImponible As String = ""
    Public varIva As String = ""
    Public varSubTotal As String = ""
    Public varTotalFactura As String = ""
    Public varTotalEnviosNAC As Double = 0
    Public varTrxEnviosNAC As Integer = 0
    Public varTotalEnviosCOD As Double = 0
    Public varTrxEnviosCOD As Integer = 0
    Public varTotalEnviosINT As Double = 0
    Public varTrxEnviosINT As Integer = 0
    Public varTotalMercaderia As Double = 0
    Public varTrxMercaderia As Integer = 0
    Public varTotalEfectivo As Double = 0
    Public varTotalDebito As Double = 0
    Public varTotalCredito As Double = 0
    Public varTotalCheque As Double = 0
    Public varTrxEfectivo As Integer = 0
    Public varTrxDebito As Integer = 0
    Public varTrxCredito As Integer = 0
    Public varTrxCheque As Integer = 0
    Public varTotalTurnoManana As Double = 0
    Public varTotalTurnoTarde As Double = 0
    Public varTrxTurnoManana As Integer = 0
    Public varTrxTurnoTarde As Integer = 0
    Public varNombreUsuario As String = ""
    Public varFechaEmision As DateTime
    Public varHoraEmision As DateTime
    Public varObservacion As String = ""
    ''' <summary>
    ''' Start of the reporting range, sent as the FechaInicial report parameter by most branches. It
    ''' is a String with no initializer, so it stays Nothing unless the caller sets it.
    ''' </summary>
    Public varfechainicial As String
    ''' <summary>
    ''' End of the range, sent as FechaFinal together with varfechainicial. The ReposicionInventario
    ''' branches send only the start date.
    ''' </summary>
    Public varfechafinal As String
    ''' <summary>
    ''' The three FormasPago strings and the three e-fields after them are read only by the
    ''' Informe_CierreSimplit branch. They are sent as FormasPago, FormasPagoBs, FormasPagoUsd,
    ''' eName, eMoneda and eMonto.
    ''' </summary>
    Public varFormasPago As String = ""
    Public varFormasPagoBs As String = ""
    Public varFormasPagoUsd As String = ""
    Public vareName As String = ""
    Public vareMoneda As String = ""
    Public vareMonto As String = ""
    ''' <summary>
    ''' Zero-based index of the next EMF page PrintPage draws. PrintPage adds one per page and
    ''' compares the result with m_streams.Count to decide whether more pages follow, so the index
    ''' must be 0 when a print job starts.
    ''' </summary>
    Private m_currentPageIndex As Integer
    ''' <summary>
    ''' Holds the page streams Export produces through CreateStream, one per rendered page, in the
    ''' order Render asks for them. PrintPage reads them by m_currentPageIndex, and Export replaces
    ''' the list each time it runs.
    ''' </summary>
    Private m_streams As IList(Of System.IO.Stream)
    Public varrecibo As Double = 0
    Public varidmensajero As Double = 0
    Public varmensajero As String = ""
    Public vartotal As String = ""
    Public varapagar As String = ""
    Public varRestante As String = ""
    Public varruta As Double = 0
    Public varpendientes As Double = 0
    Public varenvios As Double = 0
    Public varTenvios As Double = 0
    Public varTotalRetenciones As Double = 0
    Public varMedio As String = ""
    Public varTipoAviso As String = ""
    Public varTotalDias As String = ""
    Public varTotalRecargos As Double = 0
    Public varNumerodeOrden As String = ""
    Public varFranqueoPostal As Double = 0
    Public varDescuento As Double = 0
    Public varTotalPeso As Double = 0
    Public varTotalEnvio As Integer = 0
    Public varCasillero As String = ""
    Public varEnvio As String = ""
    Public varCant2Bs As String = ""
    Public varCant5Bs As String = ""
    Public varCant10Bs As String = ""
    Public varCant20Bs As String = ""
    Public varCant50Bs As String = ""
    Public varCant100Bs As String = ""
    Public varCant005Bs As String = ""
    Public varCant010Bs As String = ""
    Public varCant0125Bs As String = ""
    Public varCant025Bs As String = ""
    Public varCant050Bs As String = ""
    Public varCant1Bs As String = ""
    Public varTotal2Bs As String = ""
    Public varTotal5Bs As String = ""
    Public varTotal10Bs As String = ""
    Public varTotal20Bs As String = ""
    Public varTotal50Bs As String = ""
    Public varTotal100Bs As String = ""
    Public varTotal005Bs As String = ""
    Public varTotal010Bs As String = ""
    Public varTotal0125Bs As String = ""
    Public varTotal025Bs As String = ""
    Public varTotal050Bs As String = ""
    Public varTotal1Bs As String = ""
    Public varTotalSumaEfectivo As String = ""
    Public varTotalTarjetaDebito As String = ""
    Public varTotalTarjetaCredito As String = ""
    Public varTotalOtros As String = ""
    Public varTotalTarjetasyOtros As String = ""
    Public varTotalCuadre As String = ""
    Public varTotalAcumulado As String = ""
    Public varTotalDiferencia As String = ""
    Public varTipoDevolucion As String = ""
    Public varTotalTransferencia As Double = 0
    Public varTrxTransferencia As Integer = 0
    Public varTotalBotonPago As Double = 0
    Public varTrxBotonPago As Integer = 0
    Public varTrxMPOS As Integer = 0
    Public varTotalMPOS As Double = 0
    Public varRIF_Empresa As String = ""
    Public varTotalPiezas As Integer = 0
    ''' <summary>
    ''' Sent as the Servidor parameter, and only by the ReporteComision and Informe_Comision_Serv
    ''' branch.
    ''' </summary>
    Public varservidor As String = ""
    ''' <summary>
    ''' Sent as Vendedor by the product, movement and replenishment branches. Informe_Productos_Lote
    ''' fills its Vendedor parameter from varFiltroReporte instead.
    ''' </summary>
    Public varVendedor As String = ""
    ''' <summary>
    ''' This field and the next three are passed as text to BaseImponible, Impuesto, Total and
    ''' Descuento in the ReporteFacturasRenrinix, ReporteFacturasFormaPago and
    ''' ReporteFacturasPropina branches. The report gets them exactly as the caller formatted them.
    ''' </summary>
    Public varTotalBaseImponible As String = ""
    Public varTotalImpuesto As String = ""
    Public varTotalT As String = ""
    Public varTotalDescuento As String = ""
    ''' <summary>
    ''' Sent as the Empresa parameter by every branch except ReporteInventarioDetallado,
    ''' ReporteServicioDetallado and ReporteFacturas.
    ''' </summary>
    Public NombreEmpresa As String = ""
    ''' <summary>
    ''' Sent as the Order parameter by the product listing, DetalleMovimiento,
    ''' DetalleProductosQuincenal and ReposicionInventario branches.
    ''' </summary>
    Public OrderBy As String = ""
    ''' <summary>
    ''' Sent as Filtro by the payment, account-state, closing, cost and price-list branches.
    ''' Informe_Productos_Lote sends it as Vendedor.
    ''' </summary>
    Public varFiltroReporte As String = ""
    ''' <summary>
    ''' Together with varDev, varNev and varDne, it is sent under the names Fac, Dev, Nev and Dne by
    ''' the Informe_FacturasNotas branch and the three ReporteFacturas total branches.
    ''' </summary>
    Public varFac As String = ""
    Public varDev As String = ""
    Public varNev As String = ""
    Public varDne As String = ""
    ''' <summary>
    ''' Sent, together with varDescuentoGlobalUsd, only by Informe_Productos_Normal.
    ''' </summary>
    Public varDescuentoGlobal As String = ""
    Public varDescuentoGlobalUsd As String = ""
    ''' <summary>
    ''' Sent, together with varPropinaUsd, only by ReporteFacturasPropina, as Propina and
    ''' PropinaUsd.
    ''' </summary>
    Public varPropina As String = ""
    Public varPropinaUsd As String = ""
    ''' <summary>
    ''' Sent as the Reporte parameter only by Informe_ComprasPend and Informe_ComprasPendUsd.
    ''' </summary>
    Public varReporte As String = ""

    ''' <summary>
    ''' Sent as Moneda only by Informe_ListaPreciosUnica.
    ''' </summary>
    Public varMoneda As String = ""
    ''' <summary>
    ''' This field and varSiglasIsoRef become SiglasBase and SiglasRef in these branches: invoice
    ''' notes, invoiced products, payment methods, account state, closing, and
    ''' ReporteFacturasRenrinix/FormaPago. ReporteFacturasPropina does not send them.
    ''' </summary>
    Public varSiglasIsoBase As String = ""
    Public varSiglasIsoRef As String = ""

    ''' <summary>
    ''' Resolves nombre to a .rdlc path. It first tries the reportes folder under the process's
    ''' current directory, then a reportes folder two levels above it. For example, with nombre
    ''' "Informe_Ficha" and current directory D:\app\bin, it checks
    ''' D:\app\bin\reportes\Informe_Ficha.rdlc and then
    ''' D:\app\bin\..\..\reportes\Informe_Ficha.rdlc, which is D:\reportes\Informe_Ficha.rdlc. If
    ''' neither file exists it shows a message and returns an empty string. The lookup depends on
    ''' the working directory, not on the executable's folder.
    ''' </summary>
    Public Shared Function CargarReporte(ByVal nombre As String) As String
        Dim reportePath As String = Environment.CurrentDirectory & "\reportes\" & nombre & ".rdlc"
        If Not System.IO.File.Exists(reportePath) Then
            reportePath = Environment.CurrentDirectory & "\..\..\reportes\" & nombre & ".rdlc"
            If Not System.IO.File.Exists(reportePath) Then
                ' The message names only the fallback path, because reportePath was overwritten
                ' before the second check.
                MsgBox("El reporte no existe " & reportePath)
                Return ""
            End If
        End If
        Return reportePath
    End Function

    ''' <summary>
    ''' Builds the on-screen report in one pass. It fetches the rows, wraps them as "DataSet1",
    ''' points the viewer at the local .rdlc and clears old sources. Then, for the matching report
    ''' name, it sets parameters, attaches the source and renders. The parameters sql, NombreReporte
    ''' and conex shadow the public fields of the same names, and Load passes those fields in. A
    ''' name that is in no Case list leaves the viewer with its path set but no data source and no
    ''' refresh.
    ''' </summary>
    Private Sub BindReporteVentas(ByVal sql As String, ByVal NombreReporte As String, ByVal conex As String)
        ' The query runs before the Try, so an exception from BaseDatos.HacerQuery or
        ' HacerQueryParam is not caught below and leaves the Load handler. sqlParametros picks the
        ' helper: Nothing selects the plain query, and any array, even an empty one, selects the
        ' parameterized one.
        Dim Tabla = If(sqlParametros Is Nothing, BaseDatos.HacerQuery(sql, conex), HacerQueryParam(sql, conex, sqlParametros)).Copy
        ' The name "DataSet1" must match the dataset name declared inside every .rdlc opened here,
        ' because this single source is the only data each report receives.
        Dim reportDataSource1 As New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Tabla)
        ' Local mode makes the viewer process the .rdlc in this application from the attached
        ' data, with no report server.
        Me.ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
        ' When CargarReporte finds no file, the empty string it returns is assigned here, after
        ' its message has already been shown.
        Me.ReportViewer1.LocalReport.ReportPath = CargarReporte(NombreReporte)
        ' Clearing before a branch adds reportDataSource1 keeps the collection down to the one
        ' DataSet1 source, whatever it held before.
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        ' Exceptions from SetParameters, the data source and the refresh calls land in the Catch.
        ' The Catch shows a message box and leaves the form open.
        Try
            ' Every branch repeats the same sequence. It makes the viewer visible and enabled,
            ' builds ReportParameter values from public fields, calls SetParameters and adds the
            ' data source. It then refreshes the local report and the viewer and switches to
            ' PrintLayout. Branches differ only in which parameters they send. SetParameters
            ' matches parameters to the .rdlc by name, so each name used here must exist in that
            ' file.
            Select Case NombreReporte
                ' The detailed inventory report and the detailed service report that follows send
                ' no parameters, so their .rdlc files get only the DataSet1 rows.
                Case "ReporteInventarioDetallado"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Case "ReporteServicioDetallado"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Only the date range is sent, as FechaInicial and FechaFinal.
                Case "ReporteFacturas"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    ' A ReportParameter value is the string held in the field, and this class does
                    ' no date formatting, so the caller decides the text format of both dates.
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1}
                    ' Parameters are set before the data source is added, and both are in place
                    ' before the two refresh calls render the report.
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Both invoice-notes reports share this branch and differ only in the .rdlc file
                ' chosen earlier from the same name. Nine parameters are sent: dates, Empresa, the
                ' Fac/Dev/Nev/Dne strings and both currency acronyms.
                Case "Informe_FacturasNotas", "Informe_FacturasNotas_Usd"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Fac", varFac)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Dev", varDev)
                    Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("Nev", varNev)
                    Dim p6 As New Microsoft.Reporting.WinForms.ReportParameter("Dne", varDne)
                    Dim p7 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasBase", varSiglasIsoBase)
                    Dim p8 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasRef", varSiglasIsoRef)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4, p5, p6, p7, p8}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Informe_ComprasNotas and Informe_ComprasNotasUsd, further down, send the same
                ' three parameters (the dates and Empresa) from separate branches.
                Case "Informe_ComprasNotas"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Adds varReporte as the Reporte parameter to the dates and Empresa, for both
                ' purchase-pending reports.
                Case "Informe_ComprasPend", "Informe_ComprasPendUsd"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Reporte", varReporte)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Case "Informe_ComprasNotasUsd"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Three product reports share this five-parameter set: dates, Vendedor, Empresa
                ' and Order. Several branches below repeat the same set.
                Case "Informe_Productos", "DetalleProductosInstancia", "Informe_Productos_Dia"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The same set as the product branch above plus both currency acronyms, seven
                ' parameters in all.
                Case "Informe_Productos_Facturados"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasBase", varSiglasIsoBase)
                    Dim p6 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasRef", varSiglasIsoRef)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4, p5, p6}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Leaves Order out of the product set, sending only the dates, Vendedor and
                ' Empresa.
                Case "Informe_Prod_Sin_Mov"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Sends no dates. The Vendedor parameter here takes its value from
                ' varFiltroReporte, not varVendedor. The names p0 and p2 only label the locals;
                ' the array holds two parameters.
                Case "Informe_Productos_Lote"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varFiltroReporte)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The product set plus DescuentoGlobal and DescuentoGlobalUsd, both passed as
                ' strings from the caller.
                Case "Informe_Productos_Normal"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("DescuentoGlobal", varDescuentoGlobal)
                    Dim p6 As New Microsoft.Reporting.WinForms.ReportParameter("DescuentoGlobalUsd", varDescuentoGlobalUsd)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4, p5, p6}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The _Ant variant gets the plain five-parameter product set, without the discount
                ' values.
                Case "Informe_Productos_Normal_Ant"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The variant without utility also gets the plain five-parameter product set.
                Case "Informe_Productos_Normal_Sin_Utilidad"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The purchase versions of the product reports receive the same five parameters as
                ' the sales branch.
                Case "DetalleProductosInstanciaCompra", "Informe_Productos_Compra", "Informe_Productos_Dia_Compra"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The total product report receives the same five parameters again.
                Case "Informe_Productos_Total"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The payment-method and credit-transaction reports send dates, Empresa, Filtro
                ' and both currency acronyms.
                Case "Informe_FormasPago", "Informe_FormasPagoDet",
                     "Informe_TransaccionesCredito", "Informe_TransaccionesCreditoSeguros"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasBase", varSiglasIsoBase)
                    Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasRef", varSiglasIsoRef)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4, p5}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The account-state reports are not bounded by dates here; they send only Empresa,
                ' Filtro and the two acronyms.
                Case "Informe_EstadoCxC", "Informe_EstadoCxC_Seguros", "Informe_EstadoCxP"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasBase", varSiglasIsoBase)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasRef", varSiglasIsoRef)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The largest parameter set, twelve values. It covers dates, Empresa, Filtro, the
                ' three payment-method strings, the three e-fields and both acronyms.
                Case "Informe_CierreSimplit", "Informe_CierreSimplitSinIva"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("FormasPago", varFormasPago)
                    Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("FormasPagoBs", varFormasPagoBs)
                    Dim p6 As New Microsoft.Reporting.WinForms.ReportParameter("FormasPagoUsd", varFormasPagoUsd)
                    Dim p7 As New Microsoft.Reporting.WinForms.ReportParameter("eName", vareName)
                    Dim p8 As New Microsoft.Reporting.WinForms.ReportParameter("eMoneda", vareMoneda)
                    Dim p9 As New Microsoft.Reporting.WinForms.ReportParameter("eMonto", vareMonto)
                    Dim p10 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasBase", varSiglasIsoBase)
                    Dim p11 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasRef", varSiglasIsoRef)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' This sales-book branch and the fiscal one after it send the same dates and
                ' Empresa to different .rdlc files.
                Case "Informe_LibroVtaIva"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                Case "Informe_LibroVtaIvaFiscal"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The movement-detail reports reuse the product set: dates, Vendedor, Empresa and
                ' Order.
                Case "DetalleMovimiento", "DetalleMovimientoDet"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The fortnightly product detail also reuses the five-parameter product set.
                Case "DetalleProductosQuincenal"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p4}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Sends only the start date; there is no FechaFinal. The array order {p0, p4, p2,
                ' p3} differs from the local numbering, which does not matter because parameters
                ' are matched by name.
                Case "ReposicionInventario", "ReposicionInventarioAnual"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Order", OrderBy)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Vendedor", varVendedor)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p4, p2, p3}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The commission reports send dates, Servidor and Empresa, with Servidor taken
                ' from varservidor.
                Case "ReporteComision", "Informe_Comision_Serv"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Servidor", varservidor)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p4, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Thirteen parameters: dates, the four invoice totals, Empresa, Fac/Dev/Nev/Dne
                ' and both acronyms. The array lists p5 before p4, so Total comes before
                ' Descuento; since matching is by name, this order has no effect.
                Case "ReporteFacturasRenrinix", "ReporteFacturasFormaPago"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("BaseImponible", varTotalBaseImponible)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Impuesto", varTotalImpuesto)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Descuento", varTotalDescuento)
                    Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("Total", varTotalT)
                    Dim p6 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p7 As New Microsoft.Reporting.WinForms.ReportParameter("Fac", varFac)
                    Dim p8 As New Microsoft.Reporting.WinForms.ReportParameter("Dev", varDev)
                    Dim p9 As New Microsoft.Reporting.WinForms.ReportParameter("Nev", varNev)
                    Dim p10 As New Microsoft.Reporting.WinForms.ReportParameter("Dne", varDne)
                    Dim p11 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasBase", varSiglasIsoBase)
                    Dim p12 As New Microsoft.Reporting.WinForms.ReportParameter("SiglasRef", varSiglasIsoRef)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p5, p4, p6, p7, p8, p9, p10, p11, p12}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The same first eleven parameters as the branch above, with Propina and
                ' PropinaUsd in place of the currency acronyms.
                Case "ReporteFacturasPropina"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("BaseImponible", varTotalBaseImponible)
                    Dim p3 As New Microsoft.Reporting.WinForms.ReportParameter("Impuesto", varTotalImpuesto)
                    Dim p4 As New Microsoft.Reporting.WinForms.ReportParameter("Descuento", varTotalDescuento)
                    Dim p5 As New Microsoft.Reporting.WinForms.ReportParameter("Total", varTotalT)
                    Dim p6 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p7 As New Microsoft.Reporting.WinForms.ReportParameter("Fac", varFac)
                    Dim p8 As New Microsoft.Reporting.WinForms.ReportParameter("Dev", varDev)
                    Dim p9 As New Microsoft.Reporting.WinForms.ReportParameter("Nev", varNev)
                    Dim p10 As New Microsoft.Reporting.WinForms.ReportParameter("Dne", varDne)
                    Dim p11 As New Microsoft.Reporting.WinForms.ReportParameter("Propina", varPropina)
                    Dim p12 As New Microsoft.Reporting.WinForms.ReportParameter("PropinaUsd", varPropinaUsd)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2, p3, p5, p4, p6, p7, p8, p9, p10, p11, p12}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The IGTF report gets only the date range and Empresa.
                Case "ReporteIGTF"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The cost and price-list reports use a filter, not dates; each sends only Empresa
                ' and Filtro.
                Case "Informe_CostoExistencia",
                     "Informe_CostoExistencia_CodBarra",
                     "Informe_ListaPrecios",
                     "Informe_ListaPrecios_E",
                     "Informe_ListaPrecios_C",
                     "Informe_ListaPrecios_CE"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Adds Moneda to the Empresa and Filtro pair.
                Case "Informe_ListaPreciosUnica"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Moneda", varMoneda)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The Tb price-list family and its variants send the same Empresa and Filtro pair
                ' as the cost branch above.
                Case "Informe_ListaPreciosTb",
                     "Informe_ListaPreciosTb_E",
                     "Informe_ListaPreciosTb_C",
                     "Informe_ListaPreciosTb_CE"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The Tu price-list family sends the same Empresa and Filtro pair.
                Case "Informe_ListaPreciosTu",
                     "Informe_ListaPreciosTu_E",
                     "Informe_ListaPreciosTu_C",
                     "Informe_ListaPreciosTu_CE"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Thirty-six names, nine families with four variants each, all bound with just
                ' Empresa and Filtro. Only the .rdlc file differs between them.
                Case "Informe_ListaPrecios1a",
                     "Informe_ListaPrecios1a_E",
                     "Informe_ListaPrecios1a_C",
                     "Informe_ListaPrecios1a_CE",
                     "Informe_ListaPrecios1b",
                     "Informe_ListaPrecios1b_E",
                     "Informe_ListaPrecios1b_C",
                     "Informe_ListaPrecios1b_CE",
                     "Informe_ListaPrecios1d",
                     "Informe_ListaPrecios1d_E",
                     "Informe_ListaPrecios1d_C",
                     "Informe_ListaPrecios1d_CE",
                     "Informe_ListaPrecios2a",
                     "Informe_ListaPrecios2a_E",
                     "Informe_ListaPrecios2a_C",
                     "Informe_ListaPrecios2a_CE",
                     "Informe_ListaPrecios2b",
                     "Informe_ListaPrecios2b_E",
                     "Informe_ListaPrecios2b_C",
                     "Informe_ListaPrecios2b_CE",
                     "Informe_ListaPrecios2d",
                     "Informe_ListaPrecios2d_E",
                     "Informe_ListaPrecios2d_C",
                     "Informe_ListaPrecios2d_CE",
                     "Informe_ListaPrecios3a",
                     "Informe_ListaPrecios3a_E",
                     "Informe_ListaPrecios3a_C",
                     "Informe_ListaPrecios3a_CE",
                     "Informe_ListaPrecios3b",
                     "Informe_ListaPrecios3b_E",
                     "Informe_ListaPrecios3b_C",
                     "Informe_ListaPrecios3b_CE",
                     "Informe_ListaPrecios3d",
                     "Informe_ListaPrecios3d_E",
                     "Informe_ListaPrecios3d_C",
                     "Informe_ListaPrecios3d_CE"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("Filtro", varFiltroReporte)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The seller commission reports send dates and Empresa; they do not read
                ' varVendedor.
                Case "Informe_Comision_Vend",
                     "Informe_Comision_Vend_Fac_Nev",
                     "Informe_Comision_Vend_Fac_Nev_Resumen"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' Informe_Ficha sends Empresa alone.
                Case "Informe_Ficha"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ' The audit report sends Empresa and the date range. Its array order differs from
                ' the other branches, which matching by name makes irrelevant.
                Case "Informe_Auditoria"
                    ReportViewer1.Visible = True
                    ReportViewer1.Enabled = True
                    Dim p0 As New Microsoft.Reporting.WinForms.ReportParameter("Empresa", NombreEmpresa)
                    Dim p1 As New Microsoft.Reporting.WinForms.ReportParameter("FechaInicial", varfechainicial)
                    Dim p2 As New Microsoft.Reporting.WinForms.ReportParameter("FechaFinal", varfechafinal)
                    Dim ReporteParametros() As Microsoft.Reporting.WinForms.ReportParameter = {p0, p1, p2}
                    Me.ReportViewer1.LocalReport.SetParameters(ReporteParametros)
                    Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource1)
                    Me.ReportViewer1.LocalReport.Refresh()
                    Me.ReportViewer1.RefreshReport()
                    Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            End Select
        Catch ex As Exception
            ' Shows the exception message in a critical message box. Nothing is rethrown, and the
            ' form stays open with whatever the viewer already holds.
            MsgBox("Error Procesando reporte: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' All binding happens here, once, when the form first loads, using the public fields as they
    ''' stand at that moment.
    ''' </summary>
    Private Sub frmReportes_Load(sender As Object, e As EventArgs) Handles Me.Load
        BindReporteVentas(sql, nombrereporte, conex)
    End Sub

    Private Sub ReportViewer1_Print(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportViewer1.Print
        ' Closes the form when the viewer raises its Print event.
        Me.Close()
    End Sub

    Private Sub ReportViewer1_PrintingBegin(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportViewer1.PrintingBegin
        ' Closes the form as soon as the viewer reports that printing has begun.
        Me.Close()
    End Sub
#Region " Funciones para imprmir el informe sin letaras difusas "

    ''' <summary>
    ''' Renders report to EMF page images in memory for PrintPage. deviceInfo asks for an 8.5 by 11
    ''' inch page with no left or right margin and equal top and bottom margins. Render calls
    ''' CreateStream for each page, so afterwards m_streams holds one MemoryStream per page, and any
    ''' render warnings end up in the warnings field.
    ''' </summary>
    Private Sub Export(ByVal report As Microsoft.Reporting.WinForms.LocalReport)
        Dim deviceInfo As String =
          "<DeviceInfo>" & "<OutputFormat>EMF</OutputFormat>" & "<PageWidth>8.5in</PageWidth>" & "<PageHeight>11in</PageHeight>" & "<MarginTop>0.3937in</MarginTop>" & "<MarginLeft>0in</MarginLeft>" & "<MarginRight>0in</MarginRight>" & "<MarginBottom>0.3937in</MarginBottom>" & "</DeviceInfo>"
        m_streams = New List(Of System.IO.Stream)()
        ' Render writes each page into the stream that CreateStream returns. An exception thrown
        ' here propagates to whoever called Export.
        report.Render("Image", deviceInfo, New Microsoft.Reporting.WinForms.CreateStreamCallback(AddressOf CreateStream), warnings)
        ' Rewinds every stream, because writing leaves each one positioned at its end and the
        ' Metafile built in PrintPage reads from the current position.
        For Each stream As System.IO.Stream In m_streams
            stream.Position = 0
        Next
    End Sub

    ''' <summary>
    ''' Callback for Render. Each call creates a fresh MemoryStream, appends it to m_streams and
    ''' returns it for the renderer to write into. The name, extension, encoding, MIME type and seek
    ''' flag are not used.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As System.IO.Stream
        Dim stream As System.IO.Stream = New System.IO.MemoryStream()
        ' Appending before returning keeps the list in the order Render asks for streams, which is
        ' the order PrintPage prints them.
        m_streams.Add(stream)
        Return stream
    End Function

    ''' <summary>
    ''' PrintPage handler that draws one EMF page per call. It loads the stream at
    ''' m_currentPageIndex as a Metafile, then shifts the target rectangle left and up by the
    ''' printer's hard margins so the image lines up with the physical sheet. It paints the
    ''' rectangle white, draws the page and advances the index. Example: with 3 streams, the first
    ''' call draws page 0 and sets HasMorePages to 1 &lt; 3, which is True; the third call draws
    ''' page 2 and sets 3 &lt; 3, which is False, ending the job.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' This control improves print quality.
        Dim pageImage As New System.Drawing.Imaging.Metafile(m_streams(Me.m_currentPageIndex))
        ' Example: PageBounds.Left 0 with HardMarginX 16.6 gives CInt 17 and a left edge of -17.
        ' Drawing therefore starts 17 hundredths of an inch left of the printable origin, while
        ' the width and height stay at the full page size.
        Dim adj As New System.Drawing.Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX),
                                                ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY),
                                                ev.PageBounds.Width,
                                                ev.PageBounds.Height)
        ' Filling with white first gives each page an opaque background under the metafile image.
        ev.Graphics.FillRectangle(System.Drawing.Brushes.White, adj)
        ev.Graphics.DrawImage(pageImage, adj)
        ' A new Metafile is built from the stream on every call, so each one is disposed once its
        ' page is drawn.
        pageImage.Dispose()
        m_currentPageIndex += 1
        ' More pages follow only while the advanced index still points inside m_streams.
        ev.HasMorePages = (Me.m_currentPageIndex < m_streams.Count)
    End Sub


#End Region

End Class
