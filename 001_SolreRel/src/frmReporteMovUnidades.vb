''' <summary>
''' Reports unit movements per document for a branch and date range, shown by frmReporte on the
''' "DetalleMovimiento" layout. Sales lines of types A to D give a Salida column and purchase lines
''' of types H to K give an Entrada column, joined in one result with UNION ALL. Load sets both
''' pickers to today. cmdProcesar_Click validates the branch, prepares its connection and passes the
''' query with the two date parameters.
''' </summary>
Public Class frmReporteMovUnidades

    Private Sub frmReporteMovUnidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
            ' Runs for the chosen seq before CadenaConexSucursal is handed to the report form.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "DetalleMovimiento"
            ' Each half fills only its own column and puts 0 in the other, so the UNION ALL lines
            ' up. Quantities are multiplied by the document's Signo. A sales line of 3 units with
            ' Signo 1 gives Salida 3 × 1 × -1 = -3; with Signo -1 it gives 3. A purchase line of 5
            ' units with Signo 1 gives Entrada 5. Cantidad and Signo are in the GROUP BY, so lines
            ' of one document and item merge only when both match. Items without a SAPROD row keep
            ' Existen 0 through IsNull.
            frm.sql = "SELECT SAITEMFAC.TipoFac,SAITEMFAC.NumeroD,SAITEMFAC.CodItem,SAITEMFAC.Descrip1,SAPROD.Marca, IsNull(SAPROD.Existen,0) As Existen,0 As " & _
                "Entrada,SUM(CASE WHEN SAITEMFAC.TipoFac IN ('A','B','C','D') THEN (SAITEMFAC.Cantidad * SAFACT.Signo) ELSE 0 END) * -1 As Salida FROM " & _
                "SAITEMFAC INNER JOIN SAFACT ON (SAITEMFAC.TipoFac=SAFACT.TipoFac AND SAITEMFAC.NumeroD = SAFACT.NumeroD) LEFT JOIN SAPROD ON " & _
                "(SAPROD.CodProd=SAITEMFAC.CodItem) WHERE SAITEMFAC.EsServ=0 AND SAITEMFAC.TipoFac IN ('A','B','C','D') AND cast(SAFACT.FechaE as Date) " & _
                "BETWEEN cast(@FechaInicial as Date) AND cast(@FechaFinal as Date) Group by " & _
                "SAITEMFAC.CodItem,SAITEMFAC.Descrip1,SAPROD.Marca,SAITEMFAC.Cantidad,SAFACT.Signo,SAITEMFAC.TipoFac,SAITEMFAC.NumeroD, SAPROD.Existen UNION " & _
                "ALL SELECT SAITEMCOM.TipoCom as TipoFac ,SAITEMCOM.NumeroD,SAITEMCOM.CodItem,SAITEMCOM.Descrip1,SAPROD.Marca, IsNull(SAPROD.Existen,0) As " & _
                "Existen,SUM(CASE WHEN SAITEMCOM.TipoCom IN ('H','I','J','K') THEN (SAITEMCOM.Cantidad * SACOMP.Signo) ELSE 0 END) As Entrada,0 As Salida " & _
                "FROM SAITEMCOM INNER JOIN SACOMP ON (SAITEMCOM.TipoCom=SACOMP.TipoCom AND SAITEMCOM.NumeroD = SACOMP.NumeroD) LEFT JOIN SAPROD ON " & _
                "(SAPROD.CodProd=SAITEMCOM.CodItem) WHERE SAITEMCOM.EsServ=0 AND SAITEMCOM.TipoCom IN ('H','I','J','K') AND cast(SACOMP.FechaE as Date) " & _
                "BETWEEN cast(@FechaInicial as Date) AND cast(@FechaFinal as Date) Group by " & _
                "SAITEMCOM.CodItem,SAITEMCOM.Descrip1,SAPROD.Marca,SAITEMCOM.Cantidad,SACOMP.Signo,SAITEMCOM.TipoCom,SAITEMCOM.NumeroD, SAPROD.Existen"
            ' The same two parameters feed @FechaInicial and @FechaFinal in both halves of the
            ' union.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            frm.varVendedor = "Todos"
            ' The query itself has no ORDER BY, so ordering is left to what frmReporte does with
            ' "Documento".
            frm.OrderBy = "Documento"

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
