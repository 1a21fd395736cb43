Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' frmEditSaComp and frmEditSaacxp on SUCURSAL UNO, opened as mdiUtilitario's entries do. Each test
''' works on its own copy of the seeded purchase order OC000001 and payable C0000001 (supplier PRT1,
''' December 2024, payables paid), so the report tests' January documents stay as seeded.
''' </summary>
Public Class ComprasTests

    ''' <summary>
    ''' Shared across every test in the class, so the copies are seeded once per test run. The tests
    ''' use different copies, except ImprimirAbreElReporteConElDocumento and
    ''' GuardarSinDocumentoCargadoNoHaceNada, which both read copy 4. Neither of those two changes
    ''' it, so the order the tests run in does not matter.
    ''' </summary>
    Private Shared preparado As Boolean

    ''' <summary>
    ''' Rebuilds the supplier test data. It first deletes every PRT1 and PRT2 row: items, then
    ''' orders, payables and suppliers, plus operation OPT1. This also removes what a previous run
    ''' left behind, such as the renamed OCT00091 and CXT00091 and the orders moved to PRT2. It then
    ''' reinserts the two suppliers and the operation, and makes four numbered copies of the seeded
    ''' documents.
    ''' </summary>
    Private Shared Sub Preparar()
        ' Sits before the guard, so it runs on every call, even once the seeding here is done.
        Entorno.Preparar()
        If preparado Then Return
        Dim sql As New List(Of String) From {
            "DELETE FROM SAITEMCOM WHERE CodProv IN ('PRT1','PRT2')", "DELETE FROM SACOMP WHERE CodProv IN ('PRT1','PRT2')",
            "DELETE FROM SAACXP WHERE CodProv IN ('PRT1','PRT2')", "DELETE FROM SAPROV WHERE CodProv IN ('PRT1','PRT2')", "DELETE FROM SAOPER WHERE CodOper = 'OPT1'",
            "INSERT INTO SAPROV (CodProv, Descrip) VALUES ('PRT1', 'PROVEEDOR PRUEBA UNO')", "INSERT INTO SAPROV (CodProv, Descrip) VALUES ('PRT2', 'PROVEEDOR PRUEBA DOS')",
            "INSERT INTO SAOPER (CodOper, Descrip) VALUES ('OPT1', 'OPERACION PRUEBA')"}
        ' The statements run in list order on Sucursal1, so the deletes finish before the inserts.
        For Each s In sql
            Entorno.Ejecutar("Sucursal1", s)
        Next
        ' n from 1 to 4 builds the numbers OCT00001 to OCT00004 and CXT00001 to CXT00004. For
        ' example, n = 2 gives "OCT0000" & 2 = "OCT00002".
        For n As Integer = 1 To 4
            ' One batch of three INSERT ... SELECT statements. The order is copied with December
            ' dates and FechaV 2024-12-17. The cross join with (0, 1) turns each source item line
            ' into two rows, NroLinea and NroLinea + 1;
            ' UnaCompraEditadaSeGuardaConSusItemsYSuAuditoria expects two rows in all. The payable
            ' is copied with Saldo and SaldoMEx at 0 and EsLibroI at 0. Because EsLibroI starts at
            ' 0, the later check that it becomes 1 shows a real change.
            Entorno.Ejecutar("Sucursal1", "INSERT INTO SACOMP (CodSucu, TipoCom, NumeroD, CodProv, Descrip, CodUsua, Signo, Factor, FechaE, FechaI, FechaT, FechaV, Monto, MtoTotal, TExento, EsLibroI) " &
                    "SELECT CodSucu, TipoCom, @oc, 'PRT1', 'PROVEEDOR PRUEBA UNO', CodUsua, Signo, Factor, '2024-12-10', '2024-12-10', '2024-12-10', '2024-12-17', Monto, MtoTotal, TExento, EsLibroI FROM SACOMP WHERE NumeroD = 'OC000001' " &
                    "INSERT INTO SAITEMCOM (CodSucu, TipoCom, NumeroD, CodProv, NroLinea, CodItem, CodUbic, Descrip1, Cantidad, Costo, Precio, TotalItem, MtoTax, EsServ, FechaE) " &
                    "SELECT CodSucu, TipoCom, @oc, 'PRT1', NroLinea + L.N, CodItem, CodUbic, Descrip1, Cantidad, Costo, Precio, TotalItem, MtoTax, EsServ, '2024-12-10' FROM SAITEMCOM, (SELECT 0 AS N UNION ALL SELECT 1) L WHERE NumeroD = 'OC000001' " &
                    "INSERT INTO SAACXP (CodProv, TipoCxP, NumeroD, NroCtrol, Document, CodUsua, Factor, FechaE, FechaI, FechaV, Monto, MontoNeto, MtoTax, BaseImpo, Saldo, SaldoMEx, EsLibroI) " &
                    "SELECT 'PRT1', TipoCxP, @cx, NroCtrol, Document, CodUsua, Factor, '2024-12-10', '2024-12-10', '2025-01-09', Monto, MontoNeto, MtoTax, BaseImpo, 0, 0, 0 FROM SAACXP WHERE NumeroD = 'C0000001'",
                    "@oc", "OCT0000" & n, "@cx", "CXT0000" & n)
        Next
        ' Set only after every statement has succeeded. If one throws, the next call deletes and
        ' seeds again.
        preparado = True
    End Sub

    ''' <summary>
    ''' Opens T as the utilities menu does, picks SUCURSAL UNO, the type, December 2024, supplier PRT1
    ''' and the number, enters the document's row, runs the action and closes the window.
    ''' </summary>
    Private Shared Sub Documento(Of T As Form)(ByVal v As Ventanas, ByVal tipo As String, ByVal numero As String, ByVal accion As Action(Of T))
        ' Every test that goes through this helper gets the seeded copies, even without calling
        ' Preparar itself.
        Preparar()
        Entorno.Abrir(Of T)(v, Sub(f)
                                   ' Controls.Find with True also searches nested containers.
                                   ' Single throws unless exactly one control has that name, so a
                                   ' renamed or duplicated control fails the test here.
                                   Dim c = Function(nombre As String) f.Controls.Find(nombre, True).Single()
                                   Entorno.Elegir(CType(c("cmbEmpresa"), ComboBox), 1)
                                   Entorno.Elegir(CType(c("cmbTipoDocumento"), ComboBox), tipo)
                                   ' The range 1 to 31 December covers the 2024-12-10 dates the
                                   ' copies were seeded with.
                                   CType(c("dtpFechaInicial"), DateTimePicker).Value = New Date(2024, 12, 1)
                                   CType(c("dtpFechaFinal"), DateTimePicker).Value = New Date(2024, 12, 31)
                                   ' Filtering on supplier PRT1 and on the number should leave the
                                   ' wanted document as the grid's first row. If the grid is
                                   ' empty, Rows(0) throws.
                                   c("txtBusqueda").Text = "PRT1"
                                   c("txtNroDocumento").Text = numero
                                   Dim grid = CType(c("DataGridView1"), DataGridView)
                                   ' Setting the current cell stands in for the user entering the
                                   ' row that loads the document.
                                   grid.CurrentCell = grid.Rows(0).Cells(1)
                                   accion(f)
                                   ' Closing after the action means no window stays open, so one
                                   ' Ventanas can serve two Documento calls in a row.
                                   Entorno.Clic(c("btnCerrar"))
                               End Sub)
    End Sub

    ''' <summary>Picks the look-up's first row for the text, as a click on it and Aceptar do.</summary>
    Private Shared Sub Buscar(ByVal texto As String, ByVal txtBusqueda As TextBox, ByVal grid As DataGridView, ByVal btnAceptar As Button)
        txtBusqueda.Text = texto
        ' Row 0 is taken as it stands after the filter text is set, so the looked-up code should
        ' come first.
        grid.CurrentCell = grid.Rows(0).Cells(0)
        btnAceptar.PerformClick()
    End Sub

    ''' <summary>
    ''' Registers, for each look-up window type, the code to pick: operation OPT1, user VEND01 and
    ''' supplier PRT2. The buttons btnCodOper, btnCodUsua and btnCambiarProv then reach known
    ''' values. Yes is passed to Ventanas as its DialogResult.
    ''' </summary>
    Private Shared Function ConBusquedas() As Ventanas
        Return New Ventanas(DialogResult.Yes).Al(Of frmBuscarOperaciones)(Sub(b) Buscar("OPT1", b.txtBusqueda, b.DataGridView1, b.btnAceptar)) _
            .Al(Of frmBuscarUsuarios)(Sub(b) Buscar("VEND01", b.txtBusqueda, b.DataGridView1, b.btnAceptar)) _
            .Al(Of frmBuscarProveedores)(Sub(b) Buscar("PRT2", b.txtBusqueda, b.DataGridView1, b.btnAceptar))
    End Function

    Private Shared Function Auditoria(ByVal numero As String) As String
        ' Joins the Caso text of every audit row for the number with " | ". With no rows,
        ' String.Join gives "", which GuardarSinDocumentoCargadoNoHaceNada relies on.
        Return String.Join(" | ", Entorno.Consultar("Sucursal1", "SELECT Caso FROM DsAuditoria WHERE NroDocument = @n", "@n", numero).AsEnumerable().Select(Function(r) CStr(r(0))))
    End Function

    <Fact>
    Public Sub UnaCompraEditadaSeGuardaConSusItemsYSuAuditoria()
        Preparar()
        ' Notas1 is not touched on the form. Checking it after saving shows that the save keeps
        ' columns the form does not edit.
        Entorno.Ejecutar("Sucursal1", "UPDATE SACOMP SET Notas1 = 'ENTREGAR EN ALMACEN' WHERE NumeroD = 'OCT00001'")
        Using v = ConBusquedas()
            Documento(Of frmEditSaComp)(v, "O/C", "OCT00001", Sub(f)
                                                                  f.btnEditar.PerformClick()
                                                                  f.txtNroDoc.Text = "OCT00091"
                                                                  f.txtNroControl.Text = "00-0009191"
                                                                  f.dtpFechaDoc.Value = New Date(2024, 12, 13)
                                                                  f.dtpFechaPosteo.Value = New Date(2024, 12, 22)
                                                                  f.btnCodOper.PerformClick()
                                                                  f.btnCodUsua.PerformClick()
                                                                  f.btnGuardar.PerformClick()
                                                              End Sub)
            ' Only the last message is checked, so any earlier prompts do not affect the result.
            Assert.Equal("Documento Orden de Compra actualizado con exito", v.Mensajes.Last())
        End Using
        ' Single checks that exactly one order now carries the new number.
        Dim doc = Entorno.Consultar("Sucursal1", "SELECT NroCtrol, CodOper, CodUsua, FechaE, FechaV, Notas1 FROM SACOMP WHERE NumeroD = 'OCT00091'").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"00-0009191", "OPT1", "VEND01", "ENTREGAR EN ALMACEN"}, {doc("NroCtrol"), doc("CodOper"), doc("CodUsua"), doc("Notas1")})
        ' .Date drops any time part, so only the calendar day is compared. The document date goes
        ' to FechaE and the posting date to FechaV.
        Assert.Equal({New Date(2024, 12, 13), New Date(2024, 12, 22)}, {CDate(doc("FechaE")).Date, CDate(doc("FechaV")).Date})
        Assert.Equal(2, Entorno.Consultar("Sucursal1", "SELECT NroLinea FROM SAITEMCOM WHERE NumeroD = 'OCT00091' AND CodProv = 'PRT1'").Rows.Count)
        ' Together with the line above, this shows the two item rows moved to the new number
        ' rather than being copied.
        Assert.Equal(0, Entorno.Consultar("Sucursal1", "SELECT NroLinea FROM SAITEMCOM WHERE NumeroD = 'OCT00001'").Rows.Count)
        ' Replacing "Nro. Doc" with "NroDoc" lets the check accept either spelling of the field
        ' label in the audit text.
        Assert.Contains("NroDoc Ant: OCT00001-> Nuevo: OCT00091", Auditoria("OCT00001").Replace("Nro. Doc", "NroDoc"))
    End Sub

    <Fact>
    Public Sub UnaCompraCambiaDeProveedorConSusItemsYOtraSeBorra()
        Using v = ConBusquedas()
            ' The supplier look-up registered in ConBusquedas answers PRT2.
            Documento(Of frmEditSaComp)(v, "O/C", "OCT00002", Sub(f) f.btnCambiarProv.PerformClick())
            Documento(Of frmEditSaComp)(v, "O/C", "OCT00003", Sub(f) f.btnBorra.PerformClick())
        End Using
        Assert.Equal("PRT2 PROVEEDOR PRUEBA DOS", Entorno.Valor("Sucursal1", "SELECT CodProv + ' ' + Descrip FROM SACOMP WHERE NumeroD = 'OCT00002'"))
        ' The items follow the header to the new supplier: both item rows now carry PRT2.
        Assert.Equal({"PRT2", "PRT2"}, Entorno.Consultar("Sucursal1", "SELECT CodProv FROM SAITEMCOM WHERE NumeroD = 'OCT00002'").AsEnumerable().Select(Function(r) CStr(r(0))))
        ' Adding the header count and the item count checks in one assertion that neither is left.
        Assert.Equal(0, Entorno.Consultar("Sucursal1", "SELECT NroUnico FROM SACOMP WHERE NumeroD = 'OCT00003'").Rows.Count + Entorno.Consultar("Sucursal1", "SELECT NroLinea FROM SAITEMCOM WHERE NumeroD = 'OCT00003'").Rows.Count)
        Assert.Contains("Proveedor Ant: PRT1-> Nuevo: PRT2", Auditoria("OCT00002"))
        Assert.Contains("Se elimino documento: O/C Nro.: OCT00003", Auditoria("OCT00003"))
    End Sub

    <Fact>
    Public Sub UnaCuentaPorPagarEditadaSeGuardaConSuAuditoria()
        Using v = ConBusquedas()
            Documento(Of frmEditSaacxp)(v, "FAC", "CXT00001", Sub(f)
                                                                  f.btnEditar.PerformClick()
                                                                  f.txtNroDoc.Text = "CXT00091"
                                                                  f.txtNroControl.Text = "00-0009191"
                                                                  f.dtpFechaDoc.Value = New Date(2024, 12, 15)
                                                                  f.dtpFechaPosteo.Value = New Date(2024, 12, 22)
                                                                  f.chkEsLibroI.Checked = True
                                                                  f.btnCodOper.PerformClick()
                                                                  f.btnCodUsua.PerformClick()
                                                                  f.btnGuardar.PerformClick()
                                                              End Sub)
        End Using
        Dim doc = Entorno.Consultar("Sucursal1", "SELECT NroCtrol, CodOper, CodUsua, FechaI, FechaE, EsLibroI FROM SAACXP WHERE NumeroD = 'CXT00091'").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"00-0009191", "OPT1", "VEND01"}, {doc("NroCtrol"), doc("CodOper"), doc("CodUsua")})
        ' For payables, the document date lands in FechaI and the posting date in FechaE. This
        ' differs from orders, where they go to FechaE and FechaV.
        Assert.Equal({New Date(2024, 12, 15), New Date(2024, 12, 22)}, {CDate(doc("FechaI")).Date, CDate(doc("FechaE")).Date})
        ' Seeded as 0, so a 1 here comes from the checked chkEsLibroI.
        Assert.Equal(1, CInt(doc("EsLibroI")))
        Assert.Contains("NroDoc Ant: CXT00001-> Nuevo: CXT00091", Auditoria("CXT00001"))
    End Sub

    <Fact>
    Public Sub UnaCuentaPorPagarCambiaDeProveedorYOtraSeBorra()
        Using v = ConBusquedas()
            Documento(Of frmEditSaacxp)(v, "FAC", "CXT00002", Sub(f) f.btnCambiarProv.PerformClick())
            Documento(Of frmEditSaacxp)(v, "FAC", "CXT00003", Sub(f) f.btnBorra.PerformClick())
        End Using
        Assert.Equal("PRT2", Entorno.Valor("Sucursal1", "SELECT CodProv FROM SAACXP WHERE NumeroD = 'CXT00002'"))
        Assert.Equal(0, Entorno.Consultar("Sucursal1", "SELECT NroUnico FROM SAACXP WHERE NumeroD = 'CXT00003'").Rows.Count)
        Assert.Contains("Proveedor Ant: PRT1-> Nuevo: PRT2", Auditoria("CXT00002"))
        Assert.Contains("Se elimino documento: FAC Nro.: CXT00003", Auditoria("CXT00003"))
    End Sub

    ''' <summary>Editar, then a number that finds no document: Guardar has nothing loaded and does nothing.</summary>
    <Fact>
    Public Sub GuardarSinDocumentoCargadoNoHaceNada()
        ' Records btnGuardar.Enabled at the moment of each click.
        Dim habilitado As New List(Of Boolean)
        Using v = ConBusquedas()
            Documento(Of frmEditSaComp)(v, "O/C", "OCT00004", Sub(f)
                                                                  f.btnEditar.PerformClick()
                                                                  ' The number changes after Editar, so the number no
                                                                  ' longer matches the loaded row.
                                                                  f.txtNroDocumento.Text = "NOEXISTE"
                                                                  habilitado.Add(f.btnGuardar.Enabled)
                                                                  f.btnGuardar.PerformClick()
                                                              End Sub)
            Documento(Of frmEditSaacxp)(v, "FAC", "CXT00004", Sub(f)
                                                                  f.btnEditar.PerformClick()
                                                                  f.txtNroDocumento.Text = "NOEXISTE"
                                                                  habilitado.Add(f.btnGuardar.Enabled)
                                                                  f.btnGuardar.PerformClick()
                                                              End Sub)
            ' No message at all means Guardar neither saved nor warned.
            Assert.Empty(v.Mensajes)
        End Using
        ' Guardar was enabled both times, so the lack of any effect comes from having no document
        ' loaded, not from a disabled button.
        Assert.Equal({True, True}, habilitado)
        ' Both audit strings are empty, so neither window wrote an audit row.
        Assert.Equal("", Auditoria("OCT00004") & Auditoria("CXT00004"))
    End Sub

    <Fact>
    Public Sub ImprimirAbreElReporteConElDocumento()
        Dim numeros As New List(Of String)
        ' The report handler reads the NumeroD of every row in the first data source, joined by
        ' spaces, and then closes the report so the calling window can go on.
        Using v = ConBusquedas().Al(Of frmReporte)(Sub(r)
                                                       numeros.Add(String.Join(" ", CType(r.ReportViewer1.LocalReport.DataSources(0).Value, DataTable).AsEnumerable().Select(Function(d) CStr(d("NumeroD")))))
                                                       r.Close()
                                                   End Sub)
            Documento(Of frmEditSaComp)(v, "O/C", "OCT00004", Sub(f) f.btnImprimir.PerformClick())
            Documento(Of frmEditSaacxp)(v, "FAC", "CXT00004", Sub(f) f.btnImprimir.PerformClick())
        End Using
        ' Each entry equals a single number, so each report held exactly one row, the document
        ' that was open.
        Assert.Equal({"OCT00004", "CXT00004"}, numeros)
    End Sub

End Class
