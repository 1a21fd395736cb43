''' <summary>
''' Lets the user pick a branch whose TipoConex is '1', then view and change that branch's working
''' month, which is stored in SACONF.MesCurso as yyyyMM text. Loading the form fills the combo.
''' Committing a selection calls ConfiguracionEmpresasBD with the chosen seq and then reads the
''' month through CadenaConexSucursal. Update writes the picker's month back and records an audit
''' row over that same connection, so a branch must be chosen first.
''' </summary>
Public Class frmMesTrabajo
    Private Sub cmdCerrar_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub frmMesTrabajo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarCombo()
    End Sub
    Private Sub CargarCombo()
        Dim DatosSql As New DataTable
        DatosSql = New DataTable
        DatosSql = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DataSource = DatosSql
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        ' The value 0 means no branch is chosen, and both handlers below require a value greater
        ' than 0.
        cmbEmpresa.SelectedValue = 0
    End Sub

    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        Dim selectedindex As Integer = 0
        ' When typed text matches no item, FindString selects the first entry starting with it, so
        ' typing "Cen" selects the first branch beginning "Cen".
        If cmbEmpresa.SelectedValue = 0 And cmbEmpresa.Text.Trim() <> "" Then
            selectedindex = cmbEmpresa.FindString(cmbEmpresa.Text.Trim())
            cmbEmpresa.SelectedIndex = selectedindex
        End If

        If cmbEmpresa.SelectedValue > 0 Then
            Cursor.Current = Cursors.WaitCursor
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Dim DatosSql As New DataTable
            DatosSql = New DataTable
            DatosSql = BaseDatos.HacerQuery("SELECT MesCurso FROM SACONF ", CadenaConexSucursal)
            If DatosSql.Rows.Count > 0 Then
                ' Turns "202403" into "2024-03-01", the first of that month, so CDate can parse
                ' it.
                Dim fecha As String = Mid(DatosSql.Rows(0)("MesCurso"), 1, 4) + "-" + Mid(DatosSql.Rows(0)("MesCurso"), 5, 2) + "-01"
                Dim dt As Date = CDate(fecha)
                dtpMesTrabajo.Value = dt
            End If


            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        If cmbEmpresa.SelectedValue > 0 Then
            ' The picker's day is dropped, so 15 March 2024 is saved as "202403". The UPDATE has
            ' no WHERE and sets every SACONF row.
            Dim mes_trabajo As String = dtpMesTrabajo.Value.ToString("yyyyMM")
            BaseDatos.NonQuery("UPDATE SACONF SET MesCurso = '" + mes_trabajo + "' ", CadenaConexSucursal)
            MessageBox.Show("Mes en curso actualizado", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Quotes are doubled so names stay inside the SQL literals. FechaCaso takes the server
            ' clock and FechaDoc takes local time text.
            Dim sql5 As String = "Insert Into DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) 
                                          Values 
                                         ( '" + Replace(CodUsuaLogin, "'", "''") + "',
                                          '" + Replace(strHost, "'", "''") + "', 
                                          GETDATE(),
                                          'Se modifico Mes de Trabajo: " + cmbEmpresa.Text.Replace("'", "''") + "
 Mes: " + mes_trabajo + " ',
                                          '',
                                          '',
                                          '" + Now.ToString("dd/MM/yyyy HH:mm:ss") + "'
                                          ,'PROCESOS / OTROS / MES DE TRABAJO',
                                          '" + cmbEmpresa.Text.Replace("'", "''") + "' 
                                        ) "
            BaseDatos.NonQuery(sql5, CadenaConexSucursal)

        End If
    End Sub
End Class
