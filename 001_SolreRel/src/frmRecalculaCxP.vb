Imports System.Data.SqlClient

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
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Not IsNumeric(txtTasa.Text) OrElse CDbl(txtTasa.Text) <= 0 Then
            MessageBox.Show("El valor de la Tasa debe ser Mayor a Cero (0). Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If MessageBox.Show("Esta seguro de recalcular las Cuentas por Pagar a la tasa " & txtTasa.Text & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        ' frmEspera closes itself only when its pass ran; it shows the error otherwise.
        TasaAct = CDbl(txtTasa.Text)
        Dim esy As New frmEspera
        esy.valorf = 2
        esy.lblAct.Text = "Actualizando las Cuentas por Pagar  ( CxP )"
        esy.lblAct.ForeColor = Color.DarkViolet
        esy.ShowDialog()

        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,'0','0',GETDATE(),'PROCESOS / CXP / RECALCULAR CXP',@Empresa)", cn, Nothing,
                          New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost),
                          New SqlParameter("@Caso", "Recalcular CxP Empresa: " & cmbEmpresa.Text & " Tasa: " & txtTasa.Text), New SqlParameter("@Empresa", cmbEmpresa.Text))
        End Using
        MessageBox.Show("Cuentas por Pagar recalculadas a la tasa " & txtTasa.Text & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
