Imports System.Data.SqlClient

''' <summary>
''' Cambiar Códigos / Productos (opened after frmLoginPermiso): finds a branch's product by code or
''' description (the row chosen goes to CodProdS and ProductoS) and gives it a new code, moving with it
''' its dollar, tax, stock and lot rows and the lines of the sales, purchase, inventory and offer
''' documents that name it. A code that a product or a service already holds is refused.
''' </summary>
Public Class frmBuscarArticulos

    ''' <summary>Each table and column that holds the product's code.</summary>
    Private ReadOnly tablas As String() = {"SAPROD.CodProd", "SAPROD_10.CodProd", "SAPROD_11.CodProd", "SATAXPRD.CodProd", "SAEXIS.CodProd", "SALOTE.CodProd",
                                           "SAITEO.CodItem", "SAITEMFAC.CodItem", "SAITEMCOM.CodItem", "SAITEMOPI.CodItem", "SolreRelDatosImp.CodItem"}

    Private Sub frmBuscarArticulos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CodProdS = ""
        ProductoS = ""
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    Private Sub Buscar() Handles cmbEmpresa.SelectionChangeCommitted, txtBuscar.TextChanged
        If Not cmbEmpresa.SelectedValue > 0 Then Exit Sub
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        DataGridView1.DataSource = HacerQueryParam("SELECT CodProd,Descrip FROM SAPROD WHERE CodProd LIKE @Buscar OR Descrip LIKE @Buscar ORDER BY CodProd", CadenaConexSucursal, New SqlParameter("@Buscar", "%" & txtBuscar.Text.Trim() & "%"))
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        CodProdS = If(DataGridView1.CurrentRow Is Nothing, "", DataGridView1.CurrentRow.Cells(0).Value.ToString())
        ProductoS = If(DataGridView1.CurrentRow Is Nothing, "", DataGridView1.CurrentRow.Cells(1).Value.ToString())
        lblCodigo.Text = CodProdS & "  " & ProductoS
    End Sub

    Private Sub btnCambiar_Click(sender As Object, e As EventArgs) Handles btnCambiar.Click
        Dim nuevo As String = txtCodigoNuevo.Text.Trim()
        If Not cmbEmpresa.SelectedValue > 0 OrElse CodProdS = "" Then
            MessageBox.Show("Debe seleccionar un producto. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If nuevo = "" Then
            MessageBox.Show("Debe colocar el código nuevo. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        If HacerQueryParam("SELECT CodProd FROM SAPROD WHERE CodProd=@Codigo UNION SELECT CodServ FROM SASERV WHERE CodServ=@Codigo", CadenaConexSucursal, New SqlParameter("@Codigo", nuevo)).Rows.Count > 0 Then
            MessageBox.Show("El código " & nuevo & " ya existe. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim actual As String = CodProdS
        If MessageBox.Show("Esta seguro de cambiar el código del producto " & actual & " " & ProductoS & " a " & nuevo & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        CambiarCodigo(tablas, actual, nuevo, "PRODUCTOS", "producto", cmbEmpresa.Text)
        MessageBox.Show("Se cambió el código del producto " & actual & " a " & nuevo & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        txtCodigoNuevo.Clear()
        Buscar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
