''' <summary>
''' Totals a branch's sales payments by payment description over a date range, plus one line for
''' credit sales, and shows them through a frmReporte dialog named Informe_FormasPago. Documents of
''' types A, B, C and D count. Each amount is signed by its document's Signo, with a base column and
''' a Factor-derived column in every row.
''' </summary>
Public Class frmReporteFormasPago

    Private Sub frmReporteFormasPago_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
            SiglasSucursal(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_FormasPago"
            ' The first part groups TaSpIPaVtaV2 payments by Descrip and divides each one by its
            ' own document's Factor before summing, with a zero Factor counting as 0. The second
            ' part has no GROUP BY, so it always gives one VENTAS A CREDITO row, which is 0 when
            ' nothing matches. There Credito is the Factor-free figure: Credito 50 at Factor 40
            ' gives TotalUsd 50 and TotalBs 2000. Sorting by Tipo puts the payment rows, tagged 1,
            ' ahead of it.
            frm.sql = "SELECT '1' AS Tipo, TaSpIPaVtaV2.Descrip, ROUND(IsNull(SUM(TaSpIPaVtaV2.Monto * SAFACT.Signo),0),2) AS TotalBs, " & _
                "ROUND(IsNull(SUM(COALESCE(TaSpIPaVtaV2.Monto / NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo),0),2) AS TotalUsd, 'NO' AS Facturada FROM " & _
                "TaSpIPaVtaV2 INNER JOIN SAFACT ON SAFACT.TipoFac = TaSpIPaVtaV2.TipoFac AND SAFACT.NumeroD = TaSpIPaVtaV2.NumeroD WHERE cast(SAFACT.FechaE " & _
                "as Date) BETWEEN cast(@FechaInicial as Date) AND cast(@FechaFinal as Date) AND " & _
                "TaSpIPaVtaV2.TipoFac IN ('A','B','C','D') GROUP BY TaSpIPaVtaV2.Descrip UNION ALL SELECT '3' As Tipo,'VENTAS A CREDITO' As " & _
                "Descrip,IsNull(SUM(SAFACT.Credito * SAFACT.Signo * SAFACT.Factor) ,0) As TotalBs,IsNull(SUM(SAFACT.Credito * SAFACT.Signo),0) As " & _
                "TotalUsd,'NO' As Facturada FROM SAFACT WHERE cast(SAFACT.FechaE as Date) BETWEEN cast(@FechaInicial as Date) " & _
                "AND cast(@FechaFinal as Date) AND SAFACT.TipoFac IN ('A','B','C','D') ORDER BY Tipo, Descrip"
            ' Only the two dates are bound; the document types are fixed in the query text.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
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
