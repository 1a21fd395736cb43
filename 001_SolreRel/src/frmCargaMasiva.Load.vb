Imports System.Data.SqlClient

Partial Public Class frmCargaMasiva
    Inherits System.Windows.Forms.Form

    ''' <summary>Branches in cmbEmpresa; cmbTipo 1 products, 2 services, as btnProcesar_Click reads it.</summary>
    Private Sub frmCargaMasiva_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The same branch list as the other tools; SelectedValue 0 leaves it unselected so the
        ' dependent controls stay disabled until a branch is committed.
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0

        ' The type list is built in memory rather than read from the database, with Id 1 for
        ' products and 2 for services, and starts with nothing chosen.
        Dim dtTipo As New DataTable
        dtTipo.Columns.Add("Id", GetType(Integer))
        dtTipo.Columns.Add("Descrip", GetType(String))
        dtTipo.Rows.Add(1, "Productos")
        dtTipo.Rows.Add(2, "Servicios")
        cmbTipo.DataSource = dtTipo
        cmbTipo.DisplayMember = "Descrip"
        cmbTipo.ValueMember = "Id"
        cmbTipo.SelectedValue = 0
    End Sub

    Private Sub cmbEmpresa_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbEmpresa.KeyDown
        ' Enter runs the same code as picking from the list, so a name typed into the box can be
        ' committed from the keyboard.
        If e.KeyCode = Keys.Enter Then cmbEmpresa_SelectionChangeCommitted(sender, e)
    End Sub

    ''' <summary>
    ''' Points CadenaConexSucursal at the branch, takes its currency pair and ERP version (btnProcesar_Click
    ''' reads SiglasIsoBase and versionSaintSuc), lists its warehouses and enables the rest of the form.
    ''' </summary>
    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        ' When the user typed a name without selecting it, FindString picks the first item that
        ' begins with that text, ignoring case; typing "cen" selects the first branch whose name
        ' starts with "cen", and no match leaves nothing selected so the next check fails.
        If cmbEmpresa.SelectedValue = 0 And cmbEmpresa.Text.Trim() <> "" Then
            cmbEmpresa.SelectedIndex = cmbEmpresa.FindString(cmbEmpresa.Text.Trim())
        End If
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            ' The branch's own row supplies CodTipoBd, from which the base currency code and the
            ' label text are looked up.
            Dim dt As DataTable = HacerQueryParam("SELECT * FROM sucursales WHERE seq=@Seq", CadenaConex, New SqlParameter("@Seq", CInt(cmbEmpresa.SelectedValue)))
            If dt.Rows.Count > 0 Then
                SiglasIsoBase = BuscarTipoMonedaBd("SiglasIsoBase", dt.Rows(0)("CodTipoBd"))
                lblTipoBd.Text = BuscarTipoMonedaBd("Descrip", dt.Rows(0)("CodTipoBd"))
            End If
            ' This runs after ConfiguracionEmpresasBD, so the version is read from the newly
            ' chosen branch's database.
            versionSaintSuc = BuscarVersionSaintSuc(CadenaConexSucursal)
            ' Only active warehouses are offered.
            cmbDeposito.DataSource = BaseDatos.HacerQuery("SELECT CodUbic,Descrip FROM SADEPO WHERE Activo=1 ORDER BY CodUbic", CadenaConexSucursal)
            cmbDeposito.DisplayMember = "Descrip"
            cmbDeposito.ValueMember = "CodUbic"
            cmbDeposito.SelectedValue = 0
            ' These are the controls that limpiar disables again.
            For Each ctl As Control In {cmbDeposito, cmbTipo, btnBuscarArchivo, cmdExportar, chkIva, chkOpeI}
                ctl.Enabled = True
            Next
        End If
    End Sub

    ''' <summary>The sheet (.xlsx) to load into the grid.</summary>
    Private Sub btnBuscarArchivo_Click(sender As Object, e As EventArgs) Handles btnBuscarArchivo.Click
        Dim dlg As New OpenFileDialog
        dlg.Title = "Abrir plantilla Excel"
        dlg.Filter = "Excel File|*.xlsx"
        If dlg.ShowDialog() = DialogResult.OK Then
            txtRutaArchivo.Text = dlg.FileName
            ' The path is shown first, then the chosen workbook is read into DataGridView1 for
            ' btnProcesar_Click.
            ImportarExcelAGrid(dlg.FileName, DataGridView1)
        End If
    End Sub

End Class
