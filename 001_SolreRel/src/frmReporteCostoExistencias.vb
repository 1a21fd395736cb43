''' <summary>
''' Values the stock of one branch's active products at current cost, counting whole packages and
''' loose units, and converts the total with SACONF's Factor. The query has no date range and no
''' parameters, so only the connection and the company name go to frmReporte.
''' </summary>
Public Class frmReporteCostoExistencias

    Private Sub frmReporteCostoExistencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

            Dim frm As New frmReporte
            frm.nombrereporte = "Informe_CostoExistencia"
            ' With CostAct 120, Existen 3, CantEmpaq 12 and ExUnidad 5: CostoEmpaque is 360,
            ' CostUni is 10, CostoUnidades is 50 and CostoExistencias is 410, and with a Factor of
            ' 41 CostoExistenciasUsd is 10. A CantEmpaq of 0 gives a unit cost of 0, and a Factor
            ' of 0 gives 0 in the converted column. Only active rows with Existen or ExUnidad
            ' above 0 appear.
            frm.sql = "SELECT CodProd, Descrip, CostAct, Existen, (CostAct * Existen) AS CostoEmpaque, CantEmpaq, COALESCE(CostAct / NULLIF(CantEmpaq, 0), 0) AS " & _
                "CostUni, ExUnidad, COALESCE(CostAct / NULLIF(CantEmpaq, 0), 0) * ExUnidad AS CostoUnidades, (CostAct * Existen) + COALESCE(CostAct / " & _
                "NULLIF(CantEmpaq, 0), 0) * ExUnidad AS CostoExistencias, COALESCE(((CostAct * Existen) + COALESCE(CostAct / NULLIF(CantEmpaq, 0), 0) * " & _
                "ExUnidad) / NULLIF((SELECT Factor FROM SACONF), 0), 0) AS CostoExistenciasUsd FROM SAPROD WHERE Activo = '1' AND (Existen > 0 OR ExUnidad > " & _
                "0) ORDER BY Descrip ASC"
            ' No sqlParametros are set, because the query has no placeholders.
            frm.conex = CadenaConexSucursal
            frm.NombreEmpresa = cmbEmpresa.Text

            frm.ShowDialog()
            frm.Dispose()

            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default

        Else
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Precios Ds", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
