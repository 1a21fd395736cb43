''' <summary>
''' Lets the user pick a branch and opens frmReporte on "Informe_ListaPrecios" with every active
''' product's stock, local prices and dollar prices from that branch. There is no date range: the
''' query takes no parameters, so sqlParametros is left unset and Load only fills the branch list.
''' </summary>
Public Class frmReporteListadePrecios

    Private Sub frmReporteListadePrecios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()
    End Sub

    Private Sub CargarCombo()
        With cmbEmpresa
            .DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
            .DisplayMember = "sucursal"
            .ValueMember = "seq"
            ' Seq 0 is requested here, and cmdProcesar_Click only proceeds for a value above 0.
            .SelectedValue = 0
        End With
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        If cmbEmpresa.SelectedValue > 0 Then
            ' Runs for the chosen seq before CadenaConexSucursal is read for frm.conex below.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_ListaPrecios"
            ' The INNER JOIN drops active products that have no SAPROD_10 row, so they get no line
            ' in the list.
            frm.sql = "SELECT SAPROD.CodProd, SAPROD.Descrip, SAPROD.Refere, SAPROD.Existen, SAPROD.CostAct, SAPROD.Precio1, SAPROD.Precio2, SAPROD.Precio3, " & _
                "SAPROD_10.Costodolar, SAPROD_10.Pvpdolar1, SAPROD_10.Pvpdolar2, SAPROD_10.Pvpdolar3 FROM SAPROD INNER JOIN SAPROD_10 ON SAPROD_10.CodProd = " & _
                "SAPROD.CodProd WHERE (SAPROD.Activo = '1') ORDER BY SAPROD.Descrip"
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
