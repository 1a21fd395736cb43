''' <summary>
''' Lists, for a chosen branch, the active products that appear on no sales document of types A to D
''' within the chosen date range. The list is shown by frmReporte on "Informe_Prod_Sin_Mov". Load
''' sets both pickers to today. cmdProcesar_Click checks the branch, prepares it and passes the
''' query with the date parameters.
''' </summary>
Public Class frmReporteProductoSinMov

    Private Sub frmReporteProductoSinMov_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        dtpFechaInicial.Value = DateTime.Now
        dtpFechaFinal.Value = DateTime.Now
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
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        ' An empty selection gives Nothing, which compares as 0 and leads to the error message.
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Prod_Sin_Mov"
            ' A product counts as moved if any line of an A–D document in the range names it,
            ' whatever the quantity. VtaDia is a constant 0 column, and CostAct is renamed Costo
            ' for the layout. The date casts keep whole days, so lines from late on the final day
            ' still count as movement.
            frm.sql = "SELECT CodProd, Descrip, Refere, Existen, CostAct AS Costo, Precio1, Precio2, Precio3, 0 AS VtaDia, Pedido FROM SAPROD WHERE Activo = '1' " & _
                "AND CodProd NOT IN (SELECT SAITEMFAC.CodItem FROM SAITEMFAC INNER JOIN SAFACT ON (SAITEMFAC.TipoFac=SAFACT.TipoFac AND SAITEMFAC.NumeroD = " & _
                "SAFACT.NumeroD) WHERE SAFACT.TipoFac IN ('A','B','C','D') AND cast(SAFACT.FechaE as Date) BETWEEN cast(@FechaInicial as Date)" & _
                " AND cast(@FechaFinal as Date)) ORDER BY Descrip"
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varVendedor = "Todos"

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
