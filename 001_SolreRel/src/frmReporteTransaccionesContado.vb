''' <summary>
''' Opens the shared report viewer with the payment lines of cash sales for the chosen branch
''' between two dates. Besides ConfiguracionEmpresasBD, Procesar calls SiglasSucursal with the same
''' seq. It reads SiglasIsoBase and SiglasIsoRef only after that call and passes them to the viewer,
''' so both calls must stay ahead of those reads.
''' </summary>
Public Class frmReporteTransaccionesContado

    Private Sub frmReporteTransaccionesContado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
            ' Receives the same seq as the call above.
            SiglasSucursal(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_FormasPagoDet"
            ' Returns one row per TaSpIPaVtaV2 line of a type A to D document with Contado above
            ' 0. TotalUsd = Monto / Factor: NULLIF turns a zero Factor into NULL and COALESCE
            ' turns the result into 0. Monto 360 at Factor 36 gives 10.00, and at Factor 0 it
            ' gives 0 instead of a division error. Both amounts take SAFACT.Signo. Tipo, Refere
            ' and Facturada are fixed values, and rows sort by date then document number.
            frm.sql = "SELECT '1' AS Tipo, Format(SAFACT.FechaE,'dd/MM/yyyy') AS FechaE, SAFACT.TipoFac, SAFACT.NumeroD, SAFACT.CodClie, SAFACT.Descrip, " & _
                "TaSpIPaVtaV2.Descrip AS FormaPago, TaSpIPaVtaV2.NroLote, '' AS Refere, SAFACT.Factor, ROUND(TaSpIPaVtaV2.Monto * SAFACT.Signo, 2) AS " & _
                "TotalBs, ROUND(COALESCE(TaSpIPaVtaV2.Monto / NULLIF(SAFACT.Factor, 0), 0) * SAFACT.Signo, 2) AS TotalUsd, 'NO' AS Facturada FROM SAFACT " & _
                "INNER JOIN TaSpIPaVtaV2 ON (SAFACT.TipoFac = TaSpIPaVtaV2.TipoFac AND SAFACT.NumeroD = TaSpIPaVtaV2.NumeroD) WHERE SAFACT.TipoFac IN " & _
                "('A','B','C','D') AND SAFACT.Contado > 0 AND cast(SAFACT.FechaE as Date) BETWEEN cast(@FechaInicial as Date) " & _
                "AND cast(@FechaFinal as Date) ORDER BY SAFACT.FechaE, SAFACT.NumeroD"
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
