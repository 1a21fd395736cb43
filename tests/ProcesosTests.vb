Imports System.Reflection
Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' The process and code-change forms behind the licence wall, each opened as its menu handler does (the
''' code changes after frmLoginPermiso), on branch SUCURSAL UNO (seq 1, Sucursal1). Each test puts the
''' seeded rows it changes back as they were.
''' </summary>
Public Class ProcesosTests

    Private Shared Function Valor(ByVal sql As String) As Object
        Return BaseDatos.HacerQuery(sql, Entorno.Conexion("Sucursal1")).Rows(0)(0)
    End Function

    Private Shared Sub Ejecutar(ByVal sql As String)
        Assert.True(BaseDatos.NonQuery(sql, Entorno.Conexion("Sucursal1")) = False, sql)
    End Sub

    ''' <summary>Opens a T (New, ShowDialog), picks branch 1 as the user does, runs pasos, closes it; returns the messages shown (answered Yes).</summary>
    Private Shared Function Abrir(Of T As {Form, New})(ByVal pasos As Action(Of T)) As List(Of String)
        Entorno.Preparar()
        Dim fallo As Exception = Nothing
        Using v = New Ventanas(DialogResult.Yes).Al(Of T)(
                Sub(f)
                    Try
                        Dim cmb = CType(f.Controls.Find("cmbEmpresa", True)(0), ComboBox)
                        cmb.SelectedValue = 1
                        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cmb, {EventArgs.Empty})
                        pasos(f)
                    Catch ex As Exception
                        fallo = ex
                    Finally
                        f.Close()
                    End Try
                End Sub)
            ' frmEspera stays open when its pass fails (it shows the error): closed here so the test fails instead of hanging.
            v.Al(Of frmEspera)(Sub(e)
                                   Dim reloj As New Timer With {.Interval = 30000}
                                   AddHandler reloj.Tick, Sub()
                                                              reloj.Stop()
                                                              If Not e.IsDisposed Then e.Close()
                                                          End Sub
                                   reloj.Start()
                               End Sub)
            Dim frm As New T
            frm.ShowDialog()
            If fallo IsNot Nothing Then Throw New Exception(GetType(T).Name, fallo)
            Return v.Mensajes
        End Using
    End Function

    ''' <summary>F0000002's receivable (696.00 at 40) goes to 50: balance 870.00, Factor 50; its SaldoMEx stays.</summary>
    <Fact>
    Public Sub RecalculaCxCALaTasa()
        Entorno.Preparar()
        Try
            Dim m = Abrir(Of frmRecalculaCxC)(Sub(f)
                                                  Assert.Equal(40D, CDec(f.txtTasa.Text))
                                                  f.txtTasa.Text = "50"
                                                  f.btnProcesar.PerformClick()
                                              End Sub)
            Assert.Contains("Cuentas por Cobrar recalculadas a la tasa 50.", m)
            Assert.Equal({870D, 50D, 17.4D}, {CDec(Valor("SELECT Saldo FROM SAACXC WHERE NumeroD='F0000002'")), CDec(Valor("SELECT Factor FROM SAACXC WHERE NumeroD='F0000002'")), CDec(Valor("SELECT SaldoMEx FROM SAACXC WHERE NumeroD='F0000002'"))})
        Finally
            Ejecutar("UPDATE SAACXC SET Saldo=696, Factor=40 WHERE NumeroD='F0000002'")
        End Try
    End Sub

    ''' <summary>C0000001's payable (928.00 at 40, supplier PR01 of TipoPrv 0) goes to 50: balance 1160.00, Factor 50.</summary>
    <Fact(Skip:="stubs/sqlserver: frmEspera's 4th payables statement (UPDATE SAACXP ... FROM SAACXP INNER JOIN SAPROV ... WHERE TipoCxp = 10) fails there: column reference ""tipocxp"" is ambiguous")>
    Public Sub RecalculaCxPALaTasa()
        Entorno.Preparar()
        Try
            Dim m = Abrir(Of frmRecalculaCxP)(Sub(f)
                                                  f.txtTasa.Text = "50"
                                                  f.btnProcesar.PerformClick()
                                              End Sub)
            Assert.Contains("Cuentas por Pagar recalculadas a la tasa 50.", m)
            Assert.Equal({1160D, 50D, 23.2D}, {CDec(Valor("SELECT Saldo FROM SAACXP WHERE NumeroD='C0000001'")), CDec(Valor("SELECT Factor FROM SAACXP WHERE NumeroD='C0000001'")), CDec(Valor("SELECT SaldoMEx FROM SAACXP WHERE NumeroD='C0000001'"))})
        Finally
            Ejecutar("UPDATE SAACXP SET Saldo=928, Factor=40 WHERE NumeroD='C0000001'")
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
                                                   Assert.Equal("N0000001", f.cmbNota.SelectedValue)
                                                   f.txtTasa.Text = "50"
                                                   f.btnProcesar.PerformClick()
                                               End Sub)
            Assert.Contains("Nota de entrega N0000001 recalculada a la tasa 50.", m)
            Dim nota = BaseDatos.HacerQuery("SELECT Monto,MtoTotal,TExento,TotalPrd,CostoPrd,Contado,Factor FROM SAFACT WHERE NumeroD='N0000001'", Entorno.Conexion("Sucursal1")).Rows(0)
            Assert.Equal({150D, 150D, 150D, 150D, 100D, 150D, 50D}, nota.ItemArray.Select(Function(x) CDec(x)))
            Dim linea = BaseDatos.HacerQuery("SELECT Precio,PriceO,TotalItem,Costo,Cantidad FROM SAITEMFAC WHERE NumeroD='N0000001'", Entorno.Conexion("Sucursal1")).Rows(0)
            Assert.Equal({75D, 75D, 150D, 50D, 2D}, linea.ItemArray.Select(Function(x) CDec(x)))
            Assert.Equal({300D, 40D}, {CDec(Valor("SELECT Monto FROM SAFACT WHERE NumeroD='F0000001'")), CDec(Valor("SELECT Factor FROM SAFACT WHERE NumeroD='F0000001'"))})
        Finally
            Ejecutar("UPDATE SAFACT SET Monto=120, MtoTotal=120, TExento=120, TotalPrd=120, CostoPrd=80, Contado=120, Factor=40 WHERE NumeroD='N0000001'")
            Ejecutar("UPDATE SAITEMFAC SET Precio=60, PriceO=60, TotalItem=120, Costo=40 WHERE NumeroD='N0000001'")
        End Try
    End Sub

    ''' <summary>
    ''' C0000001 (10 x P001 at cost 80) with Factor 32, costs and Bolívares: P001 costs $2.50, its Dolar and
    ''' its SAPROD costs follow the rate of the day; P002 and the dollar prices stay.
    ''' </summary>
    <Fact>
    Public Sub ActualizaLosCostosDeLaCompra()
        Entorno.Preparar()
        Dim antes = BaseDatos.HacerQuery("SELECT D.Costodolar,D.Dolar,D.Pvpdolar1,P.CostAct,P.CostAnt,P.CostPro FROM SAPROD_10 D INNER JOIN SAPROD P ON P.CodProd=D.CodProd WHERE D.CodProd='P001'", Entorno.Conexion("Sucursal1")).Rows(0).ItemArray.Select(Function(x) CDec(x)).ToArray()
        Dim p002 = CDec(Valor("SELECT Costodolar FROM SAPROD_10 WHERE CodProd='P002'")), dia = CDec(Valor("SELECT Factor FROM SACONF"))
        Try
            Dim m = Abrir(Of frmActualizaCompra)(Sub(f)
                                                     Assert.Equal("C0000001", f.DataGridView1.CurrentRow.Cells("NumeroD").Value)
                                                     Assert.Equal(40D, CDec(f.txtFactor.Text))
                                                     f.txtFactor.Text = "32"
                                                     f.chkCostos.Checked = True
                                                     f.chkPrecioBs.Checked = True
                                                     f.btnActualizar.PerformClick()
                                                 End Sub)
            Assert.Contains("Compra C0000001 actualizada.", m)
            Dim costo = Math.Round(2.5D * dia, 2)
            Assert.Equal({2.5D, dia, antes(2), costo, costo, costo}, BaseDatos.HacerQuery("SELECT D.Costodolar,D.Dolar,D.Pvpdolar1,P.CostAct,P.CostAnt,P.CostPro FROM SAPROD_10 D INNER JOIN SAPROD P ON P.CodProd=D.CodProd WHERE D.CodProd='P001'", Entorno.Conexion("Sucursal1")).Rows(0).ItemArray.Select(Function(x) CDec(x)))
            Assert.Equal(p002, CDec(Valor("SELECT Costodolar FROM SAPROD_10 WHERE CodProd='P002'")))
        Finally
            Ejecutar("UPDATE SAPROD_10 SET Costodolar=" & Str(antes(0)) & ", Dolar=" & Str(antes(1)) & " WHERE CodProd='P001'")
            Ejecutar("UPDATE SAPROD SET CostAct=" & Str(antes(3)) & ", CostAnt=" & Str(antes(4)) & ", CostPro=" & Str(antes(5)) & " WHERE CodProd='P001'")
        End Try
    End Sub

End Class
