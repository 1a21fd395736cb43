' Lets the user pick a branch, a date range and any of four sales document types, then builds a
' parameterized query over SAFACT. The query, its parameters, the connection string and the header
' values go to a frmReporte dialog named Informe_FacturasNotas. ConfiguracionEmpresasBD and
' SiglasSucursal are called before CadenaConexSucursal, SiglasIsoBase and SiglasIsoRef are read.
' Both date pickers start on today, so an untouched form covers the current day only.
Imports System.Data.SqlClient

Public Class frmReporteFacturas

    Private Sub frmReporteFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()

        dtpFechaInicial.Value = DateTime.Now
        dtpFechaFinal.Value = DateTime.Now
    End Sub

    Private Sub CargarCombo()
        With cmbEmpresa
            .DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
            .DisplayMember = "sucursal"
            .ValueMember = "seq"
            ' A start value of 0 leaves no branch with a positive seq chosen, so cmdProcesar
            ' refuses to run until the user picks one.
            .SelectedValue = 0
        End With
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            SiglasSucursal(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_FacturasNotas"
            ' NumeroD is shown prefixed FAC, DEV or NEV for types A, B and C, and DNE for any
            ' other type. Signed columns are multiplied by Signo, and each Ref column divides by
            ' Factor, with NULLIF turning a zero Factor into 0: Monto 1000, Factor 40 and Signo -1
            ' give SubTotal -1000 and SubTotalRef -25. PorUtil is unsigned, (Monto - CostoPrd -
            ' CostoSrv) / Monto * 100, and is 0 when Monto is 0. Facturada is SI when any line of
            ' a type A document names this one in OTipo and ONumero. Casting to Date makes the
            ' range whole days, both ends included.
            frm.sql = "SELECT Format(FA.FechaE,'dd/MM/yyyy HH:mm:ss') AS FechaT, FA.TipoFac, CONCAT(CASE FA.TipoFac WHEN 'A' THEN 'FAC' WHEN 'B' THEN 'DEV' WHEN " & _
                "'C' THEN 'NEV' ELSE 'DNE' END, FA.NumeroD) AS NumeroD, FA.NumeroR, FA.NumeroF, FA.NumeroP, FA.NumeroC, FA.CodVend, FA.CodOper, FA.CodEsta, " & _
                "FA.CodUsua, FA.CodClie, FA.Descrip AS Cliente, FA.ID3, FA.Signo, FA.Factor, FA.Signo * FA.Monto AS SubTotal, FA.Signo * FA.TExento AS " & _
                "TExento, FA.Signo * (FA.TGravable + FA.TGravable0) AS TGravable, FA.Signo * FA.MtoTax AS MtoTax, FA.Signo * FA.DesctoP AS DesctoP, FA.Signo " & _
                "* (FA.Descto1 + FA.Descto2) AS Descto, FA.Signo * FA.MtoTotal AS MtoTotal, FA.Signo * (FA.Monto - (FA.CostoPrd + FA.CostoSrv)) AS Utilidad, " & _
                "FA.Signo * COALESCE(FA.Monto / NULLIF(FA.Factor, 0), 0) AS SubTotalRef, FA.Signo * COALESCE(FA.TExento / NULLIF(FA.Factor, 0), 0) AS " & _
                "TExentoRef, FA.Signo * COALESCE((FA.TGravable + FA.TGravable0) / NULLIF(FA.Factor, 0), 0) AS TGravableRef, FA.Signo * COALESCE(FA.MtoTax / " & _
                "NULLIF(FA.Factor, 0), 0) AS MtoTaxRef, FA.Signo * COALESCE(FA.DesctoP / NULLIF(FA.Factor, 0), 0) AS DesctoPRef, FA.Signo * " & _
                "COALESCE((FA.Descto1 + FA.Descto2) / NULLIF(FA.Factor, 0), 0) AS DesctoRef, FA.Signo * COALESCE(FA.MtoTotal / NULLIF(FA.Factor, 0), 0) AS " & _
                "MtoTotalRef, FA.Signo * COALESCE((FA.Monto - (FA.CostoPrd + FA.CostoSrv)) / NULLIF(FA.Factor, 0), 0) AS UtilidadRef, COALESCE((FA.Monto - " & _
                "(FA.CostoPrd + FA.CostoSrv)) / NULLIF(FA.Monto, 0) * 100, 0) AS PorUtil, CASE WHEN EXISTS (SELECT 1 FROM SAITEMFAC SI WHERE SI.TipoFac = " & _
                "'A' AND SI.OTipo = FA.TipoFac AND SI.ONumero = FA.NumeroD) THEN 'SI' ELSE 'NO' END AS Facturada FROM SAFACT AS FA WITH (NOLOCK) WHERE " & _
                "cast(FA.FechaE as Date) BETWEEN cast(@FechaInicial as Date) AND cast(@FechaFinal as Date) AND FA.TipoFac IN (@Fac, @Dev, @Nev, @Dne) ORDER BY FA.NroUnico ASC"
            ' An unchecked box sends '' as its document type, which no row has.
            frm.sqlParametros = ParametrosFechas(dtpFechaInicial, dtpFechaFinal, {New SqlParameter("@Fac", If(chkFac.Checked, "A", "")),
                New SqlParameter("@Dev", If(chkDev.Checked, "B", "")), New SqlParameter("@Nev", If(chkNev.Checked, "C", "")), New SqlParameter("@Dne", If(chkDne.Checked, "D", ""))})
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varfechainicial = dtpFechaInicial.Text
            frm.varfechafinal = dtpFechaFinal.Text
            ' The four checkbox states also go to the report as SI or NO, apart from the query
            ' parameters above.
            frm.varFac = IIf(chkFac.Checked, "SI", "NO")
            frm.varDev = IIf(chkDev.Checked, "SI", "NO")
            frm.varNev = IIf(chkNev.Checked, "SI", "NO")
            frm.varDne = IIf(chkDne.Checked, "SI", "NO")
            frm.varSiglasIsoBase = SiglasIsoBase
            frm.varSiglasIsoRef = SiglasIsoRef

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
