Imports System.Data.SqlClient

Partial Public Class frmEditSaComp
    Inherits Form

    ''' <summary>
    ''' The branch, supplier and document look-ups (BusquedaDocumentos). The document types are the
    ''' TipoDoc names of the migration's view VW_ADM_SACOMP_DS, the ones btnGuardar knows.
    ''' </summary>
    Private busqueda As BusquedaDocumentos

    ''' <summary>
    ''' Every look-up below goes through busqueda, so it is built here before any other handler can
    ''' use it; it receives the view name, the five type names, the filter controls, both grids, the
    ''' edit group and the four document buttons.
    ''' </summary>
    Private Sub frmEditSaComp_Load(sender As Object, e As EventArgs) Handles Me.Load
        busqueda = New BusquedaDocumentos(Me, "VW_ADM_SACOMP_DS", {"COTZ", "O/C", "N/E", "DEV N/E", "ESP"}, cmbEmpresa, cmbTipoDocumento, txtBusqueda,
                                          txtNroDocumento, dtpFechaInicial, dtpFechaFinal, dgProveedor, DataGridView1, grbEditar, {btnEditar, btnBorra, btnCambiarProv, btnImprimir})
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>The handlers here and btnGuardar (frmEditSaComp.Guardar.vb) load the supplier's documents through this.</summary>
    Private Sub cargarDocumentos(ByVal codProv As String)
        busqueda.CargarDocumentos(codProv)
    End Sub

    ''' <summary>
    ''' e is never read, so the text box handlers call this with Nothing. Cell 0 holds the supplier
    ''' code; a Nothing value compares equal to "" in VB and is skipped like an empty one.
    ''' </summary>
    Private Sub dgProveedor_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgProveedor.CellEnter
        If (Not dgProveedor.CurrentRow Is Nothing) Then
            Dim newcodprov As String = dgProveedor.Rows(dgProveedor.CurrentRow.Index).Cells(0).Value
            If newcodprov <> "" Then
                cargarDocumentos(newcodprov)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke in the number box reloads the current supplier's documents, so the list
    ''' follows the filter as it is typed.
    ''' </summary>
    Private Sub txtNroDocumento_TextChanged(sender As Object, e As EventArgs) Handles txtNroDocumento.TextChanged
        dgProveedor_CellEnter(sender, Nothing)
    End Sub

    Private Sub txtNroDocumento_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNroDocumento.KeyDown
        If e.KeyCode = Keys.Enter Then
            dgProveedor_CellEnter(sender, Nothing)
            ' Marking the key handled stops the text box from processing Enter any further.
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

        ' celda turns a cell into text, and a DBNull cell becomes "". The date cells 4 and 5 are
        ' assigned as they are, so they must hold dates. Cells 6 to 8, 14 and 17 are not shown.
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
        ' txtNroDocAct keeps the number as read even after txtNroDoc is edited; the delete and the
        ' supplier change match the items by it, and the report finds the document by NroUnico.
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
        ' With no document loaded editar is False, so a click only locks the fields, hides Save
        ' and shows the four action buttons again.
        Dim editar As Boolean = (txtTipoDoc.Text <> "")
        For Each control As Control In New Control() {txtNroDoc, txtDescripcion, txtNroControl, txtOrdenCompra, btnCodOper, btnCodUsua, dtpFechaPosteo, dtpFechaDoc, btnGuardar}
            control.Enabled = editar
        Next
        ' Edit mode shows only Save; the other four buttons come back when llenarDoc loads a row.
        btnGuardar.Visible = editar
        btnEditar.Visible = Not editar
        btnBorra.Visible = Not editar
        btnCambiarProv.Visible = Not editar
        btnImprimir.Visible = Not editar
    End Sub

    Private Sub btnCodOper_Click(sender As Object, e As EventArgs) Handles btnCodOper.Click
        busqueda.BuscarOperacion(txtCodOper, txtOperacion)
    End Sub

    ''' <summary>Moves the document and its items to the supplier picked in frmBuscarProveedores.</summary>
    Private Sub btnCambiarProv_Click(sender As Object, e As EventArgs) Handles btnCambiarProv.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        Dim ofrmBuscarProveedores As New frmBuscarProveedores
        ofrmBuscarProveedores.ShowDialog()
        ' Cancelling the search or picking the current supplier ends here without a prompt.
        If ofrmBuscarProveedores.DialogResult <> Windows.Forms.DialogResult.OK OrElse ofrmBuscarProveedores.CodProvSearch = txtCodProv.Text Then Exit Sub
        If MessageBox.Show("Esta Seguro de cambiar el proveedor del documento " & txtTipoDoc.Text & " " & txtNroDocAct.Text & " a " & ofrmBuscarProveedores.ProveedorSearch & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' Items are matched on the old CodProv and on the header's TipoCom read through NroUnico;
        ' the header, matched on NroUnico alone, also takes the new supplier's name as Descrip.
        Modificar("UPDATE SAITEMCOM SET CodProv=@Nuevo WHERE CodProv=@CodProv AND NumeroD=@NumeroD AND TipoCom=(SELECT TipoCom FROM SACOMP WHERE NroUnico=@NroUnico)",
                  "UPDATE SACOMP SET CodProv=@Nuevo, Descrip=@Descrip WHERE NroUnico=@NroUnico",
                  "Se cambio el proveedor del documento: " & txtTipoDoc.Text & " Nro.: " & txtNroDocAct.Text & " Proveedor Ant: " & txtCodProv.Text & "-> Nuevo: " & ofrmBuscarProveedores.CodProvSearch,
                  New SqlParameter("@Nuevo", ofrmBuscarProveedores.CodProvSearch), New SqlParameter("@Descrip", ofrmBuscarProveedores.ProveedorSearch))
    End Sub

    Private Sub btnBorra_Click(sender As Object, e As EventArgs) Handles btnBorra.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        If MessageBox.Show("Esta Seguro de borrar el documento " & txtTipoDoc.Text & " " & txtNroDocAct.Text & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' Items go first because their TipoCom subquery reads the SACOMP row; deleting the header
        ' first would leave the items unmatched.
        Modificar("DELETE FROM SAITEMCOM WHERE CodProv=@CodProv AND NumeroD=@NumeroD AND TipoCom=(SELECT TipoCom FROM SACOMP WHERE NroUnico=@NroUnico)",
                  "DELETE FROM SACOMP WHERE NroUnico=@NroUnico",
                  "Se elimino documento: " & txtTipoDoc.Text & " Nro.: " & txtNroDocAct.Text)
    End Sub

    ''' <summary>
    ''' Runs the items statement, then the header statement, and writes the audit row, in one
    ''' transaction on the branch database (BusquedaDocumentos.Modificar); then reloads the
    ''' supplier's documents.
    ''' </summary>
    Private Sub Modificar(ByVal sqlItems As String, ByVal sqlDocumento As String, ByVal caso As String, ByVal ParamArray extra() As SqlParameter)
        ' Each statement gets its own copies: a SqlParameter belongs to one command.
        Dim parametros = Function() New SqlParameter() {New SqlParameter("@CodProv", txtCodProv.Text), New SqlParameter("@NumeroD", txtNroDocAct.Text), New SqlParameter("@NroUnico", CInt(txtNroUnico.Text))}.Concat(extra.Select(Function(p) New SqlParameter(p.ParameterName, p.Value))).ToArray()
        ' busqueda.Modificar gets the type, a callback that receives the connection and
        ' transaction, and the reload to run afterwards. CInt(txtNroUnico.Text) needs numeric
        ' text, e.g. "1045" becomes 1045; other text throws InvalidCastException.
        busqueda.Modificar(txtTipoDoc.Text, Sub(cn, tr)
                                                NonQueryParam(sqlItems, cn, tr, parametros())
                                                NonQueryParam(sqlDocumento, cn, tr, parametros())
                                                ' NroDocument fills both NroDocument and
                                                ' NroDocAfect, since neither operation changes the
                                                ' number; FechaCaso comes from the server clock.
                                                NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,@NroDocument,@NroDocument,@FechaDoc,'TOOLS / COMPRAS / DOCUMENTOS',@Empresa)", cn, tr,
                                                              New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@Caso", caso),
                                                              New SqlParameter("@NroDocument", txtNroDocAct.Text), New SqlParameter("@FechaDoc", dtpFechaDoc.Value), New SqlParameter("@Empresa", cmbEmpresa.Text))
                                            End Sub, Sub() dgProveedor_CellEnter(Me, Nothing))
    End Sub

    ''' <summary>The purchases report window (Informe_ComprasNotas) with this one document.</summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        Dim frm As New frmReporte
        frm.nombrereporte = "Informe_ComprasNotas"
        ' The aliases give the report its field names: Descrip arrives as Cliente and CodProv as
        ' CodVend. Total is TGravable + TExento + MtoTax, e.g. 100 + 20 + 16 = 136, and the Bs
        ' columns repeat the same amounts.
        frm.sql = "SELECT Format(FechaE, 'dd/MM/yy') AS FechaT, TipoCom AS TipoFac, NumeroD, NumeroN AS NumeroR, Descrip AS Cliente, Factor AS Tasa, TExento " &
            "AS Exento, TGravable AS BaseImponible, MtoTax AS Impuesto, TGravable + TExento + MtoTax AS Total, TGravable AS BaseImponibleBs, MtoTax AS " &
            "ImpuestoBs, TGravable + TExento + MtoTax AS TotalBs, CodProv AS CodVend, DesctoP, Descto1, Descto2, Signo,CodOper FROM SACOMP WHERE NroUnico=@NroUnico"
        frm.sqlParametros = {New SqlParameter("@NroUnico", CInt(txtNroUnico.Text))}
        frm.conex = CadenaConexSucursal
        frm.NombreEmpresa = cmbEmpresa.Text
        ' The period shown is the single document date, used as both start and end.
        frm.varfechainicial = dtpFechaDoc.Text
        frm.varfechafinal = dtpFechaDoc.Text
        frm.ShowDialog()
        ' A form opened with ShowDialog is not disposed when it closes, so it is released here.
        frm.Dispose()
    End Sub

End Class
