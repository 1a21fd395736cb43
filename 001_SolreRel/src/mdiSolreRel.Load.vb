Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail
Imports System.Data.OleDb
Imports ClosedXML.Excel

Partial Public Class mdiSolreRel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the startup checks in order and stops the process when one fails. It reads the database
    ''' settings, tests CadenaConex, reads the web address and checks the serial, and records the
    ''' station. Then it compares program and database revisions, possibly launching an updater, and
    ''' refreshes the licence dates kept double-encrypted in the registry. Finally it either locks
    ''' the main menus when no days are left, or enables each menu item from the user's permission
    ''' rows, and fills the status bar. Any exception inside ends the program after a message, so
    ''' the form never runs half configured.
    ''' </summary>
    Private Sub MdiSolreRel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        dfrm = True

        Try
            ' Comes before every use of CadenaConex below.
            LeerArchivoConfiguracionBD()
            ' GetSetting and SaveSetting work on the per-user Visual Basic program settings in the
            ' registry. This value is only read here; an empty one ends the program further down,
            ' after the database and version steps have already run.
            CodUsuarioWEB = GetSetting("Garrarix_Prices", "Counts", "CodUsuarioWEB", "")

            ' On a failed test, End stops the process at once without the usual form closing
            ' events, so nothing after it runs.
            Dim dblRes As Boolean = BaseDatos.ProbarConexion(CadenaConex)
            If dblRes = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End
            Else
                ' UrlWeb is later joined directly with a relative path to build the updater
                ' address, so that address is only right if UrlWeb ends with a slash.
                UrlWeb = BuscarUrlConex()
                VerificarSerial()
            End If

            ' strHost appears in the version prompt below and is written by other forms into audit
            ' rows as Estacion.
            strHost = ObtenerNombreEstacion()
            ObtenerMac()

            ' There are three outcomes. A newer local revision, or any difference between the
            ' version strings, writes this program's revision and version into DS_CONEX. An equal
            ' revision does nothing, and an older one asks to update. For example, local 12
            ' against 10 in the database stores 12, while local 8 against 10 prompts. The UPDATE
            ' has no WHERE, so every DS_CONEX row gets the values.
            If (revisionVersion > revisionBD) Or (versionRBD <> versionRevisionBD) Then
                BaseDatos.NonQuery("UPDATE DS_CONEX SET Revision= '" & revisionVersion & "',Version= '" & versionRevisionBD & "' ", CadenaConex)
            Else

                If revisionVersion < revisionBD Then
                    ' Answering No closes the program, so a station behind the server does not go
                    ' on working.
                    If (MessageBox.Show("La estación : " & strHost & ", posee una version anterior a la instalada en el Servidor. Desea descargar la nueva Versión?", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes) Then
                        Cursor.Current = Cursors.WaitCursor
                        ' The updater is saved in the process's current working directory, which
                        ' is not necessarily the folder of the executable.
                        Dim wp As String = Environment.CurrentDirectory + "\"
                        ' The updater is started, and the program quits, only when the download
                        ' reports success and the file is there. Otherwise the cursor is restored
                        ' and startup goes on with this version.
                        If Descargar_Archivo(UrlWeb & "descargas/ActualizadorSolreRel.exe", wp & "ActualizadorSolreRel.exe") Then
                            If File.Exists(wp & "ActualizadorSolreRel.exe") Then
                                System.Diagnostics.Process.Start(wp & "ActualizadorSolreRel.exe")
                                ' Application.Exit does not end the method by itself, so Exit Sub
                                ' follows to skip the rest of the load.
                                Application.Exit()
                                Exit Sub
                            End If
                        End If
                        Cursor.Current = Cursors.Default
                    Else
                        ' Exit Sub again keeps the rest of the load from running while the
                        ' application shuts down.
                        Application.Exit()
                        Exit Sub
                    End If
                End If
            End If

            ' One Simple3Des instance does all the encrypting and decrypting of the licence
            ' settings below.
            Dim TripleDES As New Simple3Des("YOUR_ENCRYPTION_KEY")

            ' The value from BuscarFechaLocal becomes the start point of the days-left count,
            ' after the registry round trip below.
            FechaDiaWEB = BuscarFechaLocal()

            ' Each registry value is encrypted twice, and every read below decrypts twice, the
            ' same number of passes in reverse.
            SaveSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", TripleDES.EncryptData(TripleDES.EncryptData(FechaDiaWEB)))

            FechaActivacionWEB2 = GetSetting("Garrarix_Prices", "Counts", "FechaActivacionWEB", "")
            FechaVencimientoWEB2 = GetSetting("Garrarix_Prices", "Counts", "FechaVencimientoWEB", "")
            ' Read right after the save above, so this is normally the double-encrypted form of
            ' the value just computed.
            FechaDiaWEB2 = GetSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", "")
            CanalInstalador = GetSetting("Garrarix_Prices", "Counts", "Canal", "")

            ' A stored value of '1' locks the program below, whatever the days left.
            estatus_licencia = GetSetting("Garrarix_Prices", "Counts", "inactivo", "")

            ' A length above 10 is taken to mean the value is already encrypted, so it is
            ' decrypted twice. A value of 10 characters or fewer is treated as plain. It is
            ' encrypted twice, saved over the setting, read back and decrypted, so the variable
            ' keeps the plain value and the registry now holds the encrypted form. The activation
            ' and expiry values follow the same rule.
            If FechaDiaWEB2.Length > 10 Then
                FechaDiaWEB = TripleDES.DecryptData(TripleDES.DecryptData(FechaDiaWEB2))
            Else
                ' Overwriting the setting with its encrypted form means later starts take the
                ' decrypt branch.
                SaveSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", TripleDES.EncryptData(TripleDES.EncryptData(FechaDiaWEB2)))
                FechaDiaWEB = TripleDES.DecryptData(TripleDES.DecryptData(GetSetting("Garrarix_Prices", "Counts", "FechaDiaWEB", "")))
            End If

            ' FechaActivacionWEB is decoded here but not read again in this method.
            If FechaActivacionWEB2.Length > 10 Then
                FechaActivacionWEB = TripleDES.DecryptData(TripleDES.DecryptData(FechaActivacionWEB2))
            Else
                SaveSetting("Garrarix_Prices", "Counts", "FechaActivacionWEB", TripleDES.EncryptData(TripleDES.EncryptData(FechaActivacionWEB2)))
                FechaActivacionWEB = TripleDES.DecryptData(TripleDES.DecryptData(GetSetting("Garrarix_Prices", "Counts", "FechaActivacionWEB", "")))
            End If

            ' This value is the end point of the days-left count below.
            If FechaVencimientoWEB2.Length > 10 Then
                FechaVencimientoWEB = TripleDES.DecryptData(TripleDES.DecryptData(FechaVencimientoWEB2))
            Else
                SaveSetting("Garrarix_Prices", "Counts", "FechaVencimientoWEB", TripleDES.EncryptData(TripleDES.EncryptData(FechaVencimientoWEB2)))
                FechaVencimientoWEB = TripleDES.DecryptData(TripleDES.DecryptData(GetSetting("Garrarix_Prices", "Counts", "FechaVencimientoWEB", "")))
            End If

            ' Checked only now, so by this point DS_CONEX may already have been updated and the
            ' registry dates rewritten.
            If CStr(CodUsuarioWEB) = "" Then
                MessageBox.Show("No puede copiar el software, contactenos para activar.", "SAINT", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End
            End If

            ' Counts whole days from FechaDiaWEB to FechaVencimientoWEB, with the strings
            ' converted to dates by late binding. If the second is 20 days after the first the
            ' result is 20; if it is earlier the result is negative.
            varDiasActivos = DateDiff(DateInterval.Day, FechaDiaWEB, FechaVencimientoWEB)

            ' Zero or fewer days, or the locked flag, disables the main menus and toolbar buttons
            ' and skips the permission loop, so nothing in this method turns them back on.
            If varDiasActivos <= 0 Or estatus_licencia = "1" Then

                ToolStripDiasName.ForeColor = Color.Red
                lblMensajeExpira.Visible = True

                ' Only the top menus and toolbar buttons are switched off here; the items under a
                ' disabled top menu cannot be opened anyway.
                mnuArchivo.Enabled = False
                mnuReportes.Enabled = False
                ToolStripActualizarPrecios.Enabled = False
                ToolStripConexion.Enabled = False
                ToolStripExportar.Enabled = False
            Else


                ' These three flags start True and are changed only by the IdMnu 1 row, always
                ' together. Rows for IdMnu 2, 3 and 4 read them to decide whether their toolbar
                ' buttons may be re-enabled. The query has no ORDER BY, so a row for 2, 3 or 4
                ' read before the row for 1 still finds the initial True.
                Dim ActivarArch As Boolean = True
                Dim ActivarAct As Boolean = True
                Dim ActivarEx As Boolean = True

                '--------------------------------Activar boton Archivo--------------------------
                Dim dt As New DataTable
                ' Single quotes in CodUsua are doubled so the name stays one SQL literal. Copy
                ' gives this method its own table.
                Dim s As String = "SELECT * FROM DS_MENU_USER_P WHERE CodUsua='" & Replace(CodUsua, "'", "''") & "'  "
                dt = BaseDatos.HacerQuery(s, CadenaConex).Copy
                ' With no permission rows, every menu item keeps the Enabled state it already had.
                If dt.Rows.Count > 0 Then
                    For Filas As Integer = 0 To dt.Rows.Count - 1
                        '**** Menu Archivo  id=1
                        If dt.Rows(Filas)("IdMnu") = 1 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ' Turning Archivo on also turns on its three toolbar buttons, and
                                ' the flags let the rows for IdMnu 2 to 4 keep those buttons on
                                ' later.
                                mnuArchivo.Enabled = True
                                ToolStripActualizarPrecios.Enabled = True
                                ToolStripExportar.Enabled = True
                                ToolStripConexion.Enabled = True
                                ActivarArch = True
                                ActivarAct = True
                                ActivarEx = True
                            Else
                                ' Turning Archivo off also turns off its toolbar buttons and
                                ' clears the flags. Rows 2 to 4 processed afterwards then cannot
                                ' re-enable those buttons, though they still switch their own menu
                                ' items.
                                mnuArchivo.Enabled = False
                                ToolStripActualizarPrecios.Enabled = False
                                ToolStripExportar.Enabled = False
                                ToolStripConexion.Enabled = False
                                ActivarArch = False
                                ActivarAct = False
                                ActivarEx = False
                            End If
                        End If
                        '**** Menu >>Actualizar Precios   id=2
                        If dt.Rows(Filas)("IdMnu") = 2 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ActualizarPreciosToolStripMenuItem.Enabled = True
                                ' The toolbar shortcut is re-enabled only while the Archivo flags
                                ' are set; the menu item itself follows its own row.
                                If ActivarArch = True Then
                                    ToolStripActualizarPrecios.Enabled = True
                                End If
                            Else
                                ActualizarPreciosToolStripMenuItem.Enabled = False
                                ' Disabling always reaches the toolbar button, whatever the
                                ' Archivo flags hold.
                                ToolStripActualizarPrecios.Enabled = False
                            End If
                        End If
                        '**** Menu >>Importar/Exportar    id=3
                        If dt.Rows(Filas)("IdMnu") = 3 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ImportarExportarToolStripMenuItem.Enabled = True
                                ' Applies the same gating to the export button. Since all three
                                ' flags are set together, any of them reflects the IdMnu 1 row.
                                If ActivarAct = True Then
                                    ToolStripExportar.Enabled = True
                                End If
                            Else
                                ImportarExportarToolStripMenuItem.Enabled = False
                                ToolStripExportar.Enabled = False
                            End If
                        End If
                        '**** Menu >>Configuración de la Estación   id=4
                        If dt.Rows(Filas)("IdMnu") = 4 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ConfiguraciónEstaciónToolStripMenuItem.Enabled = True
                                ' Applies the same gating to the connection button.
                                If ActivarEx = True Then
                                    ToolStripConexion.Enabled = True
                                End If
                            Else
                                ConfiguraciónEstaciónToolStripMenuItem.Enabled = False
                                ToolStripConexion.Enabled = False
                            End If
                        End If
                        '**** Menu >>Control de Usuarios   id=5
                        If dt.Rows(Filas)("IdMnu") = 5 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ' Control de Usuarios has no toolbar button and no flag, so its
                                ' row affects this item only.
                                ControlDeUsuariosToolStripMenuItem.Enabled = True
                            Else
                                ControlDeUsuariosToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu Procesos
                        If dt.Rows(Filas)("IdMnu") = 6 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ' A disabled parent menu item does not open its drop-down, so
                                ' turning Procesos off makes its sub-items unreachable whatever
                                ' their own rows say.
                                ProcesosToolStripMenuItem.Enabled = True
                            Else
                                ProcesosToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Ventas
                        If dt.Rows(Filas)("IdMnu") = 7 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                VentasToolStripMenuItem1.Enabled = True
                            Else
                                VentasToolStripMenuItem1.Enabled = False
                            End If
                        End If
                        '**** Menu >>Recalcular Nota de Entrega
                        If dt.Rows(Filas)("IdMnu") = 8 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                RecalcularNotaDeEntregaToolStripMenuItem.Enabled = True
                            Else
                                RecalcularNotaDeEntregaToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Inventario
                        If dt.Rows(Filas)("IdMnu") = 9 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                InventarioToolStripMenuItem1.Enabled = True
                            Else
                                InventarioToolStripMenuItem1.Enabled = False
                            End If
                        End If
                        '**** Menu >>Inventario Automático
                        If dt.Rows(Filas)("IdMnu") = 10 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                AjusteAutomáticoDeInventarioToolStripMenuItem.Enabled = True
                            Else
                                AjusteAutomáticoDeInventarioToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Toma de Inventario
                        If dt.Rows(Filas)("IdMnu") = 11 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                TomaDeInventarioToolStripMenuItem.Enabled = True
                            Else
                                TomaDeInventarioToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >>Exportar ficha de Productos
                        If dt.Rows(Filas)("IdMnu") = 12 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ExportarFichaDeProductosToolStripMenuItem.Enabled = False
                            Else
                                ExportarFichaDeProductosToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >>Importar ficha de Productos
                        If dt.Rows(Filas)("IdMnu") = 13 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ImportarFichaDeProductosToolStripMenuItem.Enabled = True
                            Else
                                ImportarFichaDeProductosToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >>Compras
                        If dt.Rows(Filas)("IdMnu") = 14 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ComprasToolStripMenuItem1.Enabled = True
                            Else
                                ComprasToolStripMenuItem1.Enabled = False
                            End If
                        End If

                        '**** Menu >>Actualizar Compras
                        If dt.Rows(Filas)("IdMnu") = 15 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ActualizarComprasToolStripMenuItem.Enabled = True
                            Else
                                ActualizarComprasToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>CUENTAS POR COBRAR
                        If dt.Rows(Filas)("IdMnu") = 16 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                CXCToolStripMenuItem.Enabled = True
                            Else
                                CXCToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Recalcular CxC
                        If dt.Rows(Filas)("IdMnu") = 17 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                RecalcularCxCToolStripMenuItem.Enabled = True
                            Else
                                RecalcularCxCToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>CUENTAS POR PAGAR
                        If dt.Rows(Filas)("IdMnu") = 18 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                CXPToolStripMenuItem.Enabled = True
                            Else
                                CXPToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Recalcular CxP
                        If dt.Rows(Filas)("IdMnu") = 19 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                RecalcularCXPToolStripMenuItem.Enabled = True
                            Else
                                RecalcularCXPToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >>Mes de Trabajo
                        If dt.Rows(Filas)("IdMnu") = 20 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                MesDeTrabajoToolStripMenuItem.Enabled = True
                            Else
                                MesDeTrabajoToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Cambiar de Mes
                        If dt.Rows(Filas)("IdMnu") = 21 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                CambiarMesToolStripMenuItem.Enabled = True
                            Else
                                CambiarMesToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu Reportes
                        If dt.Rows(Filas)("IdMnu") = 22 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ' The Reportes row also drives ToolStripHistorialTasas. As with
                                ' Procesos, a disabled Reportes keeps every report item under it
                                ' out of reach.
                                mnuReportes.Enabled = True
                                ToolStripHistorialTasas.Enabled = True
                            Else
                                mnuReportes.Enabled = False
                                ToolStripHistorialTasas.Enabled = False
                            End If
                        End If
                        '**** Menu >>Ventas
                        If dt.Rows(Filas)("IdMnu") = 23 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                VentasToolStripMenuItem.Enabled = True
                            Else
                                VentasToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Facturación/Notas de Entrega
                        If dt.Rows(Filas)("IdMnu") = 24 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                FacturasYNotasDeEntregaToolStripMenuItem.Enabled = True
                            Else
                                FacturasYNotasDeEntregaToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Productos Facturados
                        If dt.Rows(Filas)("IdMnu") = 25 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ProductosFacturadosToolStripMenuItem.Enabled = True
                            Else
                                ProductosFacturadosToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >>Cierre de Caja
                        If dt.Rows(Filas)("IdMnu") = 26 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                CierreDeCajaToolStripMenuItem.Enabled = True
                            Else
                                CierreDeCajaToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >>Formas de Pago
                        If dt.Rows(Filas)("IdMnu") = 27 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                FormasDePagoToolStripMenuItem.Enabled = True
                            Else
                                FormasDePagoToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >>Resumen Gerencial
                        If dt.Rows(Filas)("IdMnu") = 28 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ResumenGerencialToolStripMenuItem.Enabled = False
                            Else
                                ResumenGerencialToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >>Compras
                        If dt.Rows(Filas)("IdMnu") = 29 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ComprasToolStripMenuItem.Enabled = True
                            Else
                                ComprasToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Compras y Orden de Compra
                        If dt.Rows(Filas)("IdMnu") = 30 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ComprasYOrdenDeComprasToolStripMenuItem.Enabled = True
                            Else
                                ComprasYOrdenDeComprasToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Productos Comprados
                        If dt.Rows(Filas)("IdMnu") = 31 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ProductosCompradosToolStripMenuItem.Enabled = True
                            Else
                                ProductosCompradosToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Transacciones Pendientes
                        If dt.Rows(Filas)("IdMnu") = 32 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                TransaccionesPendientesToolStripMenuItem.Enabled = True
                            Else
                                TransaccionesPendientesToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >> Inventario
                        If dt.Rows(Filas)("IdMnu") = 33 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                InventarioToolStripMenuItem.Enabled = True
                            Else
                                InventarioToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Reposición de Inventario
                        If dt.Rows(Filas)("IdMnu") = 34 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ReposiciónDeInventarioToolStripMenuItem.Enabled = True
                            Else
                                ReposiciónDeInventarioToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Repos
                        If dt.Rows(Filas)("IdMnu") = 35 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ReposiToolStripMenuItem.Enabled = True
                            Else
                                ReposiToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Movimientos de Unidades
                        If dt.Rows(Filas)("IdMnu") = 36 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                MovimientosDeUnidadesToolStripMenuItem.Enabled = True

                            Else
                                MovimientosDeUnidadesToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Listado de Precios
                        If dt.Rows(Filas)("IdMnu") = 37 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ListadoDePreciosToolStripMenuItem.Enabled = True
                            Else
                                ListadoDePreciosToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> Costo de Existencias
                        If dt.Rows(Filas)("IdMnu") = 38 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                CostoDeExistenciasToolStripMenuItem.Enabled = True
                            Else
                                CostoDeExistenciasToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >> Reporte de Productos
                        If dt.Rows(Filas)("IdMnu") = 39 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ReporteDeProductosToolStripMenuItem.Enabled = True
                            Else
                                ReporteDeProductosToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> FarmaciasToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 40 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                FarmaciasToolStripMenuItem.Enabled = True
                            Else
                                FarmaciasToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> LotesToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 41 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                LotesToolStripMenuItem.Enabled = True
                            Else
                                LotesToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> ReposiciónInventarioAnualToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 42 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ReposiciónInventarioAnualToolStripMenuItem.Enabled = True
                            Else
                                ReposiciónInventarioAnualToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >> TransaccionesToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 43 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                TransaccionesToolStripMenuItem.Enabled = True
                            Else
                                TransaccionesToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> TransaccionesContadoToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 44 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                TransaccionesContadoToolStripMenuItem.Enabled = True
                            Else
                                TransaccionesContadoToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> TransaccionesCreditoToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 45 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                TransaccionesCreditoToolStripMenuItem.Enabled = True
                            Else
                                TransaccionesCreditoToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >> CuentasPorCobrarToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 46 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                CuentasPorCobrarToolStripMenuItem.Enabled = True
                            Else
                                CuentasPorCobrarToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> CuentasPorPagarToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 47 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                CuentasPorPagarToolStripMenuItem.Enabled = True
                            Else
                                CuentasPorPagarToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> ImpuestosToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 48 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ImpuestosToolStripMenuItem.Enabled = True
                            Else
                                ImpuestosToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> IVAToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 49 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                IVAToolStripMenuItem.Enabled = True
                            Else
                                IVAToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >> IVAComprasToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 50 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                IVAComprasToolStripMenuItem.Enabled = True
                            Else
                                IVAComprasToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >> IGTFToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 51 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                IGTFToolStripMenuItem.Enabled = True
                            Else
                                IGTFToolStripMenuItem.Enabled = False
                            End If
                        End If

                        '**** Menu >> Comisiones
                        '**** Menu >> ReporteDeComisiónToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 52 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ReporteDeComisiónToolStripMenuItem.Enabled = True
                            Else
                                ReporteDeComisiónToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> ComisionesDeVendedoresToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 53 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ComisionesDeVendedoresToolStripMenuItem.Enabled = True
                            Else
                                ComisionesDeVendedoresToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> PorCobrosToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 54 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                PorCobrosToolStripMenuItem.Enabled = True
                            Else
                                PorCobrosToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> HistorialTasaDeCambioToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 55 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                HistorialTasaDeCambioToolStripMenuItem.Enabled = True
                            Else
                                HistorialTasaDeCambioToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> ProductosSinMovimientosToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 56 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                ProductosSinMovimientosToolStripMenuItem.Enabled = True
                            Else
                                ProductosSinMovimientosToolStripMenuItem.Enabled = False
                            End If
                        End If
                        '**** Menu >> FichasToolStripMenuItem
                        If dt.Rows(Filas)("IdMnu") = 57 Then
                            If dt.Rows(Filas)("Enable") = True Then
                                FichasToolStripMenuItem.Enabled = True
                            Else
                                FichasToolStripMenuItem.Enabled = False
                            End If
                        End If
                    Next
                End If
                ' Reached only in the licensed branch, so the expiry label stays visible only when
                ' the lock above applied.
                lblMensajeExpira.Visible = False

                ' From 1 to 30 days left, the warning label shows and the count turns orange;
                ' above 30 it turns green. For example, 30 gives orange and 31 gives green.
                If varDiasActivos > 0 And varDiasActivos <= 30 Then
                    lblMensajeVence.Visible = True
                    ToolStripDiasName.ForeColor = Color.Orange
                Else
                    lblMensajeVence.Visible = False
                    ToolStripDiasName.ForeColor = Color.Green
                End If
            End If

            ' Filled in both branches, so the status bar shows the days count even when it is zero
            ' or negative.
            ToolStripBdName.Text = BDName
            ToolStripEmpresaName.Text = NombreSaint
            ToolStripSerialName.Text = LicSaint
            ToolStripDiasName.Text = varDiasActivos
            ToolStripServerName.Text = BDServer
            ToolStripCanal.Text = CanalInstalador

        Catch ex As Exception
            ' Ends the program after this message, so startup does not continue past a failed
            ' step.
            MsgBox("Error de Configuración del Sistema." & ex.Message, MsgBoxStyle.Critical)
            End
        End Try

    End Sub

End Class
