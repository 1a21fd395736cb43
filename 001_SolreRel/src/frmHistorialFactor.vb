''' <summary>
''' Exchange-rate history of a branch: the SolreRelTasas rows (one a day) that the BCV button of
''' frmActualizarPrecios writes, newest first.
''' </summary>
Public Class frmHistorialFactor

    Private Sub frmHistorialFactor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        ' The grid is cleared first, so picking no branch leaves it empty instead of showing the
        ' last branch's rates.
        DataGridView1.Rows.Clear()
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            ' The branch connection is set just before this query. NOLOCK reads without waiting on
            ' writers' locks.
            Dim dt As DataTable = BaseDatos.HacerQuery("SELECT Fecha,Usd,Eur FROM SolreRelTasas WITH (NOLOCK) ORDER BY Fecha DESC", CadenaConexSucursal)
            For Each r As DataRow In dt.Rows
                ' The date shows as dd/MM/yyyy HH:mm and both rates to four decimals, e.g. 36.5
                ' shows as 36.5000 with the machine's separators.
                DataGridView1.Rows.Add(CDate(r("Fecha")).ToString("dd/MM/yyyy HH:mm"), FormatNumber(r("Usd"), 4), FormatNumber(r("Eur"), 4))
            Next
        End If
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
