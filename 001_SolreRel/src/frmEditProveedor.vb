Imports System.Data.SqlClient

''' <summary>
''' Cambiar Códigos / Proveedores (opened after frmLoginPermiso): finds a branch's supplier by code or
''' description (the row chosen goes to CodProvN and ProveedorN) and gives it a new code, moving with
''' it its purchases and their lines (SACOMP, SAITEMCOM, with their SACOMP_10 and SACOMP_11 rows) and
''' its payables (SAACXP). A code that another supplier already holds is refused.
''' </summary>
Public Class frmEditProveedor

    ''' <summary>Each table and column that holds the supplier's code.</summary>
    Private ReadOnly tablas As String() = {"SAPROV.CodProv", "SACOMP.CodProv", "SAITEMCOM.CodProv", "SACOMP_10.CodProv", "SACOMP_11.CodProv", "SAACXP.CodProv"}

    Private Sub frmEditProveedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CodProvN = ""
        ProveedorN = ""
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    Private Sub Buscar() Handles cmbEmpresa.SelectionChangeCommitted, txtBuscar.TextChanged
        If Not cmbEmpresa.SelectedValue > 0 Then Exit Sub
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        DataGridView1.DataSource = HacerQueryParam("SELECT CodProv,Descrip FROM SAPROV WHERE CodProv LIKE @Buscar OR Descrip LIKE @Buscar ORDER BY CodProv", CadenaConexSucursal, New SqlParameter("@Buscar", "%" & txtBuscar.Text.Trim() & "%"))
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        CodProvN = If(DataGridView1.CurrentRow Is Nothing, "", DataGridView1.CurrentRow.Cells(0).Value.ToString())
        ProveedorN = If(DataGridView1.CurrentRow Is Nothing, "", DataGridView1.CurrentRow.Cells(1).Value.ToString())
        lblCodigo.Text = CodProvN & "  " & ProveedorN
    End Sub

    Private Sub btnCambiar_Click(sender As Object, e As EventArgs) Handles btnCambiar.Click
        Dim nuevo As String = txtCodigoNuevo.Text.Trim()
        If Not cmbEmpresa.SelectedValue > 0 OrElse CodProvN = "" Then
            MessageBox.Show("Debe seleccionar un proveedor. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If nuevo = "" Then
            MessageBox.Show("Debe colocar el código nuevo. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        If HacerQueryParam("SELECT CodProv FROM SAPROV WHERE CodProv=@Codigo", CadenaConexSucursal, New SqlParameter("@Codigo", nuevo)).Rows.Count > 0 Then
            MessageBox.Show("El código " & nuevo & " ya existe. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim actual As String = CodProvN
        If MessageBox.Show("Esta seguro de cambiar el código del proveedor " & actual & " " & ProveedorN & " a " & nuevo & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        CambiarCodigo(tablas, actual, nuevo, "PROVEEDORES", "proveedor", cmbEmpresa.Text)
        MessageBox.Show("Se cambió el código del proveedor " & actual & " a " & nuevo & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        txtCodigoNuevo.Clear()
        Buscar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
