''' <summary>
''' Opens the shared report viewer with per-item sales and dollar profit for the chosen branch
''' between two picked dates. The flow matches the other launchers: the branch combo is filled on
''' load, and Procesar checks the selection, calls ConfiguracionEmpresasBD and fills frmReporte.
''' Here both dates go to ParametrosFechas and to the viewer, and the viewer is asked to order by
''' Utilidad.
''' </summary>
Public Class frmReporteReposicionQuincenal

    Private Sub frmReporteReposicionQuincenal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        ' Both pickers start at today, which is a one-day range until changed.
        dtpFechaInicial.Value = DateTime.Now
        dtpFechaFinal.Value = DateTime.Now
    End Sub

    Private Sub CargarCombo()
        With cmbEmpresa
            .DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
            .DisplayMember = "sucursal"
            .ValueMember = "seq"
            .SelectedValue = 0
        End With
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "DetalleProductosQuincenal"
            ' Only non-service lines with TotalItem above 0 from document types A to D count, and
            ' both end days are included whole because FechaE is cast to a date. UtilidadUsd =
            ' TotalUsd − Costodolar × Cantidad, so 150 in dollar sales of 30 units at a cost of 4
            ' gives 30. Rows run from the lowest profit up. Grouping also by Descrip1 gives an
            ' item sold under two descriptions two rows. Precio and Factor are fixed '0' columns.
            frm.sql = "SELECT SAITEMFAC.CodItem, SAITEMFAC.Descrip1,SAPROD.Minimo,'0' as Precio,'0' as Factor, SUM(SAITEMFAC.Cantidad * SAFACT.Signo) as " & _
                "Cantidad,SUM(SAITEMFAC.TotalItem * SAFACT.Signo) as PrecioT,SUM((SAITEMFAC.TotalItem/SAFACT.Factor)* SAFACT.Signo) as " & _
                "TotalUsd,COUNT(SAITEMFAC.CodItem) as Total,SAPROD_10.Costodolar as CostoUsd, ((SUM((SAITEMFAC.TotalItem/SAFACT.Factor)* " & _
                "SAFACT.Signo))-((SAPROD_10.Costodolar)*(SUM(SAITEMFAC.Cantidad * SAFACT.Signo)))) as UtilidadUsd, SAPROD.Existen,SAPROD.Pedido As " & _
                "EnTransito FROM SAITEMFAC INNER JOIN SAFACT ON (SAITEMFAC.TipoFac=SAFACT.TipoFac AND SAITEMFAC.NumeroD = SAFACT.NumeroD) LEFT JOIN SAPROD " & _
                "ON (SAPROD.CodProd=SAITEMFAC.CodItem) LEFT JOIN SAPROD_10 ON (SAPROD_10.CodProd=SAITEMFAC.CodItem) WHERE SAITEMFAC.TotalItem > 0 AND " & _
                "SAITEMFAC.EsServ=0 AND SAITEMFAC.TipoFac IN ('A','B','C','D') AND cast(SAFACT.FechaE as Date) BETWEEN cast(@FechaInicial as Date)" & _
                " AND cast(@FechaFinal as Date) group by " & _
                "SAITEMFAC.CodItem,SAITEMFAC.Descrip1,SAPROD.Minimo,SAITEMFAC.EsServ,SAPROD_10.Costodolar,SAPROD.Existen,SAPROD.Pedido ORDER BY UtilidadUsd " & _
                "Asc"
            ' The query uses both @FechaInicial and @FechaFinal, so both pickers are passed.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varVendedor = "Todos"
            frm.OrderBy = "Utilidad"

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
