''' <summary>
''' Lets the user pick a branch and opens the shared report viewer on a list of product lots with
''' expiry dates for that branch. Load fills the branch combo. Procesar checks the choice and calls
''' ConfiguracionEmpresasBD with its seq. It then gives frmReporte the report name, SQL text,
''' CadenaConexSucursal and branch name, shows it modally and disposes it.
''' </summary>
Public Class frmReporteProductosLote

    Private Sub frmReporteProductosLote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()
    End Sub

    Private Sub CargarCombo()
        With cmbEmpresa
            ' Only sucursales rows with TipoConex '1' are offered; seq is the value checked and
            ' passed on, and sucursal is the visible text.
            .DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
            .DisplayMember = "sucursal"
            .ValueMember = "seq"
            .SelectedValue = 0
        End With
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and hands Abort back to
        ' the caller.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        ' Only a seq above 0 goes on; anything else just shows the error box.
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Productos_Lote"
            ' Lots without FechaV are left out, and lot prices in Bs sit beside dollar prices from
            ' SAPROD_10. Grouping by every selected column folds identical rows into one. The
            ' inner join to SAINSTA drops products whose CodInst has no match there.
            frm.sql = "SELECT SAPROD.CodProd, SAPROD.Descrip, SAPROD.Marca AS Lab, SALOTE.NroLote, FORMAT(SALOTE.FechaV, 'dd/MM/yyyy') AS FechaVenc, " & _
                "SAPROD.Existen, SALOTE.Cantidad, SALOTE.Precio1 AS Precio1Bs, SAPROD_10.Pvpdolar1 AS Precio1Usd, SALOTE.Precio2 AS Precio2Bs, " & _
                "SAPROD_10.Pvpdolar2 AS Precio2Usd, SALOTE.Precio3 AS Precio3Bs, SAPROD_10.Pvpdolar3 AS Precio3Usd, SAINSTA.Descrip AS Instancia FROM SAPROD " & _
                "RIGHT OUTER JOIN SALOTE ON SALOTE.CodProd = SAPROD.CodProd RIGHT OUTER JOIN SAPROD_10 ON SAPROD_10.CodProd = SAPROD.CodProd INNER JOIN " & _
                "SAINSTA ON SAINSTA.CodInst = SAPROD.CodInst WHERE (SALOTE.FechaV IS NOT NULL) GROUP BY SALOTE.NroLote, SAPROD.CodProd, SAPROD.Descrip, " & _
                "SAPROD.Marca, SALOTE.FechaV, SAPROD.Existen, SALOTE.Precio1, SAPROD_10.Pvpdolar1, SALOTE.Precio2, SAPROD_10.Pvpdolar2, SALOTE.Precio3, " & _
                "SAPROD_10.Pvpdolar3, SALOTE.Cantidad, SAINSTA.Descrip ORDER BY SAPROD.Descrip"
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varFiltroReporte = "Todos"

            ' ShowDialog blocks until the viewer is closed, and a form shown this way is not
            ' disposed on closing, so Dispose is called explicitly.
            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
