Imports System.Data.SqlClient

''' <summary>
''' Borrar Fichas: deletes a branch's open fichas, the SAFACT documents of TipoFac 'S' that the Fichas report
''' (frmReporteFichasAbiertas) lists, with their SAITEMFAC lines, after the user confirms how many.
''' </summary>
Public Class frmBorraFichas

    Private Const TipoFicha As String = "S"

    Private Sub frmBorraFichas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Branches with TipoConex '1' fill the list, and setting SelectedValue to 0 leaves it with
        ' nothing chosen unless some seq is 0, so cmdProcesar_Click refuses to run until the user
        ' picks one.
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        ' The branch must be set before anything else, because ConfiguracionEmpresasBD points
        ' CadenaConexSucursal, which the count and both deletes use, at that branch's database.
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

        ' The count covers every TipoFac 'S' row in the branch's SAFACT and is only used for the
        ' empty check and the confirmation text.
        Dim Fichas As Integer = HacerQueryParam("SELECT COUNT(*) AS Cantidad FROM SAFACT WHERE TipoFac=@TipoFac", CadenaConexSucursal, New SqlParameter("@TipoFac", TipoFicha)).Rows(0)("Cantidad")
        If Fichas = 0 Then
            MessageBox.Show("No hay fichas abiertas en " & cmbEmpresa.Text & ".", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Se borrarán " & Fichas & " fichas abiertas de " & cmbEmpresa.Text & ". ¿Desea continuar?", "Sistemas", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            ' SAITEMFAC lines go first, then their SAFACT headers, on one connection and one
            ' transaction; if either delete throws, Commit is skipped and disposing the
            ' transaction undoes both, so lines and headers are removed together or not at all.
            Using tr As SqlTransaction = cn.BeginTransaction()
                NonQueryParam("DELETE FROM SAITEMFAC WHERE TipoFac=@TipoFac", cn, tr, New SqlParameter("@TipoFac", TipoFicha))
                ' Fichas is overwritten with the rows this delete actually removed, which can
                ' differ from the confirmed count if documents changed in between.
                Fichas = NonQueryParam("DELETE FROM SAFACT WHERE TipoFac=@TipoFac", cn, tr, New SqlParameter("@TipoFac", TipoFicha))
                tr.Commit()
            End Using
        End Using
        Cursor.Current = Cursors.Default
        MessageBox.Show("Fichas borradas: " & Fichas, "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
