Imports System.Data.SqlClient

Partial Public Class frmAjusteInventario
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The branch list is read through CadenaConex, the main connection, while the item lists below
    ''' use CadenaConexSucursal, which is set only once a branch is committed. The &gt; 0 checks in
    ''' the handlers below treat 0 as no branch.
    ''' </summary>
    Private Sub frmAjusteInventario_Load(sender As Object, e As EventArgs) Handles Me.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
        LlenarCombo(cmbTipo, {"Productos", "Servicios"})
        ' The values are the branches of btnProcesar_Click: 1 over a price, 2 margin over cost,
        ' 3 (Else) discount on the price, 4 factor over cost.
        LlenarCombo(cmbAjuste, {"Aumento sobre el Precio", "Utilidad sobre el Costo", "Disminución sobre el Precio", "Factor sobre el Costo"})
        ' Each base combo offers values 1 to 3, which PrecioAjustado adds to 6 to reach grid
        ' columns 7 to 9 (Pvpdolar1 to 3); for example, choosing "Precio 2" reads column 8.
        For Each cmb As ComboBox In {cmbPrecio1, cmbPrecio2, cmbPrecio3}
            LlenarCombo(cmb, {"Precio 1", "Precio 2", "Precio 3"})
        Next
        ' The unit-price bases use the same values 1 to 3 and are set from pu1 to pu3 when a
        ' branch is committed.
        For Each cmb As ComboBox In {cmbPrecioU1, cmbPrecioU2, cmbPrecioU3}
            LlenarCombo(cmb, {"Precio U1", "Precio U2", "Precio U3"})
        Next
    End Sub

    ' Items numbered from 1, with nothing selected.
    Private Sub LlenarCombo(cmb As ComboBox, textos() As String)
        Dim dt As New DataTable
        dt.Columns.Add("Id", GetType(Integer))
        dt.Columns.Add("Descrip", GetType(String))
        For i As Integer = 0 To textos.Length - 1
            ' Ids start at 1, so {"Productos","Servicios"} gives 1 and 2, and 0 stays free to mean
            ' no choice, which the > 0 and = 1 checks in this form test for.
            dt.Rows.Add(i + 1, textos(i))
        Next
        cmb.DataSource = dt
        cmb.DisplayMember = "Descrip"
        cmb.ValueMember = "Id"
        cmb.SelectedValue = 0
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Close()
    End Sub

    Private Sub btnClean_Click(sender As Object, e As EventArgs) Handles btnClean.Click
        Limpiar()
    End Sub

    ''' <summary>
    ''' Returns the form to its opening state: every step after the branch is disabled again, so the
    ''' order branch, then type, then search, then process must be followed anew. The amounts go
    ''' back to "0", which makes PrecioAjustado return each price unchanged.
    ''' </summary>
    Private Sub Limpiar()
        cmbEmpresa.SelectedValue = 0
        cmbTipo.SelectedValue = 0
        cmbTipo.Enabled = False
        cmbInstancia.DataSource = Nothing
        cmbInstancia.Enabled = False
        cmbMarca.DataSource = Nothing
        cmbMarca.Enabled = False
        chkExistencia.Checked = False
        chkExistencia.Enabled = False
        btnConsultar.Enabled = False
        btnProcesar.Enabled = False
        DataGridView1.Rows.Clear()
        lblTotalRegistros.Text = 0
        cmbAjuste.SelectedValue = 0
        For Each txt As TextBox In {txtPrecio1, txtPrecio2, txtPrecio3, txtPrecioU1, txtPrecioU2, txtPrecioU3}
            txt.Text = "0"
        Next
        ProgressBar1.Value = 0
        lblPorcentaje.Text = "0%"
    End Sub

    Private Sub cmbEmpresa_KeyDown(sender As Object, e As KeyEventArgs) Handles cmbEmpresa.KeyDown
        If e.KeyCode = Keys.Enter Then cmbEmpresa_SelectionChangeCommitted(sender, e)
    End Sub

    ''' <summary>
    ''' KeyDown already commits the branch on Enter; marking the Enter character handled here stops
    ''' the combo from also processing it as typed input.
    ''' </summary>
    Private Sub cmbEmpresa_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cmbEmpresa.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True
    End Sub

    ''' <summary>Points CadenaConexSucursal at the branch and takes its stored price bases (p1 to pu3).</summary>
    Private Sub cmbEmpresa_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbEmpresa.SelectionChangeCommitted
        ' When the typed text left no item selected, FindString picks the first item whose text
        ' starts with it, ignoring case, so "nor" can select "Norte". With no match the index
        ' becomes -1, SelectedValue is Nothing and the block below is skipped.
        If cmbEmpresa.SelectedValue = 0 And cmbEmpresa.Text.Trim() <> "" Then
            cmbEmpresa.SelectedIndex = cmbEmpresa.FindString(cmbEmpresa.Text.Trim())
        End If
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            ' The branch row is read again by parameter to restore the six saved bases; each p and
            ' pu column holds an Id 1 to 3 from LlenarCombo. Setting SelectedValue in code does
            ' not raise SelectionChangeCommitted, so this restore does not write the values
            ' straight back.
            Dim dt As DataTable = HacerQueryParam("SELECT * FROM sucursales WHERE seq=@Seq", CadenaConex, New SqlParameter("@Seq", CInt(cmbEmpresa.SelectedValue)))
            If dt.Rows.Count > 0 Then
                cmbPrecio1.SelectedValue = dt.Rows(0)("p1")
                cmbPrecio2.SelectedValue = dt.Rows(0)("p2")
                cmbPrecio3.SelectedValue = dt.Rows(0)("p3")
                cmbPrecioU1.SelectedValue = dt.Rows(0)("pu1")
                cmbPrecioU2.SelectedValue = dt.Rows(0)("pu2")
                cmbPrecioU3.SelectedValue = dt.Rows(0)("pu3")
                lblTipoBd.Text = BuscarTipoMonedaBd("Descrip", dt.Rows(0)("CodTipoBd"))
            End If
            ' Item type unlocks only after a branch with seq > 0, because the category and brand
            ' queries need CadenaConexSucursal.
            cmbTipo.Enabled = True
        End If
    End Sub

    Private Sub cmbTipo_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbTipo.SelectionChangeCommitted
        If cmbTipo.SelectedValue > 0 Then
            ' Products (type 1) use category type 0 and services (type 2) use 1, the same TipoIns
            ' values fixed in the two joins of btnConsultar_Click.
            cmbInstancia.DataSource = HacerQueryParam("SELECT CodInst,Descrip FROM VW_ADM_INSTANCIAS WHERE TipoIns=@TipoIns ORDER BY OrderByField", CadenaConexSucursal, New SqlParameter("@TipoIns", IIf(cmbTipo.SelectedValue = 1, 0, 1)))
            cmbInstancia.DisplayMember = "Descrip"
            cmbInstancia.ValueMember = "CodInst"
            cmbInstancia.SelectedValue = 0
            cmbInstancia.Enabled = True
            cmbMarca.DataSource = BaseDatos.HacerQuery("SELECT DISTINCT Marca FROM SAPROD WHERE Marca IS NOT NULL AND Marca <> '' ORDER BY Marca", CadenaConexSucursal)
            cmbMarca.DisplayMember = "Marca"
            cmbMarca.ValueMember = "Marca"
            cmbMarca.SelectedValue = 0
            ' Brand and stock are product-only filters: the service query does not read @Marca or
            ' @Existen, so these controls are disabled for services.
            cmbMarca.Enabled = (cmbTipo.SelectedValue = 1)
            chkExistencia.Enabled = (cmbTipo.SelectedValue = 1)
            btnConsultar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the grid in the column order btnProcesar_Click reads: 6 cost in $, 7 to 9 prices 1-3
    ''' in $, 15 to 17 unit prices in $.
    ''' </summary>
    Private Sub btnConsultar_Click(sender As Object, e As EventArgs) Handles btnConsultar.Click
        ' The grid is cleared and processing disabled before validation, so an incomplete
        ' selection exits with no message and leaves no rows to process.
        DataGridView1.Rows.Clear()
        lblTotalRegistros.Text = 0
        btnProcesar.Enabled = False
        If Not (cmbEmpresa.SelectedValue > 0 And cmbTipo.SelectedValue > 0) Then Exit Sub
        Dim orden As String = ""
        ' With no category, @Orden is "" and Len("") is 0, so SubString returns "" and every
        ' category passes; with "0102", "010205" passes and "0103" does not.
        If cmbInstancia.Text <> "" Then orden = BuscarOrderByField(cmbInstancia.SelectedValue)
        Dim sql As String
        If cmbTipo.SelectedValue = 1 Then
            sql = "SELECT P.CodProd AS Codigo,P.Descrip,P.CostAct,P.Precio1,P.Precio2,P.Precio3,D.Costodolar,D.Pvpdolar1,D.Pvpdolar2,D.Pvpdolar3,P.EsExento,IsNull(T.Monto,0) AS Iva,D.PvpdolarU1,D.PvpdolarU2,D.PvpdolarU3,D.PrecioOferta " &
                  "FROM SAPROD P INNER JOIN VW_ADM_INSTANCIAS V ON (V.CODINST=P.CodInst) AND (V.TipoIns=0) AND (SubString(V.OrderByField,1,Len(@Orden))=@Orden) " &
                  "INNER JOIN SAPROD_10 D ON (D.CodProd=P.CodProd) LEFT JOIN SATAXPRD T ON (T.CodProd=P.CodProd AND T.CodTaxs LIKE '%IVA%') " &
                  "WHERE P.Activo=1 AND (@Marca='' OR P.Marca=@Marca) AND (@Existen=0 OR P.Existen>0) ORDER BY P.CodProd"
        Else
            sql = "SELECT S.CodServ AS Codigo,S.Descrip,S.Costo AS CostAct,S.Precio1,S.Precio2,S.Precio3,D.Costodolar,D.Pvpdolar1,D.Pvpdolar2,D.Pvpdolar3,S.EsExento,IsNull(T.Monto,0) AS Iva,0 AS PvpdolarU1,0 AS PvpdolarU2,0 AS PvpdolarU3,D.PrecioOferta " &
                  "FROM SASERV S INNER JOIN VW_ADM_INSTANCIAS V ON (V.CODINST=S.CodInst) AND (V.TipoIns=1) AND (SubString(V.OrderByField,1,Len(@Orden))=@Orden) " &
                  "INNER JOIN SASERV_10 D ON (D.CodServ=S.CodServ) LEFT JOIN SATAXSRV T ON (T.CodServ=S.CodServ AND T.CodTaxs='IVA') " &
                  "WHERE S.Activo=1 ORDER BY S.CodServ"
        End If
        Cursor.Current = Cursors.WaitCursor
        ' An empty @Marca turns the brand test off, and a chosen brand needs an exact match rather
        ' than a partial one; @Existen 1 keeps only stock above 0.
        Dim dt As DataTable = HacerQueryParam(sql, CadenaConexSucursal, New SqlParameter("@Orden", orden), New SqlParameter("@Marca", cmbMarca.Text), New SqlParameter("@Existen", IIf(chkExistencia.Checked, 1, 0)))
        For Each r As DataRow In dt.Rows
            ' Cells are filled by position, so this order must match the grid's columns; 10 to 12
            ' start at 0, and the cells hold numbers from Num rather than formatted text, which
            ' PrecioAjustado reads as Double.
            DataGridView1.Rows.Add(r("Codigo"), r("Descrip"), Num(r("CostAct")), Num(r("Precio1")), Num(r("Precio2")), Num(r("Precio3")),
                                   Num(r("Costodolar")), Num(r("Pvpdolar1")), Num(r("Pvpdolar2")), Num(r("Pvpdolar3")), 0, 0, 0,
                                   r("EsExento"), Num(r("Iva")), Num(r("PvpdolarU1")), Num(r("PvpdolarU2")), Num(r("PvpdolarU3")), Num(r("PrecioOferta")))
        Next
        lblTotalRegistros.Text = dt.Rows.Count
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' DBNull becomes 0 and any other value is converted to Double on return, so 12.5 stays 12.5.
    ''' </summary>
    Private Shared Function Num(valor As Object) As Double
        Return IIf(IsDBNull(valor), 0, valor)
    End Function

    ''' <summary>
    ''' Shows frmAjusteDet with each item's prices 1 to 3 now and after the adjustment; accepting it
    ''' there runs the update.
    ''' </summary>
    Private Sub btnVistaPrevia_Click(sender As Object, e As EventArgs) Handles btnVistaPrevia.Click
        ' One preview row per grid row: code, description, cost in $, the three current prices in
        ' $, then the three adjusted ones. Nothing is written to the database in this loop.
        Dim frm As New frmAjusteDet
        For Each fila As DataGridViewRow In DataGridView1.Rows
            frm.dgvDetalle.Rows.Add(fila.Cells(0).Value, fila.Cells(1).Value, fila.Cells(6).Value, fila.Cells(7).Value, fila.Cells(8).Value, fila.Cells(9).Value,
                                    PrecioAjustado(fila, 1), PrecioAjustado(fila, 2), PrecioAjustado(fila, 3))
        Next
        ' Enabling comes first because PerformClick raises Click only when the button can be
        ' selected; a disabled button would ignore it.
        If frm.ShowDialog() = DialogResult.OK Then
            btnProcesar.Enabled = True
            btnProcesar.PerformClick()
        End If
    End Sub

    ' Price n (1 to 3) as btnProcesar_Click computes it; unchanged when it would not write it.
    Private Function PrecioAjustado(fila As DataGridViewRow, n As Integer) As Double
        ' Choose is 1-based, so n = 2 takes txtPrecio2. Val reads the leading number with a point
        ' as separator: "" gives 0 and "1.2.3" gives 1.2; zero or less leaves the price as is.
        Dim pct As Double = Val(Choose(n, txtPrecio1.Text, txtPrecio2.Text, txtPrecio3.Text))
        Dim costo As Double = fila.Cells(6).Value
        Dim actual As Double = fila.Cells(6 + n).Value
        ' Nothing in the base combo becomes 0, and an adjustment over a price then falls through
        ' to the unchanged price.
        Dim sobre As Integer = CInt(IIf(IsNothing(Choose(n, cmbPrecio1, cmbPrecio2, cmbPrecio3).SelectedValue), 0, Choose(n, cmbPrecio1, cmbPrecio2, cmbPrecio3).SelectedValue))
        If pct <= 0 Then Return actual
        ' Worked values: over a price, base 10 at 20 gives 12; margin over cost, cost 80 at 20
        ' gives 80 / 0.8 = 100, so the 20 is a share of the new price, and 100 or more leaves no
        ' positive divisor; factor, cost 80 with 1.5 gives 120, so the amount is a multiplier, not
        ' a percent. Any other type, including none chosen, takes the discount: 50 at 10 gives 45.
        ' A zero base, cost or price returns the price unchanged.
        Select Case cmbAjuste.SelectedValue
            Case 1
                If sobre > 0 AndAlso fila.Cells(6 + sobre).Value > 0 Then Return fila.Cells(6 + sobre).Value * (1 + pct / 100)
            Case 2
                If costo > 0 Then Return costo / ((100 - pct) / 100)
            Case 4
                If costo > 0 Then Return costo * pct
            Case Else
                If actual > 0 Then Return actual - (actual * pct / 100)
        End Select
        Return actual
    End Function

    Private Sub cmbAjuste_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbAjuste.SelectionChangeCommitted
        ' Only the adjustment over a price asks which price it starts from.
        For Each cmb As ComboBox In {cmbPrecio1, cmbPrecio2, cmbPrecio3, cmbPrecioU1, cmbPrecioU2, cmbPrecioU3}
            cmb.Enabled = (cmbAjuste.SelectedValue = 1)
        Next
    End Sub

    ' The chosen bases are kept for the branch (sucursales.p1 to pu3).
    Private Sub cmbPrecio_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbPrecio1.SelectionChangeCommitted, cmbPrecio2.SelectionChangeCommitted, cmbPrecio3.SelectionChangeCommitted, cmbPrecioU1.SelectionChangeCommitted, cmbPrecioU2.SelectionChangeCommitted, cmbPrecioU3.SelectionChangeCommitted
        Dim cmb As ComboBox = sender
        ' The column name comes from the control name, "cmbPrecio1" to "p1" and "cmbPrecioU2" to
        ' "pU2" to "pu2", so renaming a combo changes which column is written; only the value and
        ' branch go in as parameters.
        Dim campo As String = Replace(Replace(cmb.Name, "cmbPrecio", "p"), "pU", "pu")
        ' A base chosen before a branch stays on screen only. The update runs on its own
        ' connection with no transaction (Nothing).
        If cmbEmpresa.SelectedValue > 0 Then
            Using cn As New SqlConnection(CadenaConex)
                cn.Open()
                NonQueryParam("UPDATE sucursales SET " & campo & "=@Valor WHERE seq=@Seq", cn, Nothing, New SqlParameter("@Valor", cmb.SelectedValue), New SqlParameter("@Seq", cmbEmpresa.SelectedValue))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' var_chkIva mirrors the box on every change, including changes made in code.
    ''' </summary>
    Private Sub chkIva_CheckedChanged(sender As Object, e As EventArgs) Handles chkIva.CheckedChanged
        var_chkIva = chkIva.Checked
    End Sub

    ' Digits, point and backspace only.
    Private Sub txtPrecio_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPrecio1.KeyPress, txtPrecio2.KeyPress, txtPrecio3.KeyPress, txtPrecioU1.KeyPress, txtPrecioU2.KeyPress, txtPrecioU3.KeyPress
        ' InStr returns 0 for a key not in the list, and Handled then drops it; several points can
        ' still be typed, and Val stops reading at the second one.
        e.Handled = InStr("0123456789." & ChrW(Keys.Back), e.KeyChar) = 0
    End Sub

End Class
