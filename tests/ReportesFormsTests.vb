Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' One test per report form: each opens as its menu handler does, picks SUCURSAL UNO (seq 1) and January
''' 2025, and checks the seeded documents (stubs/sqlserver/sql/31_seed_sucursal1.sql) in the table frmReporte binds.
''' </summary>
Public Class ReportesFormsTests

    ''' <summary>
    ''' The whole of January 2025. Reporte sets these on the date pickers before the ajuste callback
    ''' runs, so a test that passes its own dates (ProductoSinMov) replaces them.
    ''' </summary>
    Private Shared ReadOnly Desde As New Date(2025, 1, 1), Hasta As New Date(2025, 1, 31)

    ''' <summary>
    ''' Opens a T (New, then ShowDialog), picks the branch seq (0 leaves the combo as it loads) and the dates,
    ''' runs ajuste, clicks Procesar, then Cerrar. Returns the table frmReporte bound (Nothing when none
    ''' opened); the messages shown go to mensajes, the parameters the report shows to parametros.
    ''' </summary>
    Private Shared Function Reporte(Of T As Form)(Optional ByVal seq As Integer = 1, Optional ByVal ajuste As Action(Of T) = Nothing,
                                                  Optional ByVal mensajes As List(Of String) = Nothing, Optional ByRef parametros As String = Nothing) As DataTable
        ' Both stay Nothing unless the frmReporte handler below runs. That is how a Procesar that
        ' opens no report window reaches the caller as a Nothing table.
        Dim tabla As DataTable = Nothing, vistos As String = Nothing
        ' The first lambda drives the filter form once it is open. The handler registered through
        ' v.Al runs on the frmReporte that Procesar opens. The value m is the sequence of message
        ' texts that is copied into mensajes at the end.
        Dim m = Entorno.Abrir(Of T)(
            Sub(f)
                ' Find with searchAllChildren True looks through nested containers, and
                ' FirstOrDefault yields Nothing for an absent name. The date pickers may therefore
                ' be missing, but cmbEmpresa, cmdProcesar and cmdCerrar must exist or the casts
                ' below end in a NullReferenceException.
                Dim c = Function(n As String) f.Controls.Find(n, True).FirstOrDefault()
                ' With seq 0 the combo keeps the value it loaded with. SinSucursalPideEmpresa
                ' relies on that to get the branch warning and no report.
                If seq > 0 Then CType(c("cmbEmpresa"), ComboBox).SelectedValue = seq
                ' Forms without a date range have no such pickers and run with only the branch
                ' chosen.
                If c("dtpFechaInicial") IsNot Nothing Then CType(c("dtpFechaInicial"), DateTimePicker).Value = Desde
                If c("dtpFechaFinal") IsNot Nothing Then CType(c("dtpFechaFinal"), DateTimePicker).Value = Hasta
                ' It runs after the defaults, so it can override the dates or set form-specific
                ' options such as chkNev in Facturas.
                ajuste?.Invoke(f)
                ' Procesar is the click that opens the report window. Cerrar is clicked only after
                ' that window has been read and closed.
                CType(c("cmdProcesar"), Button).PerformClick()
                CType(c("cmdCerrar"), Button).PerformClick()
            End Sub, DialogResult.OK, Sub(v) v.Al(Of frmReporte)(
                Sub(r)
                    ' The first data source's Value is cast to DataTable. With no data source the
                    ' ?. gives Nothing, and the table comes back as Nothing.
                    tabla = CType(r.ReportViewer1.LocalReport.DataSources.FirstOrDefault()?.Value, DataTable)
                    ' Indexing (0) requires a control named Parametros inside the viewer. Its text
                    ' is the parameter line that TransaccionesCredito inspects.
                    vistos = r.ReportViewer1.Controls.Find("Parametros", True)(0).Text
                    ' Closing the report window here lets control return to the filter form so
                    ' that cmdCerrar can be clicked.
                    r.Close()
                End Sub))
        ' When mensajes is Nothing the messages are dropped; tests that do not check messages omit
        ' it.
        mensajes?.AddRange(m)
        ' parametros is ByRef, so this assignment writes the text back into the caller's variable
        ' even though the parameter is optional.
        parametros = vistos
        Return tabla
    End Function

    Private Shared Function Suma(ByVal t As DataTable, ByVal columna As String) As Decimal
        ' An empty filter string makes Compute sum over every row. If no row has a value, Compute
        ' returns DBNull and CDec throws, so each column summed here must have at least one value.
        Return CDec(t.Compute("SUM(" & columna & ")", ""))
    End Function

    <Fact>
    Public Sub SinSucursalPideEmpresa()
        Dim mensajes As New List(Of String)
        ' No branch is selected, so Procesar refuses, no frmReporte opens and Reporte returns
        ' Nothing. The warning must be the only message.
        Assert.Null(Reporte(Of frmReporteIGTF)(0, Nothing, mensajes))
        Assert.Equal({"Debe seleccionar una empresa. Verifique."}, mensajes)
    End Sub

    <Fact>
    Public Sub Facturas()
        ' chkNev is cleared before Procesar, since ajuste runs after the branch and dates are set.
        Dim t = Reporte(Of frmReporteFacturas)(1, Sub(f) f.chkNev.Checked = False)
        ' Assert.Equal on sequences compares element by element, so the report's row order is part
        ' of what is checked.
        Assert.Equal({"FACF0000001", "FACF0000002", "DEVD0000001"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("NumeroD"))))
        ' MtoTotal summed over exactly those three rows.
        Assert.Equal(974.4D, Suma(t, "MtoTotal"))
    End Sub

    <Fact>
    Public Sub ProductosFac()
        Dim t = Reporte(Of frmReporteProductosFac)()
        ' Four rows, yet Cantidad sums to 3, so rows and units do not match one to one in this
        ' report.
        Assert.Equal(4, t.Rows.Count)
        Assert.Equal(3D, Suma(t, "Cantidad"))
        Assert.Equal(840D, Suma(t, "SubTotal"))
    End Sub

    <Fact>
    Public Sub ProductosFacturados()
        Dim t = Reporte(Of frmReporteProductosFacturados)()
        Assert.Equal(5, t.Rows.Count)
        Assert.Equal(5D, Suma(t, "Cantidad"))
        ' Single fails unless exactly one row has Sku P003.
        Dim jamon = t.Select("Sku = 'P003'").Single()
        Assert.Equal("CHARCUTERIA", jamon("Familia"))
        Assert.Equal(15D, CDec(jamon("PrecioSkuREF")))
    End Sub

    <Fact>
    Public Sub FormasPago()
        Dim t = Reporte(Of frmReporteFormasPago)()
        Assert.Equal(3, t.Rows.Count)
        ' Each payment description must appear in exactly one row; Single throws on zero or
        ' several matches.
        Assert.Equal(458.4D, CDec(t.Select("Descrip = 'EFECTIVO'").Single()("TotalBs")))
        Assert.Equal(696D, CDec(t.Select("Descrip = 'VENTAS A CREDITO'").Single()("TotalUsd")))
    End Sub

    <Fact>
    Public Sub LibroVentaIva()
        Dim t = Reporte(Of frmReporteLibroVentaIva)()
        Assert.Equal(2, t.Rows.Count)
        ' Each document number must match one row; ImpuestoC and ImpuestoNC are read from
        ' different documents.
        Assert.Equal(38.4D, CDec(t.Select("Numero = 'F0000001'").Single()("ImpuestoC")))
        Assert.Equal(96D, CDec(t.Select("Numero = 'F0000002'").Single()("ImpuestoNC")))
    End Sub

    <Fact>
    Public Sub IGTF()
        Dim t = Reporte(Of frmReporteIGTF)()
        ' January must produce exactly one IGTF row.
        Dim igtf = t.Rows.Cast(Of DataRow).Single()
        Assert.Equal("F0000001", igtf("NumeroD"))
        Assert.Equal(10.15D, CDec(igtf("MontoBs")))
        Assert.Equal(338.4D, CDec(igtf("BaseImponibleBs")))
    End Sub

    <Fact>
    Public Sub FichasAbiertas()
        Dim t = Reporte(Of frmReporteFichasAbiertas)()
        ' Exactly one open document is expected.
        Dim ficha = t.Rows.Cast(Of DataRow).Single()
        Assert.Equal("E0000001", ficha("NumeroD"))
        Assert.Equal(139.2D, CDec(ficha("TotalBs")))
        ' The two totals differ by a factor of 40: 3.48 × 40 = 139.2.
        Assert.Equal(3.48D, CDec(ficha("TotalUsd")))
    End Sub

    <Fact>
    Public Sub ReposicionInventario()
        ' Sold since 01/01/2025: P001 2, P002 2 (1 - 1 + 2), P003 1; missing up to Maximo: 10, 50, 5.
        Dim t = Reporte(Of frmReporteReposicionInventario)()
        ' Compared in row order, so the rows must come as P001, P002, P003 to line up with the
        ' comment's figures.
        Assert.Equal({2D, 2D, 1D}, t.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("DSM"))))
        Assert.Equal({10D, 50D, 5D}, t.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("Faltante"))))
        ' CostoPedido summed across the three product rows.
        Assert.Equal(4800D, Suma(t, "CostoPedido"))
    End Sub

    <Fact>
    Public Sub ReposicionInventarioAnual()
        Dim t = Reporte(Of frmReporteReposicionInventarioAnual)()
        Assert.Equal(3, t.Rows.Count)
        Dim jamon = t.Select("CodProd = 'P003'").Single()
        Assert.Equal("CHARCUTERIA", jamon("Categoria"))
        Assert.Equal(15D, CDec(jamon("stockMax")))
        ' Compared as Decimal 0.17, so the report must already hold the value rounded to two
        ' places.
        Assert.Equal(0.17D, CDec(t.Select("CodProd = 'P001'").Single()("stockIdeal")))
    End Sub

    <Fact>
    Public Sub ComisionVendedor()
        Dim t = Reporte(Of frmReporteComisionVendedor)()
        Assert.Equal(3, t.Rows.Count)
        ' Commission 18 on a net of 840. That is the same 840 that ProductosFac reports as
        ' SubTotal.
        Assert.Equal(18D, Suma(t, "Comision"))
        Assert.Equal(840D, Suma(t, "MontoNeto"))
    End Sub

    <Fact>
    Public Sub ComisionServidor()
        ' The seed has no service done by a server, so this test puts one in Sucursal2 (factor 38.50) and takes it out again:
        ' 1 x S001 at 80 by M01, commission 10 % of the line.
        Entorno.Preparar()
        ' One batch deletes the invoice lines before the invoice header, then the service and the
        ' server. It runs before the inserts, so rows left by an interrupted run cannot collide
        ' with them, and again in Finally.
        Dim borrar = "DELETE FROM SAITEMFAC WHERE NumeroD='FS000001' DELETE FROM SAFACT WHERE NumeroD='FS000001' DELETE FROM SASERV WHERE CodServ='S001' DELETE FROM SAMECA WHERE CodMeca='M01'"
        Entorno.Ejecutar("Sucursal2", borrar)
        Try
            ' The server and service rows are inserted first, then the header, then the line that
            ' refers to FS000001, S001 and M01.
            Entorno.Ejecutar("Sucursal2", "INSERT INTO SAMECA (CodMeca, Descrip) VALUES ('M01', 'SERVIDOR UNO') " &
                "INSERT INTO SASERV (CodServ, Descrip, Activo, Costo, Comision, EsPorComi) VALUES ('S001', 'ENTREGA A DOMICILIO', 1, 40, 10, 1) " &
                "INSERT INTO SAFACT (TipoFac, NumeroD, CodClie, Descrip, Signo, Factor, FechaE, Monto, MtoTotal) VALUES ('A', 'FS000001', 'C001', 'COMERCIAL UNO C.A.', 1, 38.5, '2025-01-25 10:00:00', 80, 80) " &
                "INSERT INTO SAITEMFAC (TipoFac, NumeroD, NroLinea, CodItem, CodMeca, Descrip1, Cantidad, Precio, TotalItem, Costo, EsServ, FechaE) " &
                "VALUES ('A', 'FS000001', 1, 'S001', 'M01', 'ENTREGA A DOMICILIO', 1, 80, 80, 40, 1, '2025-01-25 10:00:00')")
            ' seq 2 picks the branch these rows were just inserted into. Single requires the
            ' inserted service line to be the only row.
            Dim linea = Reporte(Of frmReporteComisionServidor)(2).Rows.Cast(Of DataRow).Single()
            Assert.Equal("SERVIDOR UNO", linea("Descrip"))
            ' 10 % of the line total of 80 gives 8 in bolívars.
            Assert.Equal(8D, CDec(linea("ComisionBs")))
            ' 8 divided by the invoice factor of 38.5 is about 0.2078, which rounds to 0.21.
            Assert.Equal(0.21D, CDec(linea("ComisionUsd")))
        Finally
            ' Runs whether or not the assertions pass, so Sucursal2 is left without the inserted
            ' rows.
            Entorno.Ejecutar("Sucursal2", borrar)
        End Try
    End Sub

    <Fact>
    Public Sub TransaccionesContado()
        Dim t = Reporte(Of frmReporteTransaccionesContado)()
        ' Two documents, in this order.
        Assert.Equal({"F0000001", "N0000001"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("NumeroD"))))
        ' Matches the EFECTIVO TotalBs of 458.4 in FormasPago.
        Assert.Equal(458.4D, Suma(t, "TotalBs"))
    End Sub

    <Fact>
    Public Sub TransaccionesCredito()
        ' Opened first in a session, it still shows the currency codes of the branch (type 01, BOLIVAR - DOLAR).
        ModulePrincipal.SiglasIsoBase = ""
        ' Both shared fields are cleared because earlier tests in the same process may have filled
        ' them. The report must then find the codes on its own.
        ModulePrincipal.SiglasIsoRef = ""
        Dim parametros As String = Nothing
        ' Branch 1, no ajuste and no message list; only the ByRef parametros is wanted back.
        Dim t = Reporte(Of frmReporteTransaccionesCredito)(1, Nothing, Nothing, parametros)
        Assert.Equal("F0000002", t.Rows.Cast(Of DataRow).Single()("NumeroD"))
        Assert.Equal(17.4D, CDec(t.Rows(0)("CreditoUsd")))
        Assert.Contains("SiglasBase: VES   SiglasRef: USD", parametros)
    End Sub

    <Fact>
    Public Sub CuentasXCobrar()
        Dim t = Reporte(Of frmReporteCuentasXCobrar)()
        ' Single requires exactly one customer row; Rows(0) below is that same row.
        Assert.Equal("MARIA PEREZ", t.Rows.Cast(Of DataRow).Single()("Cliente"))
        Assert.Equal(696D, CDec(t.Rows(0)("Saldo")))
    End Sub

    <Fact>
    Public Sub Productos()
        Dim t = Reporte(Of frmReporteProductos)()
        ' Checked element by element, so the product rows must come in this order.
        Assert.Equal({"ARROZ 1KG", "HARINA 1KG", "JAMON 1KG"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Descrip"))))
        ' Existen summed across the three products.
        Assert.Equal(160D, Suma(t, "Existen"))
    End Sub

    <Fact>
    Public Sub ListadePrecios()
        Dim t = Reporte(Of frmReporteListadePrecios)()
        Assert.Equal(3, t.Rows.Count)
        ' Pvpdolar1 for P003 is 15, the same 15 that ProductosFacturados shows as PrecioSkuREF.
        Assert.Equal(15D, CDec(t.Select("CodProd = 'P003'").Single()("Pvpdolar1")))
    End Sub

    <Fact>
    Public Sub MovUnidades()
        Dim t = Reporte(Of frmReporteMovUnidades)()
        Assert.Equal(6, t.Rows.Count)
        Assert.Equal(10D, Suma(t, "Entrada"))
        ' Salida sums to −5, so the report holds outgoing units as negative numbers.
        Assert.Equal(-5D, Suma(t, "Salida"))
    End Sub

    <Fact>
    Public Sub CostoExistencias()
        Dim t = Reporte(Of frmReporteCostoExistencias)()
        Assert.Equal(3, t.Rows.Count)
        Assert.Equal(12000D, Suma(t, "CostoExistencias"))
        ' 12000 / 300 = 40, the same factor as in FichasAbiertas.
        Assert.Equal(300D, Suma(t, "CostoExistenciasUsd"))
    End Sub

    <Fact>
    Public Sub ReposicionQuincenal()
        Dim t = Reporte(Of frmReporteReposicionQuincenal)()
        Assert.Equal(3, t.Rows.Count)
        ' Each Select must match exactly one CodItem row.
        Assert.Equal(2D, CDec(t.Select("CodItem = 'P002'").Single()("Cantidad")))
        Assert.Equal(2D, CDec(t.Select("CodItem = 'P001'").Single()("UtilidadUsd")))
    End Sub

    <Fact>
    Public Sub ProductosLote()
        Dim t = Reporte(Of frmReporteProductosLote)()
        ' Exactly one lot row is expected.
        Dim lote = t.Rows.Cast(Of DataRow).Single()
        Assert.Equal("L0001", lote("NroLote"))
        Assert.Equal("CHARCUTERIA", lote("Instancia"))
    End Sub

    <Fact>
    Public Sub ProductoSinMov()
        ' On 20/01/2025 only P003 was sold.
        Dim t = Reporte(Of frmReporteProductoSinMov)(1, Sub(f)
                                                             ' Both ends on the same day narrow the range to
                                                             ' 20/01/2025, replacing the January defaults set
                                                             ' before ajuste ran.
                                                             f.dtpFechaInicial.Value = New Date(2025, 1, 20)
                                                             f.dtpFechaFinal.Value = New Date(2025, 1, 20)
                                                         End Sub)
        ' With P003 sold that day, only P001 and P002 remain, in this order.
        Assert.Equal({"P001", "P002"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("CodProd"))))
    End Sub

    <Fact>
    Public Sub Compras()
        Dim t = Reporte(Of frmReporteCompras)()
        Assert.Equal("C0000001", t.Rows.Cast(Of DataRow).Single()("NumeroD"))
        ' The same 928 that CuentasXPagar shows as the supplier's balance.
        Assert.Equal(928D, CDec(t.Rows(0)("Total")))
    End Sub

    <Fact>
    Public Sub CompraPen()
        Dim t = Reporte(Of frmReporteCompraPen)()
        Assert.Equal("OC000001", t.Rows.Cast(Of DataRow).Single()("NumeroD"))
        ' Exactly one pending purchase order, with a total of 200.
        Assert.Equal(200D, CDec(t.Rows(0)("Total")))
    End Sub

    <Fact>
    Public Sub ProductosComprados()
        Dim t = Reporte(Of frmReporteProductosComprados)()
        Dim arroz = t.Rows.Cast(Of DataRow).Single()
        Assert.Equal(10D, CDec(arroz("Cantidad")))
        ' 10 units for 20 USD, that is 2 per unit.
        Assert.Equal(20D, CDec(arroz("TotalUsd")))
    End Sub

    <Fact>
    Public Sub CuentasXPagar()
        Dim t = Reporte(Of frmReporteCuentasXPagar)()
        Assert.Equal("DISTRIBUIDORA UNO C.A.", t.Rows.Cast(Of DataRow).Single()("Proveedor"))
        Assert.Equal(928D, CDec(t.Rows(0)("Saldo")))
    End Sub

    <Fact>
    Public Sub CierreSimplitPOS()
        Dim t = Reporte(Of frmCierreSimplitPOS)()
        ' Four rows totalling five units.
        Assert.Equal(4, t.Rows.Count)
        Assert.Equal(5D, Suma(t, "Cantidad"))
    End Sub

End Class
