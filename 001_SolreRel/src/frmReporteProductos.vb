''' <summary>
''' Shows every active product of a chosen branch, with its three costs, stock and three prices,
''' ordered by description, through frmReporte on "ReporteInventarioDetallado". No dates are
''' involved, so Load only fills the branch list and no parameters are passed.
''' </summary>
Public Class frmReporteProductos

    Private Sub frmReporteProductos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()
    End Sub

    Private Sub CargarCombo()
        With cmbEmpresa
            .DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
            .DisplayMember = "sucursal"
            .ValueMember = "seq"
            .SelectedValue = 0
        End With
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        ' When the form was opened with ShowDialog, setting DialogResult closes it and returns
        ' Abort to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            ' The wait cursor is set before the report form is built and is put back to Default
            ' only after that form is disposed.
            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "ReporteInventarioDetallado"
            frm.sql = "SELECT CodProd, Descrip, Refere, CostPro, CostAct, CostAnt, Existen, Precio1, Precio2, Precio3 FROM SAPROD WHERE (Activo = '1') ORDER BY " & _
                "Descrip"
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
