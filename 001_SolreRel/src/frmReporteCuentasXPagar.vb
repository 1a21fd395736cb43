''' <summary>
''' Shows the open payables of type 10 in SAACXP for one branch, oldest first, with their Factor and
''' both their amounts and MEx amounts, through frmReporte. The branch's currency codes are passed
''' to the report with the data.
''' </summary>
Public Class frmReporteCuentasXPagar

    Private Sub frmReporteCuentasXPagar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        CargarCombo()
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
            ' Runs before SiglasIsoBase and SiglasIsoRef are read below for the report.
            SiglasSucursal(cmbEmpresa.SelectedValue)

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_EstadoCxP"
            ' Keeps only balances above 0, so paid documents are left out. The INNER JOIN drops
            ' any balance whose CodProv has no SAPROV row.
            frm.sql = "SELECT SAACXP.NroUnico,Format(SAACXP.FechaE,'dd/MM/yyyy') As FechaE,SAPROV.Descrip As " & _
                "Proveedor,SAACXP.NumeroD,SAACXP.Factor,SAACXP.Monto,SAACXP.Saldo,SAACXP.MontoMEx,SAACXP.SaldoMEx FROM SAACXP INNER JOIN SAPROV ON " & _
                "(SAPROV.CodProv=SAACXP.CodProv) WHERE SAACXP.TipoCxP = '10' AND SAACXP.Saldo > 0 order by SAACXP.FechaE Asc"
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varSiglasIsoBase = SiglasIsoBase
            frm.varSiglasIsoRef = SiglasIsoRef

            ' Disposal and the cursor reset follow only after the modal report closes.
            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
