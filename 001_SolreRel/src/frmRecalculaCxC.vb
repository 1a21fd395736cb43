Imports System.Data.SqlClient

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
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Not IsNumeric(txtTasa.Text) OrElse CDbl(txtTasa.Text) <= 0 Then
            MessageBox.Show("El valor de la Tasa debe ser Mayor a Cero (0). Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If MessageBox.Show("Esta seguro de recalcular las Cuentas por Cobrar a la tasa " & txtTasa.Text & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        ' frmEspera closes itself only when its pass ran; it shows the error otherwise.
        TasaAct = CDbl(txtTasa.Text)
        Dim esy As New frmEspera
        esy.valorf = 1
        esy.lblAct.Text = "Actualizando las Cuentas por Cobrar ( CxC )"
        esy.lblAct.ForeColor = Color.Orange
        esy.ShowDialog()

        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,'0','0',GETDATE(),'PROCESOS / CXC / RECALCULAR CXC',@Empresa)", cn, Nothing,
                          New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost),
                          New SqlParameter("@Caso", "Recalcular CxC Empresa: " & cmbEmpresa.Text & " Tasa: " & txtTasa.Text), New SqlParameter("@Empresa", cmbEmpresa.Text))
        End Using
        MessageBox.Show("Cuentas por Cobrar recalculadas a la tasa " & txtTasa.Text & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
