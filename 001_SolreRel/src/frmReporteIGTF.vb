''' <summary>
''' Lists IGTF tax lines (SATAXVTA rows with CodTaxs 'IGTF') on a branch's documents of types A and
''' B whose SAFACT date falls in the chosen range. The query, date parameters and connection go to a
''' frmReporte dialog named ReporteIGTF.
''' </summary>
Public Class frmReporteIGTF

    Private Sub frmReporteIGTF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
        ' A branch whose seq is not positive stops here with a message, before any connection is
        ' configured.
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "ReporteIGTF"
            ' MontoBs and BaseImponibleBs take the document's Signo, so a row whose document has a
            ' negative Signo lowers the totals. The tax line's MtoTax is shown unsigned as
            ' Porcentaje. Dates are compared as whole days with both ends included, and rows come
            ' in document date order.
            frm.sql = "SELECT Format(SAFACT.FechaE,'dd/MM/yy HH:mm:ss') As FechaE, SAFACT.Descrip as Cliente,SATAXVTA.TipoFac As " & _
                "Tipo,SATAXVTA.NumeroD,(SATAXVTA.Monto*SAFACT.Signo) As MontoBs,SATAXVTA.MtoTax as Porcentaje,(SATAXVTA.TGravable*SAFACT.Signo) as " & _
                "BaseImponibleBs FROM SATAXVTA JOIN SAFACT ON (SAFACT.TipoFac=SATAXVTA.TipoFac AND SAFACT.NumeroD=SATAXVTA.NumeroD) WHERE " & _
                "SATAXVTA.CodTaxs='IGTF' AND SATAXVTA.TipoFac IN ('A','B') AND cast(SAFACT.FechaE As Date) BETWEEN cast(@FechaInicial As Date)" & _
                " AND cast(@FechaFinal As Date) ORDER BY SAFACT.FechaE ASC"
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal)
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
