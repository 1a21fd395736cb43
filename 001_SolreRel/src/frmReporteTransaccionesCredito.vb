''' <summary>
''' Opens the shared report viewer with the credit sales of the chosen branch between two dates. It
''' follows the same flow as the cash-transactions launcher, including the SiglasSucursal call that
''' runs before SiglasIsoBase and SiglasIsoRef are read.
''' </summary>
Public Class frmReporteTransaccionesCredito

    Private Sub frmReporteTransaccionesCredito_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        ' Both pickers start at today, a one-day range until changed.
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
            frm.nombrereporte = "Informe_TransaccionesCredito"
            ' Only document types A and C with Credito above 0 are listed, ordered by FechaE.
            ' CreditoUsd divides Credito by Factor with the same guard as the cash report: Credito
            ' 500 at Factor 40 gives 12.50, and a zero Factor gives 0. Dates compare by day, so
            ' each end day is included whole.
            frm.sql = "SELECT TipoFac, NumeroD, CodClie, Descrip, MtoTotal, Contado, Credito, ROUND(COALESCE(Credito / NULLIF(Factor, 0), 0), 2) AS CreditoUsd, " & _
                "Factor, FechaE FROM SAFACT WHERE TipoFac IN ('A','C') AND Credito > 0 AND cast(FechaE as Date) BETWEEN cast(@FechaInicial as Date)" & _
                " AND cast(@FechaFinal as Date) ORDER BY FechaE"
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
