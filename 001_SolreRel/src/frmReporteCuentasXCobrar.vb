''' <summary>
''' Shows the open receivables of type 10 in SAACXC for one branch, oldest first, with their Factor
''' and both their amounts and MEx amounts, through frmReporte. The branch's currency codes are
''' handed to the report along with the data.
''' </summary>
Public Class frmReporteCuentasXCobrar

    Private Sub frmReporteCuentasXCobrar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
            frm.nombrereporte = "Informe_EstadoCxC"
            ' Only rows with Saldo above 0 are kept, so settled balances drop out. The INNER JOIN
            ' also leaves out any balance whose CodClie has no SACLIE row.
            frm.sql = "SELECT SAACXC.NroUnico,Format(SAACXC.FechaE,'dd/MM/yyyy') As FechaE,SACLIE.Descrip As " & _
                "Cliente,SAACXC.NumeroD,SAACXC.Factor,SAACXC.Monto,SAACXC.Saldo,SAACXC.MontoMEx,SAACXC.SaldoMEx FROM SAACXC INNER JOIN SACLIE ON " & _
                "(SACLIE.CodClie=SAACXC.CodClie) WHERE SAACXC.TipoCxc = '10' AND SAACXC.Saldo > 0 order by SAACXC.FechaE Asc"
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text
            frm.varSiglasIsoBase = SiglasIsoBase
            frm.varSiglasIsoRef = SiglasIsoRef

            ' Shown modally, so the disposal and the cursor reset wait until the report closes.
            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
