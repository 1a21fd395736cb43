Imports System.Data.SqlClient

''' <summary>
''' Inventory count of a branch deposit: the quantity counted for each product replaces its stock in
''' SAEXIS (product and deposit), and SAPROD.Existen becomes the sum over the deposits.
''' </summary>
Public Class frmTomaInventario

    Private Sub frmTomaInventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' cmbDeposito and btnConsultar are enabled only in the SelectionChangeCommitted handler
        ' below, after a branch with seq above 0 is committed.
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        ' The grid is cleared on every committed change, even one that fails the check, so counts
        ' typed for a previous branch do not remain. SelectionChangeCommitted fires on user
        ' choices, not on the SelectedValue assigned at load.
        DataGridView1.Rows.Clear()
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            ' Deposits are read through CadenaConexSucursal, and only after
            ' ConfiguracionEmpresasBD has run for the chosen seq.
            cmbDeposito.DataSource = BaseDatos.HacerQuery("SELECT CodUbic, Descrip FROM SADEPO WHERE Activo='1' ORDER BY Descrip", CadenaConexSucursal)
            cmbDeposito.DisplayMember = "Descrip"
            cmbDeposito.ValueMember = "CodUbic"
            cmbDeposito.Enabled = True
            btnConsultar.Enabled = True
        End If
    End Sub

    Private Sub btnConsultar_Click(sender As Object, e As EventArgs) Handles btnConsultar.Click
        DataGridView1.Rows.Clear()
        ' Every active product is listed, and the LEFT JOIN gives 0 where it has no SAEXIS row for
        ' the deposit. The fourth cell, Conteo, starts empty, so products left untouched are
        ' skipped on Procesar.
        Dim dt As DataTable = HacerQueryParam("SELECT P.CodProd,P.Descrip,IsNull(E.Existen,0) AS Existen FROM SAPROD P LEFT JOIN SAEXIS E ON (E.CodProd=P.CodProd AND E.CodUbic=@CodUbic) WHERE P.Activo=1 ORDER BY P.CodProd",
                                              CadenaConexSucursal, New SqlParameter("@CodUbic", cmbDeposito.SelectedValue))
        For Each r As DataRow In dt.Rows
            DataGridView1.Rows.Add(r("CodProd"), r("Descrip"), r("Existen"), Nothing)
        Next
        lblTotalRegistros.Text = dt.Rows.Count
        ' Procesar is offered only when there are rows to count.
        btnProcesar.Enabled = dt.Rows.Count > 0
    End Sub

    ''' <summary>Writes the rows whose Conteo was filled in, all in one transaction, and an audit row.</summary>
    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        ' Commits a cell still being edited; otherwise the last typed count would not be in Value
        ' yet.
        DataGridView1.EndEdit()
        Dim contados As New List(Of DataGridViewRow)
        For Each fila As DataGridViewRow In DataGridView1.Rows
            ' A blank Conteo cell means not counted, and the row is skipped. Any non-numeric or
            ' negative entry, such as abc or -3, stops the whole run before anything is written.
            ' An entry of 0 is accepted and sets the stock to zero.
            If Not IsNothing(fila.Cells(3).Value) AndAlso Trim(fila.Cells(3).Value.ToString()) <> "" Then
                If Not IsNumeric(fila.Cells(3).Value) OrElse CDbl(fila.Cells(3).Value) < 0 Then
                    MessageBox.Show("El conteo de " & fila.Cells(0).Value & " no es una cantidad válida.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                contados.Add(fila)
            End If
        Next
        If contados.Count = 0 Then
            MessageBox.Show("Debe colocar el conteo de algún producto.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If MessageBox.Show("Esta seguro de actualizar?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ' The deposit is read now, so it is the one selected at this moment, not necessarily the
        ' one used when the grid was filled.
        Dim deposito As String = cmbDeposito.SelectedValue
        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            ' All writes share one transaction. If a statement throws before Commit, disposing the
            ' uncommitted transaction rolls everything back, including the audit row.
            Using tr As SqlTransaction = cn.BeginTransaction()
                For Each fila As DataGridViewRow In contados
                    Dim codigo As String = fila.Cells(0).Value
                    Dim conteo As Decimal = CDec(fila.Cells(3).Value)
                    ' Upserts this product's stock in the deposit; the counted quantity replaces
                    ' the old value instead of being added to it.
                    NonQueryParam("IF EXISTS (SELECT 1 FROM SAEXIS WHERE CodProd=@CodProd AND CodUbic=@CodUbic) " &
                                  "UPDATE SAEXIS SET Existen=@Existen WHERE CodProd=@CodProd AND CodUbic=@CodUbic " &
                                  "ELSE INSERT INTO SAEXIS (CodProd,CodUbic,Existen) VALUES (@CodProd,@CodUbic,@Existen)", cn, tr,
                                  New SqlParameter("@Existen", conteo), New SqlParameter("@CodProd", codigo), New SqlParameter("@CodUbic", deposito))
                    ' Runs after the SAEXIS write and in the same transaction, so the sum sees the
                    ' new count. For example, 8 counted here and 5 in another deposit give Existen
                    ' 13.
                    NonQueryParam("UPDATE SAPROD SET Existen=(SELECT SUM(Existen) FROM SAEXIS WHERE CodProd=@CodProd) WHERE CodProd=@CodProd", cn, tr, New SqlParameter("@CodProd", codigo))
                Next
                ' One audit row covers the whole run and records the user, the station, the
                ' branch, the deposit and how many products were written.
                NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,'0','0',GETDATE(),'PROCESOS / INVENTARIO / TOMA DE INVENTARIO',@Empresa)", cn, tr,
                              New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost),
                              New SqlParameter("@Caso", "Toma de Inventario Empresa: " & cmbEmpresa.Text & " Depósito: " & cmbDeposito.Text & " Cantidad Actualizada: " & contados.Count),
                              New SqlParameter("@Empresa", cmbEmpresa.Text))
                tr.Commit()
            End Using
        End Using
        MessageBox.Show("Se actualizarón: " & contados.Count & " Registros.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Reloads the grid so it shows the stored stock and empty Conteo cells again.
        btnConsultar_Click(sender, e)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
