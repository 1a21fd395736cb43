''' <summary>
''' Lists every invoice line of types A to D in a date range for a chosen branch, shown by
''' frmReporte on "Informe_Productos_Facturados". Each row holds customer, family, price level,
''' costs, prices, profit and discounts, both in the base currency and as REF values divided by the
''' document's Factor. cmdProcesar_Click prepares the branch with ConfiguracionEmpresasBD and
''' SiglasSucursal before building the form. It then passes the query, the date parameters, a sort
''' label and the two currency codes.
''' </summary>
Public Class frmReporteProductosFacturados

    Private Sub frmReporteProductosFacturados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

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
            ' Runs with the same seq before SiglasIsoBase and SiglasIsoRef are read into the
            ' report form below.
            SiglasSucursal(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Productos_Facturados"
            ' Rows are not grouped. Each REF column divides by NULLIF(Factor, 0), so a zero Factor
            ' yields NULL and COALESCE returns 0: Precio 200 with Factor 40 gives PrecioSkuREF 5,
            ' and with Factor 0 it gives 0. Utilidad is (TotalItem − Costo × Cantidad) × Signo.
            ' TotalFactura and DesctoFac come from the document header, so they repeat on each of
            ' its lines. FechaE is returned as dd/MM/yyyy text, while ORDER BY SAFACT.FechaE sorts
            ' on the stored column.
            frm.sql = "SELECT Format(SAFACT.FechaE,'dd/MM/yyyy') AS FechaE, SAITEMFAC.TipoFac, SAITEMFAC.NumeroD, SAFACT.Descrip AS Cliente, SAITEMFAC.CodItem AS " & _
                "Sku, SAITEMFAC.Descrip1 AS Descripcion, IsNull(SAINSTA.Descrip,'') AS Familia, SAITEMFAC.Cantidad * SAFACT.Signo AS Cantidad, " & _
                "SAITEMFAC.TipoPVP AS NivelPrecio, SAITEMFAC.Costo AS CostoSku, SAITEMFAC.Precio AS PrecioSku, COALESCE(SAITEMFAC.Costo / " & _
                "NULLIF(SAFACT.Factor, 0), 0) AS CostoSkuREF, COALESCE(SAITEMFAC.Precio / NULLIF(SAFACT.Factor, 0), 0) AS PrecioSkuREF, (SAITEMFAC.TotalItem " & _
                "- SAITEMFAC.Costo * SAITEMFAC.Cantidad) * SAFACT.Signo AS Utilidad, COALESCE((SAITEMFAC.TotalItem - SAITEMFAC.Costo * SAITEMFAC.Cantidad) / " & _
                "NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo AS UtilidadREF, SAFACT.MtoTotal * SAFACT.Signo AS TotalFactura, COALESCE(SAFACT.MtoTotal / " & _
                "NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo AS TotalFacturaREF, SAFACT.CodOper, SAITEMFAC.Descto * SAFACT.Signo AS DesctoItems, " & _
                "COALESCE(SAITEMFAC.Descto / NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo AS DesctoItemsREF, (SAFACT.Descto1 + SAFACT.Descto2) * SAFACT.Signo " & _
                "AS DesctoFac, COALESCE((SAFACT.Descto1 + SAFACT.Descto2) / NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo AS DesctoFacREF, SAFACT.CodUsua, " & _
                "SAFACT.CodEsta, SAITEMFAC.CodVend FROM SAITEMFAC INNER JOIN SAFACT ON (SAITEMFAC.TipoFac=SAFACT.TipoFac AND SAITEMFAC.NumeroD = " & _
                "SAFACT.NumeroD) LEFT JOIN SAPROD ON (SAPROD.CodProd=SAITEMFAC.CodItem) LEFT JOIN SASERV ON (SASERV.CodServ=SAITEMFAC.CodItem) LEFT JOIN " & _
                "SAINSTA ON (SAINSTA.CodInst=SAPROD.CodInst OR SAINSTA.CodInst=SASERV.CodInst) WHERE cast(SAFACT.FechaE as Date) BETWEEN cast(@FechaInicial as Date)" & _
                " AND cast(@FechaFinal as Date) AND SAITEMFAC.TipoFac IN ('A','B','C','D') ORDER BY SAFACT.FechaE, " & _
                "SAITEMFAC.NumeroD"
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varVendedor = "Todos"
            ' "Fecha" is passed as OrderBy alongside the query's own ordering by date and document
            ' number.
            frm.OrderBy = "Fecha"
            frm.varSiglasIsoBase = SiglasIsoBase
            frm.varSiglasIsoRef = SiglasIsoRef

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
