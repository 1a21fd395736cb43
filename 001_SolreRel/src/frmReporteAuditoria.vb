''' <summary>
''' Lets the user pick a branch and a date-time range, then opens a modal report of price audit
''' records for that branch. Load fills the branch combo and sets the range to cover today from
''' midnight to 23:59:59. The process button switches the database configuration to the chosen
''' branch, builds the audit query from the pickers, and passes query, branch connection string and
''' labels to frmReporte.
''' </summary>
Public Class frmReporteAuditoria

    Private Sub frmReporteAuditoria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        dtpFechaInicial.Value = DateTime.Now
        dtpFechaFinal.Value = DateTime.Now
        dtpHoraInicial.Value = DateTime.Now
        dtpHoraFinal.Value = DateTime.Now

        ' Setting Text after Value keeps today's date but moves the times to the start and end of
        ' the day.
        dtpHoraInicial.Text = "00:00:00"
        dtpHoraFinal.Text = "23:59:59"
    End Sub

    Private Sub CargarCombo()
        Dim dttsucursal As New DataTable
        dttsucursal = New DataTable
        ' Only branches with TipoConex '1' are listed, sorted by name; seq becomes the value
        ' tested in cmdProcesar_Click.
        dttsucursal = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        With cmbEmpresa
            .DataSource = dttsucursal
            .DisplayMember = "sucursal"
            .ValueMember = "seq"
            .SelectedValue = 0
        End With
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub


    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        ' A selected value of 0 or less shows the error message instead of running the report.
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            Dim dttInv As New DataTable
            Dim sql As String = ""
            Dim cant As Integer = 0
            Dim selectsql As String = ""

            selectsql = "SELECT Format(Ds_Precio_AuditTable.UpdateDate,'dd/MM/yy hh:mm:ss') + (CASE WHEN DATEPART(HH, UpdateDate) >= 12 THEN ' pm' ELSE ' am' END) as UpdateDate,Ds_Precio_AuditTable.TableName,Ds_Precio_AuditTable.FieldName,Ds_Precio_AuditTable.OldValue,Ds_Precio_AuditTable.NewValue,Ds_Precio_AuditTable.Descrip,SSUSRS.Descrip as Usuario FROM Ds_Precio_AuditTable INNER JOIN SSUSRS ON (SSUSRS.CodUsua=Ds_Precio_AuditTable.CodUsua)" & _
            " WHERE cast(Ds_Precio_AuditTable.UpdateDate as datetime) BETWEEN cast('" & FechaMysql(dtpFechaInicial.Text) & "T" & dtpHoraInicial.Text & "' as datetime) AND cast('" & FechaMysql(dtpFechaFinal.Text) & "T" & dtpHoraFinal.Text & "' as datetime)" & _
            " ORDER BY Ds_Precio_AuditTable.NroUnico Asc"


            frm.nombrereporte = "Informe_Auditoria"
            frm.sql = selectsql
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text & " " & dtpHoraInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text & " " & dtpHoraFinal.Text

            ' ShowDialog blocks until the report closes, so Dispose and the cursor reset run
            ' afterwards.
            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
