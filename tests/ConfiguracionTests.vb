Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' frmConfigurarConexion behind frmLoginPermiso, opened as mdiSolreRel's "Configuración estación"
''' does; the options go to SUCURSAL DOS (seq 2), which no other test reads.
''' </summary>
Public Class ConfiguracionTests

    ''' <summary>Answers the login with user 001 and the password (then Cancelar if it stays open) and runs the menu entry; returns how many frmConfigurarConexion opened.</summary>
    Private Shared Function Configuracion(ByVal v As Ventanas, ByVal accion As Action(Of frmConfigurarConexion), Optional ByVal clave As String = "1234") As Integer
        Entorno.Preparar()
        ' libgdiplus opens Image.FromFile's "<dir>\Zorro.png" as written (MONO_IOMAP maps managed file access only).
        For Each imagen In {"Zorro.png", "ZorroDown.png"}
            ' Creates a link named "<cwd>\imagen" pointing to the real image. -f replaces an
            ' existing link, so repeated calls do not fail. WaitForExit makes sure the link exists
            ' before the form loads the images.
            Process.Start("ln", "-sf """ & Path.GetFullPath(imagen) & """ """ & Environment.CurrentDirectory & "\" & imagen & """").WaitForExit()
        Next
        ' Registered on each call, so a later call's password takes the place of the earlier one.
        v.Al(Of frmLoginPermiso)(Sub(l) Entorno.Entrar(l, clave))
        ' Passing TrasLogin makes the menu entry go through the login first. The count returned is
        ' 0 when the login refuses.
        Return Entorno.Abrir(Of frmConfigurarConexion)(v, accion, AddressOf Entorno.TrasLogin(Of frmConfigurarConexion))
    End Function

    Private Shared Function Sucursal(ByVal columna As String) As Object
        ' Reads one column of the seq 2 row in the main database. The column name is put into the
        ' SQL text as given, so only the tests' fixed column names are passed.
        Return Entorno.Valor(Entorno.BaseDatosPrincipal, "SELECT " & columna & " FROM sucursales WHERE seq = 2")
    End Function

    <Fact>
    Public Sub SoloLaClaveDelUsuarioAbreLaConfiguracion()
        Using v As New Ventanas()
            ' With the wrong password, no configuration window opens and only the refusal message
            ' is recorded.
            Assert.Equal(0, Configuracion(v, Sub(f)
                                              End Sub, "mala"))
            Assert.Equal({"Usuario o clave incorrectos."}, v.Mensajes)
            ' The default password "1234" opens one window, and no connection is chosen when it
            ' opens.
            Assert.Equal(1, Configuracion(v, Sub(f) Assert.Equal("", f.cmbConexiones.Text)))
            Assert.Equal("001", ModulePrincipal.CodUsuaLogin)
        End Using
    End Sub

    <Fact>
    Public Sub LasOpcionesYLaBalanzaGuardadasSeLeenAlVolverAAbrir()
        Dim ruta = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "balanza-config")
        Using v As New Ventanas(DialogResult.Yes)
            Configuracion(v, Sub(f)
                                 ' Index 2 picks SUCURSAL DOS (seq 2), which no other test reads.
                                 Entorno.Elegir(f.cmbConexiones, 2)
                                 f.chkAuditoriaPrecios.Checked = True
                                 f.chkFactorCxC.Checked = False
                                 f.chkPrecio2.Checked = False
                                 f.chkDeposito.Checked = True
                                 f.cmbDeposito.SelectedValue = "01"
                                 f.btnEditar.PerformClick()
                                 ' After Editar, the test expects the connection combo to read
                                 ' empty again.
                                 Assert.Equal("", f.cmbConexiones.Text)
                                 ' The scale settings are on TabPage2, so that tab is selected
                                 ' first.
                                 f.TabControl1.SelectedTab = f.TabPage2
                                 f.txtRutaArchivo.Text = ruta
                                 f.cmbPrecio.SelectedValue = "2"
                                 f.cmbTipoBalanza.SelectedValue = "01"
                                 f.cmbSeparadorDecimal.SelectedValue = ","
                                 f.cmbMoneda.SelectedValue = "USD"
                                 f.cmdGuardar.PerformClick()
                             End Sub)
            ' Reads back from the sucursales row what the checkboxes and the depot combo saved.
            Assert.True(CBool(Sucursal("audPrecio10")))
            Assert.False(CBool(Sucursal("precio2")))
            Assert.Equal("01", Sucursal("CodDepo"))
            Configuracion(v, Sub(f)
                                 ' The scale settings show as soon as the window opens, before any
                                 ' connection is chosen. The branch options at 298 show only after
                                 ' connection 2 is picked.
                                 Assert.Equal({ruta, "2", "01", ",", "USD"}, {f.txtRutaArchivo.Text, f.cmbPrecio.SelectedValue, f.cmbTipoBalanza.SelectedValue, f.cmbSeparadorDecimal.SelectedValue, f.cmbMoneda.SelectedValue})
                                 Entorno.Elegir(f.cmbConexiones, 2)
                                 Assert.Equal({True, False, False, True}, {f.chkAuditoriaPrecios.Checked, f.chkFactorCxC.Checked, f.chkPrecio2.Checked, f.chkDeposito.Checked})
                                 Assert.Equal("01", f.cmbDeposito.SelectedValue)
                             End Sub)
            ' Only the first opening saves, so both "actualizado" messages come from that single
            ' Guardar.
            Assert.Equal({"Registro actualizado con exito...", "Registro actualizado con exito..."}, v.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub UnaConexionProbadaSeAgregaYSeBorraYUnaMalaSeRechaza()
        ' Counts the test branch rows in the main database. It is called before and after deleting
        ' and again in cleanup checks.
        Dim filas = Function() Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT seq FROM sucursales WHERE sucursal = 'SUCURSAL PRUEBA'").Rows.Count
        ' agregada starts at -1, so a run that never reaches the add fails the check that it
        ' equals 1.
        Dim agregada As Integer = -1, rechazada As Boolean, fallo As Exception = Nothing
        Try
            Using v As New Ventanas()
                v.Al(Of frmConfigurarConexionesDet)(
                    Sub(d)
                        Try
                            d.txtServer.Text = Entorno.Servidor
                            d.txtBd.Text = "NoExiste"
                            d.txtUser.Text = Entorno.Usuario
                            d.txtPassword.Text = Entorno.Clave
                            d.btnProbar.PerformClick()
                            ' Testing against a database that does not exist should leave
                            ' btnAgregar disabled.
                            rechazada = Not d.btnAgregar.Enabled
                            d.txtBd.Text = "Sucursal2"
                            d.btnProbar.PerformClick()
                            d.txtEmpresa.Text = "SUCURSAL PRUEBA"
                            d.btnAgregar.PerformClick()
                            agregada = filas()
                            Dim fila = d.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(1).Value) = "SUCURSAL PRUEBA")
                            d.DataGridView1.CurrentCell = fila.Cells(1)
                            fila.Selected = True
                            ' OnCellContentDoubleClick is protected, so it is called through
                            ' reflection. That raises CellContentDoubleClick on the grid, as a
                            ' double click on the row's second cell would.
                            GetType(DataGridView).GetMethod("OnCellContentDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.DataGridView1, {New DataGridViewCellEventArgs(1, fila.Index)})
                            d.btnEliminar.PerformClick()
                        Catch ex As Exception
                            ' The exception is kept rather than thrown here, so btnCerrar still
                            ' runs and the dialog closes.
                            fallo = ex
                        End Try
                        Entorno.Clic(d.btnCerrar)
                    End Sub)
                Configuracion(v, Sub(f) f.btnNewConexion.PerformClick())
                ' ExceptionDispatchInfo rethrows the stored exception with its original stack
                ' trace.
                If fallo IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fallo).Throw()
                ' The order checks the sequence: a failed test, a successful test, the insert,
                ' then the delete.
                Assert.Equal({"ERROR: conectando con la base de datos. Verifique.", "CONEXION: éxitosa con la base de datos.", "Registro ingresado con exito...", "Registro actualizado con exito..."}, v.Mensajes)
            End Using
            Assert.True(rechazada)
            Assert.Equal(1, agregada)
            Assert.Equal(0, filas())
        Finally
            ' Removes the test branch even when an assertion or the dialog failed.
            Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "DELETE FROM sucursales WHERE sucursal = 'SUCURSAL PRUEBA'")
        End Try
    End Sub

    <Fact>
    Public Sub PlayArrancaElServicioYStopLoDetiene()
        Using v As New Ventanas()
            Configuracion(v, Sub(f)
                                 f.TabControl1.SelectedTab = f.TabPage2
                                 f.cmdPlay.PerformClick()
                                 Assert.True(f.cmdStop.Enabled)
                             End Sub)
            Configuracion(v, Sub(f)
                                 f.TabControl1.SelectedTab = f.TabPage2
                                 ' The second window opens with Play disabled, so the state set by
                                 ' the first window's Play outlives that window.
                                 Assert.False(f.cmdPlay.Enabled)
                                 f.cmdStop.PerformClick()
                                 Assert.True(f.cmdPlay.Enabled)
                             End Sub)
        End Using
    End Sub

    ''' <summary>Prorrateo on: a supplier's purchase (H) and order (J) with the same number each get their own deductible amount.</summary>
    <Fact>
    Public Sub ElProrrateoGuardaElMontoDeducibleDeCadaDocumento()
        ' Returns every deductible amount stored for PRO00001 of the given type, so a duplicate or
        ' missing row fails the array comparison.
        Dim deducible = Function(tipo As String) Entorno.Consultar("Sucursal2", "SELECT [Monto Deducible] FROM SACOMP_11 WHERE NumeroD = 'PRO00001' AND TipoCom = @t", "@t", tipo).AsEnumerable().Select(Function(r) CDec(r(0))).ToArray()
        Try
            Using v As New Ventanas()
                Configuracion(v, Sub(f)
                                     Entorno.Elegir(f.cmbConexiones, 2)
                                     ' The items are inserted while prorrateo is on, and it is
                                     ' switched off again at 376. The cleanup also drops the
                                     ' CREDITOS_FISCALES_PARCIALES trigger if it exists, so it
                                     ' does not outlive the test.
                                     f.chkProrrateo.Checked = True
                                     ' Same supplier, number and line for both types, with tax 16
                                     ' for H and 8 for J. Getting back 16 and 8 shows the two are
                                     ' kept apart by type.
                                     For Each item In {"'H', 'PRO00001', 'PR01', 1, 16", "'J', 'PRO00001', 'PR01', 1, 8"}
                                         Entorno.Ejecutar("Sucursal2", "INSERT INTO SAITEMCOM (TipoCom, NumeroD, CodProv, NroLinea, MtoTax, EsServ) VALUES (" & item & ", 1)")
                                     Next
                                     f.chkProrrateo.Checked = False
                                 End Sub)
            End Using
            Assert.Equal({16D}, deducible("H"))
            Assert.Equal({8D}, deducible("J"))
        Finally
            For Each s In {"IF OBJECT_ID('CREDITOS_FISCALES_PARCIALES', 'TR') IS NOT NULL DROP TRIGGER CREDITOS_FISCALES_PARCIALES",
                           "DELETE FROM SAITEMCOM WHERE NumeroD = 'PRO00001'", "DELETE FROM SACOMP_11 WHERE NumeroD = 'PRO00001'"}
                Entorno.Ejecutar("Sucursal2", s)
            Next
        End Try
    End Sub

    ''' <summary>Procesos: a purchase and a payable of November whose document date FechaI came after the posting date.</summary>
    <Fact>
    Public Sub LasFechasInvertidasDeComprasSeCuentanYSeIntercambian()
        Entorno.Preparar()
        ' Each document is inserted with all three dates on 2024-11-05, and then FechaI is moved
        ' to 2024-11-08. This leaves FechaI three days after FechaE.
        For Each s In {"DELETE FROM SACOMP WHERE NumeroD = 'FEC00001'", "DELETE FROM SAACXP WHERE NumeroD = 'FEC00001'",
                       "INSERT INTO SACOMP (TipoCom, NumeroD, CodProv, FechaE, FechaI, FechaV) VALUES ('H', 'FEC00001', 'PR01', '2024-11-05', '2024-11-05', '2024-11-05')",
                       "INSERT INTO SAACXP (CodProv, TipoCxP, NumeroD, FechaE, FechaI, FechaV) VALUES ('PR01', '10', 'FEC00001', '2024-11-05', '2024-11-05', '2024-11-05')",
                       "UPDATE SACOMP SET FechaI = '2024-11-08' WHERE NumeroD = 'FEC00001'", "UPDATE SAACXP SET FechaI = '2024-11-08' WHERE NumeroD = 'FEC00001'"}
            Entorno.Ejecutar("Sucursal2", s)
        Next
        Dim contadas As String = ""
        Using v As New Ventanas(DialogResult.Yes)
            Configuracion(v, Sub(f)
                                 Entorno.Elegir(f.cmbConexiones, 2)
                                 f.TabControl1.SelectedTab = f.TabPage4
                                 f.dtpFechaDesdeCompra.Value = New Date(2024, 11, 1)
                                 f.dtpFechaHastaCompra.Value = New Date(2024, 11, 30)
                                 f.btnConsultarCompras.PerformClick()
                                 ' The two labels give the counts found for purchases and
                                 ' payables, joined as "purchases/payables".
                                 contadas = f.lblCompras.Text & "/" & f.lblCxP.Text
                                 f.btnEjecutarCambio.PerformClick()
                             End Sub)
        End Using
        Assert.Equal("1/1", contadas)
        For Each tabla In {"SACOMP", "SAACXP"}
            Dim fila = Entorno.Consultar("Sucursal2", "SELECT FechaE, FechaI FROM " & tabla & " WHERE NumeroD = 'FEC00001'").Rows(0)
            ' After the change the dates are swapped: FechaE is now 8 November and FechaI 5
            ' November.
            Assert.Equal({New Date(2024, 11, 8), New Date(2024, 11, 5)}, {CDate(fila("FechaE")).Date, CDate(fila("FechaI")).Date})
        Next
    End Sub

    ''' <summary>With the margin per instance on, a margin written for a third-level instance (path of 15 characters) reaches its own subtree and not its sibling's.</summary>
    <Fact>
    Public Sub ElMargenDeUnaInstanciaLlegaSoloASuRama()
        Using v As New Ventanas(DialogResult.Yes)
            Try
                Configuracion(v, Sub(f)
                                     Entorno.Elegir(f.cmbConexiones, 2)
                                     ' Turns on the per-instance margin for SUCURSAL DOS before
                                     ' the instances are inserted.
                                     f.chkUtilidadDepartamento.Checked = True
                                 End Sub)
                ' Instance 3 hangs from 1 at level 2, and 4 and 5 hang from 3 at level 3, so 4 and
                ' 5 are siblings.
                For Each i In {"3, 'CHARCUTERIA', 1, 0, 2", "4, 'JAMONES', 3, 0, 3", "5, 'QUESOS', 3, 0, 3"}
                    Entorno.Ejecutar("Sucursal2", "INSERT INTO SAINSTA (CodInst, Descrip, InsPadre, TipoIns, Nivel) VALUES (" & i & ")")
                Next
                Entorno.Ejecutar("Sucursal2", "INSERT INTO SAINSTA_10 (CodInst, Utilidad) VALUES ('4', 30)")
                ' Only instance 4 has margin 30, so neither sibling 5 nor parent 3 received it.
                Assert.Equal({"4"}, Entorno.Consultar("Sucursal2", "SELECT CodInst FROM SAINSTA_10 WHERE Utilidad = 30").AsEnumerable().Select(Function(r) CStr(r(0))))
            Finally
                ' Runs in Finally, inside the same Using, so the option is turned off again even
                ' when the assertion fails.
                Configuracion(v, Sub(f)
                                     Entorno.Elegir(f.cmbConexiones, 2)
                                     f.chkUtilidadDepartamento.Checked = False
                                 End Sub)
                Entorno.Ejecutar("Sucursal2", "DELETE FROM SAINSTA_10")
                ' Keeps instances 1 and 2 and removes the ones this test added.
                Entorno.Ejecutar("Sucursal2", "DELETE FROM SAINSTA WHERE CodInst > 2")
            End Try
        End Using
    End Sub

End Class
