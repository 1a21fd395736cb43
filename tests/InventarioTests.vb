Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' frmAjusteInventario (with its preview frmAjusteDet) and frmTomaInventario behind the licence wall,
''' on branch SUCURSAL UNO (seq 1, Sucursal1: P001 cost $2.00, P002 $1.00, P003 $10.00).
''' </summary>
Public Class InventarioTests
    Implements IDisposable

    ''' <summary>
    ''' Under xUnit each test gets its own instance, so the snapshot is taken before every test and
    ''' Dispose puts the saved columns back after it.
    ''' </summary>
    Private ReadOnly datos As New DatosSucursal1

    Public Sub Dispose() Implements IDisposable.Dispose
        datos.Dispose()
    End Sub

    ''' <summary>
    ''' Maps each of the three seeded products to the given SAPROD_10 column, read as Double; the
    ''' column name is pasted into the SQL, so it must be a real column.
    ''' </summary>
    Private Shared Function Dolares(columna As String) As Dictionary(Of String, Double)
        Return Entorno.Consultar("Sucursal1", "SELECT CodProd," & columna & " FROM SAPROD_10 WHERE CodProd IN ('P001','P002','P003') ORDER BY CodProd").Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r(0)), Function(r) CDbl(r(1)))
    End Function

    ''' <summary>
    ''' Lists branch 1's products, sets the adjustment and its percentages, clicks Vista Previa and
    ''' accepts the preview (frmAjusteDet's Procesar); returns the messages and the preview's new price 1.
    ''' </summary>
    Private Shared Function Ajustar(ajuste As Integer, p1 As String, Optional p2 As String = "0", Optional sobre As Integer = 0) As Tuple(Of List(Of String), List(Of Double))
        ' Filled inside the frmAjusteDet handler with column 6 of each preview row, in grid order,
        ' before Procesar is clicked.
        Dim vista As New List(Of Double)
        Dim mensajes = Entorno.Abrir(Of frmAjusteInventario)(
            Sub(f)
                Entorno.Elegir(f.cmbEmpresa, 1)
                Entorno.Elegir(f.cmbTipo, 1)
                f.btnConsultar.PerformClick()
                Entorno.Elegir(f.cmbAjuste, ajuste)
                ' When sobre is 0 the price combo is left as the form set it; otherwise its value
                ' picks which stored price the percentage is applied to.
                If sobre > 0 Then f.cmbPrecio1.SelectedValue = sobre
                f.txtPrecio1.Text = p1
                f.txtPrecio2.Text = p2
                f.btnVistaPrevia.PerformClick()
            End Sub,
            ventanas:=Sub(v) v.Al(Of frmAjusteDet)(Sub(d)
                                                       vista.AddRange(d.dgvDetalle.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDbl(r.Cells(6).Value)))
                                                       d.btnProcesar.PerformClick()
                                                   End Sub))
        Return Tuple.Create(mensajes, vista)
    End Function

    <Fact>
    Public Sub UtilidadSobreElCostoFijaElPrecio1EnDolares()
        Dim costo = Dolares("Costodolar"), pvp2 = Dolares("Pvpdolar2")
        Dim r = Ajustar(2, "20")
        Assert.Contains("Se actualizarón: 3 Registros. Debe ir al Menú Actualizar Precios y correr la tasa en $.", r.Item1)
        ' Utility of 20 % on cost means price = cost / (1 - 0.20): P001 at $2.00 gives 2.50, P002
        ' 1.25 and P003 12.50.
        Dim esperado = costo.ToDictionary(Function(kv) kv.Key, Function(kv) Math.Round(kv.Value / 0.8, 4))
        Assert.Equal(esperado.Values, r.Item2.Select(Function(x) Math.Round(x, 4)))
        Assert.Equal(esperado, Dolares("Pvpdolar1").ToDictionary(Function(kv) kv.Key, Function(kv) Math.Round(kv.Value, 4)))
        ' Price 2 was given "0", so its dollar values must not move.
        Assert.Equal(pvp2, Dolares("Pvpdolar2"))
        Assert.Equal(esperado("P001"), Math.Round(CDbl(Entorno.Valor("Sucursal1", "SELECT PrecioI1 FROM SAPROD WHERE CodProd='P001'")), 4))
    End Sub

    <Fact>
    Public Sub AumentoSobreOtroPrecioParteDeEse()
        Dim pvp2 = Dolares("Pvpdolar2")
        Ajustar(1, "10", sobre:=2)
        ' Ten percent on price 2: a P001 price 2 of x must become Pvpdolar1 = x × 1.1.
        Assert.Equal(Math.Round(pvp2("P001") * 1.1, 4), Math.Round(Dolares("Pvpdolar1")("P001"), 4))
    End Sub

    <Fact>
    Public Sub PorcentajeFueraDeRangoRecibeElMensajeDelFormularioYNoCambiaNada()
        Dim pvp1 = Dolares("Pvpdolar1"), pvp2 = Dolares("Pvpdolar2")
        Assert.Contains("El rango de utilidad es del 1 al 99 en Precio 1.", Ajustar(2, "150").Item1)
        Assert.Contains("El rango de utilidad es del 1 al 99 en Precio 2.", Ajustar(2, "10", "150").Item1)
        ' A comma-decimal entry is refused with the same price 1 range message.
        Assert.Contains("El rango de utilidad es del 1 al 99 en Precio 1.", Ajustar(2, "1,5").Item1)
        ' The refused runs must leave both dollar prices as they were.
        Assert.Equal(pvp1, Dolares("Pvpdolar1"))
        Assert.Equal(pvp2, Dolares("Pvpdolar2"))
    End Sub

    <Fact>
    Public Sub LaTomaDeInventarioQuedaEnLaExistenciaDelProducto()
        ' Stock of P001 in every other deposit, so the total after the count can be checked as
        ' this plus 7.
        Dim otros = CDbl(Entorno.Valor("Sucursal1", "SELECT SUM(Existen) FROM SAEXIS WHERE CodProd='P001' AND CodUbic<>'02'"))
        Dim mensajes = Entorno.Abrir(Of frmTomaInventario)(
            Sub(f)
                Entorno.Elegir(f.cmbEmpresa, 1)
                f.cmbDeposito.SelectedValue = "02"
                f.btnConsultar.PerformClick()
                ' Column 3 of P001's row gets the counted quantity 7 before Procesar.
                f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "P001").Cells(3).Value = "7"
                f.btnProcesar.PerformClick()
            End Sub)
        Try
            Assert.Contains("Se actualizarón: 1 Registros.", mensajes)
            Assert.Equal(7.0, CDbl(Entorno.Valor("Sucursal1", "SELECT Existen FROM SAEXIS WHERE CodProd='P001' AND CodUbic='02'")))
            ' The module's connection string is set to Sucursal1 before BuscarExistencia adds up
            ' P001 across deposits.
            ModulePrincipal.CadenaConexSucursal = Entorno.Conexion("Sucursal1")
            Assert.Equal(otros + 7, ModulePrincipal.BuscarExistencia("P001"))
        Finally
            ' SAEXIS is not among the tables DatosSucursal1 restores, so the deposit 02 row is
            ' removed here even when an assertion fails.
            Entorno.Ejecutar("Sucursal1", "DELETE FROM SAEXIS WHERE CodProd='P001' AND CodUbic='02'")
        End Try
    End Sub

End Class
