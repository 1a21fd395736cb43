Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports ClosedXML.Excel
Imports SolreRel

''' <summary>
''' Product sheets behind the licence wall: frmCargaMasiva (import, processing, instances export), frmExportar,
''' frmExportarFichaDeProductos and frmBorraFichas, each opened as its menu handler opens it. Writes go to
''' Sucursal2 or are put back, so the seeded numbers other tests read stay as they are.
''' </summary>
Public Class FichasTests

    ''' <summary>Answers the next Open/Save file dialog (Mono's) with ruta, as typed into it and accepted.</summary>
    Private Shared Sub ElegirArchivo(ruta As String)
        ' A Windows Forms timer polls every 100 ms on the UI thread. Callers start it before the
        ' PerformClick that opens the file dialog, because that click does not return while the
        ' modal dialog is open.
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   ' The dialog is found only by its runtime type name and
                                   ' visibility. The first visible one found is taken to be the
                                   ' dialog opened by the caller's click.
                                   Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().Name = "DialogForm")
                                   If f Is Nothing Then Return
                                   ' Disposing the timer stops further ticks, so the path is typed
                                   ' and accepted only once even if the dialog stays open a moment
                                   ' longer.
                                   reloj.Dispose()
                                   ' The dialog window's non-public owner field holds the
                                   ' FileDialog object. Its non-public fileNameComboBox and
                                   ' openSaveButton fields are then read through reflection on
                                   ' FileDialog.
                                   Dim dlg = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                   Dim campo = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
                                   CType(campo("fileNameComboBox"), ComboBox).Text = ruta
                                   ' Typing into the name box and clicking the open/save button
                                   ' accepts the path the way a user would.
                                   CType(campo("openSaveButton"), Button).PerformClick()
                               End Sub
        reloj.Start()
    End Sub

    Private Shared Function Ruta(nombre As String) As String
        ' Each name gets one fixed file in the temp folder. Deleting it first means a test that
        ' reads the file back sees only what the current run wrote. File.Delete does nothing when
        ' the file is absent.
        Dim r = Path.Combine(Path.GetTempPath(), "fichas_" & nombre & ".xlsx")
        File.Delete(r)
        Return r
    End Function

    ''' <summary>A sheet with a header of the given width and the rows below it.</summary>
    Private Shared Function Hoja(nombre As String, columnas As Integer, ParamArray filas()() As Object) As String
        Dim r = Ruta(nombre)
        Using wb As New XLWorkbook
            Dim ws = wb.AddWorksheet("Hoja1")
            ' Row 1 holds one placeholder header per column, so the sheet is columnas wide even
            ' when the data rows are shorter. Data starts at row 2.
            For c = 1 To columnas
                ws.Cell(1, c).Value = "Columna " & c
            Next
            For f = 0 To filas.Length - 1
                For c = 0 To filas(f).Length - 1
                    ' FromObject picks the cell type from the value, so numbers stay numeric and
                    ' strings stay text when the program reads them back.
                    ws.Cell(f + 2, c + 1).Value = XLCellValue.FromObject(filas(f)(c))
                Next
            Next
            wb.SaveAs(r)
        End Using
        Return r
    End Function

    ''' <summary>A product row in frmCargaMasiva's twenty columns: dollar cost, prices 1-3 and U1-U3 at precio, stock 5.</summary>
    Private Shared Function Producto(cod As String, impuesto As String, costo As Double, precio As Double) As Object()
        ' Column layout: code, reference, a 1, description, two blanks, brand, unit, tax code,
        ' cost, six prices, stock 5, three zeros. Producto("HJ001","IVA",2,3) puts the cost 2 in
        ' column 10, the price 3 in columns 11-16 and the stock 5 in column 17.
        Return {cod, "REF-" & cod, 1, "HOJA " & cod, "", "", "MARCA H", "UND", impuesto, costo, precio, precio, precio, precio, precio, precio, 5, 0, 0, 0}
    End Function

    ''' <summary>frmCargaMasiva on seq, products, warehouse 01: loads the sheet, then processes it when asked.</summary>
    Private Shared Function Cargar(seq As Integer, hojaRuta As String, Optional procesar As Boolean = True, Optional conIva As Boolean = False) As Tuple(Of Integer, List(Of String))
        ' The lambda sets this value while the form is open. It is read only after Abrir returns,
        ' which is after the form has closed.
        Dim filas As Integer
        Dim mensajes = Entorno.Abrir(Of frmCargaMasiva)(Sub(f)
                                                            ' The company is picked through Elegir, so
                                                            ' SelectionChangeCommitted fires as it would for a
                                                            ' user. The other combos only get SelectedValue set.
                                                            Entorno.Elegir(f.cmbEmpresa, seq)
                                                            f.cmbDeposito.SelectedValue = "01"
                                                            f.cmbTipo.SelectedValue = 1
                                                            f.chkIva.Checked = conIva
                                                            ' Must be called before the click below, which
                                                            ' blocks until the modal file dialog is answered.
                                                            ElegirArchivo(hojaRuta)
                                                            f.btnBuscarArchivo.PerformClick()
                                                            ' The row count is taken right after loading and
                                                            ' before processing. For a sheet with the wrong
                                                            ' structure it is expected to be 0.
                                                            filas = f.DataGridView1.Rows.Count
                                                            ' When procesar is False the form is closed by Abrir
                                                            ' without processing, so nothing is written to the
                                                            ' database.
                                                            If procesar Then f.btnProcesar.PerformClick()
                                                        End Sub)
        Return Tuple.Create(filas, mensajes)
    End Function

    Private Shared Sub BorrarProductos(bd As String, patron As String)
        ' SAPROD is cleared last, after its tax, stock and extra rows. The LIKE pattern is sent as
        ' a parameter; the table names come only from this fixed list.
        For Each tabla In {"SATAXPRD", "SAEXIS", "SAPROD_10", "SAPROD"}
            Entorno.Ejecutar(bd, "DELETE FROM " & tabla & " WHERE CodProd LIKE @p", "@p", patron)
        Next
    End Sub

    <Fact>
    Public Sub CargaMasivaImportaLaHojaYLaProcesaEnLaSucursal()
        Entorno.Preparar()
        ' Two 20-column rows: HJ001 is taxed (IVA) with dollar cost 2 and price 3; HJ002 is exempt
        ' with cost 1 and price 1.5.
        Dim r = Hoja("carga", 20, Producto("HJ001", "IVA", 2, 3), Producto("HJ002", "EXENTO", 1, 1.5))
        Try
            ' The menu entry asks frmLoginPermiso first.
            Entorno.Abrir(Of frmLoginPermiso)(Sub(f)
                                                  Entorno.Entrar(f)
                                                  Assert.Equal(DialogResult.OK, f.DialogResult)
                                              End Sub)
            ' Company 2 is the one whose writes are read back from Sucursal2 below.
            Dim c = Cargar(2, r)
            Assert.Equal(2, c.Item1)
            Assert.Contains("Total Procesados: 2 de 2", c.Item2)
            ' Sucursal2 is a bolivar branch at factor 38.50: local prices are the dollar ones times the factor.
            Assert.Equal(115.5D, CDec(Entorno.Valor("Sucursal2", "SELECT Precio1 FROM SAPROD WHERE CodProd='HJ001'")))
            ' The dollar cost 2 times 38.50 gives 77, just as the price 3 gives the 115.5 above.
            Assert.Equal(77D, CDec(Entorno.Valor("Sucursal2", "SELECT CostAct FROM SAPROD WHERE CodProd='HJ001'")))
            ' SAPROD_10 keeps the price in dollars as given, together with the user 001 who logged
            ' in through Entrar.
            Assert.Equal(3D, CDec(Entorno.Valor("Sucursal2", "SELECT Pvpdolar1 FROM SAPROD_10 WHERE CodProd='HJ001'")))
            Assert.Equal("001", Entorno.Valor("Sucursal2", "SELECT CodUsua FROM SAPROD_10 WHERE CodProd='HJ001'"))
            ' The sheet's stock of 5 is not expected in SAEXIS; the row for warehouse 01 holds 0.
            Assert.Equal(0D, CDec(Entorno.Valor("Sucursal2", "SELECT Existen FROM SAEXIS WHERE CodProd='HJ001' AND CodUbic='01'")))
            Assert.Equal("IVA", Entorno.Valor("Sucursal2", "SELECT CodTaxs FROM SATAXPRD WHERE CodProd='HJ001'"))
            ' The exempt product is flagged in SAPROD and, unlike HJ001, gets no SATAXPRD row.
            Assert.Equal(1, CInt(Entorno.Valor("Sucursal2", "SELECT EsExento FROM SAPROD WHERE CodProd='HJ002'")))
            Assert.Empty(Entorno.Consultar("Sucursal2", "SELECT CodTaxs FROM SATAXPRD WHERE CodProd='HJ002'").Rows)
        Finally
            ' Removes every HJ product from Sucursal2 even after a failed assertion, so the next
            ' run starts without them.
            BorrarProductos("Sucursal2", "HJ%")
        End Try
    End Sub

    <Fact>
    Public Sub CargaMasivaActualizaElProductoExistenteYQuitaElIvaIncluido()
        Entorno.Preparar()
        Try
            ' The first load creates HJ010. The second load, with new prices, must update that row
            ' rather than add a duplicate; the COUNT check below confirms there is still one.
            Cargar(2, Hoja("nuevo", 20, Producto("HJ010", "IVA", 2, 3)))
            ' conIva ticks chkIva, so the sheet's prices are treated as already including the tax.
            Dim c = Cargar(2, Hoja("cambio", 20, Producto("HJ010", "IVA", 2.32, 4.64)), conIva:=True)
            Assert.Contains("Total Procesados: 1 de 1", c.Item2)
            Assert.Equal(1, CInt(Entorno.Valor("Sucursal2", "SELECT COUNT(*) FROM SAPROD WHERE CodProd='HJ010'")))
            ' 4.64 with 16 % included: 4.00 in dollars, 154.00 at 38.50.
            Assert.Equal(154D, Math.Round(CDec(Entorno.Valor("Sucursal2", "SELECT Precio1 FROM SAPROD WHERE CodProd='HJ010'")), 2))
            ' Only the local Precio1 has the tax removed; the dollar price in SAPROD_10 keeps the
            ' sheet's 4.64 unchanged.
            Assert.Equal(4.64D, CDec(Entorno.Valor("Sucursal2", "SELECT Pvpdolar1 FROM SAPROD_10 WHERE CodProd='HJ010'")))
        Finally
            BorrarProductos("Sucursal2", "HJ%")
        End Try
    End Sub

    <Fact>
    Public Sub CargaMasivaDeServiciosSinDepositoLosCrea()
        Entorno.Preparar()
        Dim r = Hoja("servicios", 20, Producto("HS001", "IVA", 2, 3))
        Try
            Dim mensajes = Entorno.Abrir(Of frmCargaMasiva)(Sub(f)
                                                                Entorno.Elegir(f.cmbEmpresa, 2)
                                                                ' Type 2 loads services. No warehouse is chosen, and
                                                                ' the rows are read back from SASERV instead of
                                                                ' SAPROD.
                                                                f.cmbTipo.SelectedValue = 2
                                                                ElegirArchivo(r)
                                                                f.btnBuscarArchivo.PerformClick()
                                                                f.btnProcesar.PerformClick()
                                                            End Sub)
            Assert.Contains("Total Procesados: 1 de 1", mensajes)
            ' Services use the same 38.50 factor: a 3-dollar price gives 115.5.
            Assert.Equal(115.5D, CDec(Entorno.Valor("Sucursal2", "SELECT Precio1 FROM SASERV WHERE CodServ='HS001'")))
        Finally
            ' SASERV is cleared last, after its tax and extra rows. The HS pattern is a literal
            ' here, not a parameter.
            For Each tabla In {"SATAXSRV", "SASERV_10", "SASERV"}
                Entorno.Ejecutar("Sucursal2", "DELETE FROM " & tabla & " WHERE CodServ LIKE 'HS%'")
            Next
        End Try
    End Sub

    <Fact>
    Public Sub CargaMasivaRechazaUnaHojaSinSusColumnas()
        Entorno.Preparar()
        ' A sheet only 5 columns wide, against the 20 required, is rejected at load time, so
        ' processing is skipped.
        Dim c = Cargar(2, Hoja("corta", 5, {"HJ020", "REF", 1, "CORTA", ""}), procesar:=False)
        Assert.Equal(0, c.Item1)
        ' Assert.Contains over the message list compares whole items, so the text must match
        ' exactly, including its line breaks.
        Assert.Contains("El archivo no coincide con la estructura esperada." & Environment.NewLine & "Columnas en Excel: 5" & Environment.NewLine & "Columnas requeridas: 20", c.Item2)
    End Sub

    <Fact>
    Public Sub CargaMasivaExportaLasInstanciasDeProductos()
        Entorno.Preparar()
        ' Ruta has already deleted any old file, so the workbook opened below is the one this
        ' export writes.
        Dim r = Ruta("instancias")
        Dim mensajes = Entorno.Abrir(Of frmCargaMasiva)(Sub(f)
                                                            Entorno.Elegir(f.cmbEmpresa, 1)
                                                            ElegirArchivo(r)
                                                            ' The save dialog this click opens is answered by
                                                            ' the ElegirArchivo call armed just before it.
                                                            f.cmdExportar.PerformClick()
                                                        End Sub)
        Assert.Contains("El Archivo se Guardo Correctamente.", mensajes)
        Using wb As New XLWorkbook(r)
            Dim ws = wb.Worksheet(1)
            Assert.Equal({"CODIGO", "INSTANCIA"}, {ws.Cell(1, 1).GetText(), ws.Cell(1, 2).GetText()})
            ' Codes are written into text cells; child instances are indented under their parent.
            Assert.Equal({"1", "3"}, {ws.Cell(2, 1).GetText(), ws.Cell(3, 1).GetText()})
            Assert.Equal("VIVERES", ws.Cell(2, 2).GetText().Trim())
            Assert.EndsWith("      CHARCUTERIA", ws.Cell(3, 2).GetText())
            ' The export is expected to hold only the two instances, so row 4 stays empty.
            Assert.True(ws.Cell(4, 1).IsEmpty())
        End Using
    End Sub

    <Fact>
    Public Sub ExportarFichaDeProductosEscribeLaHojaQueLeeCargaMasiva()
        Entorno.Preparar()
        Dim r = Ruta("ficha")
        Entorno.Abrir(Of frmExportarFichaDeProductos)(Sub(f)
                                                          f.cmbEmpresa.SelectedValue = 1
                                                          ElegirArchivo(r)
                                                          f.cmdProcesar.PerformClick()
                                                      End Sub)
        ' A new frmCargaMasiva is created only to read its grid columns. Their header texts must
        ' equal the exported header row, which keeps export and import on the same column layout.
        Dim grid = New frmCargaMasiva().DataGridView1
        Using wb As New XLWorkbook(r)
            Dim ws = wb.Worksheet(1)
            Assert.Equal(grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText), ws.Row(1).CellsUsed().Select(Function(c) c.GetText()))
            ' Skip(1) drops the header; the codes follow in P001, P002, P003 order.
            Assert.Equal({"P001", "P002", "P003"}, ws.Column(1).CellsUsed().Skip(1).Select(Function(c) c.GetText()))
            ' Column 9 is the tax code. P002 has none, so its cell is empty.
            Assert.Equal({"IVA", "", "IVA"}, {ws.Cell(2, 9).Value.ToString(), ws.Cell(3, 9).Value.ToString(), ws.Cell(4, 9).Value.ToString()})
            ' Row 2 is P001: cost 2, price 3 and stock 50, in columns 10, 11 and 17 of the import
            ' layout.
            Assert.Equal({2.0, 3.0, 50.0}, {ws.Cell(2, 10).GetDouble(), ws.Cell(2, 11).GetDouble(), ws.Cell(2, 17).GetDouble()})
        End Using
    End Sub

    <Fact>
    Public Sub ExportarSacaLosPreciosEnDivisasDeLaSucursal()
        Entorno.Preparar()
        Dim r = Ruta("precios")
        Entorno.Abrir(Of frmExportar)(Sub(f)
                                          f.cmbEmpresa.SelectedValue = 1
                                          ElegirArchivo(r)
                                          f.cmdExportar.PerformClick()
                                      End Sub)
        Using wb As New XLWorkbook(r)
            Dim ws = wb.Worksheet(1)
            ' One header row plus the three products P001-P003 gives 4 used rows.
            Assert.Equal(4, ws.RowsUsed().Count())
            Assert.Equal({"P003", "JAMON 1KG"}, {ws.Cell(4, 1).GetText(), ws.Cell(4, 2).GetText()})
            ' Columns 3 to 6 of P003's row hold the dollar cost 10 and the prices 15, 14 and 13.
            Assert.Equal({10.0, 15.0, 14.0, 13.0}, Enumerable.Range(3, 4).Select(Function(c) ws.Cell(4, c).GetDouble()))
        End Using
    End Sub

    <Fact>
    Public Sub ExportarCargaLosPreciosDeUnaHojaEnLosCodigosQueLaSucursalTiene()
        Entorno.Preparar()
        ' Six columns: code, description, dollar cost and three dollar prices. NOEXISTE is not in
        ' Sucursal2, so only one of the two rows should be applied.
        Dim r = Hoja("importar", 6, {"P002", "HARINA 1KG", 1.1, 1.6, 1.5, 1.4}, {"NOEXISTE", "X", 1, 1, 1, 1})
        Try
            Dim mensajes = Entorno.Abrir(Of frmExportar)(Sub(f)
                                                             f.cmbEmpresa.SelectedValue = 2
                                                             ElegirArchivo(r)
                                                             f.cmdImportar.PerformClick()
                                                         End Sub)
            Assert.Contains("Total Procesados: 1 de 2", mensajes)
            Assert.Equal({1.1D, 1.6D, 1.5D, 1.4D}, {"Costodolar", "Pvpdolar1", "Pvpdolar2", "Pvpdolar3"}.Select(Function(c) CDec(Entorno.Valor("Sucursal2", "SELECT " & c & " FROM SAPROD_10 WHERE CodProd='P002'"))))
        Finally
            ' Writes P002's earlier dollar values back whether or not the import succeeded,
            ' because other tests read them.
            Entorno.Ejecutar("Sucursal2", "UPDATE SAPROD_10 SET Costodolar=1,Pvpdolar1=1.5,Pvpdolar2=1.4,Pvpdolar3=1.3 WHERE CodProd='P002'")
        End Try
    End Sub

    ''' <summary>The seeded open ticket E0000001 of Sucursal1; other documents stay. Put back afterwards.</summary>
    <Fact>
    Public Sub BorraFichasBorraLasFichasAbiertasDeLaSucursal()
        Entorno.Preparar()
        ' Snapshots the open tickets and their items before anything is deleted, so the Finally
        ' block can reinsert them. The assertion below requires exactly one ticket.
        Dim fact = Entorno.Consultar("Sucursal1", "SELECT * FROM SAFACT WHERE TipoFac='S'")
        Dim items = Entorno.Consultar("Sucursal1", "SELECT * FROM SAITEMFAC WHERE TipoFac='S'")
        ' The count of other document types is compared after the run, showing that only type S
        ' was deleted.
        Dim otros = Entorno.Valor("Sucursal1", "SELECT COUNT(*) FROM SAFACT WHERE TipoFac<>'S'")
        Assert.Equal(1, fact.Rows.Count)
        Try
            ' Every message box is answered Yes here, so the deletion goes ahead past its
            ' confirmation.
            Dim mensajes = Entorno.Abrir(Of frmBorraFichas)(Sub(f)
                                                                f.cmbEmpresa.SelectedValue = 1
                                                                f.cmdProcesar.PerformClick()
                                                            End Sub, DialogResult.Yes)
            ' Exactly two messages, in this order: the confirmation with the count and branch
            ' name, then the result.
            Assert.Equal({"Se borrarán 1 fichas abiertas de SUCURSAL UNO. ¿Desea continuar?", "Fichas borradas: 1"}, mensajes)
            Assert.Equal(0, CInt(Entorno.Valor("Sucursal1", "SELECT COUNT(*) FROM SAFACT WHERE TipoFac='S'")))
            Assert.Equal(0, CInt(Entorno.Valor("Sucursal1", "SELECT COUNT(*) FROM SAITEMFAC WHERE TipoFac='S'")))
            Assert.Equal(otros, Entorno.Valor("Sucursal1", "SELECT COUNT(*) FROM SAFACT WHERE TipoFac<>'S'"))
        Finally
            ' SAFACT rows are reinserted before their SAITEMFAC items.
            For Each t In {fact, items}
                For Each fila As DataRow In t.Rows
                    ' For each saved row, takes every column except NroUnico whose value is not
                    ' null. Null columns are not listed in the INSERT at all.
                    Dim cols = t.Columns.Cast(Of DataColumn).Where(Function(c) c.ColumnName <> "NroUnico" AndAlso Not IsDBNull(fila(c))).ToList()
                    ' Column names come from the snapshot's schema; each value is passed as a
                    ' parameter named after its column.
                    Entorno.Ejecutar("Sucursal1", "INSERT INTO " & If(t Is fact, "SAFACT", "SAITEMFAC") & " (" & String.Join(",", cols.Select(Function(c) c.ColumnName)) & ") VALUES (" & String.Join(",", cols.Select(Function(c) "@" & c.ColumnName)) & ")",
                                     cols.SelectMany(Function(c) New Object() {"@" & c.ColumnName, fila(c)}).ToArray())
                Next
            Next
        End Try
    End Sub

    <Fact>
    Public Sub BorraFichasNoBorraSiElUsuarioNoConfirma()
        Entorno.Preparar()
        ' Every message box is answered No, declining the confirmation.
        Dim mensajes = Entorno.Abrir(Of frmBorraFichas)(Sub(f)
                                                            f.cmbEmpresa.SelectedValue = 1
                                                            f.cmdProcesar.PerformClick()
                                                        End Sub, DialogResult.No)
        ' Only the confirmation appears; no result message follows a No.
        Assert.Single(mensajes)
        ' The open ticket is still there after the refusal.
        Assert.Equal(1, CInt(Entorno.Valor("Sucursal1", "SELECT COUNT(*) FROM SAFACT WHERE TipoFac='S'")))
    End Sub

End Class
