Imports System.IO
Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' frmActualizarPrecios behind the licence wall, on branch SUCURSAL UNO (seq 1, Sucursal1: factor 40,
''' IVA 16 %, P001 taxed at $3.00/2.75/2.50, P002 exempt at $1.50/1.40/1.30, P003 taxed at $15/14/13).
''' </summary>
Public Class PreciosTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts by saving the Sucursal1
    ''' values and ends by restoring them in Dispose.
    ''' </summary>
    Private ReadOnly datos As New DatosSucursal1

    Public Sub Dispose() Implements IDisposable.Dispose
        datos.Dispose()
    End Sub

    ''' <summary>Branch 1's options (sucursales columns): these defaults, each replaced by a column, value pair given.</summary>
    Private Shared Sub Opciones(ParamArray cambios() As Object)
        ' Preparar runs first, then every listed option is written, so each call resets all of
        ' them and not only the ones passed in.
        Entorno.Preparar()
        Dim valores As New Dictionary(Of String, Object) From {
            {"coniva", 0}, {"redondeo", 2}, {"precio1", 1}, {"precio2", 1}, {"precio3", 1}, {"preciou1", 0}, {"preciou2", 0}, {"preciou3", 0},
            {"costo", 0}, {"ActSP", 1}, {"ActPresupuesto", 0}, {"ActSAACXC", 0}, {"ActSAACXP", 0}, {"notificar_factor", 0},
            {"telegram_token", Nothing}, {"telegram_chat_id_adm", Nothing}, {"CodTipoBd", "01"}}
        ' cambios holds column, value pairs, so its length must be even: Opciones("coniva", 1)
        ' writes coniva = 1 and the defaults for the rest; an odd count makes cambios(i + 1) out
        ' of range.
        For i = 0 To cambios.Length - 1 Step 2
            valores(CStr(cambios(i))) = cambios(i + 1)
        Next
        ' Builds one UPDATE with a parameter per key, such as coniva=@coniva, and a flat argument
        ' array "@coniva", 0, ... taken from the dictionary in the same key order.
        Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "UPDATE sucursales SET " & String.Join(", ", valores.Keys.Select(Function(c) c & "=@" & c)) & " WHERE seq=1",
                         valores.SelectMany(Function(kv) New Object() {"@" & kv.Key, kv.Value}).ToArray())
    End Sub

    ''' <summary>Lists branch 1's products, types the factor and clicks Actualizar.</summary>
    Private Shared Function Actualizar(factor As String, Optional antes As Action(Of frmActualizarPrecios) = Nothing) As List(Of String)
        ' antes runs after the factor is typed and before Actualizar is clicked, so a test can
        ' change the form's check boxes first.
        Return Entorno.Abrir(Of frmActualizarPrecios)(Sub(f)
                                                          Entorno.Elegir(f.cmbEmpresa, 1)
                                                          Entorno.Elegir(f.cmbTipo, 1)
                                                          f.btnConsultar.PerformClick()
                                                          f.txtFactor.Text = factor
                                                          If antes IsNot Nothing Then antes(f)
                                                          f.btnActualizar.PerformClick()
                                                      End Sub)
    End Function

    ''' <summary>
    ''' n, 1 to 3, is pasted into the column name; the product code goes in as a parameter.
    ''' </summary>
    Private Shared Function Pvp(cod As String, n As Integer) As Double
        Return Entorno.Valor("Sucursal1", "SELECT Pvpdolar" & n & " FROM SAPROD_10 WHERE CodProd=@cod", "@cod", cod)
    End Function

    Private Shared Function Precio(cod As String, n As Integer) As Double
        Return Entorno.Valor("Sucursal1", "SELECT Precio" & n & " FROM SAPROD WHERE CodProd=@cod", "@cod", cod)
    End Function

    <Fact>
    Public Sub ListaLosProductosActivosDeLaSucursal()
        Opciones()
        Dim codigos As New List(Of String)
        Entorno.Abrir(Of frmActualizarPrecios)(Sub(f)
                                                   Entorno.Elegir(f.cmbEmpresa, 1)
                                                   Entorno.Elegir(f.cmbTipo, 1)
                                                   f.btnConsultar.PerformClick()
                                                   codigos.AddRange(f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
                                               End Sub)
        ' Exactly the three seeded products, in this order.
        Assert.Equal({"P001", "P002", "P003"}, codigos)
    End Sub

    <Fact>
    Public Sub ActualizaLosPreciosEnBolivaresPorElFactor()
        Opciones()
        ' Dollar prices 1 to 3 of P001 before the update; they are the base the new factor
        ' multiplies.
        Dim dolares = {1, 2, 3}.Select(Function(n) Pvp("P001", n)).ToArray()
        Dim mensajes = Actualizar("45")
        Assert.Contains("Se actualizarón: (3) de (3) Registros.", mensajes)
        For n = 1 To 3
            ' Price n in Bolívares is the dollar price times the factor, rounded to 2 places:
            ' $3.00 × 45 = 135.00 for price 1.
            Assert.Equal(Math.Round(dolares(n - 1) * 45, 2), Precio("P001", n))
        Next
        ' PrecioI1 is expected to hold the dollar price 1, not the Bolívares one.
        Assert.Equal(dolares(0), CDbl(Entorno.Valor("Sucursal1", "SELECT PrecioI1 FROM SAPROD WHERE CodProd='P001'")))
        ' The new factor must also reach a product's Dolar, SACONF's Factor and card T01's Monto.
        Assert.Equal(45.0, CDbl(Entorno.Valor("Sucursal1", "SELECT Dolar FROM SAPROD_10 WHERE CodProd='P003'")))
        Assert.Equal(45.0, CDbl(Entorno.Valor("Sucursal1", "SELECT Factor FROM SACONF")))
        Assert.Equal(45.0, CDbl(Entorno.Valor("Sucursal1", "SELECT Monto FROM SATARJ WHERE CodTarj='T01'")))
    End Sub

    <Fact>
    Public Sub ConPreciosConIvaLosGravadosSeGuardanSinImpuestoYElPrecioSinMarcarQueda()
        Opciones("coniva", 1)
        Dim p2Antes = Precio("P001", 2)
        Dim gravado = Pvp("P001", 1), exento = Pvp("P002", 1)
        ' Price 2 is unchecked after the factor is typed, so P001's price 2 must keep its old
        ' value.
        Actualizar("50", Sub(f) f.chkPrecio2.Checked = False)
        ' Taxed P001: $3.00 × 50 = 150.00, divided by 1.16 gives 129.31; exempt P002: $1.50 × 50 =
        ' 75.00 with no division.
        Assert.Equal(Math.Round(gravado * 50 / 1.16, 2), Precio("P001", 1))
        Assert.Equal(Math.Round(exento * 50, 2), Precio("P002", 1))
        Assert.Equal(p2Antes, Precio("P001", 2))
    End Sub

    <Fact>
    Public Sub FactorCeroRecibeElAvisoDelFormulario()
        Opciones()
        ' Factor is read before and compared after: a rejected rate must not reach SACONF.
        Dim factor = Entorno.Valor("Sucursal1", "SELECT Factor FROM SACONF")
        Assert.Contains("El valor de la Tasa debe ser Mayor a Cero (0). Verifique", Actualizar("0"))
        Assert.Equal(factor, Entorno.Valor("Sucursal1", "SELECT Factor FROM SACONF"))
    End Sub

    <Fact>
    Public Sub ConTokenDeTelegramElCambioDeTasaLlegaAlChat()
        ' Notification on, with a test token and admin chat 555.
        Opciones("notificar_factor", 1, "telegram_token", "TOKEN-PRUEBA", "telegram_chat_id_adm", "555")
        ' Points the Telegram API setting at the local test web server on Entorno.PuertoWeb.
        SolreRel.My.MySettings.Default("UrlApiTelegram") = "http://127.0.0.1:" & Entorno.PuertoWeb & "/"
        Dim registro = Path.Combine(Entorno.DatosWeb(), "telegram.jsonl")
        ' Line count of telegram.jsonl before the run, 0 when the file does not exist yet, so only
        ' lines written by this update are checked.
        Dim antes = If(File.Exists(registro), File.ReadAllLines(registro).Length, 0)
        Actualizar("46")
        Dim nuevas = File.ReadAllLines(registro).Skip(antes).Where(Function(l) l.Contains("""TOKEN-PRUEBA""")).ToList()
        ' Exactly one new line with the token must be addressed to chat 555, and it must show the
        ' new rate as Bs. 46.00.
        Dim alAdmin = Assert.Single(nuevas, Function(l) l.Contains("""chat_id"": ""555"""))
        Assert.Contains("Bs. 46.00", alAdmin)
        ' Clears the token and the notification flag right away, before Dispose restores the whole
        ' row.
        Opciones()
    End Sub

    <Fact>
    Public Sub ElBotonBcvGuardaLaTasaDelServicioEnSolreRelTasas()
        Opciones()
        Dim tasas = Path.Combine(Entorno.DatosWeb(), "tasas.json")
        ' The rates file is written into the web data folder before UrlTasaBcv points at the local
        ' port, and deleted right after the form closes.
        File.WriteAllText(tasas, "{""USD"": 41.25, ""EUR"": 44.8}")
        SolreRel.My.MySettings.Default("UrlTasaBcv") = "http://127.0.0.1:" & Entorno.PuertoWeb & "/getTasaBCVWs"
        Dim factor As String = ""
        Dim mensajes = Entorno.Abrir(Of frmActualizarPrecios)(Sub(f)
                                                                  Entorno.Elegir(f.cmbEmpresa, 1)
                                                                  Entorno.Elegir(f.cmbTipo, 1)
                                                                  f.btnConsultar.PerformClick()
                                                                  f.cmdBcv.PerformClick()
                                                                  factor = f.txtFactor.Text
                                                              End Sub, DialogResult.No)
        File.Delete(tasas)
        ' Only one message is expected, and it must start with the confirmation text.
        Assert.StartsWith("Tasa actualizada con valores del BCV.", Assert.Single(mensajes))
        ' The expected text is built with FormatNumber, the current culture's two-decimal form of
        ' 41.25.
        Assert.Equal(FormatNumber(41.25, 2), factor)
        ' Exactly one SolreRelTasas row dated today must carry both rates; rows added here are
        ' deleted by DatosSucursal1 through its saved highest Id.
        Dim hoy = Entorno.Consultar("Sucursal1", "SELECT Usd,Eur FROM SolreRelTasas WHERE CAST(Fecha as Date) = CAST(GETDATE() As Date)")
        Assert.Equal(41.25, CDbl(Assert.Single(hoy.Rows.Cast(Of DataRow))("Usd")))
        Assert.Equal(44.8, CDbl(hoy.Rows(0)("Eur")))
    End Sub

    <Fact>
    Public Sub ElBotonBcvGuardaUnaTasaDeMilOMas()
        Opciones()
        Dim tasas = Path.Combine(Entorno.DatosWeb(), "tasas.json")
        ' Rates above 1000 check that a value with a thousands digit is stored whole: 1234.5 and
        ' 1300.25 must come back exactly.
        File.WriteAllText(tasas, "{""USD"": 1234.5, ""EUR"": 1300.25}")
        SolreRel.My.MySettings.Default("UrlTasaBcv") = "http://127.0.0.1:" & Entorno.PuertoWeb & "/getTasaBCVWs"
        Dim mensajes = Entorno.Abrir(Of frmActualizarPrecios)(Sub(f)
                                                                  Entorno.Elegir(f.cmbEmpresa, 1)
                                                                  Entorno.Elegir(f.cmbTipo, 1)
                                                                  f.btnConsultar.PerformClick()
                                                                  f.cmdBcv.PerformClick()
                                                              End Sub, DialogResult.No)
        File.Delete(tasas)
        Assert.StartsWith("Tasa actualizada con valores del BCV.", Assert.Single(mensajes))
        Dim hoy = Entorno.Consultar("Sucursal1", "SELECT Usd,Eur FROM SolreRelTasas WHERE CAST(Fecha as Date) = CAST(GETDATE() As Date)")
        Assert.Equal(1234.5, CDbl(Assert.Single(hoy.Rows.Cast(Of DataRow))("Usd")))
        Assert.Equal(1300.25, CDbl(hoy.Rows(0)("Eur")))
    End Sub

    <Fact>
    Public Sub ElHistorialMuestraLasTasasDeLaSucursal()
        Opciones()
        ' A dated row is added so the grid has a known last line; DatosSucursal1 deletes it
        ' afterwards because its Id is above the saved maximum.
        Entorno.Ejecutar("Sucursal1", "INSERT INTO SolreRelTasas (Usd,Eur,Fecha) VALUES (39.5,42.1,'2024-12-31 09:00:00')")
        Dim filas As New List(Of String)
        Entorno.Abrir(Of frmHistorialFactor)(Sub(f)
                                                 Entorno.Elegir(f.cmbEmpresa, 1)
                                                 filas.AddRange(f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value) & " " & CStr(r.Cells(1).Value)))
                                             End Sub)
        Assert.Equal(CInt(Entorno.Valor("Sucursal1", "SELECT COUNT(1) FROM SolreRelTasas")), filas.Count)
        ' The inserted row must show its date as day/month/year hour:minute followed by the USD
        ' rate with four decimals in the current culture.
        Assert.Equal("31/12/2024 09:00 " & FormatNumber(39.5, 4), filas.Last())
    End Sub

    <Fact>
    Public Sub DiferenciasListaLosProductosConOtraTasa()
        Opciones()
        ' Every product's Dolar becomes 44 first, then P002 alone is set back to 40, so it is the
        ' only product whose rate differs from the 44 typed.
        Actualizar("44")
        Entorno.Ejecutar("Sucursal1", "UPDATE SAPROD_10 SET Dolar=40 WHERE CodProd='P002'")
        Dim lista As New List(Of String)
        Entorno.Abrir(Of frmActualizarPrecios)(Sub(f)
                                                   Entorno.Elegir(f.cmbEmpresa, 1)
                                                   f.txtFactor.Text = "44"
                                                   f.btnDiferencia.PerformClick()
                                               End Sub, ventanas:=Sub(v) v.Al(Of frmProductosSinActualizar)(Sub(p)
                                                                                                                ' Column 1 of the listing holds the product code;
                                                                                                                ' the window is closed once it is read.
                                                                                                                lista.AddRange(p.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)))
                                                                                                                p.Close()
                                                                                                            End Sub))
        Assert.Equal({"P002"}, lista)
    End Sub

    <Fact>
    Public Sub ConLotesElLoteTomaLosPreciosNuevosYNoLosUnitariosSinMarcar()
        Opciones()
        ' P003's lot prices before the run, kept for the Finally block since SALOTE is not among
        ' the tables DatosSucursal1 restores.
        Dim lote = Entorno.Consultar("Sucursal1", "SELECT Precio1,Precio2,Precio3,PrecioU1 FROM SALOTE WHERE CodProd='P003'").Rows(0)
        ' A nonzero dollar unit price 1 gives the lot something that would change if unit prices
        ' were applied; preciou1 stays 0 from Opciones.
        Entorno.Ejecutar("Sucursal1", "UPDATE SAPROD_10 SET PvpdolarU1=5 WHERE CodProd='P003'")
        Try
            Actualizar("45", Sub(f) f.chkLotes.Checked = True)
            Dim despues = Entorno.Consultar("Sucursal1", "SELECT Precio1,PrecioU1 FROM SALOTE WHERE CodProd='P003'").Rows(0)
            Assert.Equal(Precio("P003", 1), CDbl(despues("Precio1")))
            Assert.Equal(CDbl(lote("PrecioU1")), CDbl(despues("PrecioU1")))
        Finally
            ' PvpdolarU1 is not among DatosSucursal1's SAPROD_10 columns, so it and the lot prices
            ' are put back here.
            Entorno.Ejecutar("Sucursal1", "UPDATE SAPROD_10 SET PvpdolarU1=0 WHERE CodProd='P003'")
            Entorno.Ejecutar("Sucursal1", "UPDATE SALOTE SET Precio1=@Precio1, Precio2=@Precio2, Precio3=@Precio3, PrecioU1=@PrecioU1 WHERE CodProd='P003'",
                             "@Precio1", lote("Precio1"), "@Precio2", lote("Precio2"), "@Precio3", lote("Precio3"), "@PrecioU1", lote("PrecioU1"))
        End Try
    End Sub

    <Fact>
    Public Sub ConCuentasPorCobrarLaEsperaLasPasaALaNuevaTasa()
        Opciones("ActSAACXC", 1)
        Dim antes = Entorno.Consultar("Sucursal1", "SELECT Saldo,Factor FROM SAACXC WHERE NumeroD='F0000002'").Rows(0)
        Try
            Actualizar("50")
            Dim despues = Entorno.Consultar("Sucursal1", "SELECT Saldo,Factor FROM SAACXC WHERE NumeroD='F0000002'").Rows(0)
            ' The balance goes back to dollars at its old Factor and out at the new one: 696.00 /
            ' 40 × 50 = 870.00.
            Assert.Equal(Math.Round(CDbl(antes("Saldo")) / CDbl(antes("Factor")) * 50, 2), CDbl(despues("Saldo")))
            Assert.Equal(50.0, CDbl(despues("Factor")))
        Finally
            ' SAACXC is not saved by DatosSucursal1, so the balance and Factor are restored here
            ' and the option switched back off.
            Entorno.Ejecutar("Sucursal1", "UPDATE SAACXC SET Saldo=@Saldo, Factor=@Factor WHERE NumeroD='F0000002'", "@Saldo", antes("Saldo"), "@Factor", antes("Factor"))
            Opciones()
        End Try
    End Sub

    ''' <summary>The migration's SP_Ds_UpdateSaprodSaserv leaves a lot's price 1 and unit price 3 alone when their flags are off (P003's lot L0001: 600.00 and 0).</summary>
    <Fact>
    Public Sub ElProcedimientoDePreciosNoTocaLosPreciosDelLoteSinMarcar()
        Entorno.Preparar()
        ' BEGIN TRAN, the call, the SELECT and ROLLBACK run as one batch, so the lot is read after
        ' the procedure and its changes are discarded; only @isLote is on, and @PrecioU3 is 5 with
        ' @isPrecioU3 off.
        Dim lote = Entorno.Consultar("Sucursal1", "BEGIN TRAN EXEC SP_Ds_UpdateSaprodSaserv @CodItem='P003',@isSaprod=1,@isSaserv=0,@isCosto=0,@CostoAct=0,@isPrecio1=0,@Precio1=0,@PrecioI1=0,@isPrecio2=0,@Precio2=0,@PrecioI2=0,@isPrecio3=0,@Precio3=0,@PrecioI3=0," &
                                       "@isPrecioU1=0,@PrecioU1=0,@isPrecioU2=0,@PrecioU2=0,@isPrecioU3=0,@PrecioU3=5,@isPrecioI1=0,@isPrecioI2=0,@isPrecioI3=0,@isPrecioOferta=0,@PrecioOferta=0,@isLote=1,@FactorX=40,@Usuario='001' " &
                                       "SELECT Precio1, PrecioU3 FROM SALOTE WHERE CodProd='P003' ROLLBACK").Rows(0)
        Assert.Equal({600D, 0D}, {CDec(lote(0)), CDec(lote(1))})
    End Sub

End Class

''' <summary>
''' What the price and inventory tests change in Sucursal1 (and the rate log of the main database),
''' saved when a test starts and put back when it ends, so other tests see the seed.
''' </summary>
Friend Class DatosSucursal1
    Implements IDisposable

    ''' <summary>
    ''' Each entry is table, key column, comma-separated columns to save and, optionally, the
    ''' database; without the fourth item BaseDe uses Sucursal1.
    ''' </summary>
    Private Shared ReadOnly Tablas As String()() = {
        New String() {"SAPROD", "CodProd", "CostAct,CostAnt,CostPro,Precio1,Precio2,Precio3,PrecioI1,PrecioI2,PrecioI3,Existen"},
        New String() {"SAPROD_10", "CodProd", "Dolar,Fecha,CodUsua,Costodolar,Pvpdolar1,Pvpdolar2,Pvpdolar3"},
        New String() {"SACONF", "CodSucu", "Factor,FactorM,UsaFactorM,EsMoneda,SimbFac"},
        New String() {"SATARJ", "CodTarj", "Monto"},
        New String() {"sucursales", "seq", "coniva,redondeo,precio1,precio2,precio3,preciou1,preciou2,preciou3,costo,ActSP,ActPresupuesto,ActSAACXC,ActSAACXP,notificar_factor,telegram_token,telegram_chat_id_adm,CodTipoBd", Entorno.BaseDatosPrincipal}}
    Private ReadOnly guardado As New List(Of Tuple(Of String(), DataTable))
    ''' <summary>
    ''' Highest Ids at the start; rows above them are deleted at Dispose.
    ''' </summary>
    Private ReadOnly ultimaTasa, ultimoHistorial As Integer

    Public Sub New()
        Entorno.Preparar()
        For Each t In Tablas
            ' The key is selected first so that fila(0) is the key when the row is written back.
            guardado.Add(Tuple.Create(t, Entorno.Consultar(BaseDe(t), "SELECT " & t(1) & "," & t(2) & " FROM " & t(0))))
        Next
        ' IsNull gives 0 on an empty table, so then every row added during the test is deleted.
        ultimaTasa = Entorno.Valor("Sucursal1", "SELECT IsNull(MAX(Id),0) FROM SolreRelTasas")
        ultimoHistorial = Entorno.Valor(Entorno.BaseDatosPrincipal, "SELECT IsNull(MAX(Id),0) FROM DS_HISTORY")
    End Sub

    Private Shared Function BaseDe(t As String()) As String
        Return If(t.Length > 3, t(3), "Sucursal1")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each g In guardado
            Dim columnas = g.Item1(2).Split(","c)
            For Each fila As DataRow In g.Item2.Rows
                ' Writes each saved row back by its key with one parameter per column, e.g. UPDATE
                ' SATARJ SET Monto=@Monto WHERE CodTarj=@Clave.
                Entorno.Ejecutar(BaseDe(g.Item1), "UPDATE " & g.Item1(0) & " SET " & String.Join(",", columnas.Select(Function(c) c & "=@" & c)) & " WHERE " & g.Item1(1) & "=@Clave",
                                 New Object() {"@Clave", fila(0)}.Concat(columnas.SelectMany(Function(c) New Object() {"@" & c, fila(c)})).ToArray())
            Next
        Next
        ' Rows added to SolreRelTasas and DS_HISTORY during the test are removed after the saved
        ' values are back.
        Entorno.Ejecutar("Sucursal1", "DELETE FROM SolreRelTasas WHERE Id > @Id", "@Id", ultimaTasa)
        Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "DELETE FROM DS_HISTORY WHERE Id > @Id", "@Id", ultimoHistorial)
    End Sub
End Class
