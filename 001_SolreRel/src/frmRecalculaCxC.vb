''' <summary>
''' Recalculates a branch's receivables at a rate: frmEspera's pass 1, the one frmActualizarPrecios runs
''' after a price update on a branch with ActSAACXC ("Recalcula CxC Automático"). Balances of type 10
''' go from their Factor to the rate, which becomes their Factor.
''' </summary>
Public Class frmRecalculaCxC

    Private Sub frmRecalculaCxC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        RecalcularCuentas(cmbEmpresa, txtTasa.Text, 1, "Cobrar", "CxC", "Actualizando las Cuentas por Cobrar ( CxC )", Color.Orange)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
