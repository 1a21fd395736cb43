''' <summary>
''' Reports a chosen branch's documents of type S from SAFACT, with no date filter, by handing a
''' fixed query and the branch connection to a frmReporte dialog named Informe_Ficha.
''' </summary>
Public Class frmReporteFichasAbiertas

    Private Sub frmReporteFichasAbiertas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()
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
            ' Unlike the dated reports, there is no SiglasSucursal call and there are no
            ' parameters, since the query uses neither.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Ficha"
            ' FechaT uses a 12-hour clock with am or pm added from the hour, so 14:05 shows as
            ' 02:05 with seconds and pm. The USD columns divide each amount by Factor, so MtoTotal
            ' 4000 at Factor 40 gives TotalUsd 100, while TExento has only its Bs column.
            frm.sql = "SELECT Format(FechaE, 'dd/MM/yy hh:mm:ss') + (CASE WHEN DATEPART(HH, FechaE) >= 12 THEN ' pm' ELSE ' am' END) AS FechaT, TipoFac, NumeroD, " & _
                "NumeroF, NumeroR, Descrip AS Cliente, Factor AS Tasa, TGravable / Factor AS BaseImponibleUsd, MtoTax / Factor AS Impuesto, MtoTotal / Factor AS " & _
                "TotalUsd, TExento AS ExentoBs, TGravable AS BaseImponibleBs, MtoTax AS ImpuestoBs, MtoTotal AS TotalBs FROM SAFACT WHERE (TipoFac = 'S') " & _
                "ORDER BY FechaE"
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
