''' <summary>
''' Lists purchase documents of TipoCom H, I, J or K within a date range at one branch through
''' frmReporte. Types J and K also appear in frmReporteCompraPen, and the columns are the same as
''' that report's, except for Notas3. The date range is passed as parameters, and the picker texts
''' are passed for display.
''' </summary>
Public Class frmReporteCompras

    Private Sub frmReporteCompras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
            ' Must run before CadenaConexSucursal is read below.
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_ComprasNotas"
            ' The total adds the exempt, taxable and tax amounts, so 50 + 0 + 8 gives 58. Signo
            ' comes out as its own column and is applied to no amount in the query.
            frm.sql = "SELECT Format(FechaE, 'dd/MM/yy') AS FechaT, TipoCom AS TipoFac, NumeroD, NumeroN AS NumeroR, Descrip AS Cliente, Factor AS Tasa, TExento " & _
                "AS Exento, TGravable AS BaseImponible, MtoTax AS Impuesto, TGravable + TExento + MtoTax AS Total, TGravable AS BaseImponibleBs, MtoTax AS " & _
                "ImpuestoBs, TGravable + TExento + MtoTax AS TotalBs, CodProv AS CodVend, DesctoP, Descto1, Descto2, Signo,CodOper FROM SACOMP WHERE TipoCom " & _
                "IN ('H','I','J','K') AND cast(FechaE as Date) BETWEEN cast(@FechaInicial as Date) AND cast(@FechaFinal as Date) ORDER BY FechaE"
            ' Both dates are cast to Date, so the range covers whole days from start to end.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text

            frm.ShowDialog()
            ' Releases the report form after ShowDialog returns.
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
