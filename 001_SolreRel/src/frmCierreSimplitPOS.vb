''' <summary>
''' Lets the user pick a branch and a date range, then opens a report of item sales and payment
''' totals for that branch. Load fills the branch combo and sets both date pickers to today.
''' Processing calls ConfiguracionEmpresasBD for the chosen branch before running any query on
''' CadenaConexSucursal. It sums payments per method into strings on frmReporte, then hands the
''' report its item query, date parameters, connection and labels, and shows it modally. Closing
''' sets DialogResult to Abort.
''' </summary>
Public Class frmCierreSimplitPOS

    Private Sub frmCierreSimplitPOS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        dtpFechaInicial.Value = DateTime.Now
        dtpFechaFinal.Value = DateTime.Now
    End Sub

    Private Sub CargarCombo()
        With cmbEmpresa
            ' Only branches with TipoConex '1' are listed, and seq becomes the SelectedValue that
            ' cmdProcesar tests and passes to ConfiguracionEmpresasBD.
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
        ' No selection or a seq of 0 or less falls through to the error message.
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            ' Both queries share this filter, and casting to Date drops the time, so choosing the
            ' same day for both ends returns every invoice of that day.
            Dim rango As String = "cast(SAFACT.FechaE as Date) BETWEEN cast(@FechaInicial as Date) AND cast(@FechaFinal as Date)"

            ' The payment totals of the range go to the report as three parallel lists, one line per payment method.
            Dim dttpagos As DataTable = HacerQueryParam("SELECT TaSpIPaVtaV2.Descrip, ROUND(IsNull(SUM(TaSpIPaVtaV2.Monto * SAFACT.Signo),0),2) AS TotalBs, " & _
                "ROUND(IsNull(SUM(COALESCE(TaSpIPaVtaV2.Monto / NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo),0),2) AS TotalUsd FROM TaSpIPaVtaV2 INNER JOIN SAFACT ON " & _
                "SAFACT.TipoFac = TaSpIPaVtaV2.TipoFac AND SAFACT.NumeroD = TaSpIPaVtaV2.NumeroD WHERE " & rango & " " & _
                "AND TaSpIPaVtaV2.TipoFac IN ('A','B','C','D') GROUP BY TaSpIPaVtaV2.Descrip ORDER BY TaSpIPaVtaV2.Descrip", CadenaConexSucursal,
                ParametrosFechas(dtpFechaInicial, dtpFechaFinal))
            ' Each row appends one line to all three strings, keeping them aligned line by line.
            ' An empty result leaves them unchanged.
            For Each fila As DataRow In dttpagos.Rows
                frm.varFormasPago &= fila("Descrip") & vbCrLf
                frm.varFormasPagoBs &= Format(fila("TotalBs"), "N2") & vbCrLf
                frm.varFormasPagoUsd &= Format(fila("TotalUsd"), "N2") & vbCrLf
            Next

            frm.nombrereporte = "Informe_CierreSimplit"
            ' Signo multiplies quantities and amounts, so documents with a negative Signo
            ' subtract. USD columns divide by Factor, and NULLIF turns a zero Factor into 0
            ' instead of a division error: Precio 360 with Factor 36 gives PrecioUsd 10.00.
            frm.sql = "SELECT ISNULL(SAITEMFAC.CodItem, '') AS CodItem, ISNULL(SAITEMFAC.Descrip1, '') AS Descrip1, ROUND(ISNULL(SAFACT.Factor, 0), 2) AS Factor, " & _
                "ROUND(ISNULL(SAITEMFAC.Costo * SAFACT.Signo, 0), 2) AS Costo, ROUND(ISNULL(SUM(SAITEMFAC.Cantidad * SAFACT.Signo), 0), 2) AS Cantidad, " & _
                "ROUND(ISNULL(SAITEMFAC.Precio * SAFACT.Signo, 0), 2) AS Precio, ROUND(ISNULL(SUM(SAITEMFAC.MtoTax * SAFACT.Signo), 0), 2) AS MtoTax, " & _
                "ROUND(COALESCE(SAITEMFAC.Costo / NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo, 2) AS CostoUsd, ROUND(COALESCE(SAITEMFAC.Precio / NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo, 2) AS PrecioUsd, " & _
                "ROUND(COALESCE(SUM(SAITEMFAC.MtoTax * SAFACT.Signo) / NULLIF(SAFACT.Factor, 0), 0), 2) AS MtoTaxUsd " & _
                "FROM SAITEMFAC INNER JOIN SAFACT ON SAITEMFAC.TipoFac = SAFACT.TipoFac AND SAITEMFAC.NumeroD = SAFACT.NumeroD LEFT OUTER JOIN SAPROD ON SAPROD.CodProd = SAITEMFAC.CodItem " & _
                "INNER JOIN VW_ADM_INSTANCIAS AS V ON V.CODINST = SAPROD.CodInst AND V.TIPOINS = 0 " & _
                "WHERE (SAPROD.Activo = '1') AND " & rango & " AND (SAITEMFAC.TipoFac IN ('A', 'B', 'C', 'D')) " & _
                "GROUP BY SAITEMFAC.CodItem, SAITEMFAC.Descrip1, SAFACT.Factor, SAITEMFAC.Costo, SAFACT.Signo, SAITEMFAC.Precio ORDER BY Descrip1"
            ' A separate parameter set built from the same pickers, so the report runs frm.sql
            ' with the same range.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varSiglasIsoBase = SiglasIsoBase
            frm.varSiglasIsoRef = SiglasIsoRef

            frm.ShowDialog()
            frm.Dispose()

            ' The cursor is reset only on this branch. The error path never sets the wait cursor.
            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
