Imports System.Data.SqlClient

''' <summary>
''' HacerQuery and NonQuery with the values passed as SqlParameter (for the SQL that SolreRel's
''' newer forms add). Errors reach the caller.
''' </summary>
Module ModuloParametros

    Public Function HacerQueryParam(ByVal sql As String, ByVal CadenaConex As String, ByVal ParamArray parametros() As SqlParameter) As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(CadenaConex)
            Using da As New SqlDataAdapter(sql, cn)
                da.SelectCommand.Parameters.AddRange(parametros)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>Returns the number of rows the statement touched.</summary>
    Public Function NonQueryParam(ByVal sql As String, ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal ParamArray parametros() As SqlParameter) As Integer
        Using cmd As New SqlCommand(sql, cn, tr)
            cmd.Parameters.AddRange(parametros)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The values of a report form's query: @FechaInicial and @FechaFinal, the days its pickers show, then otros.</summary>
    Public Function ParametrosFechas(ByVal inicial As DateTimePicker, Optional ByVal final As DateTimePicker = Nothing, Optional ByVal otros As SqlParameter() = Nothing) As SqlParameter()
        Dim p As New List(Of SqlParameter) From {New SqlParameter("@FechaInicial", inicial.Value.Date)}
        If final IsNot Nothing Then p.Add(New SqlParameter("@FechaFinal", final.Value.Date))
        If otros IsNot Nothing Then p.AddRange(otros)
        Return p.ToArray()
    End Function

    ''' <summary>SiglasIsoBase and SiglasIsoRef of the currency type (CodTipoBd) of branch seq, once ConfiguracionEmpresasBD has chosen it.</summary>
    Public Sub SiglasSucursal(ByVal seq As Integer)
        Dim dt As DataTable = HacerQueryParam("SELECT CodTipoBd FROM sucursales WHERE seq=@Seq", CadenaConex, New SqlParameter("@Seq", seq))
        If dt.Rows.Count > 0 Then
            SiglasIsoBase = BuscarTipoMonedaBd("SiglasIsoBase", dt.Rows(0)("CodTipoBd"))
            SiglasIsoRef = BuscarTipoMonedaBd("SiglasIsoRef", dt.Rows(0)("CodTipoBd"))
        End If
    End Sub

    ''' <summary>
    ''' Recalcular CxC / CxP (frmRecalculaCxC, frmRecalculaCxP): after the checks and the user's yes,
    ''' frmEspera's pass (1 receivables, 2 payables; its label shows aviso in colorAviso) takes the chosen
    ''' branch's balances to tasa, and a DsAuditoria row records it under PROCESOS / siglas / RECALCULAR
    ''' siglas. cuentas ("Cobrar", "Pagar") names the accounts in the messages.
    ''' </summary>
    Public Sub RecalcularCuentas(ByVal cmbEmpresa As ComboBox, ByVal tasa As String, ByVal pase As Integer, ByVal cuentas As String, ByVal siglas As String, ByVal aviso As String, ByVal colorAviso As Color)
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Not IsNumeric(tasa) OrElse CDbl(tasa) <= 0 Then
            MessageBox.Show("El valor de la Tasa debe ser Mayor a Cero (0). Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If MessageBox.Show("Esta seguro de recalcular las Cuentas por " & cuentas & " a la tasa " & tasa & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        ' frmEspera closes itself only when its pass ran; it shows the error otherwise.
        TasaAct = CDbl(tasa)
        Dim esy As New frmEspera
        esy.valorf = pase
        esy.lblAct.Text = aviso
        esy.lblAct.ForeColor = colorAviso
        esy.ShowDialog()

        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,'0','0',GETDATE(),@Modulo,@Empresa)", cn, Nothing,
                          New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@Modulo", "PROCESOS / " & siglas.ToUpper() & " / RECALCULAR " & siglas.ToUpper()),
                          New SqlParameter("@Caso", "Recalcular " & siglas & " Empresa: " & cmbEmpresa.Text & " Tasa: " & tasa), New SqlParameter("@Empresa", cmbEmpresa.Text))
        End Using
        MessageBox.Show("Cuentas por " & cuentas & " recalculadas a la tasa " & tasa & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' What frmEditSaComp and frmEditSaacxp share, on the controls the form hands over: the form opens
    ''' with the branch list and nothing chosen; the chosen branch becomes CadenaConexSucursal, where every
    ''' later step works; a type then opens the search of suppliers; CargarDocumentos lists a supplier's
    ''' documents from vista; BuscarOperacion and Modificar serve the edit buttons.
    ''' </summary>
    Public Class BusquedaDocumentos
        Private ReadOnly forma As Form, vista As String, txtNroDocumento As TextBox, dtpFechaInicial As DateTimePicker, dtpFechaFinal As DateTimePicker
        Private ReadOnly dgProveedor As DataGridView, DataGridView1 As DataGridView, grbEditar As GroupBox, botones As Button()
        Private WithEvents cmbEmpresa As ComboBox, cmbTipoDocumento As ComboBox, txtBusqueda As TextBox

        ''' <summary>tipos are the TipoDoc names vista gives the form's documents; botones act on the document shown.</summary>
        Public Sub New(ByVal forma As Form, ByVal vista As String, ByVal tipos As Object(), ByVal cmbEmpresa As ComboBox, ByVal cmbTipoDocumento As ComboBox, ByVal txtBusqueda As TextBox,
                       ByVal txtNroDocumento As TextBox, ByVal dtpFechaInicial As DateTimePicker, ByVal dtpFechaFinal As DateTimePicker, ByVal dgProveedor As DataGridView,
                       ByVal DataGridView1 As DataGridView, ByVal grbEditar As GroupBox, ByVal botones As Button())
            Me.forma = forma
            Me.vista = vista
            Me.cmbEmpresa = cmbEmpresa
            Me.cmbTipoDocumento = cmbTipoDocumento
            Me.txtBusqueda = txtBusqueda
            Me.txtNroDocumento = txtNroDocumento
            Me.dtpFechaInicial = dtpFechaInicial
            Me.dtpFechaFinal = dtpFechaFinal
            Me.dgProveedor = dgProveedor
            Me.DataGridView1 = DataGridView1
            Me.grbEditar = grbEditar
            Me.botones = botones
            cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
            cmbEmpresa.DisplayMember = "sucursal"
            cmbEmpresa.ValueMember = "seq"
            cmbEmpresa.SelectedValue = 0
            cmbTipoDocumento.Items.AddRange(tipos)
            dgProveedor.AutoGenerateColumns = False
            DataGridView1.AutoGenerateColumns = False
        End Sub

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
        Public Sub CargarDocumentos(ByVal codProv As String)
            DataGridView1.DataSource = HacerQueryParam("SELECT * FROM " & vista & " WHERE CodProv=@CodProv AND TipoDoc=@TipoDoc AND NumeroD LIKE @NumeroD AND CAST(FechaE AS DATE) BETWEEN @Desde AND @Hasta ORDER BY FechaE", CadenaConexSucursal,
                                                       New SqlParameter("@CodProv", codProv), New SqlParameter("@TipoDoc", cmbTipoDocumento.Text), New SqlParameter("@NumeroD", "%" & txtNroDocumento.Text & "%"),
                                                       New SqlParameter("@Desde", dtpFechaInicial.Value.Date), New SqlParameter("@Hasta", dtpFechaFinal.Value.Date))
            Dim hay As Boolean = DataGridView1.Rows.Count > 0
            For Each boton As Button In botones
                boton.Enabled = hay
            Next
            If Not hay Then
                For Each caja As TextBox In grbEditar.Controls.OfType(Of TextBox)().Concat(forma.Controls.OfType(Of TextBox)())
                    caja.Text = ""
                Next
            End If
        End Sub

        ''' <summary>The operation picked in frmBuscarOperaciones goes to codigo and nombre.</summary>
        Public Sub BuscarOperacion(ByVal codigo As TextBox, ByVal nombre As TextBox)
            Dim ofrmBuscarOperaciones As New frmBuscarOperaciones
            ofrmBuscarOperaciones.ShowDialog()
            If ofrmBuscarOperaciones.DialogResult = Windows.Forms.DialogResult.OK Then
                codigo.Text = ofrmBuscarOperaciones.CodOperSearch
                nombre.Text = ofrmBuscarOperaciones.OperacionSearch
            End If
        End Sub

        ''' <summary>
        ''' Runs escribir (the document's statements and its audit row) in one transaction on the branch
        ''' database and tells whether document tipo was updated; then recargar shows the documents again.
        ''' </summary>
        Public Sub Modificar(ByVal tipo As String, ByVal escribir As Action(Of SqlConnection, SqlTransaction), ByVal recargar As Action)
            Cursor.Current = Cursors.WaitCursor
            Try
                Using cn As New SqlConnection(CadenaConexSucursal)
                    cn.Open()
                    Using tr As SqlTransaction = cn.BeginTransaction()
                        escribir(cn, tr)
                        tr.Commit()
                    End Using
                End Using
                MessageBox.Show("Documento " & tipo & " actualizado con exito", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As SqlException
                MessageBox.Show("Error al actualizar el documento " & tipo & ": " & ex.Message, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            recargar()
            Cursor.Current = Cursors.Default
        End Sub
    End Class

    ''' <summary>
    ''' Cambiar Códigos: in one transaction on the branch, every "TABLA.Columna" of tablas that holds
    ''' actual gets nuevo, and a DsAuditoria row records it under TOOLS / CAMBIAR CODIGOS / modulo.
    ''' </summary>
    Public Sub CambiarCodigo(ByVal tablas As String(), ByVal actual As String, ByVal nuevo As String, ByVal modulo As String, ByVal entidad As String, ByVal empresa As String)
        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                For Each t In tablas
                    Dim c = t.Split("."c)
                    NonQueryParam("UPDATE " & c(0) & " SET " & c(1) & "=@Nuevo WHERE " & c(1) & "=@Actual", cn, tr, New SqlParameter("@Nuevo", nuevo), New SqlParameter("@Actual", actual))
                Next
                NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,@Nuevo,@Actual,GETDATE(),@Modulo,@Empresa)", cn, tr,
                              New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@Nuevo", nuevo), New SqlParameter("@Actual", actual),
                              New SqlParameter("@Caso", "Cambio de código del " & entidad & " " & actual & " a " & nuevo & " Empresa: " & empresa),
                              New SqlParameter("@Modulo", "TOOLS / CAMBIAR CODIGOS / " & modulo), New SqlParameter("@Empresa", empresa))
                tr.Commit()
            End Using
        End Using
    End Sub

End Module
