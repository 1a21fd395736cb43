Imports System.Data.SqlClient
Imports System.ServiceProcess

Partial Public Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens with no branch chosen: the branch list, the licence service addresses of DS_CONEX (the
    ''' active one in linkUrlWeb), the lists the currency and scale settings choose from, this host's
    ''' saved scale settings (DS_Balanza_Conf, keyed by host name) and the scale service's state.
    ''' </summary>
    Private Sub frmConfigurarConexion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarConexiones()

        cmbConexion.DataSource = BaseDatos.HacerQuery("SELECT Id,url FROM DS_CONEX ORDER BY Id", CadenaConex)
        cmbConexion.DisplayMember = "url"
        cmbConexion.ValueMember = "Id"
        linkUrlWeb.Text = BuscarUrlConex()
        cmbConexion.SelectedIndex = cmbConexion.FindStringExact(linkUrlWeb.Text)

        ' TipoCalculo, tipopvp (Precio1..3), codbalanza, separador_decimal and moneda as stored.
        Lista(cmbOperacion, "*", "Multiplicar", "/", "Dividir")
        Lista(cmbPrecio, "1", "Precio 1", "2", "Precio 2", "3", "Precio 3")
        Lista(cmbTipoBalanza, "01", "BALANZA DIBAL ( Tickets )")
        Lista(cmbSeparadorDecimal, ".", "Punto ( . )", ",", "Coma ( , )")
        Lista(cmbMoneda, "VES", "VES", "USD", "USD")

        txtHostNameBalanza.Text = System.Net.Dns.GetHostName()
        txtDireccionMACBalanza.Text = ObtenerMac()
        Dim dtBalanza As DataTable = HacerQueryParam("SELECT * FROM DS_Balanza_Conf WHERE hostname=@hostname", CadenaConex, New SqlParameter("@hostname", txtHostNameBalanza.Text))
        If dtBalanza.Rows.Count > 0 Then
            txtRutaArchivo.Text = dtBalanza.Rows(0)("ruta")
            txtDireccionMACBalanza.Text = dtBalanza.Rows(0)("mac")
            cmbPrecio.SelectedValue = dtBalanza.Rows(0)("tipopvp").ToString()
            cmbTipoBalanza.SelectedValue = dtBalanza.Rows(0)("codbalanza").ToString()
            cmbSeparadorDecimal.SelectedValue = dtBalanza.Rows(0)("separador_decimal").ToString()
            cmbMoneda.SelectedValue = dtBalanza.Rows(0)("moneda").ToString()
            chkServer.Checked = (dtBalanza.Rows(0)("esserver") = 1)
        End If

        ' The same layout cmdPlay and cmdStop leave: the settings stay locked while the service runs.
        Dim corriendo As Boolean = (New ServiceController("SolreRelServices").Status = ServiceControllerStatus.Running)
        cmdStop.Enabled = corriendo
        For Each control As Control In New Control() {cmdPlay, cmdBuscarArchivo, cmdGuardar, chkServer, cmbPrecio, cmbTipoBalanza, cmbSeparadorDecimal, cmbMoneda}
            control.Enabled = Not corriendo
        Next
    End Sub

    ''' <summary>Binds a list of (value, text) pairs with nothing chosen.</summary>
    Private Sub Lista(ByVal combo As ComboBox, ByVal ParamArray pares() As String)
        Dim dt As New DataTable
        dt.Columns.Add("Codigo")
        dt.Columns.Add("Descrip")
        For i As Integer = 0 To pares.Length - 1 Step 2
            dt.Rows.Add(pares(i), pares(i + 1))
        Next
        combo.DataSource = dt
        combo.DisplayMember = "Descrip"
        combo.ValueMember = "Codigo"
        combo.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Back to the state the form opens in (after Editar, a delete, or Limpiar): the branch list is
    ''' read again with no branch chosen, so the option handlers, which skip while cmbConexiones is
    ''' empty, write nothing while the options are cleared and locked until a branch is chosen.
    ''' </summary>
    Private Sub Limpiar()
        CargarConexiones()
        For Each chk As CheckBox In TabPage1.Controls.OfType(Of CheckBox)()
            chk.Checked = False
            chk.Enabled = False
        Next
        cmbDeposito.DataSource = Nothing
        cmbUsuarioDepo.DataSource = Nothing
        btnEditar.Enabled = False
        btnNewConexion.Enabled = True
        btnConsultarCompras.Enabled = False
        btnEjecutarCambio.Enabled = False
    End Sub

    Private Sub chkDeposito_CheckedChanged(sender As Object, e As EventArgs) Handles chkDeposito.CheckedChanged
        If cmbConexiones.Text = "" Then
            Exit Sub
        End If
        ' As chkUsuario: the depot is chosen only while the box is checked, and Editar saves it.
        cmbDeposito.Enabled = chkDeposito.Checked
        cmbDeposito.SelectedValue = 0
    End Sub

    ''' <summary>
    ''' chkBD_Click saves the flag after frmLoginPermiso; this keeps BDUSD with the box, also when
    ''' chkBD_Click puts the box back after an aborted login.
    ''' </summary>
    Private Sub chkBD_CheckedChanged(sender As Object, e As EventArgs) Handles chkBD.CheckedChanged
        If cmbConexiones.Text = "" Then Exit Sub
        BDUSD = If(chkBD.Checked, "1", "0")
    End Sub

    ' The branch's option flags below are saved as soon as they change, as the other options.
    Private Sub chkAuditoriaPrecios_CheckedChanged(sender As Object, e As EventArgs) Handles chkAuditoriaPrecios.CheckedChanged
        GuardarOpcion("audPrecio10", chkAuditoriaPrecios.Checked)
    End Sub

    Private Sub chkCostoCompraRef_CheckedChanged(sender As Object, e As EventArgs) Handles chkCostoCompraRef.CheckedChanged
        GuardarOpcion("ActCostoCompraRef", chkCostoCompraRef.Checked)
    End Sub

    Private Sub chkFactorCxC_CheckedChanged(sender As Object, e As EventArgs) Handles chkFactorCxC.CheckedChanged
        GuardarOpcion("factorCxC", chkFactorCxC.Checked)
    End Sub

    Private Sub chkOcultarRef_CheckedChanged(sender As Object, e As EventArgs) Handles chkOcultarRef.CheckedChanged
        ' Below version 9.7.5.0 the box is locked and cleared on load, and the stored value stays.
        If chkOcultarRef.Enabled Then GuardarOpcion("ocultarRef", chkOcultarRef.Checked)
    End Sub

    Private Sub chkCompraInternacionalLibroIva_CheckedChanged(sender As Object, e As EventArgs) Handles chkCompraInternacionalLibroIva.CheckedChanged
        If GuardarOpcion("comprasImportadasLibro", chkCompraInternacionalLibroIva.Checked) Then comprasImpLibro = If(chkCompraInternacionalLibroIva.Checked, 1, 0)
    End Sub

    Private Sub chkComprasTesoroLibroIva_CheckedChanged(sender As Object, e As EventArgs) Handles chkComprasTesoroLibroIva.CheckedChanged
        If GuardarOpcion("comprasTesoroLibro", chkComprasTesoroLibroIva.Checked) Then comprasTesLibro = If(chkComprasTesoroLibroIva.Checked, 1, 0)
    End Sub

    ''' <summary>
    ''' Writes one flag column of the chosen branch's sucursales row as 1 or 0; with no branch
    ''' chosen nothing is written and it returns False.
    ''' </summary>
    Private Function GuardarOpcion(ByVal columna As String, ByVal activo As Boolean) As Boolean
        If cmbConexiones.Text = "" Then Return False
        Using cn As New SqlConnection(CadenaConex)
            cn.Open()
            NonQueryParam("UPDATE sucursales SET " & columna & "=@Valor WHERE seq=@Seq", cn, Nothing,
                          New SqlParameter("@Valor", If(activo, 1, 0)), New SqlParameter("@Seq", CInt(cmbConexiones.SelectedValue)))
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Counts the branch's purchases (SACOMP) and payables (SAACXP) posted in the range whose
    ''' document date FechaI is later than the posting date FechaE: the dates that the migration's
    ''' FECHA_COMPRA and FECHA_CXP triggers swap on insert. Ejecutar swaps those rows.
    ''' </summary>
    Private Sub btnConsultarCompras_Click(sender As Object, e As EventArgs) Handles btnConsultarCompras.Click
        If cmbConexiones.Text = "" Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
        count_compra = FechasACorregir("SELECT COUNT(*) FROM SACOMP")
        count_cxp = FechasACorregir("SELECT COUNT(*) FROM SAACXP")
        lblCompras.Text = count_compra
        lblCxP.Text = count_cxp
        btnEjecutarCambio.Enabled = (count_compra + count_cxp > 0)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btnEjecutarCambio_Click(sender As Object, e As EventArgs) Handles btnEjecutarCambio.Click
        If MessageBox.Show("Se corregirán las fechas de " & count_compra & " compras y " & count_cxp & " cuentas por pagar. ¿Desea continuar?", "Sistemas", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
        FechasACorregir("UPDATE SACOMP SET FechaE=FechaI, FechaI=FechaE")
        FechasACorregir("UPDATE SAACXP SET FechaE=FechaI, FechaI=FechaE")
        count_compra = 0
        count_cxp = 0
        lblCompras.Text = "0"
        lblCxP.Text = "0"
        btnEjecutarCambio.Enabled = False
        Cursor.Current = Cursors.Default
        MessageBox.Show("Fechas corregidas con exito...", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>Runs the statement on the rows of the chosen range whose FechaI is later than FechaE.</summary>
    Private Function FechasACorregir(ByVal sql As String) As Integer
        Dim filtro As String = " WHERE FechaI > FechaE AND CAST(FechaE AS DATE) BETWEEN @Desde AND @Hasta"
        Dim desde As New SqlParameter("@Desde", dtpFechaDesdeCompra.Value.Date)
        Dim hasta As New SqlParameter("@Hasta", dtpFechaHastaCompra.Value.Date)
        If sql.StartsWith("SELECT") Then Return HacerQueryParam(sql & filtro, CadenaConexSucursal, desde, hasta).Rows(0)(0)
        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            Return NonQueryParam(sql & filtro, cn, Nothing, desde, hasta)
        End Using
    End Function

End Class
