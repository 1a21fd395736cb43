''' <summary>
''' Summarises invoiced items for a branch and date range, shown by frmReporte on
''' "Informe_Productos". Only types A and B with a positive TotalItem are included. Quantities,
''' amounts, tax and profit are given in the base currency and also divided by the document's
''' Factor. Load sets the pickers to today. cmdProcesar_Click checks the branch, prepares it and
''' passes the query, the date parameters and "Cantidad" as OrderBy.
''' </summary>
Public Class frmReporteProductosFac

    Private Sub frmReporteProductosFac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
            ' Runs for the chosen seq before CadenaConexSucursal is passed on as frm.conex.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Productos"
            ' Lines are kept when either the product or the service with that code is active. The
            ' GROUP BY includes Costo, Precio, Factor and Signo, so one item sold at two prices
            ' gives two rows. Utilidad sums TotalItem minus Costo × Cantidad, signed: TotalItem
            ' 120, Costo 10, Cantidad 10 and Signo 1 give 20, and with Factor 40 UtilidadUsd is
            ' 0.5. Total adds MtoTax to TotalItem. Every amount is rounded to 2 decimals, IsNull
            ' turns a NULL result into 0, and PUtilidad is a constant '0'.
            frm.sql = "SELECT IsNull(SAITEMFAC.CodItem,'') As CodItem, IsNull(SAITEMFAC.Descrip1,'') As Descrip1, IsNull(SAPROD.Marca,'') As Marca, " & _
                "IsNull(SAPROD.Existen,0) As Existen, round(IsNull(SAITEMFAC.Costo * SAFACT.Signo,0),2) as Costo, round(IsNull((SAITEMFAC.Costo / " & _
                "SAFACT.Factor) * SAFACT.Signo,0),2) as CostoUsd, round(IsNull(SUM(SAITEMFAC.Cantidad * SAFACT.Signo),0),2) as Cantidad, " & _
                "round(IsNull(SAITEMFAC.Precio * SAFACT.Signo,0),2) as Precio, round(IsNull(SUM(SAITEMFAC.TotalItem * SAFACT.Signo),0),2) as SubTotal, " & _
                "round(IsNull(SUM(SAITEMFAC.MtoTax * SAFACT.Signo),0),2) as Iva, round(IsNull(SUM((SAITEMFAC.TotalItem + SAITEMFAC.MtoTax) * " & _
                "SAFACT.Signo),0),2) as Total, round(IsNull((SAITEMFAC.Precio / SAFACT.Factor) * SAFACT.Signo,0),2) as PrecioUsd, " & _
                "round(IsNull(SUM((SAITEMFAC.TotalItem / SAFACT.Factor) * SAFACT.Signo),0),2) as SubTotalUsd, round(IsNull(SUM((SAITEMFAC.MtoTax / " & _
                "SAFACT.Factor) * SAFACT.Signo),0),2) as IvaUsd, round(IsNull(SUM(((SAITEMFAC.TotalItem + SAITEMFAC.MtoTax) / SAFACT.Factor) * " & _
                "SAFACT.Signo),0),2) as TotalUsd, round(IsNull(((SUM((SAITEMFAC.TotalItem * SAFACT.Signo)-((SAITEMFAC.Costo * SAITEMFAC.Cantidad) * " & _
                "SAFACT.Signo)))),0),2) as Utilidad, round(IsNull(SUM((((SAITEMFAC.TotalItem / SAFACT.Factor) * SAFACT.Signo)-(((SAITEMFAC.Costo * " & _
                "SAITEMFAC.Cantidad)/ SAFACT.Factor) * SAFACT.Signo))),0),2) as UtilidadUsd, '0' as PUtilidad FROM SAITEMFAC INNER JOIN SAFACT ON " & _
                "(SAITEMFAC.TipoFac=SAFACT.TipoFac AND SAITEMFAC.NumeroD = SAFACT.NumeroD) LEFT JOIN SAPROD ON (SAPROD.CodProd=SAITEMFAC.CodItem) LEFT JOIN " & _
                "SASERV ON (SASERV.CodServ=SAITEMFAC.CodItem) WHERE (SAPROD.Activo='1' OR SASERV.Activo='1') AND cast(SAFACT.FechaE as Date) BETWEEN cast(@FechaInicial as Date)" & _
                " AND cast(@FechaFinal as Date) AND SAITEMFAC.TipoFac IN ('A','B') AND SAITEMFAC.TotalItem > 0 group " & _
                "by " & _
                "SAITEMFAC.CodItem,SAITEMFAC.Descrip1,SAPROD.Marca,SAPROD.Existen,SAITEMFAC.EsServ,SAITEMFAC.Costo,SAFACT.Factor,SAITEMFAC.Precio,SAFACT.Signo " & _
                "order by Cantidad Desc"
            ' The two pickers become @FechaInicial and @FechaFinal, and casting both sides to Date
            ' makes the range cover whole days.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varVendedor = "Todos"
            frm.OrderBy = "Cantidad"

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
