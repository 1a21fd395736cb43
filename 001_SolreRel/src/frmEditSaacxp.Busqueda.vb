Imports System.Data.SqlClient

Partial Public Class frmEditSaacxp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The branch, supplier and document look-ups (BusquedaDocumentos). The document types are the
    ''' TipoDoc names the migration's view VW_ADM_SAACXP_DS gives the payables.
    ''' </summary>
    Private busqueda As BusquedaDocumentos

    Private Sub frmEditSaacxp_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Every handler that calls busqueda depends on it being created here on Load. It gets the
        ' view and the TipoDoc names, the branch, type, search, number and date controls, both
        ' grids, the edit group box, and the four buttons that act on one loaded document.
        busqueda = New BusquedaDocumentos(Me, "VW_ADM_SAACXP_DS", {"FAC", "N/C", "N/D ADM", "N/D DEV", "AJU", "PAG", "ADE", "GIR", "CUO", "RetIVA", "RetISLR", "RetMun"}, cmbEmpresa, cmbTipoDocumento, txtBusqueda,
                                          txtNroDocumento, dtpFechaInicial, dtpFechaFinal, dgProveedor, DataGridView1, grbEditar, {btnEditar, btnBorra, btnCambiarProv, btnImprimir})
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>frmEditSaacxp.vb's handlers load the supplier's documents through this.</summary>
    Private Sub cargarDocumentos(ByVal codProv As String)
        ' Loading goes through the busqueda instance that Load created, so this must not run
        ' before Load.
        busqueda.CargarDocumentos(codProv)
    End Sub

    Private Sub btnCodUsua_Click(sender As Object, e As EventArgs) Handles btnCodUsua.Click
        Dim ofrmBuscarUsuarios As New frmBuscarUsuarios
        ' The user and name boxes change only on OK; a cancelled dialog leaves them as they were.
        ofrmBuscarUsuarios.ShowDialog()
        If ofrmBuscarUsuarios.DialogResult = Windows.Forms.DialogResult.OK Then
            txtCodUsua.Text = ofrmBuscarUsuarios.CodUsuaSearch
            txtUsuario.Text = ofrmBuscarUsuarios.UsuarioSearch
        End If
    End Sub

    Private Sub btnCodOper_Click(sender As Object, e As EventArgs) Handles btnCodOper.Click
        ' The operation look-up is handed to busqueda along with the code box and the name box.
        busqueda.BuscarOperacion(txtCodOper, txtOperacion)
    End Sub

    ''' <summary>
    ''' Saves the corrections of the payable shown (its SAACXP row, by NroUnico) with an audit row
    ''' listing what changed. An empty type box means no document is loaded: nothing happens.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        ' Any answer other than Yes cancels, so nothing is written and no audit row is added.
        If MessageBox.Show("Esta Seguro de guardar los cambios del documento " & txtTipoDoc.Text & " " & txtNroDoc.Text & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Dim cambios As String = ""
        ' antes and ahora are parallel: index i pairs a box holding the loaded value (suffix O)
        ' with its editable box, so the two lists must keep the same order.
        Dim antes() As TextBox = {txtDescripcionO, txtNroDocO, txtNroControlO, txtCodOperO, txtCodUsuaO}
        Dim ahora() As TextBox = {txtDescripcion, txtNroDoc, txtNroControl, txtCodOper, txtCodUsua}
        For i As Integer = 0 To antes.Length - 1
            ' Substring(3) drops the three-letter prefix from the control name. If txtNroControl
            ' goes from "00-1" to "00-2", this appends a new line reading "NroControl Ant: 00-1->
            ' Nuevo: 00-2". The dates and chkEsLibroI are saved but never compared here, so the
            ' audit text does not list them.
            If antes(i).Text <> ahora(i).Text Then cambios &= vbNewLine & ahora(i).Name.Substring(3) & " Ant: " & antes(i).Text & "-> Nuevo: " & ahora(i).Text
        Next
        ' The WHERE clause uses @NroUnico, which is not supplied here; Modificar appends it for
        ' every statement. The audit text names the document by txtNroDocAct, the number before
        ' the edit.
        Modificar("UPDATE SAACXP SET NumeroD=@NumDocN, Document=@Document, NroCtrol=@NroCtrol, FechaE=@FechaE, FechaI=@FechaI, CodOper=@CodOper, CodUsua=@CodUsua, EsLibroI=@EsLibroI WHERE NroUnico=@NroUnico",
                  "Se modifico documento: " & txtTipoDoc.Text & " Nro.: " & txtNroDocAct.Text & cambios,
                  New SqlParameter("@NumDocN", txtNroDoc.Text), New SqlParameter("@Document", txtDescripcion.Text), New SqlParameter("@NroCtrol", txtNroControl.Text),
                  New SqlParameter("@FechaE", dtpFechaPosteo.Value), New SqlParameter("@FechaI", dtpFechaDoc.Value), New SqlParameter("@CodOper", txtCodOper.Text),
                  New SqlParameter("@CodUsua", txtCodUsua.Text), New SqlParameter("@EsLibroI", If(chkEsLibroI.Checked, 1, 0)))
    End Sub

    ''' <summary>Moves the payable to the supplier picked in frmBuscarProveedores.</summary>
    Private Sub btnCambiarProv_Click(sender As Object, e As EventArgs) Handles btnCambiarProv.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        Dim ofrmBuscarProveedores As New frmBuscarProveedores
        ofrmBuscarProveedores.ShowDialog()
        ' Stops on cancel and also when the same supplier is picked again, so no update or audit
        ' row is written for a change that changes nothing.
        If ofrmBuscarProveedores.DialogResult <> Windows.Forms.DialogResult.OK OrElse ofrmBuscarProveedores.CodProvSearch = txtCodProv.Text Then Exit Sub
        If MessageBox.Show("Esta Seguro de cambiar el proveedor del documento " & txtTipoDoc.Text & " " & txtNroDocAct.Text & " a " & ofrmBuscarProveedores.ProveedorSearch & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Modificar("UPDATE SAACXP SET CodProv=@Nuevo WHERE NroUnico=@NroUnico",
                  "Se cambio el proveedor del documento: " & txtTipoDoc.Text & " Nro.: " & txtNroDocAct.Text & " Proveedor Ant: " & txtCodProv.Text & "-> Nuevo: " & ofrmBuscarProveedores.CodProvSearch,
                  New SqlParameter("@Nuevo", ofrmBuscarProveedores.CodProvSearch))
    End Sub

    ''' <summary>Deletes the payable with its tax and payment detail rows.</summary>
    Private Sub btnBorra_Click(sender As Object, e As EventArgs) Handles btnBorra.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        If MessageBox.Show("Esta Seguro de borrar el documento " & txtTipoDoc.Text & " " & txtNroDocAct.Text & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' The tax and payment rows, linked by NroPpal, are deleted before the SAACXP row they
        ' point to. All three statements in the batch share the single @NroUnico parameter that
        ' Modificar adds.
        Modificar("DELETE FROM SATAXCXP WHERE NroPpal=@NroUnico; DELETE FROM SAPAGCXP WHERE NroPpal=@NroUnico; DELETE FROM SAACXP WHERE NroUnico=@NroUnico",
                  "Se elimino documento: " & txtTipoDoc.Text & " Nro.: " & txtNroDocAct.Text)
    End Sub

    ''' <summary>
    ''' Runs the statement on the payable NroUnico and writes the audit row in one transaction on
    ''' the branch database (BusquedaDocumentos.Modificar), then reloads the supplier's payables.
    ''' </summary>
    Private Sub Modificar(ByVal sql As String, ByVal caso As String, ByVal ParamArray parametros() As SqlParameter)
        ' The lambda receives the connection and transaction that busqueda opens for the branch of
        ' this document type. The final Sub reloads the supplier's payables by re-running the
        ' grid's CellEnter handler.
        busqueda.Modificar(txtTipoDoc.Text, Sub(cn, tr)
                                                ' Concat adds @NroUnico to the caller's parameters,
                                                ' so callers must not pass it themselves. CInt
                                                ' throws if txtNroUnico does not hold an integer.
                                                NonQueryParam(sql, cn, tr, parametros.Concat({New SqlParameter("@NroUnico", CInt(txtNroUnico.Text))}).ToArray())
                                                ' The audit insert uses the same cn and tr as the
                                                ' change. FechaCaso comes from the server clock.
                                                ' NroDocument is the stored number, and NroDocAfect
                                                ' is the number now in the edit box.
                                                NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,@NroDocument,@NroDocAfect,@FechaDoc,'TOOLS / COMPRAS / CXP',@Empresa)", cn, tr,
                                                              New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@Caso", caso),
                                                              New SqlParameter("@NroDocument", txtNroDocAct.Text), New SqlParameter("@NroDocAfect", txtNroDoc.Text),
                                                              New SqlParameter("@FechaDoc", dtpFechaDoc.Value), New SqlParameter("@Empresa", cmbEmpresa.Text))
                                            End Sub, Sub() dgProveedor_CellEnter(Me, Nothing))
    End Sub

    ''' <summary>The payables report window (Informe_EstadoCxP) with this one document.</summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtTipoDoc.Text = "" Then Exit Sub
        Dim frm As New frmReporte
        frm.nombrereporte = "Informe_EstadoCxP"
        ' FORMAT turns FechaE into dd/MM/yyyy text inside SQL Server, so the report receives a
        ' string rather than a date.
        frm.sql = "SELECT SAACXP.NroUnico,Format(SAACXP.FechaE,'dd/MM/yyyy') As FechaE,SAPROV.Descrip As " &
            "Proveedor,SAACXP.NumeroD,SAACXP.Factor,SAACXP.Monto,SAACXP.Saldo,SAACXP.MontoMEx,SAACXP.SaldoMEx FROM SAACXP INNER JOIN SAPROV ON " &
            "(SAPROV.CodProv=SAACXP.CodProv) WHERE SAACXP.NroUnico=@NroUnico"
        frm.sqlParametros = {New SqlParameter("@NroUnico", CInt(txtNroUnico.Text))}
        ' The report runs against the branch connection, the same database the payable was loaded
        ' from.
        frm.conex = CadenaConexSucursal
        frm.NombreEmpresa = cmbEmpresa.Text
        frm.varSiglasIsoBase = SiglasIsoBase
        frm.varSiglasIsoRef = SiglasIsoRef
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        frm.Dispose()
    End Sub

End Class
