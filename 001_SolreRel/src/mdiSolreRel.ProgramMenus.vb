' Routes the main window's menu items and toolbar buttons to the program's other forms, each
' opened modally with ShowDialog, so the handler waits until that form is closed. Several
' administrative entries first show frmLoginPermiso and create their target only when that dialog
' ends with DialogResult.OK. The toolbar buttons share the savedCursor field: entering one stores
' the window's cursor and shows a hand, and leaving restores it. Exiting, from the toolbar or by
' closing the window, asks for confirmation and then stops the whole process with End. EsMoneda
' visits the branches marked TipoConex='1' and, per branch flags, sets EsMoneda on client and
' supplier records.
Imports System.Media
Imports System.Net.WebRequestMethods

Partial Public Class mdiSolreRel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks each selected branch row, switches to that branch's configuration and, only if a test
    ''' connection succeeds, updates its SACLIE and SAPROV tables. A branch whose connection test
    ''' fails is skipped with no message, and the loop goes on to the next row, so one unreachable
    ''' branch does not stop the others.
    ''' </summary>
    Private Function EsMoneda()

        ' Only rows with TipoConex='1' are visited; with no such rows nothing is changed anywhere.
        ' Each row must supply the seq, EsMonedaClie and EsMonedaProv columns read below.
        Dim Tbl As DataTable = BaseDatos.HacerQuery("Select * From sucursales WHERE TipoConex='1'", CadenaConex)
        If Tbl.Rows.Count > 0 Then
            For ie As Integer = 0 To Tbl.Rows.Count - 1
                ' This call must come before the test and the updates: CadenaConexSucursal is read
                ' right after it, so the connection tested and written to is whatever is in place
                ' once this row's seq has been configured.
                ConfiguracionEmpresasBD(Tbl.Rows(ie)("seq"))
                Dim ProbConex As Boolean = BaseDatos.ProbarConexion(CadenaConexSucursal)

                ' Both updates sit inside this test, so a branch whose connection test fails is
                ' not written to at all.
                If ProbConex Then
                    If Tbl.Rows(ie)("EsMonedaClie") Then
                        ' The WHERE clause touches only rows still at '0', so running the routine
                        ' again on the same branch changes nothing further and rows already at '1'
                        ' keep their value. Example: with three clients flagged 0, 1 and 0, the
                        ' statement rewrites two rows; a second run rewrites none.
                        BaseDatos.NonQuery("UPDATE SACLIE SET EsMoneda='1' WHERE EsMoneda='0' ", CadenaConexSucursal)
                    End If
                    ' The supplier flag is checked independently of the client flag, so a branch
                    ' can have either table, both or neither updated.
                    If Tbl.Rows(ie)("EsMonedaProv") Then
                        BaseDatos.NonQuery("UPDATE SAPROV SET EsMoneda='1' WHERE EsMoneda='0' ", CadenaConexSucursal)
                    End If

                End If

            Next
        End If
    End Function


    ''' <summary>
    ''' Runs whenever the main window is about to close, including from the title-bar close button.
    ''' </summary>
    Private Sub mdiSolreRel_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Cancel is reset first so that only the No answer below can keep the window open.
        e.Cancel = False
        ' On Yes, End stops the process at once instead of letting the close continue normally, so
        ' no later closing or disposal code of this form runs.
        If MessageBox.Show("Esta seguro cerrar la aplicación?", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            End
        Else
            ' Answering No cancels the close and leaves the application running with all its
            ' windows.
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' The menu entry and the ToolStripActualizarPrecios button below open the same form, each
    ''' creating a new instance, so both paths behave alike.
    ''' </summary>
    Private Sub ActualizarPreciosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActualizarPreciosToolStripMenuItem.Click
        Dim frm As New frmActualizarPrecios
        frm.ShowDialog()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripActualizarPrecios.Click
        Dim frm As New frmActualizarPrecios
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same question as the close handler, but No simply returns because no close is under way
    ''' here; Yes ends the process through End rather than closing the form, so the user is not
    ''' asked a second time by the FormClosing handler.
    ''' </summary>
    Private Sub ToolStripSalir_Click(sender As Object, e As EventArgs) Handles ToolStripSalir.Click

        If MessageBox.Show("Esta seguro cerrar la aplicación?", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Shares its target form with the ToolStripHistorialTasas button further down.
    ''' </summary>
    Private Sub HistorialTasaDeCambioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistorialTasaDeCambioToolStripMenuItem.Click
        Dim frm As New frmHistorialFactor
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Also reached from the ToolStripExportar button, which creates its own frmExportar instance.
    ''' </summary>
    Private Sub ImportarExportarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportarExportarToolStripMenuItem.Click
        Dim frm As New frmExportar
        frm.ShowDialog()
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripExportar.Click
        Dim frm As New frmExportar
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Permission gate used by the connection, user-control, month-change and data-maintenance
    ''' entries: the permission dialog runs modally first, and its DialogResult is read only after
    ''' it has closed.
    ''' </summary>
    Private Sub ConfiguraciónEstaciónToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConfiguraciónEstaciónToolStripMenuItem.Click

        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        ' Closing or cancelling the permission dialog leaves a result other than OK, so the target
        ' form is never created.
        If frmLogin.DialogResult = DialogResult.OK Then
            ' The wait cursor is set before the target form is constructed, so it covers the time
            ' spent building that form; Cursor.Current is not a lasting setting and returns to
            ' normal once Windows Forms updates the cursor again.
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmConfigurarConexion
            Frm.ShowDialog()
        End If

    End Sub

    Private Sub FacturasYNotasDeEntregaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacturasYNotasDeEntregaToolStripMenuItem.Click
        Dim frm As New frmReporteFacturas
        frm.ShowDialog()
    End Sub

    Private Sub ProductosFacturadosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductosFacturadosToolStripMenuItem.Click
        Dim frm As New frmReporteProductosFac
        frm.ShowDialog()
    End Sub

    Private Sub FormasDePagoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FormasDePagoToolStripMenuItem.Click
        Dim frm As New frmReporteFormasPago
        frm.ShowDialog()
    End Sub

    Private Sub AjusteAutomáticoInventarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjusteAutomáticoInventarioToolStripMenuItem.Click

    End Sub


    ''' <summary>
    ''' Toolbar twin of the station configuration menu entry, with the same permission check and the
    ''' same target form.
    ''' </summary>
    Private Sub ToolStripConexion_Click(sender As Object, e As EventArgs) Handles ToolStripConexion.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmConfigurarConexion
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub IVAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IVAToolStripMenuItem.Click
        Dim frm As New frmReporteLibroVentaIva
        frm.ShowDialog()
    End Sub

    Private Sub IGTFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IGTFToolStripMenuItem.Click
        Dim frm As New frmReporteIGTF
        frm.ShowDialog()
    End Sub

    Private Sub ReposiciónDeInventarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReposiciónDeInventarioToolStripMenuItem.Click
        Dim frm As New frmReporteReposicionInventario
        frm.ShowDialog()
    End Sub

    Private Sub MovimientosDeUnidadesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MovimientosDeUnidadesToolStripMenuItem.Click
        Dim frm As New frmReporteMovUnidades
        frm.ShowDialog()
    End Sub

    Private Sub ListadoDePreciosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListadoDePreciosToolStripMenuItem.Click
        Dim frm As New frmReporteListadePrecios
        frm.ShowDialog()
    End Sub

    Private Sub ReporteDeProductosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReporteDeProductosToolStripMenuItem.Click
        Dim frm As New frmReporteProductos
        frm.ShowDialog()
    End Sub

    Private Sub ComprasYOrdenDeComprasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComprasYOrdenDeComprasToolStripMenuItem.Click
        Dim frm As New frmReporteCompras
        frm.ShowDialog()
    End Sub

    Private Sub ComisionesDeVendedoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComisionesDeVendedoresToolStripMenuItem.Click
        Dim frm As New frmReporteComisionVendedor
        frm.ShowDialog()
    End Sub

    Private Sub ProductosCompradosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductosCompradosToolStripMenuItem.Click
        Dim frm As New frmReporteProductosComprados
        frm.ShowDialog()
    End Sub

    Private Sub RecalcularNotaDeEntregaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecalcularNotaDeEntregaToolStripMenuItem.Click
        Dim frm As New frmRecalculaNota
        frm.ShowDialog()
    End Sub

    Private Sub ReposiciónDeInventarioAnualToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frm As New frmReporteReposicionInventarioAnual
        frm.ShowDialog()
    End Sub

    Private Sub TransaccionesPendientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransaccionesPendientesToolStripMenuItem.Click
        Dim frm As New frmReporteCompraPen
        frm.ShowDialog()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click

    End Sub

    Private Sub PorCobrosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PorCobrosToolStripMenuItem.Click
        Dim frm As New frmReporteComisionServidor
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The five toolbar buttons handled here (ActualizarPrecios, Exportar, Conexion, Salir and
    ''' HistorialTasas) share the single savedCursor field, so only one original cursor is
    ''' remembered at a time.
    ''' </summary>
    Private Sub ToolStripActualizarPrecios_MouseEnter(sender As Object, e As EventArgs) Handles ToolStripActualizarPrecios.MouseEnter
        ' Saving only when the field is empty keeps the first stored cursor: if a second Enter
        ' arrives before a Leave, the hand cursor is not saved over the window's real one.
        ' Example: window cursor Default, entering a button saves Default and shows Hand; leaving
        ' restores Default and clears the field.
        If savedCursor Is Nothing Then
            savedCursor = Me.Cursor
            Me.Cursor = Cursors.Hand
        End If
    End Sub

    Private Sub ToolStripActualizarPrecios_MouseLeave(sender As Object, e As EventArgs) Handles ToolStripActualizarPrecios.MouseLeave
        ' Restores whatever the Enter handler saved and clears the field so the next Enter on any
        ' of the buttons can store again.
        Me.Cursor = savedCursor
        savedCursor = Nothing
    End Sub

    ''' <summary>
    ''' Same save-once rule as the other toolbar buttons, sharing the same field.
    ''' </summary>
    Private Sub ToolStripExportar_MouseEnter(sender As Object, e As EventArgs) Handles ToolStripExportar.MouseEnter
        If savedCursor Is Nothing Then
            savedCursor = Me.Cursor
            Me.Cursor = Cursors.Hand
        End If
    End Sub

    Private Sub ToolStripExportar_MouseLeave(sender As Object, e As EventArgs) Handles ToolStripExportar.MouseLeave
        Me.Cursor = savedCursor
        savedCursor = Nothing
    End Sub

    Private Sub ToolStripConexion_MouseEnter(sender As Object, e As EventArgs) Handles ToolStripConexion.MouseEnter
        If savedCursor Is Nothing Then
            savedCursor = Me.Cursor
            Me.Cursor = Cursors.Hand
        End If
    End Sub

    Private Sub ToolStripConexion_MouseLeave(sender As Object, e As EventArgs) Handles ToolStripConexion.MouseLeave
        Me.Cursor = savedCursor
        savedCursor = Nothing
    End Sub

    ''' <summary>
    ''' The exit button follows the same enter and leave pairing as the other toolbar buttons.
    ''' </summary>
    Private Sub ToolStripSalir_MouseEnter(sender As Object, e As EventArgs) Handles ToolStripSalir.MouseEnter
        If savedCursor Is Nothing Then
            savedCursor = Me.Cursor
            Me.Cursor = Cursors.Hand
        End If
    End Sub

    Private Sub ToolStripSalir_MouseLeave(sender As Object, e As EventArgs) Handles ToolStripSalir.MouseLeave
        Me.Cursor = savedCursor
        savedCursor = Nothing
    End Sub

    Private Sub AjusteAutomáticoDeInventarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjusteAutomáticoDeInventarioToolStripMenuItem.Click
        Dim frm As New frmAjusteInventario
        frm.ShowDialog()
    End Sub

    Private Sub TomaDeInventarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TomaDeInventarioToolStripMenuItem.Click
        Dim frm As New frmTomaInventario
        frm.ShowDialog()
    End Sub

    Private Sub CuentasPorCobrarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuentasPorCobrarToolStripMenuItem.Click
        Dim frm As New frmReporteCuentasXCobrar
        frm.ShowDialog()
    End Sub

    Private Sub ListadoProductosLotesToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frm As New frmReporteProductosLote
        frm.ShowDialog()
    End Sub

    Private Sub ReposiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReposiToolStripMenuItem.Click
        Dim frm As New frmReporteReposicionQuincenal
        frm.ShowDialog()
    End Sub

    Private Sub LotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LotesToolStripMenuItem.Click
        Dim frm As New frmReporteProductosLote
        frm.ShowDialog()
    End Sub

    Private Sub ReposiciónInventarioAnualToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReposiciónInventarioAnualToolStripMenuItem.Click
        Dim frm As New frmReporteReposicionInventarioAnual
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' User-permission editing sits behind the same permission check as station configuration.
    ''' </summary>
    Private Sub ControlDeUsuariosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ControlDeUsuariosToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmPermisoUser
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub ActualizarComprasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActualizarComprasToolStripMenuItem.Click
        Dim frm As New frmActualizaCompra
        frm.ShowDialog()
    End Sub

    Private Sub RecalcularCxCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecalcularCxCToolStripMenuItem.Click
        Dim frm As New frmRecalculaCxC()
        frm.ShowDialog()
    End Sub

    Private Sub RecalcularCXPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecalcularCXPToolStripMenuItem.Click
        Dim frm As New frmRecalculaCxP()
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike the other gated entries, no wait cursor is set before frmMesTrabajo is created.
    ''' </summary>
    Private Sub CambiarMesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CambiarMesToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Dim frm As New frmMesTrabajo()
            frm.ShowDialog()
        End If

    End Sub

    Private Sub CostoDeExistenciasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CostoDeExistenciasToolStripMenuItem.Click
        Dim frm As New frmReporteCostoExistencias()
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens frmNewVersion modally; the main window stays blocked until it closes.
    ''' </summary>
    Private Sub BuscarActualizaciónToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BuscarActualizaciónToolStripMenuItem.Click
        Dim Frm As New frmNewVersion
        Frm.ShowDialog()
    End Sub

    Private Sub TransaccionesACreditoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frm As New frmReporteTransaccionesCredito()
        frm.ShowDialog()
    End Sub

    Private Sub mdiSolreRel_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        If dfrm = True Then

        End If

    End Sub

    Private Sub CierreDeCajaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CierreDeCajaToolStripMenuItem.Click
        Dim frm As New frmCierreSimplitPOS
        frm.ShowDialog()
    End Sub

    Private Sub TransaccionesDeContadoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frm As New frmReporteTransaccionesContado()
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The cash and credit transaction entries each create a fresh report form on every click.
    ''' </summary>
    Private Sub TransaccionesContadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransaccionesContadoToolStripMenuItem.Click
        Dim frm As New frmReporteTransaccionesContado()
        frm.ShowDialog()
    End Sub

    Private Sub TransaccionesCreditoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransaccionesCreditoToolStripMenuItem.Click
        Dim frm As New frmReporteTransaccionesCredito()
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Toolbar twin of the exchange-rate history menu entry.
    ''' </summary>
    Private Sub ToolStripHistorialTasas_Click(sender As Object, e As EventArgs) Handles ToolStripHistorialTasas.Click
        Dim frm As New frmHistorialFactor
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same save-once rule as the other toolbar buttons.
    ''' </summary>
    Private Sub ToolStripHistorialTasas_MouseEnter(sender As Object, e As EventArgs) Handles ToolStripHistorialTasas.MouseEnter
        If savedCursor Is Nothing Then
            savedCursor = Me.Cursor
            Me.Cursor = Cursors.Hand
        End If
    End Sub

    ''' <summary>
    ''' Restores the saved cursor and clears the shared field, as the other Leave handlers do.
    ''' </summary>
    Private Sub ToolStripHistorialTasas_MouseLeave(sender As Object, e As EventArgs) Handles ToolStripHistorialTasas.MouseLeave
        Me.Cursor = savedCursor
        savedCursor = Nothing
    End Sub

    Private Sub CuentasPorPagarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuentasPorPagarToolStripMenuItem.Click
        Dim frm As New frmReporteCuentasXPagar
        frm.ShowDialog()
    End Sub

    Private Sub ProductosSinMovimientosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductosSinMovimientosToolStripMenuItem.Click
        Dim frm As New frmReporteProductoSinMov
        frm.ShowDialog()
    End Sub

    Private Sub FichasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FichasToolStripMenuItem.Click
        Dim frm As New frmReporteFichasAbiertas
        frm.ShowDialog()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmBuscarArticulos
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub CambiarCódigoProveedorToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmEditProveedor
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub CambiarCódigoDeClienteToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmEditCliente
            Frm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Products, suppliers and clients each open their editor only after the permission dialog
    ''' returns OK.
    ''' </summary>
    Private Sub ProductosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductosToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmBuscarArticulos
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub ProveedoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProveedoresToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmEditProveedor
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub ClientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientesToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmEditCliente
            Frm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' The audit report is gated by the permission dialog, while the other reports opened from this
    ''' window open directly.
    ''' </summary>
    Private Sub AuditoriaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AuditoriaToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmReporteAuditoria
            Frm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Bulk product import through frmCargaMasiva requires the permission dialog, while the
    ''' record-deletion and product-export entries below open without it.
    ''' </summary>
    Private Sub ImportarFichaDeProductosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportarFichaDeProductosToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm As New frmCargaMasiva
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BorrarFichasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BorrarFichasToolStripMenuItem.Click

        Dim Frm As New frmBorraFichas
        Frm.ShowDialog()

    End Sub

    Private Sub ExportarFichaDeProductosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportarFichaDeProductosToolStripMenuItem.Click
        Dim Frm As New frmExportarFichaDeProductos
        Frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens frmReporteProductosFacturados, a different form from the frmReporteProductosFac opened
    ''' by the similarly named entry earlier in this class.
    ''' </summary>
    Private Sub ProductosFacturadosToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ProductosFacturadosToolStripMenuItem1.Click

        Dim frm As New frmReporteProductosFacturados
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Clicking PictureBox3 opens mdiUtilitario modally over this window, in the same way as the
    ''' menu forms.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim fr As New mdiUtilitario
        fr.ShowDialog()
    End Sub

End Class
