''' <summary>
''' Builds a sales-commission report, one row per invoice, for one branch and date range, and passes
''' it to frmReporte. The query reads invoice headers of TipoFac A or B joined to SAVEND, so an
''' invoice whose CodVend has no SAVEND row does not appear. Amount and commission carry the
''' document's Signo, and the percentage is worked out from the two.
''' </summary>
Public Class frmReporteComisionVendedor

    Private Sub frmReporteComisionVendedor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        ' The default range is today only.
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
            ' Prepares the branch before CadenaConexSucursal is read for frm.conex.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_Comision_Vend"
            ' Pcomision is MtoComiVta over Monto times 100, rounded to two places: 15 on 300 gives
            ' 5.00, and a Monto of 0 becomes NULL and then 0. Signo multiplies MontoNeto and
            ' Comision but not Pcomision, because both parts of that ratio would carry the same
            ' sign.
            frm.sql = "SELECT 'Venta' AS TipoComi, FA.CodVend, FA.NumeroD AS Doc, FA.FechaE, FA.NumeroD, FA.NumeroD as NumeroFac, FA.CodClie, FA.Descrip AS " & _
                "Cliente, FA.Signo * FA.Monto AS MontoNeto, FA.Signo * FA.MtoComiVta AS Comision, ROUND(COALESCE(FA.MtoComiVta / NULLIF(FA.Monto, 0) * 100, " & _
                "0), 2) AS Pcomision, SAVEND.Descrip AS Vendedor, FA.Factor FROM SAFACT AS FA INNER JOIN SAVEND ON SAVEND.CodVend = FA.CodVend WHERE " & _
                "FA.TipoFac IN ('A','B') AND cast(FA.FechaE as Date) BETWEEN cast(@FechaInicial as Date) AND cast(@FechaFinal as Date) ORDER BY TipoComi, FA.FechaE"
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text

            frm.ShowDialog()
            ' Releases the modal report form once it closes.
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
