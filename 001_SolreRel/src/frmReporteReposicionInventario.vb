''' <summary>
''' Opens the shared report viewer with a restocking sheet for the chosen branch. For each active
''' product it shows the net units sold since the picked start date and how far current, ordered and
''' committed stock is from the product's Maximo. The branch combo is filled on load. Procesar
''' checks the selection, calls ConfiguracionEmpresasBD, fills frmReporte's properties including the
''' date parameter, and shows the viewer modally.
''' </summary>
Public Class frmReporteReposicionInventario

    Private Sub frmReporteReposicionInventario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        ' The start date defaults to today, so an untouched run counts only today's sales.
        dtpFechaInicial.Value = DateTime.Now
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
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "ReposicionInventario"
            ' Faltante = Maximo − (Existen + Pedido − Compro) and CostoPedido = Faltante ×
            ' CostAct. For example, Maximo 100, Existen 30, Pedido 20 and Compro 5 give 55, and at
            ' CostAct 2 a cost of 110. The LEFT JOIN keeps products with no sales, whose DSM shows
            ' 0. Sales of types A to D from the start day onward are summed with SAFACT.Signo, and
            ' casting FechaE to a date counts that whole first day.
            frm.sql = "SELECT P.CodProd, P.Descrip, P.Refere, IsNull(V.Cantidad, 0) AS DSM, P.Existen, P.Maximo, P.Minimo, P.Pedido, P.Compro, (P.Existen - " & _
                "P.Minimo) AS Diferencia, (P.Maximo - (P.Existen + P.Pedido - P.Compro)) AS Faltante, P.CostAct, (P.Maximo - (P.Existen + P.Pedido - " & _
                "P.Compro)) * P.CostAct AS CostoPedido, 0 AS CantSer, 0 AS CantPar FROM SAPROD P LEFT JOIN (SELECT SAITEMFAC.CodItem, SUM(SAITEMFAC.Cantidad " & _
                "* SAFACT.Signo) AS Cantidad FROM SAITEMFAC INNER JOIN SAFACT ON (SAITEMFAC.TipoFac=SAFACT.TipoFac AND SAITEMFAC.NumeroD = SAFACT.NumeroD) " & _
                "WHERE SAFACT.TipoFac IN ('A','B','C','D') AND cast(SAFACT.FechaE as Date) >= cast(@FechaInicial as Date) GROUP " & _
                "BY SAITEMFAC.CodItem) V ON V.CodItem = P.CodProd WHERE P.Activo = '1' ORDER BY P.Descrip"
            ' The query's only parameter is @FechaInicial, so only the start picker is handed to
            ' ParametrosFechas.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varVendedor = "Todos"
            frm.OrderBy = "Descripcion"

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
