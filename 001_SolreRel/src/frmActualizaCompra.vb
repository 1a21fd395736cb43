Imports System.Data.SqlClient

''' <summary>
''' Applies a branch's purchase (SACOMP TipoCom 'H' or 'J') to its products as TGR_DS_SACOMP does when the
''' purchase's options reach SACOMP_10 on a branch with ActCompra: each line's cost, and its prices 1 to 3
''' (times the line's tax with Con Impuesto), over the purchase's Factor become the product's dollars in
''' SAPROD_10, whose Dolar becomes the branch's rate of the day (SACONF.Factor); with Bolívares, SAPROD's
''' costs and prices become those dollars at that rate (the prices without the tax again).
''' </summary>
Public Class frmActualizaCompra

    ''' <summary>
    ''' Fills the branch list with the sucursales rows whose TipoConex is '1', value seq and text
    ''' sucursal. SelectedValue 0 leaves nothing chosen, so the grid stays empty and btnActualizar
    ''' refuses until a branch is picked.
    ''' </summary>
    Private Sub frmActualizaCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    ''' <summary>
    ''' Only a positive seq counts as a choice. ConfiguracionEmpresasBD points CadenaConexSucursal
    ''' at that branch before the grid reads its purchases of TipoCom 'H' or 'J', newest first.
    ''' </summary>
    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            DataGridView1.DataSource = BaseDatos.HacerQuery("SELECT TipoCom,NumeroD,CodProv,Descrip,FechaE,Factor,MtoTotal FROM SACOMP WHERE TipoCom IN ('H','J') ORDER BY FechaE DESC", CadenaConexSucursal)
        End If
    End Sub

    ''' <summary>The chosen purchase's Factor is offered as the one its amounts are divided by.</summary>
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' A DBNull Factor shows as empty text, which the numeric check in btnActualizar rejects.
        ' The user may also type another Factor before updating.
        If DataGridView1.CurrentRow IsNot Nothing Then txtFactor.Text = DataGridView1.CurrentRow.Cells("Factor").Value.ToString()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If DataGridView1.CurrentRow Is Nothing Then
            MessageBox.Show("Debe seleccionar una compra. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The Factor divides every cost and price below, so a zero or negative value is refused
        ' before anything is written.
        If Not IsNumeric(txtFactor.Text) OrElse CDbl(txtFactor.Text) <= 0 Then
            MessageBox.Show("El valor del Factor debe ser Mayor a Cero (0). Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' precios(n - 1) is the box of Precio n in the loop below.
        Dim precios = {chkPrecio1, chkPrecio2, chkPrecio3}
        If Not chkCostos.Checked AndAlso Not precios.Any(Function(c) c.Checked) Then
            MessageBox.Show("Debe seleccionar los costos o algún precio. Verifique.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim fila = DataGridView1.CurrentRow
        Dim numero As String = fila.Cells("NumeroD").Value
        If MessageBox.Show("Esta seguro de actualizar los productos de la compra " & numero & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ' CadenaConexSucursal is module state that other forms also set, so it is pointed at the
        ' chosen branch again before BuscarFactorSaint and the writes use it.
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        Dim factorDia As Decimal = BuscarFactorSaint(CadenaConexSucursal)
        ' Without a positive rate of the day the SAPROD steps are skipped, so a zero rate never
        ' turns the product's costs and prices into zero.
        Dim bolivares As Boolean = chkPrecioBs.Checked AndAlso factorDia > 0
        ' This is a lambda rather than one array because a SqlParameter can belong to only one
        ' command's collection. Each NonQueryParam call therefore gets fresh parameters.
        Dim parametros = Function() New SqlParameter() {New SqlParameter("@TipoCom", fila.Cells("TipoCom").Value), New SqlParameter("@NumeroD", numero), New SqlParameter("@CodProv", fila.Cells("CodProv").Value),
                                                        New SqlParameter("@Factor", CDec(txtFactor.Text)), New SqlParameter("@FactorDia", factorDia)}
        Dim lineas As String = " FROM SAITEMCOM WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD=@NumeroD AND SAITEMCOM.CodProv=@CodProv"
        Dim productos As String = " FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD=@NumeroD AND SAITEMCOM.CodProv=@CodProv"
        ' The line's tax as the trigger reads it: 1 + MtoTax/TotalItem, or 1 on an untaxed line.
        Dim iva As String = If(chkConIva.Checked, "(CASE WHEN SAITEMCOM.MtoTax=0 THEN 1 ELSE ((((SAITEMCOM.MtoTax*100)/SAITEMCOM.TotalItem)/100)+1) END)", "1")
        ' All statements share one transaction. If any of them throws, Commit is never reached,
        ' and disposing the transaction rolls back every earlier update of this purchase.
        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                If chkCostos.Checked Then
                    ' Only lines with a positive Costo count. Example: Costo 3650 with Factor 36.5
                    ' gives Costodolar 100.00, and Dolar takes the rate of the day.
                    NonQueryParam("UPDATE SAPROD_10 SET Costodolar=round(T2.Costo/@Factor,2),Dolar=@FactorDia FROM (SELECT Costo,CodItem" & lineas & " AND Costo > 0) T2 WHERE SAPROD_10.CodProd=T2.CodItem", cn, tr, parametros())
                    If bolivares Then
                        ' This runs after the SAPROD_10 update, so it reads the new Costodolar. At
                        ' a rate of 40, 100.00 puts 4000.00 into the current, previous and average
                        ' costs alike.
                        NonQueryParam("UPDATE SAPROD SET CostAct=round(T2.Costodolar*@FactorDia,2),CostAnt=round(T2.Costodolar*@FactorDia,2),CostPro=round(T2.Costodolar*@FactorDia,2) FROM (SELECT SAPROD_10.CodProd,SAPROD_10.Costodolar" & productos & " AND SAPROD_10.Costodolar > 0) T2 WHERE SAPROD.CodProd=T2.CodProd", cn, tr, parametros())
                    End If
                End If
                For n = 1 To 3
                    If Not precios(n - 1).Checked Then Continue For
                    ' Example with Con Impuesto on a line taxed 16 on 100 (Iva 1.16): Precio 3650
                    ' over Factor 36.5 is 100, and times 1.16 gives Pvpdolar 116.00. Only lines
                    ' whose Precio n is positive are used.
                    NonQueryParam("UPDATE SAPROD_10 SET Pvpdolar" & n & "=round((T2.Precio/@Factor)*T2.Iva,2),Dolar=@FactorDia FROM (SELECT Precio" & n & " AS Precio,CodItem," & iva & " AS Iva" & lineas & " AND Precio" & n & " > 0) T2 WHERE SAPROD_10.CodProd=T2.CodItem", cn, tr, parametros())
                    If bolivares Then
                        ' The tax factor is divided out again. Pvpdolar 116.00 at a rate of 40
                        ' over Iva 1.16 gives Precio 4000.00. Without Con Impuesto, Iva is 1 and
                        ' the price is simply dollars times rate.
                        NonQueryParam("UPDATE SAPROD SET Precio" & n & "=round((T2.Pvp*@FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.CodProd,SAPROD_10.Pvpdolar" & n & " AS Pvp," & iva & " AS Iva" & productos & " AND SAPROD_10.Pvpdolar" & n & " > 0) T2 WHERE SAPROD.CodProd=T2.CodProd", cn, tr, parametros())
                    End If
                Next
                ' The audit row is written in the same transaction, so it exists only if every
                ' update of the purchase committed.
                NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,@NumeroD,'0',GETDATE(),'PROCESOS / COMPRAS / ACTUALIZAR COMPRAS',@Empresa)", cn, tr,
                              New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@NumeroD", numero),
                              New SqlParameter("@Caso", "Actualizar Compra " & numero & " Empresa: " & cmbEmpresa.Text & " Factor: " & txtFactor.Text), New SqlParameter("@Empresa", cmbEmpresa.Text))
                tr.Commit()
            End Using
        End Using
        ' Reached only after Commit. An exception above leaves the method before this message is
        ' shown.
        MessageBox.Show("Compra " & numero & " actualizada.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
