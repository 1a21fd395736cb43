Imports System.Data.SqlClient

''' <summary>
''' Recalculates one delivery note (SAFACT TipoFac 'C') of a branch at a rate, as frmEspera's pass 0 does
''' for quotes, orders and documents on hold: each amount of the note and of its lines goes from the
''' note's Factor to the rate, which becomes its Factor (rounded to two decimals). The note's receivable
''' 'NE'+NumeroD, which TGR_DS_CXC_NE_CRD posts on a branch with ActCxC, follows the same way. A note
''' whose Factor is 1 or less is left as it is.
''' </summary>
Public Class frmRecalculaNota

    Private Sub frmRecalculaNota_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    ''' <summary>Lists the branch's delivery notes and offers its rate of the day (SACONF.Factor).</summary>
    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            cmbNota.DataSource = BaseDatos.HacerQuery("SELECT NumeroD, NumeroD + '  ' + ISNULL(Descrip,'') AS Nota FROM SAFACT WHERE TipoFac='C' ORDER BY NumeroD", CadenaConexSucursal)
            cmbNota.DisplayMember = "Nota"
            cmbNota.ValueMember = "NumeroD"
            txtTasa.Text = BuscarFactorSaint(CadenaConexSucursal)
        End If
    End Sub

    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If cmbNota.SelectedValue Is Nothing Then
            MessageBox.Show("Debe seleccionar una nota de entrega. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Not IsNumeric(txtTasa.Text) OrElse CDbl(txtTasa.Text) <= 0 Then
            MessageBox.Show("El valor de la Tasa debe ser Mayor a Cero (0). Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim numero As String = cmbNota.SelectedValue
        If MessageBox.Show("Esta seguro de recalcular la nota de entrega " & numero & " a la tasa " & txtTasa.Text & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        Dim tasa As Decimal = CDec(txtTasa.Text)
        Dim montos = Function(columnas As String(), prefijo As String, divisor As String) String.Join(",", columnas.Select(Function(c) prefijo & c & "=round((" & prefijo & c & "/" & divisor & ")*@Tasa,2)"))
        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                ' The lines and the receivable read the note's old Factor, so the header goes last.
                NonQueryParam("UPDATE SAITEMFAC SET " & montos({"TotalItem", "Costo", "Precio", "Descto", "MtoTax", "PriceO", "MtoTaxO"}, "SAITEMFAC.", "T2.Factor") &
                              " FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac='C' AND NumeroD=@NumeroD) T2" &
                              " WHERE SAITEMFAC.TipoFac=T2.TipoFac AND SAITEMFAC.NumeroD=T2.NumeroD AND T2.Factor > 1", cn, tr,
                              New SqlParameter("@Tasa", tasa), New SqlParameter("@NumeroD", numero))
                NonQueryParam("UPDATE SAACXC SET " & montos({"Monto", "MtoTax", "Saldo"}, "", "Factor") & ",Factor=round(@Tasa,2)" &
                              " WHERE TipoCxC='10' AND NumeroD='NE'+@NumeroD AND Factor > 1", cn, tr,
                              New SqlParameter("@Tasa", tasa), New SqlParameter("@NumeroD", numero))
                NonQueryParam("UPDATE SAFACT SET " & montos({"Monto", "MtoTax", "Fletes", "TGravable", "TExento", "CostoPrd", "CostoSrv", "DesctoP", "MtoTotal", "Contado", "Credito", "Cambio", "Descto1", "Descto2", "TotalPrd", "TotalSrv"}, "", "Factor") &
                              ",Factor=round(@Tasa,2) WHERE TipoFac='C' AND NumeroD=@NumeroD AND Factor > 1", cn, tr,
                              New SqlParameter("@Tasa", tasa), New SqlParameter("@NumeroD", numero))
                NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,@NumeroD,'0',GETDATE(),'PROCESOS / VENTAS / RECALCULAR NOTA DE ENTREGA',@Empresa)", cn, tr,
                              New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@NumeroD", numero),
                              New SqlParameter("@Caso", "Recalcular Nota de Entrega " & numero & " Empresa: " & cmbEmpresa.Text & " Tasa: " & txtTasa.Text), New SqlParameter("@Empresa", cmbEmpresa.Text))
                tr.Commit()
            End Using
        End Using
        MessageBox.Show("Nota de entrega " & numero & " recalculada a la tasa " & txtTasa.Text & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
