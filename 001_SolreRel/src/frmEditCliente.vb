Imports System.Data.SqlClient

''' <summary>
''' Cambiar Códigos / Clientes (opened after frmLoginPermiso): finds a branch's client by code or
''' description and gives it a new code, moving with it its sales documents (SAFACT) and its
''' receivables (SAACXC). A code that another client already holds is refused.
''' </summary>
Public Class frmEditCliente

    ''' <summary>Code and description of the client chosen in the list.</summary>
    Private CodClie As String = ""
    ''' <summary>
    ''' Both fields are "" while the grid has no current row, and btnCambiar_Click refuses to act on
    ''' an empty CodClie.
    ''' </summary>
    Private Cliente As String = ""

    ''' <summary>Each table and column that holds the client's code.</summary>
    Private ReadOnly tablas As String() = {"SACLIE.CodClie", "SAFACT.CodClie", "SAACXC.CodClie"}

    ''' <summary>
    ''' Only branches with TipoConex '1' are listed. Setting SelectedValue to 0 starts with no
    ''' branch chosen unless some seq is 0; the handlers below all need a value above 0 before they
    ''' touch a branch.
    ''' </summary>
    Private Sub frmEditCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    ''' <summary>
    ''' Runs when a branch is committed and on every keystroke in txtBuscar. The trimmed text is
    ''' wrapped in %, so "ab" matches any code or description containing ab, and an empty box lists
    ''' every client of the branch.
    ''' </summary>
    Private Sub Buscar() Handles cmbEmpresa.SelectionChangeCommitted, txtBuscar.TextChanged
        If Not cmbEmpresa.SelectedValue > 0 Then Exit Sub
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        DataGridView1.DataSource = HacerQueryParam("SELECT CodClie,Descrip FROM SACLIE WHERE CodClie LIKE @Buscar OR Descrip LIKE @Buscar ORDER BY CodClie", CadenaConexSucursal, New SqlParameter("@Buscar", "%" & txtBuscar.Text.Trim() & "%"))
    End Sub

    ''' <summary>
    ''' Cells 0 and 1 follow the SELECT order in Buscar, code then description; with no current row
    ''' both fields go back to "".
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        CodClie = If(DataGridView1.CurrentRow Is Nothing, "", DataGridView1.CurrentRow.Cells(0).Value.ToString())
        Cliente = If(DataGridView1.CurrentRow Is Nothing, "", DataGridView1.CurrentRow.Cells(1).Value.ToString())
        lblCodigo.Text = CodClie & "  " & Cliente
    End Sub

    ''' <summary>
    ''' The checks run in order: a branch and client chosen, a non-empty new code, that code free in
    ''' SACLIE, then a Yes answer; any failure leaves every table untouched.
    ''' </summary>
    Private Sub btnCambiar_Click(sender As Object, e As EventArgs) Handles btnCambiar.Click
        Dim nuevo As String = txtCodigoNuevo.Text.Trim()
        If Not cmbEmpresa.SelectedValue > 0 OrElse CodClie = "" Then
            MessageBox.Show("Debe seleccionar un cliente. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If nuevo = "" Then
            MessageBox.Show("Debe colocar el código nuevo. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        ' The match is exact and only SACLIE is checked; ConfiguracionEmpresasBD is called again
        ' with the chosen seq just before this lookup.
        If HacerQueryParam("SELECT CodClie FROM SACLIE WHERE CodClie=@Codigo", CadenaConexSucursal, New SqlParameter("@Codigo", nuevo)).Rows.Count > 0 Then
            MessageBox.Show("El código " & nuevo & " ya existe. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim actual As String = CodClie
        If MessageBox.Show("Esta seguro de cambiar el código del cliente " & actual & " " & Cliente & " a " & nuevo & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ' Every Table.Column in tablas is passed with the old and new code, the two labels and the
        ' branch name shown in the combo.
        CambiarCodigo(tablas, actual, nuevo, "CLIENTES", "cliente", cmbEmpresa.Text)
        MessageBox.Show("Se cambió el código del cliente " & actual & " a " & nuevo & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        txtCodigoNuevo.Clear()
        ' Reloading the grid shows the client under its new code, and the new selection refreshes
        ' CodClie and the label.
        Buscar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
