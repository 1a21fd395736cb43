''' <summary>
''' Builds a per-line commission report for service lines of invoices in a date range at one branch,
''' and hands the SQL, date parameters and header values to frmReporte. The branch list is read over
''' the central connection, while the report runs on the branch connection that
''' ConfiguracionEmpresasBD prepares just before it is read. Each line yields its commission both in
''' the document's amount and divided by the document's Factor.
''' </summary>
Public Class frmReporteComisionServidor

    Private Sub frmReporteComisionServidor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        ' Both pickers start on today, so the default range is the current day, since the query
        ' drops the time from both dates.
        dtpFechaInicial.Value = DateTime.Now
        dtpFechaFinal.Value = DateTime.Now
    End Sub

    Private Sub CargarCombo()
        With cmbEmpresa
            .DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
            .DisplayMember = "sucursal"
            .ValueMember = "seq"
            ' A value of 0 leaves no branch chosen, and cmdProcesar_Click accepts only a seq above
            ' 0.
            .SelectedValue = 0
        End With
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        ' Setting DialogResult ends the form when it is shown with ShowDialog, and Abort tells the
        ' caller nothing was run.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        If cmbEmpresa.SelectedValue > 0 Then
            ' This has to run before CadenaConexSucursal is handed to frm.conex below.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Comision_Serv"
            ' Only lines with a CodMeca and TipoFac A or B count. ComisionBs is
            ' TotalItem*Comision/100 when EsPorComi is 1, otherwise Cantidad*Comision, then times
            ' FA.Signo: TotalItem 200 at 5 gives 10, and Cantidad 3 at 2 gives 6. ComisionUsd
            ' divides the unsigned amount by FA.Factor first, so 10 at Factor 40 gives 0.25; a
            ' Factor of 0 becomes NULL, and COALESCE turns the result into 0.
            frm.sql = "SELECT IT.TipoFac, IT.NumeroD, FORMAT(IT.FechaE, 'dd/MM/yyyy HH:mm:ss') AS Fecha, IT.CodItem, IT.Descrip1 as Producto, IT.Cantidad, " & _
                "IT.CodMeca, IT.Precio, IT.Costo, ME.Descrip, IP.Descrip AS FormaPago, ME.DEsComi, ISNULL(ME.Monto, 0) AS MONTO_SERVICIO, SR.Comision AS " & _
                "Pcomision, SR.Costo AS COSTO_SERV, SR.EsPorComi, SR.EsPorCost, FA.Signo, ROUND((CASE WHEN SR.EsPorComi = 1 THEN IT.TotalItem * SR.Comision " & _
                "/ 100 ELSE IT.Cantidad * SR.Comision END) * FA.Signo, 2) AS ComisionBs, FA.Factor, ROUND(COALESCE((CASE WHEN SR.EsPorComi = 1 THEN " & _
                "IT.TotalItem * SR.Comision / 100 ELSE IT.Cantidad * SR.Comision END) / NULLIF(FA.Factor, 0), 0) * FA.Signo, 2) AS ComisionUsd FROM " & _
                "SAITEMFAC AS IT WITH (NOLOCK) LEFT OUTER JOIN SAMECA AS ME ON ME.CodMeca = IT.CodMeca LEFT OUTER JOIN SASERV AS SR ON SR.CodServ = " & _
                "IT.CodItem LEFT OUTER JOIN SAFACT AS FA ON FA.TipoFac = IT.TipoFac AND FA.NumeroD = IT.NumeroD LEFT OUTER JOIN SAIPAVTA AS IP ON IP.TipoFac " & _
                "= IT.TipoFac AND IP.NumeroD = IT.NumeroD WHERE IT.CodMeca IS NOT NULL AND IT.TipoFac IN ('A','B') AND cast(FA.FechaE as Date) BETWEEN cast(@FechaInicial as Date)" & _
                " AND cast(@FechaFinal as Date) ORDER BY ME.Descrip, IT.NumeroD"
            ' Supplies @FechaInicial and @FechaFinal; both ends are whole days and inclusive,
            ' because each side is cast to Date.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varservidor = "Todos"

            frm.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
