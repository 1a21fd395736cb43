''' <summary>
''' Opens the shared report viewer with a yearly restocking sheet for the chosen branch. For each
''' active product it shows stock, category, limits, units in transit and averages of net units sold
''' since the picked start date. The flow matches the other launchers: the branch combo is filled on
''' load, and Procesar checks the selection, calls ConfiguracionEmpresasBD, then fills frmReporte
''' and shows it modally.
''' </summary>
Public Class frmReporteReposicionInventarioAnual

    Private Sub frmReporteReposicionInventarioAnual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        ' Defaults to today, so unless it is changed the averages cover only today's sales.
        dtpFechaInicial.Value = DateTime.Now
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
            frm.nombrereporte = "ReposicionInventarioAnual"
            ' VtaDia divides the net quantity sold by 365.0 and stockIdeal divides it by 12.0,
            ' both rounded to 2 places; 730 units give 2.00 and 60.83. The divisors stay the same
            ' whatever start date is picked. The .0 literals keep the division from truncating to
            ' an integer. Products with no sales or no SAINSTA row still appear, with 0 and an
            ' empty Categoria.
            frm.sql = "SELECT P.CodProd, P.Descrip, P.Refere, P.Existen AS stockAct, P.CostAct, ROUND(IsNull(V.Cantidad, 0) / 365.0, 2) AS VtaDia, " & _
                "IsNull(SAINSTA.Descrip, '') AS Categoria, P.Minimo AS stockMin, P.Maximo AS stockMax, P.Pedido AS EnTransito, ROUND(IsNull(V.Cantidad, 0) / " & _
                "12.0, 2) AS stockIdeal FROM SAPROD P LEFT JOIN SAINSTA ON SAINSTA.CodInst = P.CodInst LEFT JOIN (SELECT SAITEMFAC.CodItem, " & _
                "SUM(SAITEMFAC.Cantidad * SAFACT.Signo) AS Cantidad FROM SAITEMFAC INNER JOIN SAFACT ON (SAITEMFAC.TipoFac=SAFACT.TipoFac AND " & _
                "SAITEMFAC.NumeroD = SAFACT.NumeroD) WHERE SAFACT.TipoFac IN ('A','B','C','D') AND cast(SAFACT.FechaE as Date) >= cast(@FechaInicial as Date)" & _
                " GROUP BY SAITEMFAC.CodItem) V ON V.CodItem = P.CodProd WHERE P.Activo = '1' ORDER BY P.Descrip"
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varVendedor = "Todos"
            frm.OrderBy = "Descripcion"

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
