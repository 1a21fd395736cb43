Imports System.Data.SqlClient

Partial Public Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    ' Chat de administración de Telegram de la sucursal elegida (sucursales.telegram_chat_id_adm).
    Private chatIdAdmTelegram As String = ""

    Private Sub frmActualizarPrecios_Load(sender As Object, e As EventArgs) Handles Me.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        ' Zero is the value the branch handlers treat as no branch chosen, since they only load
        ' when SelectedValue is greater than 0.
        cmbEmpresa.SelectedValue = 0

        Dim dtTipo As New DataTable
        dtTipo.Columns.Add("Id", GetType(Integer))
        dtTipo.Columns.Add("Descrip", GetType(String))
        ' Id 1 lists products and Id 2 lists services; cmbTipo_SelectionChangeCommitted maps these
        ' to TipoIns 0 and 1.
        dtTipo.Rows.Add(1, "Productos")
        dtTipo.Rows.Add(2, "Servicios")
        cmbTipo.DataSource = dtTipo
        cmbTipo.DisplayMember = "Descrip"
        cmbTipo.ValueMember = "Id"
        cmbTipo.SelectedValue = 0

        Dim dtRedondeo As New DataTable
        dtRedondeo.Columns.Add("Id", GetType(Integer))
        dtRedondeo.Columns.Add("Descrip", GetType(String))
        ' Each row's Id equals its number of decimals, so setting SelectedValue to Redondeo
        ' selects the matching row; a Redondeo outside 0 to 5 matches no row.
        For d As Integer = 0 To 5
            dtRedondeo.Rows.Add(d, d & " Decimales")
        Next
        cmbRedondeo.DataSource = dtRedondeo
        cmbRedondeo.DisplayMember = "Descrip"
        cmbRedondeo.ValueMember = "Id"
        cmbRedondeo.SelectedValue = Redondeo
    End Sub

    Private Sub frmActualizarPrecios_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub

    Private Sub cmbEmpresa_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbEmpresa.KeyDown
        ' Pressing Enter runs the same branch loading as picking from the list, so a branch name
        ' typed by hand can be committed.
        If e.KeyCode = Keys.Enter Then cmbEmpresa_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub cmbEmpresa_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbEmpresa.KeyPress
        ' Enter is marked as handled here, so its character does not reach the combo box text.
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Points CadenaConexSucursal at the chosen branch and loads its settings row from sucursales:
    ''' the prices to update, tax, rounding, currency pair, passes and the Telegram notice.
    ''' </summary>
    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        ' Typed text that matches no item leaves SelectedValue at 0. FindString then picks the
        ' first item whose text starts with it; for example, "Cen" selects the first branch
        ' beginning with "Cen". If nothing matches, the index becomes -1 and nothing is loaded.
        If cmbEmpresa.SelectedValue = 0 And cmbEmpresa.Text.Trim() <> "" Then
            cmbEmpresa.SelectedIndex = cmbEmpresa.FindString(cmbEmpresa.Text.Trim())
        End If
        If cmbEmpresa.SelectedValue > 0 Then
            Cursor.Current = Cursors.WaitCursor
            ' This must run before the lookups below, because BuscarVersionSaintSuc,
            ' BuscarFactorSaint and BuscarTasaImpuesto read CadenaConexSucursal.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            Dim dt As DataTable = HacerQueryParam("SELECT * FROM sucursales WHERE seq=@Seq", CadenaConex, New SqlParameter("@Seq", CInt(cmbEmpresa.SelectedValue)))
            If dt.Rows.Count > 0 Then
                Dim fila As DataRow = dt.Rows(0)
                ' The nine price and cost flags come from the branch row. Only the six price flags
                ' are shown in checkboxes; the three cost flags stay in their variables.
                var_chkPrecio1 = CBool(fila("precio1"))
                var_chkPrecio2 = CBool(fila("precio2"))
                var_chkPrecio3 = CBool(fila("precio3"))
                var_chkPrecioU1 = CBool(fila("preciou1"))
                var_chkPrecioU2 = CBool(fila("preciou2"))
                var_chkPrecioU3 = CBool(fila("preciou3"))
                var_chkCostos = CBool(fila("costo"))
                var_chkCostoPro = CBool(fila("costopro"))
                var_chkCostoAnt = CBool(fila("costoant"))
                chkPrecio1.Checked = var_chkPrecio1
                chkPrecio2.Checked = var_chkPrecio2
                chkPrecio3.Checked = var_chkPrecio3
                chkPrecioU1.Checked = var_chkPrecioU1
                chkPrecioU2.Checked = var_chkPrecioU2
                chkPrecioU3.Checked = var_chkPrecioU3
                ' These settings are kept as the strings "1" and "0" rather than as Booleans.
                BDIva = IIf(CBool(fila("coniva")), "1", "0")
                BDIvaCosto = IIf(CBool(fila("ConIvaCosto")), "1", "0")
                ActSAACXC = IIf(CBool(fila("ActSAACXC")), "1", "0")
                ActSAACXP = IIf(CBool(fila("ActSAACXP")), "1", "0")
                ActPresuChk = IIf(CBool(fila("ActPresupuesto")), "1", "0")
                ActSP_Chk = IIf(CBool(fila("ActSP")), "1", "0")
                BDUSD = IIf(CBool(fila("sivanova")), "1", "0")
                chkBD.Checked = (BDUSD = "1")
                ' Redondeo is the number of decimals btnConsultar_Click passes to FormatNumber for
                ' every price cell.
                Redondeo = CInt(fila("redondeo"))
                cmbRedondeo.SelectedValue = Redondeo
                numericDecimal.Value = CInt(fila("decimalesFactor"))
                ' All four lookups use the same CodTipoBd. CodigoMoneda takes the reference ISO
                ' code, which cmdBcv_Click compares with each "codigo" in the BCV reply.
                SiglasIsoBase = BuscarTipoMonedaBd("SiglasIsoBase", fila("CodTipoBd"))
                SiglasIsoRef = BuscarTipoMonedaBd("SiglasIsoRef", fila("CodTipoBd"))
                CodIsoBase = BuscarTipoMonedaBd("CodIsoBase", fila("CodTipoBd"))
                CodigoMoneda = SiglasIsoRef
                lblTipoBd.Text = BuscarTipoMonedaBd("Descrip", fila("CodTipoBd"))
                _notificarFactor = CBool(fila("notificar_factor"))
                ' A DBNull token or chat id becomes an empty string.
                _tokenTelegram = IIf(IsDBNull(fila("telegram_token")), "", fila("telegram_token"))
                chatIdAdmTelegram = IIf(IsDBNull(fila("telegram_chat_id_adm")), "", fila("telegram_chat_id_adm"))
            End If
            ' These lookups run even when no settings row was found, and they use whichever
            ' connection ConfiguracionEmpresasBD set.
            versionSaintSuc = BuscarVersionSaintSuc(CadenaConexSucursal)
            txtFactor.Text = BuscarFactorSaint(CadenaConexSucursal)
            lblIva.Text = BuscarTasaImpuesto(CadenaConexSucursal)
            ' Product or service can be chosen only after a branch has loaded. The search button
            ' is enabled later, by the type handler.
            cmbTipo.Enabled = True
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>Products (1) list their instances of TipoIns 0 and allow the brand and stock filters; services (2) those of TipoIns 1.</summary>
    Private Sub cmbTipo_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbTipo.SelectionChangeCommitted
        If cmbTipo.SelectedValue > 0 Then
            ' For example, Servicios (2) maps to TipoIns 1 and Productos (1) maps to TipoIns 0.
            Dim tipoIns As Integer = IIf(cmbTipo.SelectedValue = 1, 0, 1)
            cmbInstancia.DataSource = HacerQueryParam("SELECT CodInst,Descrip FROM VW_ADM_INSTANCIAS WHERE TipoIns=@TipoIns ORDER BY OrderByField", CadenaConexSucursal, New SqlParameter("@TipoIns", tipoIns))
            cmbInstancia.DisplayMember = "Descrip"
            cmbInstancia.ValueMember = "CodInst"
            cmbInstancia.SelectedValue = 0
            cmbInstancia.Enabled = True
            ' The brand list is always read from SAPROD, even for services. For services it is
            ' then disabled, and the services query ignores the brand anyway.
            cmbMarca.DataSource = BaseDatos.HacerQuery("SELECT DISTINCT Marca FROM SAPROD WHERE Marca IS NOT NULL AND Marca <> '' ORDER BY Marca", CadenaConexSucursal)
            cmbMarca.DisplayMember = "Marca"
            cmbMarca.ValueMember = "Marca"
            cmbMarca.SelectedValue = 0
            cmbMarca.Enabled = (cmbTipo.SelectedValue = 1)
            chkExistencia.Enabled = (cmbTipo.SelectedValue = 1)
            btnConsultar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The flag is kept in step with the box, so changes made after the branch loads are seen by
    ''' code that reads var_chkPrecio1.
    ''' </summary>
    Private Sub chkPrecio1_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecio1.CheckedChanged
        var_chkPrecio1 = chkPrecio1.Checked
    End Sub

    Private Sub chkPrecio2_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecio2.CheckedChanged
        var_chkPrecio2 = chkPrecio2.Checked
    End Sub

    Private Sub chkPrecio3_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecio3.CheckedChanged
        var_chkPrecio3 = chkPrecio3.Checked
    End Sub

    ' The products left out are those whose SAPROD_10.Dolar differs from this factor.
    Private Sub txtFactor_TextChanged(sender As Object, e As EventArgs) Handles txtFactor.TextChanged
        ' For example, "36.5" passes IsNumeric and Val gives 36.5, so the button is enabled. An
        ' empty box or "0" leaves it disabled.
        btnDiferencia.Enabled = IsNumeric(txtFactor.Text) AndAlso Val(Replace(txtFactor.Text, ",", ".")) > 0
    End Sub

End Class
