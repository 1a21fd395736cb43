''' <summary>
''' Recalculates a branch's payables at a rate: frmEspera's pass 2, the one frmActualizarPrecios runs
''' after a price update on a branch with ActSAACXP ("Recalcula CxP Automático"). Balances of type 10
''' (suppliers of TipoPrv other than 1) go from their Factor to the rate, which becomes their Factor.
''' </summary>
Public Class frmRecalculaCxP

    Private Sub frmRecalculaCxP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    ''' <summary>The branch's rate of the day (SACONF.Factor) is offered as the rate.</summary>
    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            txtTasa.Text = BuscarFactorSaint(CadenaConexSucursal)
        End If
    End Sub

    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        RecalcularCuentas(cmbEmpresa, txtTasa.Text, 2, "Pagar", "CxP", "Actualizando las Cuentas por Pagar  ( CxP )", Color.DarkViolet)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
