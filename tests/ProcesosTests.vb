Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' The process and code-change forms behind the licence wall, each opened as its menu handler does (the
''' code changes after frmLoginPermiso), on branch SUCURSAL UNO (seq 1, Sucursal1). Each test puts the
''' seeded rows it changes back as they were.
''' </summary>
Public Class ProcesosTests

    ''' <summary>
    ''' Entorno.Abrir on T (with conLogin after frmLoginPermiso, as the code-change entries do), branch 1 picked
    ''' first as the user does; messages answered Yes.
    ''' </summary>
    Private Shared Function Abrir(Of T As {Form, New})(ByVal pasos As Action(Of T), Optional ByVal conLogin As Boolean = False) As List(Of String)
        Return Entorno.Abrir(Of T)(
            Sub(f)
                ' Controls.Find searches child controls too and the first match is used; a form
                ' without cmbEmpresa fails here.
                Entorno.Elegir(CType(f.Controls.Find("cmbEmpresa", True)(0), ComboBox), 1)
                pasos(f)
            End Sub,
            ventanas:=Sub(v)
                          ' frmEspera stays open when its pass fails (it shows the error): closed here so the test fails instead of hanging.
                          v.Al(Of frmEspera)(Sub(e)
                                                 ' A Windows Forms timer ticks on the UI thread;
                                                 ' after 30 seconds it stops itself so Close is tried
                                                 ' once, and IsDisposed skips a window that already
                                                 ' closed.
                                                 Dim reloj As New Timer With {.Interval = 30000}
                                                 AddHandler reloj.Tick, Sub()
                                                                            reloj.Stop()
                                                                            If Not e.IsDisposed Then e.Close()
                                                                        End Sub
                                                 reloj.Start()
                                             End Sub)
                      End Sub,
            entrada:=If(conLogin, New Action(AddressOf Entorno.TrasLogin(Of T)), Nothing))
    End Function

    ''' <summary>F0000002's receivable (696.00 at 40) goes to 50: balance 870.00, Factor 50; its SaldoMEx stays.</summary>
    <Fact>
    Public Sub RecalculaCxCALaTasa()
        Entorno.Preparar()
        Try
            Dim m = Abrir(Of frmRecalculaCxC)(Sub(f)
                                                  ' The rate box must open with SACONF's Factor.
                                                  Assert.Equal(CDec(Entorno.Valor("Sucursal1", "SELECT Factor FROM SACONF")), CDec(f.txtTasa.Text))
                                                  f.txtTasa.Text = "50"
                                                  f.btnProcesar.PerformClick()
                                              End Sub)
            Assert.Contains("Cuentas por Cobrar recalculadas a la tasa 50.", m)
            ' Balance 696.00 / 40 × 50 = 870.00; SaldoMEx 17.40 is 696.00 / 40 and does not move.
            Assert.Equal({870D, 50D, 17.4D}, {CDec(Entorno.Valor("Sucursal1", "SELECT Saldo FROM SAACXC WHERE NumeroD='F0000002'")), CDec(Entorno.Valor("Sucursal1", "SELECT Factor FROM SAACXC WHERE NumeroD='F0000002'")), CDec(Entorno.Valor("Sucursal1", "SELECT SaldoMEx FROM SAACXC WHERE NumeroD='F0000002'"))})
        Finally
            ' Only Saldo and Factor are put back, since SaldoMEx is expected unchanged.
            Entorno.Ejecutar("Sucursal1", "UPDATE SAACXC SET Saldo=696, Factor=40 WHERE NumeroD='F0000002'")
        End Try
    End Sub

    ''' <summary>C0000001's payable (928.00 at 40, supplier PR01 of TipoPrv 0) goes to 50: balance 1160.00, Factor 50.</summary>
    <Fact>
    Public Sub RecalculaCxPALaTasa()
        Entorno.Preparar()
        Try
            Dim m = Abrir(Of frmRecalculaCxP)(Sub(f)
                                                  f.txtTasa.Text = "50"
                                                  f.btnProcesar.PerformClick()
                                              End Sub)
            Assert.Contains("Cuentas por Pagar recalculadas a la tasa 50.", m)
            ' 928.00 / 40 × 50 = 1160.00; SaldoMEx stays 928.00 / 40 = 23.20.
            Assert.Equal({1160D, 50D, 23.2D}, {CDec(Entorno.Valor("Sucursal1", "SELECT Saldo FROM SAACXP WHERE NumeroD='C0000001'")), CDec(Entorno.Valor("Sucursal1", "SELECT Factor FROM SAACXP WHERE NumeroD='C0000001'")), CDec(Entorno.Valor("Sucursal1", "SELECT SaldoMEx FROM SAACXP WHERE NumeroD='C0000001'"))})
        Finally
            Entorno.Ejecutar("Sucursal1", "UPDATE SAACXP SET Saldo=928, Factor=40 WHERE NumeroD='C0000001'")
        End Try
    End Sub

    ''' <summary>
    ''' N0000001 (2 x P002 at 60, Factor 40) at 50: the note's amounts and its line go up by 50/40, its Factor
    ''' becomes 50; the invoice F0000001 stays.
    ''' </summary>
    <Fact>
    Public Sub RecalculaLaNotaDeEntregaALaTasa()
        Entorno.Preparar()
        Try
            Dim m = Abrir(Of frmRecalculaNota)(Sub(f)
                                                   ' The note combo opens on N0000001, so the
                                                   ' recalculation acts on it.
                                                   Assert.Equal("N0000001", f.cmbNota.SelectedValue)
                                                   f.txtTasa.Text = "50"
                                                   f.btnProcesar.PerformClick()
                                               End Sub)
            Assert.Contains("Nota de entrega N0000001 recalculada a la tasa 50.", m)
            Dim nota = Entorno.Consultar("Sucursal1", "SELECT Monto,MtoTotal,TExento,TotalPrd,CostoPrd,Contado,Factor FROM SAFACT WHERE NumeroD='N0000001'").Rows(0)
            ' Each amount scales by 50/40: 120.00 becomes 150.00 and the cost 80.00 becomes
            ' 100.00; Factor becomes 50.
            Assert.Equal({150D, 150D, 150D, 150D, 100D, 150D, 50D}, nota.ItemArray.Select(Function(x) CDec(x)))
            Dim linea = Entorno.Consultar("Sucursal1", "SELECT Precio,PriceO,TotalItem,Costo,Cantidad FROM SAITEMFAC WHERE NumeroD='N0000001'").Rows(0)
            ' Line: price 60 to 75, total 2 × 75 = 150, cost 40 to 50; the quantity stays 2.
            Assert.Equal({75D, 75D, 150D, 50D, 2D}, linea.ItemArray.Select(Function(x) CDec(x)))
            ' The invoice keeps its seeded 300.00 and Factor 40.
            Assert.Equal({300D, 40D}, {CDec(Entorno.Valor("Sucursal1", "SELECT Monto FROM SAFACT WHERE NumeroD='F0000001'")), CDec(Entorno.Valor("Sucursal1", "SELECT Factor FROM SAFACT WHERE NumeroD='F0000001'"))})
        Finally
            ' Puts the note and its line back to the seeded amounts at Factor 40, whatever the
            ' assertions did.
            Entorno.Ejecutar("Sucursal1", "UPDATE SAFACT SET Monto=120, MtoTotal=120, TExento=120, TotalPrd=120, CostoPrd=80, Contado=120, Factor=40 WHERE NumeroD='N0000001'")
            Entorno.Ejecutar("Sucursal1", "UPDATE SAITEMFAC SET Precio=60, PriceO=60, TotalItem=120, Costo=40 WHERE NumeroD='N0000001'")
        End Try
    End Sub

    ''' <summary>
    ''' C0000001 (10 x P001 at cost 80) with Factor 32, costs and Bolívares: P001 costs $2.50, its Dolar and
    ''' its SAPROD costs follow the rate of the day; P002 and the dollar prices stay.
    ''' </summary>
    <Fact>
    Public Sub ActualizaLosCostosDeLaCompra()
        Entorno.Preparar()
        ' P001's dollar cost, Dolar, dollar price 1 and its three Bolívares costs, read as Decimal
        ' in this order so antes(i) lines up with the assertion below.
        Dim antes = Entorno.Consultar("Sucursal1", "SELECT D.Costodolar,D.Dolar,D.Pvpdolar1,P.CostAct,P.CostAnt,P.CostPro FROM SAPROD_10 D INNER JOIN SAPROD P ON P.CodProd=D.CodProd WHERE D.CodProd='P001'").Rows(0).ItemArray.Select(Function(x) CDec(x)).ToArray()
        ' dia is the rate of the day from SACONF, which the Bolívares costs are expected to use
        ' instead of the 32 typed.
        Dim p002 = CDec(Entorno.Valor("Sucursal1", "SELECT Costodolar FROM SAPROD_10 WHERE CodProd='P002'")), dia = CDec(Entorno.Valor("Sucursal1", "SELECT Factor FROM SACONF"))
        Try
            Dim m = Abrir(Of frmActualizaCompra)(Sub(f)
                                                     ' The purchase grid starts on C0000001 and the rate
                                                     ' box on its Factor 40.
                                                     Assert.Equal("C0000001", f.DataGridView1.CurrentRow.Cells("NumeroD").Value)
                                                     Assert.Equal(40D, CDec(f.txtFactor.Text))
                                                     ' With the rate typed as 32, the purchase's cost of
                                                     ' 80 becomes 80 / 32 = $2.50 per unit of P001.
                                                     f.txtFactor.Text = "32"
                                                     f.chkCostos.Checked = True
                                                     f.chkPrecioBs.Checked = True
                                                     f.btnActualizar.PerformClick()
                                                 End Sub)
            Assert.Contains("Compra C0000001 actualizada.", m)
            ' Costs in Bolívares are 2.50 × dia; at a rate of 40 that is 100.00 for CostAct,
            ' CostAnt and CostPro alike.
            Dim costo = Math.Round(2.5D * dia, 2)
            ' Pvpdolar1 must stay as antes(2): only costs change.
            Assert.Equal({2.5D, dia, antes(2), costo, costo, costo}, Entorno.Consultar("Sucursal1", "SELECT D.Costodolar,D.Dolar,D.Pvpdolar1,P.CostAct,P.CostAnt,P.CostPro FROM SAPROD_10 D INNER JOIN SAPROD P ON P.CodProd=D.CodProd WHERE D.CodProd='P001'").Rows(0).ItemArray.Select(Function(x) CDec(x)))
            Assert.Equal(p002, CDec(Entorno.Valor("Sucursal1", "SELECT Costodolar FROM SAPROD_10 WHERE CodProd='P002'")))
        Finally
            ' Restores P001's dollar cost, Dolar and the three SAPROD costs from antes; indexes 0,
            ' 1 and 3 to 5 match the SELECT's column order.
            Entorno.Ejecutar("Sucursal1", "UPDATE SAPROD_10 SET Costodolar=@Costodolar, Dolar=@Dolar WHERE CodProd='P001'", "@Costodolar", antes(0), "@Dolar", antes(1))
            Entorno.Ejecutar("Sucursal1", "UPDATE SAPROD SET CostAct=@CostAct, CostAnt=@CostAnt, CostPro=@CostPro WHERE CodProd='P001'", "@CostAct", antes(3), "@CostAnt", antes(4), "@CostPro", antes(5))
        End Try
    End Sub

    ''' <summary>
    ''' Each token of tablas is Table.Column; the result counts, per token and in the same order,
    ''' the Sucursal1 rows whose column equals codigo, e.g. "SACLIE.CodClie SAFACT.CodClie" gives
    ''' two counts.
    ''' </summary>
    Private Shared Function Cuenta(ByVal tablas As String, ByVal codigo As String) As Integer()
        Return tablas.Split(" "c).Select(Function(t) CInt(Entorno.Valor("Sucursal1", "SELECT COUNT(*) FROM " & t.Split("."c)(0) & " WHERE " & t.Split("."c)(1) & "=@codigo", "@codigo", codigo))).ToArray()
    End Function

    ''' <summary>Gives the record chosen by buscar the code nuevo (after trying the taken code ocupado) on form T; returns the messages.</summary>
    Private Shared Function Cambiar(Of T As {Form, New})(ByVal buscar As String, ByVal nuevo As String, Optional ByVal ocupado As String = Nothing) As List(Of String)
        Return Abrir(Of T)(Sub(f)
                               ' c finds a control by name anywhere on the form, so the three edit
                               ' forms can share these steps without typed fields.
                               Dim c = Function(n As String) f.Controls.Find(n, True)(0)
                               c("txtBuscar").Text = buscar
                               ' Typing the code must leave the grid's current row on that record,
                               ' column 0 holding its code.
                               Assert.Equal(buscar, CType(c("DataGridView1"), DataGridView).CurrentRow.Cells(0).Value)
                               ' ocupado, when given, is tried first so its refusal comes before
                               ' the confirmation and success messages; Nothing is dropped,
                               ' leaving just nuevo.
                               For Each codigo In {ocupado, nuevo}.Where(Function(x) x IsNot Nothing)
                                   c("txtCodigoNuevo").Text = codigo
                                   CType(c("btnCambiar"), Button).PerformClick()
                               Next
                           End Sub, conLogin:=True)
    End Function

    ''' <summary>P003 (its dollar, tax, stock and lot rows, and its document lines such as F0000002's) becomes P903; P001, taken, is refused.</summary>
    <Fact>
    Public Sub CambiaElCodigoDeUnProducto()
        Entorno.Preparar()
        Const tablas = "SAPROD.CodProd SAPROD_10.CodProd SATAXPRD.CodProd SAEXIS.CodProd SALOTE.CodProd SAITEMFAC.CodItem SAITEMCOM.CodItem"
        ' Counts for P003 and for P001 before the change; P001's must come out the same, showing
        ' the refused attempt touched nothing.
        Dim antes = Cuenta(tablas, "P003"), p001 = Cuenta(tablas, "P001")
        Try
            Dim m = Cambiar(Of frmBuscarArticulos)("P003", "P903", "P001")
            Assert.Equal({"El código P001 ya existe. Verifique.", "Esta seguro de cambiar el código del producto P003 JAMON 1KG a P903?", "Se cambió el código del producto P003 a P903."}, m)
            ' The first five tables hold exactly one P003 row; the two document line tables may
            ' hold any number.
            Assert.Equal({1, 1, 1, 1, 1}, antes.Take(5))
            ' Every row moved: P903 now has exactly the counts P003 had.
            Assert.Equal(antes, Cuenta(tablas, "P903"))
            Assert.All(Cuenta(tablas, "P003"), Sub(n) Assert.Equal(0, n))
            Assert.Equal("P903", Entorno.Valor("Sucursal1", "SELECT CodItem FROM SAITEMFAC WHERE NumeroD='F0000002'"))
            Assert.Equal(p001, Cuenta(tablas, "P001"))
        Finally
            ' Renames back without an occupied code, under the same login flow, so the seed is
            ' restored even when an assertion fails.
            Cambiar(Of frmBuscarArticulos)("P903", "P003")
        End Try
        ' Checked after Finally so a failed restore is still reported.
        Assert.Equal(antes, Cuenta(tablas, "P003"))
    End Sub

    ''' <summary>C002 (its documents such as F0000002, and its receivable) becomes C902.</summary>
    <Fact>
    Public Sub CambiaElCodigoDeUnCliente()
        Entorno.Preparar()
        Const tablas = "SACLIE.CodClie SAFACT.CodClie SAACXC.CodClie"
        Dim antes = Cuenta(tablas, "C002")
        Try
            Dim m = Cambiar(Of frmEditCliente)("C002", "C902")
            ' Without ocupado only the confirmation and the success message appear, in that order.
            Assert.Equal({"Esta seguro de cambiar el código del cliente C002 MARIA PEREZ a C902?", "Se cambió el código del cliente C002 a C902."}, m)
            Assert.Equal(antes, Cuenta(tablas, "C902"))
            Assert.Equal({0, 0, 0}, Cuenta(tablas, "C002"))
            ' Both F0000002's invoice and its receivable now point to C902.
            Assert.Equal({"C902", "C902"}, {Entorno.Valor("Sucursal1", "SELECT CodClie FROM SAFACT WHERE NumeroD='F0000002'"), Entorno.Valor("Sucursal1", "SELECT CodClie FROM SAACXC WHERE NumeroD='F0000002'")})
        Finally
            ' Same round trip back to the seeded code.
            Cambiar(Of frmEditCliente)("C902", "C002")
        End Try
        Assert.Equal(antes, Cuenta(tablas, "C002"))
    End Sub

    ''' <summary>PR01 (its purchases such as C0000001, their lines and its payable) becomes PR91.</summary>
    <Fact>
    Public Sub CambiaElCodigoDeUnProveedor()
        Entorno.Preparar()
        Const tablas = "SAPROV.CodProv SACOMP.CodProv SAITEMCOM.CodProv SAACXP.CodProv"
        Dim antes = Cuenta(tablas, "PR01")
        Try
            Dim m = Cambiar(Of frmEditProveedor)("PR01", "PR91")
            Assert.Equal({"Esta seguro de cambiar el código del proveedor PR01 DISTRIBUIDORA UNO C.A. a PR91?", "Se cambió el código del proveedor PR01 a PR91."}, m)
            Assert.Equal(antes, Cuenta(tablas, "PR91"))
            ' No row in any of the four tables keeps PR01.
            Assert.Equal({0, 0, 0, 0}, Cuenta(tablas, "PR01"))
            Assert.Equal({"PR91", "PR91"}, {Entorno.Valor("Sucursal1", "SELECT CodProv FROM SACOMP WHERE NumeroD='C0000001'"), Entorno.Valor("Sucursal1", "SELECT CodProv FROM SAACXP WHERE NumeroD='C0000001'")})
        Finally
            ' Same round trip back to the seeded code.
            Cambiar(Of frmEditProveedor)("PR91", "PR01")
        End Try
        Assert.Equal(antes, Cuenta(tablas, "PR01"))
    End Sub

End Class
