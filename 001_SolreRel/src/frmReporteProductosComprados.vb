''' <summary>
''' Summarises a chosen branch's purchases over a date range, item by item, with quantities, totals
''' and their value divided by the document's Factor, shown by frmReporte on
''' "Informe_Productos_Compra". Load sets both pickers to today. cmdProcesar_Click validates the
''' branch, prepares it and hands over the query, the date parameters and the sort label "Cantidad".
''' </summary>
Public Class frmReporteProductosComprados

    Private Sub frmReporteProductosComprados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Productos_Compra"
            ' Only purchase types H to K whose item has an active SAPROD row are kept. Groups
            ' split by Costo, Factor and Signo as well as by item, so one item bought at two costs
            ' yields two rows. Amounts are signed by Signo and divided by Factor: TotalItem 400
            ' with Factor 40 and Signo 1 gives TotalUsd 10. Total counts the lines in each group,
            ' and Factor is a constant '0'.
            frm.sql = "SELECT SAITEMCOM.CodItem,SAITEMCOM.Descrip1,SAPROD.Marca,SAITEMCOM.Costo,'0' as Factor, SUM(SAITEMCOM.Cantidad * SACOMP.Signo) as " & _
                "Cantidad,SUM(SAITEMCOM.TotalItem * SACOMP.Signo) as PrecioT,SUM((SAITEMCOM.TotalItem/SACOMP.Factor)* SACOMP.Signo) as TotalUsd, " & _
                "COUNT(SAITEMCOM.CodItem) as Total,((SAITEMCOM.Costo/SACOMP.Factor) * SACOMP.Signo) as CostoUsd FROM SAITEMCOM INNER JOIN SACOMP ON " & _
                "(SAITEMCOM.TipoCom=SACOMP.TipoCom AND SAITEMCOM.NumeroD = SACOMP.NumeroD) LEFT JOIN SAPROD ON (SAPROD.CodProd=SAITEMCOM.CodItem) LEFT JOIN " & _
                "SASERV ON (SASERV.CodServ=SAITEMCOM.CodItem) LEFT JOIN SAINSTA ON (SAINSTA.CodInst=SAPROD.CodInst OR SAINSTA.CodInst=SASERV.CodInst) WHERE " & _
                "SAPROD.Activo='1' AND SACOMP.TipoCom IN ('H','I','J','K') AND cast(SACOMP.FechaE as Date) BETWEEN cast(@FechaInicial as Date)" & _
                " AND cast(@FechaFinal as Date) group by " & _
                "SAITEMCOM.CodItem,SAITEMCOM.Descrip1,SAPROD.Marca,SAITEMCOM.EsServ,SAITEMCOM.Costo,SACOMP.Factor,SACOMP.Signo order by Cantidad Desc"
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varVendedor = "Todos"
            ' The query already sorts by Cantidad descending; "Cantidad" is also passed on as
            ' OrderBy.
            frm.OrderBy = "Cantidad"

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
