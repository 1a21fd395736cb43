Imports System.Data.SqlClient

Partial Public Class frmEditSaComp
    Inherits Form

    ''' <summary>
    ''' Opens with the branch list and nothing chosen. The document types are the TipoDoc names of
    ''' the migration's view VW_ADM_SACOMP_DS, the ones btnGuardar knows.
    ''' </summary>
    Private Sub frmEditSaComp_Load(sender As Object, e As EventArgs) Handles Me.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
        cmbTipoDocumento.Items.AddRange(New Object() {"COTZ", "O/C", "N/E", "DEV N/E", "ESP"})
        dgProveedor.AutoGenerateColumns = False
        DataGridView1.AutoGenerateColumns = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>The chosen branch becomes CadenaConexSucursal, where every later step works.</summary>
    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            If BaseDatos.ProbarConexion(CadenaConexSucursal) = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            cmbTipoDocumento.Enabled = True
            dgProveedor.DataSource = Nothing
            DataGridView1.DataSource = Nothing
        End If
    End Sub

    Private Sub cmbTipoDocumento_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbTipoDocumento.SelectionChangeCommitted
        txtBusqueda.Enabled = True
        txtNroDocumento.Enabled = True
        dtpFechaInicial.Enabled = True
        dtpFechaFinal.Enabled = True
        DataGridView1.Enabled = True
        CargarProveedores()
    End Sub

    ''' <summary>Suppliers whose code or name holds the search text; entering one loads its documents.</summary>
    Private Sub CargarProveedores()
        dgProveedor.DataSource = HacerQueryParam("SELECT CodProv,Descrip FROM SAPROV WHERE CodProv LIKE @Buscar OR Descrip LIKE @Buscar ORDER BY Descrip", CadenaConexSucursal,
                                                 New SqlParameter("@Buscar", "%" & txtBusqueda.Text & "%"))
    End Sub

    Private Sub txtBusqueda_TextChanged(sender As Object, e As EventArgs) Handles txtBusqueda.TextChanged
        CargarProveedores()
    End Sub

    Private Sub txtBusqueda_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBusqueda.KeyDown
        If e.KeyCode = Keys.Enter Then
            CargarProveedores()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The supplier's documents of the chosen type, posted within the dates, whose number holds
    ''' txtNroDocumento. With none, the edit fields are emptied, so btnGuardar finds no document.
    ''' </summary>
    Private Sub cargarDocumentos(ByVal codProv As String)
        DataGridView1.DataSource = HacerQueryParam("SELECT * FROM VW_ADM_SACOMP_DS WHERE CodProv=@CodProv AND TipoDoc=@TipoDoc AND NumeroD LIKE @NumeroD AND CAST(FechaE AS DATE) BETWEEN @Desde AND @Hasta ORDER BY FechaE", CadenaConexSucursal,
                                                   New SqlParameter("@CodProv", codProv), New SqlParameter("@TipoDoc", cmbTipoDocumento.Text), New SqlParameter("@NumeroD", "%" & txtNroDocumento.Text & "%"),
                                                   New SqlParameter("@Desde", dtpFechaInicial.Value.Date), New SqlParameter("@Hasta", dtpFechaFinal.Value.Date))
        Dim hay As Boolean = DataGridView1.Rows.Count > 0
        For Each boton As Button In New Button() {btnEditar, btnBorra, btnCambiarProv, btnImprimir}
            boton.Enabled = hay
        Next
        If Not hay Then
            For Each caja As TextBox In grbEditar.Controls.OfType(Of TextBox)().Concat(Controls.OfType(Of TextBox)())
                caja.Text = ""
            Next
        End If
    End Sub

    Private Sub dgProveedor_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgProveedor.CellEnter
        If (Not dgProveedor.CurrentRow Is Nothing) Then
            Dim newcodprov As String = dgProveedor.Rows(dgProveedor.CurrentRow.Index).Cells(0).Value
            If newcodprov <> "" Then
                cargarDocumentos(newcodprov)
            End If
        End If
    End Sub

    Private Sub txtNroDocumento_TextChanged(sender As Object, e As EventArgs) Handles txtNroDocumento.TextChanged
        dgProveedor_CellEnter(sender, Nothing)
    End Sub

    Private Sub txtNroDocumento_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNroDocumento.KeyDown
        If e.KeyCode = Keys.Enter Then
            dgProveedor_CellEnter(sender, Nothing)
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        If (Not DataGridView1.CurrentRow Is Nothing) Then
            llenarDoc(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    ''' <summary>
    ''' Shows the document of the row locked, in view mode, as frmEditSaacxp.llenarDoc does; the O
    ''' fields keep the values as read for btnGuardar's audit row.
    ''' </summary>
    Private Sub llenarDoc(ByVal index As Integer)
        For Each control As Control In New Control() {txtNroDoc, txtDescripcion, txtNroControl, txtOrdenCompra, txtCodOper, btnCodOper, txtCodUsua, btnCodUsua, dtpFechaPosteo, dtpFechaDoc, btnGuardar}
            control.Enabled = False
        Next
        btnEditar.Visible = True
        btnBorra.Visible = True
        btnCambiarProv.Visible = True
        btnImprimir.Visible = True
        btnGuardar.Visible = False

        Dim celda = Function(i As Integer) DataGridView1.Rows(index).Cells(i).Value.ToString()
        txtTipoDoc.Text = celda(0)
        txtNroDoc.Text = celda(1)
        txtDescripcion.Text = celda(2)
        txtNroControl.Text = celda(3)
        dtpFechaDoc.Value = DataGridView1.Rows(index).Cells(4).Value
        dtpFechaPosteo.Value = DataGridView1.Rows(index).Cells(5).Value
        txtCodOper.Text = celda(9)
        txtOperacion.Text = celda(10)
        txtCodUsua.Text = celda(11)
        txtUsuario.Text = celda(12)
        txtOrdenCompra.Text = celda(13)
        txtNroUnico.Text = celda(15)
        txtCodProv.Text = celda(16)
        txtNumeroN.Text = celda(18)
        txtNroDocAct.Text = txtNroDoc.Text
        txtDescripcionO.Text = txtDescripcion.Text
        txtNroDocO.Text = txtNroDoc.Text
        txtNroControlO.Text = txtNroControl.Text
        txtOrdenCompraO.Text = txtOrdenCompra.Text
        txtCodOperO.Text = txtCodOper.Text
        txtCodUsuaO.Text = txtCodUsua.Text
    End Sub

    ''' <summary>Type, operation and user stay locked; the codes change only through their buttons.</summary>
    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click
        Dim editar As Boolean = (txtTipoDoc.Text <> "")
        For Each control As Control In New Control() {txtNroDoc, txtDescripcion, txtNroControl, txtOrdenCompra, btnCodOper, btnCodUsua, dtpFechaPosteo, dtpFechaDoc, btnGuardar}
            control.Enabled = editar
        Next
        btnGuardar.Visible = editar
        btnEditar.Visible = Not editar
        btnBorra.Visible = Not editar
        btnCambiarProv.Visible = Not editar
        btnImprimir.Visible = Not editar
    End Sub

    Private Sub btnCodOper_Click(sender As Object, e As EventArgs) Handles btnCodOper.Click
        Dim ofrmBuscarOperaciones As New frmBuscarOperaciones
        ofrmBuscarOperaciones.ShowDialog()
        If ofrmBuscarOperaciones.DialogResult = Windows.Forms.DialogResult.OK Then
            txtCodOper.Text = ofrmBuscarOperaciones.CodOperSearch
            txtOperacion.Text = ofrmBuscarOperaciones.OperacionSearch
        End If
    End Sub

    ''' <summary>Moves the document and its items to the supplier picked in frmBuscarProveedores.</summary>
    Private Sub btnCambiarProv_Click(sender As Object, e As EventArgs) Handles btnCambiarProv.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        Dim ofrmBuscarProveedores As New frmBuscarProveedores
        ofrmBuscarProveedores.ShowDialog()
        If ofrmBuscarProveedores.DialogResult <> Windows.Forms.DialogResult.OK OrElse ofrmBuscarProveedores.CodProvSearch = txtCodProv.Text Then Exit Sub
        If MessageBox.Show("Esta Seguro de cambiar el proveedor del documento " & txtTipoDoc.Text & " " & txtNroDocAct.Text & " a " & ofrmBuscarProveedores.ProveedorSearch & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Modificar("UPDATE SAITEMCOM SET CodProv=@Nuevo WHERE CodProv=@CodProv AND NumeroD=@NumeroD AND TipoCom=(SELECT TipoCom FROM SACOMP WHERE NroUnico=@NroUnico)",
                  "UPDATE SACOMP SET CodProv=@Nuevo, Descrip=@Descrip WHERE NroUnico=@NroUnico",
                  "Se cambio el proveedor del documento: " & txtTipoDoc.Text & " Nro.: " & txtNroDocAct.Text & " Proveedor Ant: " & txtCodProv.Text & "-> Nuevo: " & ofrmBuscarProveedores.CodProvSearch,
                  New SqlParameter("@Nuevo", ofrmBuscarProveedores.CodProvSearch), New SqlParameter("@Descrip", ofrmBuscarProveedores.ProveedorSearch))
    End Sub

    Private Sub btnBorra_Click(sender As Object, e As EventArgs) Handles btnBorra.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        If MessageBox.Show("Esta Seguro de borrar el documento " & txtTipoDoc.Text & " " & txtNroDocAct.Text & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Modificar("DELETE FROM SAITEMCOM WHERE CodProv=@CodProv AND NumeroD=@NumeroD AND TipoCom=(SELECT TipoCom FROM SACOMP WHERE NroUnico=@NroUnico)",
                  "DELETE FROM SACOMP WHERE NroUnico=@NroUnico",
                  "Se elimino documento: " & txtTipoDoc.Text & " Nro.: " & txtNroDocAct.Text)
    End Sub

    ''' <summary>
    ''' Runs the items statement, then the header statement, and writes the audit row, in one
    ''' transaction on the branch database; then reloads the supplier's documents.
    ''' </summary>
    Private Sub Modificar(ByVal sqlItems As String, ByVal sqlDocumento As String, ByVal caso As String, ByVal ParamArray extra() As SqlParameter)
        Cursor.Current = Cursors.WaitCursor
        ' Each statement gets its own copies: a SqlParameter belongs to one command.
        Dim parametros = Function() New SqlParameter() {New SqlParameter("@CodProv", txtCodProv.Text), New SqlParameter("@NumeroD", txtNroDocAct.Text), New SqlParameter("@NroUnico", CInt(txtNroUnico.Text))}.Concat(extra.Select(Function(p) New SqlParameter(p.ParameterName, p.Value))).ToArray()
        Try
            Using cn As New SqlConnection(CadenaConexSucursal)
                cn.Open()
                Using tr As SqlTransaction = cn.BeginTransaction()
                    NonQueryParam(sqlItems, cn, tr, parametros())
                    NonQueryParam(sqlDocumento, cn, tr, parametros())
                    NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,@NroDocument,@NroDocument,@FechaDoc,'TOOLS / COMPRAS / DOCUMENTOS',@Empresa)", cn, tr,
                                  New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@Caso", caso),
                                  New SqlParameter("@NroDocument", txtNroDocAct.Text), New SqlParameter("@FechaDoc", dtpFechaDoc.Value), New SqlParameter("@Empresa", cmbEmpresa.Text))
                    tr.Commit()
                End Using
            End Using
            MessageBox.Show("Documento " & txtTipoDoc.Text & " actualizado con exito", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As SqlException
            MessageBox.Show("Error al actualizar el documento " & txtTipoDoc.Text & ": " & ex.Message, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        dgProveedor_CellEnter(Me, Nothing)
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>The purchases report window (Informe_ComprasNotas) with this one document.</summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        Dim frm As New frmReporte
        frm.nombrereporte = "Informe_ComprasNotas"
        frm.sql = "SELECT Format(FechaE, 'dd/MM/yy') AS FechaT, TipoCom AS TipoFac, NumeroD, NumeroN AS NumeroR, Descrip AS Cliente, Factor AS Tasa, TExento " &
            "AS Exento, TGravable AS BaseImponible, MtoTax AS Impuesto, TGravable + TExento + MtoTax AS Total, TGravable AS BaseImponibleBs, MtoTax AS " &
            "ImpuestoBs, TGravable + TExento + MtoTax AS TotalBs, CodProv AS CodVend, DesctoP, Descto1, Descto2, Signo,CodOper FROM SACOMP WHERE NroUnico=@NroUnico"
        frm.sqlParametros = {New SqlParameter("@NroUnico", CInt(txtNroUnico.Text))}
        frm.conex = CadenaConexSucursal
        frm.NombreEmpresa = cmbEmpresa.Text
        frm.varfechainicial = dtpFechaDoc.Text
        frm.varfechafinal = dtpFechaDoc.Text
        frm.ShowDialog()
    End Sub

End Class
