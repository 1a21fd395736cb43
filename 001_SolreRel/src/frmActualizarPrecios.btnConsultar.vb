' Loads the active products or services of the branch database into the price-update grid. The
' handler first checks that a company and a type are chosen. It then builds optional SQL filter
' fragments from the brand combo and the stock checkbox, runs one query through HacerQuery on
' CadenaConexSucursal, and copies each returned row into DataGridView1 by fixed cell index. The
' form-level fields SP_Marca, SP_Existen, SP_CodInst and querySP are reset on every valid run and
' refilled only when their filter applies.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D

Partial Public Class frmActualizarPrecios
    Inherits Form

    ''' <summary>
    ''' Handles the consult button: validates the two combos, queries products (type 1) or services
    ''' (type 2), and fills the grid, the record count label and the enabled state of grpActualizar.
    ''' </summary>
    Private Sub btnConsultar_Click(sender As Object, e As EventArgs) Handles btnConsultar.Click
        ' The grid and the count are cleared before validation, so a run that stops at a
        ' validation message still leaves an empty grid showing a count of 0.
        DataGridView1.Rows.Clear()
        lblTotalRegistros.Text = 0
        Dim dtproductos As DataTable

        ' The company check wraps the type check. A missing company is reported first, and the
        ' type message only appears once a company is chosen.
        If cmbEmpresa.SelectedValue > 0 Then
            If cmbTipo.SelectedValue > 0 Then
                Cursor.Current = Cursors.WaitCursor
                Dim P_Instancia As String = ""
                Dim P_Marca As String = ""
                Dim P_Existencia As String = ""

                ' These shared filter values are blanked on every valid run, so a brand, stock or
                ' instance filter from an earlier query never carries over into this one.
                SP_Marca = ""
                SP_Existen = ""
                SP_CodInst = ""
                If cmbMarca.Text <> "" Then
                    ' The brand filter is a partial LIKE match. Single quotes are doubled so the
                    ' text stays inside the SQL literal: a brand typed as O'Neil becomes 'O''Neil'
                    ' in the query and matches any brand containing it.
                    P_Marca = " And SAPROD.Marca LIKE '%" & cmbMarca.Text.Replace("'", "''") & "%' "
                    SP_Marca = cmbMarca.Text
                End If

                If chkExistencia.Checked = True Then
                    ' When checked, only rows with stock above zero are returned. SP_Existen
                    ' records the threshold "0".
                    P_Existencia = " AND SAPROD.Existen > 0 "
                    SP_Existen = "0"
                End If

                Dim P_OrderBy As String = ""


                If cmbTipo.SelectedValue = 1 Then ' Producto
                    If cmbInstancia.Text <> "" Then
                        P_Instancia = " AND (SAPROD.CodInst='" & cmbInstancia.SelectedValue & "' OR SAINSTA.InsPadre= '" & cmbInstancia.SelectedValue & "') "
                        SP_CodInst = cmbInstancia.SelectedValue
                        ' P_OrderBy stays empty unless an instance is chosen. When set, it narrows
                        ' the instance join in the query below to one branch of the instance tree.
                        P_OrderBy = BuscarOrderByField(cmbInstancia.SelectedValue)
                    End If
                    Dim _version As Integer = BuscarVersionSaintSuc(CadenaConexSucursal)

                    ' The join on VW_ADM_INSTANCIAS keeps product instances (TipoIns=0) whose
                    ' OrderByField starts with P_OrderBy. Taking the first Len(P_OrderBy)
                    ' characters and requiring them to be both >= and <= the prefix means
                    ' equality. With P_OrderBy "0102", an OrderByField of "010205" passes. With an
                    ' empty prefix, both sides are empty and every instance passes. The LEFT JOIN
                    ' on taxes keeps products without an IVA row, and IsNull turns their Iva into
                    ' 0. A product with several tax rows matching '%IVA%' comes back once per such
                    ' row.
                    dtproductos = HacerQuery("SELECT SAPROD.CodProd,SAPROD.CodInst,SAPROD.Descrip,SAPROD.CostAct,SAPROD.Precio1,SAPROD.Precio2,SAPROD.Precio3,SAPROD_10.Costodolar,SAPROD_10.Pvpdolar1,SAPROD_10.Pvpdolar2,SAPROD_10.Pvpdolar3, IsNull(V.TipoIns,0) As TipoIns,SAPROD_10.PvpdolarU1 as PrecioU,SAPROD_10.PvpdolarU2 as PrecioU2,SAPROD_10.PvpdolarU3 as PrecioU3,SAPROD.EsExento,IsNull(SATAXPRD.Monto,0) as Iva,SAPROD_10.PrecioOferta,SAPROD_10.PrecioOferta2,SAPROD_10.PrecioOferta3 from SAPROD WITH (NOLOCK) INNER JOIN VW_ADM_INSTANCIAS V ON (V.CODINST=SAPROD.CodInst) AND (V.TipoIns=0) And (SubString(V.OrderByField,1,Len('" & P_OrderBy & "'+''))>='" & P_OrderBy & "'+'') And (SubString(V.OrderByField,1,Len('" & P_OrderBy & "'+''))<='" & P_OrderBy & "'+'') INNER JOIN SAPROD_10 ON (SAPROD_10.CodProd=SAPROD.CodProd) LEFT JOIN SATAXPRD ON (SATAXPRD.CodProd=SAPROD.CodProd AND SATAXPRD.CodTaxs LIKE '%IVA%') WHERE  SAPROD.Activo=1 AND SAPROD.CodProd IS NOT NULL " & P_Marca & P_Existencia & " ORDER BY SAPROD.CodProd ASC ", CadenaConexSucursal)

                    ' querySP is left empty after the product query.
                    querySP = ""
                End If
                If cmbTipo.SelectedValue = 2 Then ' Servicio
                    If cmbInstancia.Text <> "" Then
                        P_Instancia = " AND (SASERV.CodInst='" & cmbInstancia.SelectedValue & "' OR SAINSTA.InsPadre= '" & cmbInstancia.SelectedValue & "') "
                        P_OrderBy = BuscarOrderByField(cmbInstancia.SelectedValue)
                    End If
                    Dim _version As Integer = BuscarVersionSaintSuc(CadenaConexSucursal)

                    ' For services, CodServ and Costo are aliased to CodProd and CostAct, and the
                    ' three PrecioU columns are literal '0', so the grid fill below reads the same
                    ' column names for both types. Unlike products, P_Marca and P_Existencia are
                    ' not appended. The tax match is exact on 'IVA', and rows are sorted by
                    ' description rather than code.
                    dtproductos = HacerQuery("SELECT SASERV.CodServ AS CodProd,SASERV.CodInst,SASERV.Descrip,SASERV.Costo as CostAct,SASERV.Precio1,SASERV.Precio2,SASERV.Precio3,SASERV_10.Costodolar,SASERV_10.Pvpdolar1,SASERV_10.Pvpdolar2,SASERV_10.Pvpdolar3,IsNull(V.TipoIns,1) As TipoIns,'0' as PrecioU,'0' as PrecioU2,'0' as PrecioU3,SASERV.EsExento,IsNull(SATAXSRV.Monto,0) as Iva, SASERV_10.PrecioOferta,SASERV_10.PrecioOferta2,SASERV_10.PrecioOferta3 from SASERV WITH (NOLOCK) INNER JOIN VW_ADM_INSTANCIAS V ON (V.CODINST=SASERV.CodInst) AND (V.TipoIns=1) And (SubString(V.OrderByField,1,Len('" & P_OrderBy & "'+''))>='" & P_OrderBy & "'+'') And (SubString(V.OrderByField,1,Len('" & P_OrderBy & "'+''))<='" & P_OrderBy & "'+'') INNER JOIN SASERV_10 ON (SASERV_10.CodServ=SASERV.CodServ) LEFT JOIN SATAXSRV ON (SATAXSRV.CodServ=SASERV.CodServ AND SATAXSRV.CodTaxs='IVA') WHERE  SASERV.Activo=1 AND  SASERV.CodServ IS NOT NULL ORDER BY SASERV.Descrip ASC", CadenaConexSucursal)

                    ' querySP is likewise left empty after the service query.
                    querySP = ""
                End If
                ' The grid is cleared a second time right before filling.
                DataGridView1.Rows.Clear()

                ' An empty result disables grpActualizar, so no update controls are offered for an
                ' empty grid. Any result enables them and sets CheckBox1.
                If dtproductos.Rows.Count > 0 Then
                    CheckBox1.Checked = True
                    grpActualizar.Enabled = True
                    Dim P_Count As Integer = 0
                    ' The label receives the row count of the query result, not the grid's row
                    ' count.
                    lblTotalRegistros.Text = dtproductos.Rows.Count
                    For i As Integer = 0 To dtproductos.Rows.Count - 1
                        P_Count = P_Count + 1

                        ' Both branches write the same values into cells 0–21. The Else branch
                        ' runs when the grid has no rows: it selects cell 1 of the new row so
                        ' CurrentRow points at it before writing through CurrentRow. Later rows
                        ' are addressed by the last row index instead.
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.Rows.Add()

                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Value = dtproductos.Rows(i).Item("CodProd")
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Value = dtproductos.Rows(i).Item("Descrip")

                            ' DBNull becomes 0, and FormatNumber renders the value as text with
                            ' Redondeo decimals. With Redondeo 2, a cost of 1234.5 becomes
                            ' "1,234.50" under a culture that groups with commas. From here on,
                            ' these grid cells hold strings, not numbers.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(2).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("CostAct")), 0, dtproductos.Rows(i).Item("CostAct")), Redondeo)

                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Precio1")), 0, dtproductos.Rows(i).Item("Precio1")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(4).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Precio2")), 0, dtproductos.Rows(i).Item("Precio2")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(5).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Precio3")), 0, dtproductos.Rows(i).Item("Precio3")), Redondeo)

                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(6).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Costodolar")), 0, dtproductos.Rows(i).Item("Costodolar")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(7).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Pvpdolar1")), 0, dtproductos.Rows(i).Item("Pvpdolar1")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(8).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Pvpdolar2")), 0, dtproductos.Rows(i).Item("Pvpdolar2")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(9).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Pvpdolar3")), 0, dtproductos.Rows(i).Item("Pvpdolar3")), Redondeo)

                            ' Cells 10 to 12 are not taken from the query. Each row starts with 0
                            ' in them.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(10).Value = 0

                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(11).Value = 0
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(12).Value = 0

                            ' EsExento is copied without a DBNull check or formatting, unlike the
                            ' price cells.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(13).Value = dtproductos.Rows(i).Item("EsExento")
                            ' Iva is not passed through FormatNumber, so the cell keeps the raw
                            ' tax amount rather than a formatted string.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(14).Value = IIf(IsDBNull(dtproductos.Rows(i).Item("Iva")), 0, dtproductos.Rows(i).Item("Iva"))

                            ' For services these columns are the literal '0' from the query, which
                            ' FormatNumber turns into "0" with Redondeo decimals.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(15).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioU")), 0, dtproductos.Rows(i).Item("PrecioU")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(16).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioU2")), 0, dtproductos.Rows(i).Item("PrecioU2")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(17).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioU3")), 0, dtproductos.Rows(i).Item("PrecioU3")), Redondeo)

                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(18).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioOferta")), 0, dtproductos.Rows(i).Item("PrecioOferta")), Redondeo)
                            ' Cell 19 starts as CheckState.Checked for every loaded row, so each
                            ' row begins marked.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(19).Value = CheckState.Checked
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(20).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioOferta2")), 0, dtproductos.Rows(i).Item("PrecioOferta2")), Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(21).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioOferta3")), 0, dtproductos.Rows(i).Item("PrecioOferta3")), Redondeo)
                        Else
                            DataGridView1.Rows.Add()
                            ' Selecting a cell in the just-added row makes it the CurrentRow that
                            ' the following writes target.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Selected = True

                            DataGridView1.CurrentRow.Cells(0).Value = dtproductos.Rows(i).Item("CodProd")
                            DataGridView1.CurrentRow.Cells(1).Value = dtproductos.Rows(i).Item("Descrip")

                            DataGridView1.CurrentRow.Cells(2).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("CostAct")), 0, dtproductos.Rows(i).Item("CostAct")), Redondeo)

                            DataGridView1.CurrentRow.Cells(3).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Precio1")), 0, dtproductos.Rows(i).Item("Precio1")), Redondeo)
                            DataGridView1.CurrentRow.Cells(4).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Precio2")), 0, dtproductos.Rows(i).Item("Precio2")), Redondeo)
                            DataGridView1.CurrentRow.Cells(5).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Precio3")), 0, dtproductos.Rows(i).Item("Precio3")), Redondeo)

                            DataGridView1.CurrentRow.Cells(6).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Costodolar")), 0, dtproductos.Rows(i).Item("Costodolar")), Redondeo)
                            DataGridView1.CurrentRow.Cells(7).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Pvpdolar1")), 0, dtproductos.Rows(i).Item("Pvpdolar1")), Redondeo)
                            DataGridView1.CurrentRow.Cells(8).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Pvpdolar2")), 0, dtproductos.Rows(i).Item("Pvpdolar2")), Redondeo)
                            DataGridView1.CurrentRow.Cells(9).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("Pvpdolar3")), 0, dtproductos.Rows(i).Item("Pvpdolar3")), Redondeo)

                            DataGridView1.CurrentRow.Cells(10).Value = 0

                            DataGridView1.CurrentRow.Cells(11).Value = 0
                            DataGridView1.CurrentRow.Cells(12).Value = 0

                            DataGridView1.CurrentRow.Cells(13).Value = dtproductos.Rows(i).Item("EsExento")
                            DataGridView1.CurrentRow.Cells(14).Value = IIf(IsDBNull(dtproductos.Rows(i).Item("Iva")), 0, dtproductos.Rows(i).Item("Iva"))

                            DataGridView1.CurrentRow.Cells(15).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioU")), 0, dtproductos.Rows(i).Item("PrecioU")), Redondeo)
                            DataGridView1.CurrentRow.Cells(16).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioU2")), 0, dtproductos.Rows(i).Item("PrecioU2")), Redondeo)
                            DataGridView1.CurrentRow.Cells(17).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioU3")), 0, dtproductos.Rows(i).Item("PrecioU3")), Redondeo)

                            DataGridView1.CurrentRow.Cells(18).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioOferta")), 0, dtproductos.Rows(i).Item("PrecioOferta")), Redondeo)
                            DataGridView1.CurrentRow.Cells(19).Value = CheckState.Checked
                            DataGridView1.CurrentRow.Cells(20).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioOferta2")), 0, dtproductos.Rows(i).Item("PrecioOferta2")), Redondeo)
                            DataGridView1.CurrentRow.Cells(21).Value = FormatNumber(IIf(IsDBNull(dtproductos.Rows(i).Item("PrecioOferta3")), 0, dtproductos.Rows(i).Item("PrecioOferta3")), Redondeo)
                        End If
                    Next
                Else
                    grpActualizar.Enabled = False
                End If
                ' The wait cursor set before the query is restored once the grid has been filled
                ' or the update group disabled.
                Cursor.Current = Cursors.Default
            Else
                ' Reached when the type combo has no value above 0. Focus moves to that combo and
                ' the handler exits with the grid already cleared.
                MessageBox.Show("Debe seleccionar Producto o Servicio. Verifique.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                cmbTipo.Focus()
                Exit Sub
            End If
        Else
            ' Reached when no company is selected. Focus moves to the company combo and no query
            ' is run.
            MessageBox.Show("Debe seleccionar una Empresa. Verifique.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cmbEmpresa.Focus()
            Exit Sub
        End If
    End Sub


End Class
