' Loads active products or services of the chosen company into the price-update grid. It first
' checks that a company and a type are selected. It then builds a SQL query with optional brand,
' stock and instance filters and runs it on CadenaConexSucursal through BaseDatos.HacerQuery. Each
' result row goes into 22 grid cells, with database nulls turned into 0 and amounts formatted to
' ModulePrincipal.Redondeo decimals. Along the way it resets the form-level values SP_Marca,
' SP_Existen, SP_CodInst and querySP, and it enables grpActualizar only when at least one row
' comes back.
Imports System.Data.SqlClient
Imports ClosedXML.Excel
Imports Microsoft.Win32

Partial Public Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    Private Sub cmdConsultar_Click(sender As Object, e As EventArgs)
        Dim j As Integer
        ' The grid and the record count are cleared before validation, so a rejected click still
        ' leaves an empty grid showing 0 records.
        DataGridView1.Rows.Clear()
        Me.lblTotalRegistros.Text = 0
        ' A SelectedValue of 0 or less is treated as no company chosen; the type combo is checked
        ' the same way just below.
        If Me.cmbEmpresa.SelectedValue > 0 Then
            If Me.cmbTipo.SelectedValue > 0 Then
                Cursor.Current = Cursors.WaitCursor

                Dim TablaMostrar As New DataTable

                Dim FiltroEmpresa As String = ""
                Dim FiltroMarca As String = ""
                Dim FiltroExistencia As String = ""

                ' These values are reset on every query so nothing from an earlier search carries
                ' over; brand and stock are filled in only when their filters apply.
                SP_Marca = ""
                SP_Existen = ""
                SP_CodInst = ""
                If Me.cmbMarca.Text <> "" Then
                    ' The brand filter matches the text anywhere in SAPROD.Marca, and quotes are
                    ' doubled so an apostrophe stays inside the literal, e.g. AB'C becomes
                    ' 'AB''C'.
                    FiltroMarca = " And SAPROD.Marca LIKE '%" & Replace(Me.cmbMarca.Text, "'", "''") & "%' "
                    SP_Marca = Me.cmbMarca.Text
                End If
                If Me.chkExistencia.Checked = True Then
                    FiltroExistencia = " AND SAPROD.Existen > 0 "
                    ' Records the same zero threshold that the stock filter applies to
                    ' SAPROD.Existen.
                    SP_Existen = "0"
                End If

                ' When no instance is picked this stays empty, so Len(''+'') is 0 and
                ' SubString(OrderByField,1,0) gives ''. Both comparisons become '' >= '' and '' <=
                ' '', which lets every instance through.
                Dim OrderByInstancia As String = ""
                If Me.cmbTipo.SelectedValue = 1 Then
                    If Me.cmbInstancia.Text <> "" Then
                        FiltroEmpresa = " AND (SAPROD.CodInst='" & Me.cmbInstancia.SelectedValue & "' OR SAINSTA.InsPadre= '" & Me.cmbInstancia.SelectedValue & "') "
                        SP_CodInst = Me.cmbInstancia.SelectedValue
                        ' The order key of the chosen instance becomes a prefix: with a key of 01,
                        ' the first 2 characters of V.OrderByField must be both >= and <= 01, so
                        ' only instances whose key starts with 01 are kept. Quotes are doubled
                        ' because the key is embedded four times as a literal.
                        OrderByInstancia = Replace(BuscarOrderByField(Me.cmbInstancia.SelectedValue), "'", "''")
                    End If

                    ' Product query: SAPROD_10 supplies the dollar and offer prices. The LEFT JOIN
                    ' to SATAXPRD takes tax rows whose CodTaxs contains IVA, so a product without
                    ' a tax row still appears, with Iva 0. Brand and stock filters are appended to
                    ' the WHERE clause, and rows are sorted by product code.
                    TablaMostrar = BaseDatos.HacerQuery("SELECT SAPROD.CodProd,SAPROD.CodInst,SAPROD.Descrip,SAPROD.CostAct,SAPROD.Precio1,SAPROD.Precio2,SAPROD.Precio3,SAPROD_10.Costodolar,SAPROD_10.Pvpdolar1,SAPROD_10.Pvpdolar2,SAPROD_10.Pvpdolar3, IsNull(V.TipoIns,0) As TipoIns,SAPROD_10.PvpdolarU1 as PrecioU,SAPROD_10.PvpdolarU2 as PrecioU2,SAPROD_10.PvpdolarU3 as PrecioU3,SAPROD.EsExento,IsNull(SATAXPRD.Monto,0) as Iva,SAPROD_10.PrecioOferta,SAPROD_10.PrecioOferta2,SAPROD_10.PrecioOferta3 from SAPROD WITH (NOLOCK) INNER JOIN VW_ADM_INSTANCIAS V ON (V.CODINST=SAPROD.CodInst) AND (V.TipoIns=0) And (SubString(V.OrderByField,1,Len('" & OrderByInstancia & "'+''))>='" & OrderByInstancia & "'+'') And (SubString(V.OrderByField,1,Len('" & OrderByInstancia & "'+''))<='" & OrderByInstancia & "'+'') INNER JOIN SAPROD_10 ON (SAPROD_10.CodProd=SAPROD.CodProd) LEFT JOIN SATAXPRD ON (SATAXPRD.CodProd=SAPROD.CodProd AND SATAXPRD.CodTaxs LIKE '%IVA%') WHERE  SAPROD.Activo=1 AND SAPROD.CodProd IS NOT NULL " & FiltroMarca & FiltroExistencia & " ORDER BY SAPROD.CodProd ASC ", CadenaConexSucursal)

                    querySP = ""
                End If

                ' The two type blocks are separate checks; a type value other than 1 or 2 leaves
                ' TablaMostrar empty, which disables the update group below.
                If Me.cmbTipo.SelectedValue = 2 Then
                    If Me.cmbInstancia.Text <> "" Then
                        FiltroEmpresa = " AND (SASERV.CodInst='" & Me.cmbInstancia.SelectedValue & "' OR SAINSTA.InsPadre= '" & Me.cmbInstancia.SelectedValue & "') "
                        OrderByInstancia = Replace(BuscarOrderByField(Me.cmbInstancia.SelectedValue), "'", "''")
                    End If

                    ' Service query: CodServ and Costo are aliased to CodProd and CostAct, and the
                    ' unit prices are constant '0', so the same column names feed the fill loop
                    ' below. The tax row must be exactly IVA, the instance prefix is the only
                    ' narrowing applied here, and rows are sorted by description.
                    TablaMostrar = BaseDatos.HacerQuery("SELECT SASERV.CodServ AS CodProd,SASERV.CodInst,SASERV.Descrip,SASERV.Costo as CostAct,SASERV.Precio1,SASERV.Precio2,SASERV.Precio3,SASERV_10.Costodolar,SASERV_10.Pvpdolar1,SASERV_10.Pvpdolar2,SASERV_10.Pvpdolar3,IsNull(V.TipoIns,1) As TipoIns,'0' as PrecioU,'0' as PrecioU2,'0' as PrecioU3,SASERV.EsExento,IsNull(SATAXSRV.Monto,0) as Iva, SASERV_10.PrecioOferta,SASERV_10.PrecioOferta2,SASERV_10.PrecioOferta3 from SASERV WITH (NOLOCK) INNER JOIN VW_ADM_INSTANCIAS V ON (V.CODINST=SASERV.CodInst) AND (V.TipoIns=1) And (SubString(V.OrderByField,1,Len('" & OrderByInstancia & "'+''))>='" & OrderByInstancia & "'+'') And (SubString(V.OrderByField,1,Len('" & OrderByInstancia & "'+''))<='" & OrderByInstancia & "'+'') INNER JOIN SASERV_10 ON (SASERV_10.CodServ=SASERV.CodServ) LEFT JOIN SATAXSRV ON (SATAXSRV.CodServ=SASERV.CodServ AND SATAXSRV.CodTaxs='IVA') WHERE  SASERV.Activo=1 AND  SASERV.CodServ IS NOT NULL ORDER BY SASERV.Descrip ASC", CadenaConexSucursal)

                    querySP = ""
                End If

                DataGridView1.Rows.Clear()
                If TablaMostrar.Rows.Count > 0 Then
                    Me.CheckBox1.Checked = True
                    Me.grpActualizar.Enabled = True

                    Dim ContNumero As Integer = 0

                    ' The label shows the number of rows returned by the query, which equals the
                    ' number of grid rows added.
                    Me.lblTotalRegistros.Text = TablaMostrar.Rows.Count
                    For j = 0 To TablaMostrar.Rows.Count - 1
                        ContNumero += 1
                        ' The first row is written through CurrentRow after selecting one of its
                        ' cells; every later row is written by indexing the last row of the grid.
                        If DataGridView1.Rows.Count > 0 Then
                            DataGridView1.Rows.Add()
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Value = TablaMostrar.Rows(j)("CodProd")
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Value = TablaMostrar.Rows(j)("Descrip")
                            ' Each amount becomes 0 when the column is null and is then formatted
                            ' as text with Redondeo decimals; for example, 12.5 with Redondeo 2 is
                            ' stored as 12.50.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(2).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("CostAct")) = True, 0, TablaMostrar.Rows(j)("CostAct")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Precio1")) = True, 0, TablaMostrar.Rows(j)("Precio1")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(4).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Precio2")) = True, 0, TablaMostrar.Rows(j)("Precio2")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(5).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Precio3")) = True, 0, TablaMostrar.Rows(j)("Precio3")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(6).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Costodolar")) = True, 0, TablaMostrar.Rows(j)("Costodolar")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(7).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Pvpdolar1")) = True, 0, TablaMostrar.Rows(j)("Pvpdolar1")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(8).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Pvpdolar2")) = True, 0, TablaMostrar.Rows(j)("Pvpdolar2")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(9).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Pvpdolar3")) = True, 0, TablaMostrar.Rows(j)("Pvpdolar3")), ModulePrincipal.Redondeo)
                            ' Columns 10 to 12 have no source column in either query and start at
                            ' zero on every row.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(10).Value = 0
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(11).Value = 0
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(12).Value = 0

                            ' EsExento is copied as returned, without a null check or formatting.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(13).Value = TablaMostrar.Rows(j)("EsExento")

                            ' The IVA amount is only defaulted to 0 when null; it is not
                            ' formatted, unlike the price columns.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(14).Value = IIf(IsDBNull(TablaMostrar.Rows(j)("Iva")) = True, 0, TablaMostrar.Rows(j)("Iva"))

                            ' For services these three cells receive the query's constant '0',
                            ' formatted like any other amount.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(15).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioU")) = True, 0, TablaMostrar.Rows(j)("PrecioU")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(16).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioU2")) = True, 0, TablaMostrar.Rows(j)("PrecioU2")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(17).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioU3")) = True, 0, TablaMostrar.Rows(j)("PrecioU3")), ModulePrincipal.Redondeo)

                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(18).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioOferta")) = True, 0, TablaMostrar.Rows(j)("PrecioOferta")), ModulePrincipal.Redondeo)
                            ' Column 19 starts checked on every loaded row.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(19).Value = CheckState.Checked

                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(20).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioOferta2")) = True, 0, TablaMostrar.Rows(j)("PrecioOferta2")), ModulePrincipal.Redondeo)
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(21).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioOferta3")) = True, 0, TablaMostrar.Rows(j)("PrecioOferta3")), ModulePrincipal.Redondeo)
                        Else
                            DataGridView1.Rows.Add()
                            ' Selecting a cell of the newly added row makes it the CurrentRow that
                            ' the following assignments write to.
                            DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Selected = True
                            DataGridView1.CurrentRow.Cells(0).Value = TablaMostrar.Rows(j)("CodProd")
                            DataGridView1.CurrentRow.Cells(1).Value = TablaMostrar.Rows(j)("Descrip")
                            DataGridView1.CurrentRow.Cells(2).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("CostAct")) = True, 0, TablaMostrar.Rows(j)("CostAct")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(3).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Precio1")) = True, 0, TablaMostrar.Rows(j)("Precio1")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(4).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Precio2")) = True, 0, TablaMostrar.Rows(j)("Precio2")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(5).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Precio3")) = True, 0, TablaMostrar.Rows(j)("Precio3")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(6).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Costodolar")) = True, 0, TablaMostrar.Rows(j)("Costodolar")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(7).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Pvpdolar1")) = True, 0, TablaMostrar.Rows(j)("Pvpdolar1")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(8).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Pvpdolar2")) = True, 0, TablaMostrar.Rows(j)("Pvpdolar2")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(9).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("Pvpdolar3")) = True, 0, TablaMostrar.Rows(j)("Pvpdolar3")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(10).Value = 0
                            DataGridView1.CurrentRow.Cells(11).Value = 0
                            DataGridView1.CurrentRow.Cells(12).Value = 0
                            DataGridView1.CurrentRow.Cells(13).Value = TablaMostrar.Rows(j)("EsExento")
                            DataGridView1.CurrentRow.Cells(14).Value = IIf(IsDBNull(TablaMostrar.Rows(j)("Iva")) = True, 0, TablaMostrar.Rows(j)("Iva"))
                            DataGridView1.CurrentRow.Cells(15).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioU")) = True, 0, TablaMostrar.Rows(j)("PrecioU")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(16).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioU2")) = True, 0, TablaMostrar.Rows(j)("PrecioU2")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(17).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioU3")) = True, 0, TablaMostrar.Rows(j)("PrecioU3")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(18).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioOferta")) = True, 0, TablaMostrar.Rows(j)("PrecioOferta")), ModulePrincipal.Redondeo)
                            ' The first row gets the same cell layout as later rows, including the
                            ' checked column 19.
                            DataGridView1.CurrentRow.Cells(19).Value = CheckState.Checked
                            DataGridView1.CurrentRow.Cells(20).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioOferta2")) = True, 0, TablaMostrar.Rows(j)("PrecioOferta2")), ModulePrincipal.Redondeo)
                            DataGridView1.CurrentRow.Cells(21).Value = FormatNumber(IIf(IsDBNull(TablaMostrar.Rows(j)("PrecioOferta3")) = True, 0, TablaMostrar.Rows(j)("PrecioOferta3")), ModulePrincipal.Redondeo)
                        End If
                    Next
                Else
                    ' With no rows the update group is disabled, and CheckBox1 keeps whatever
                    ' state it had.
                    Me.grpActualizar.Enabled = False
                End If 'TablaMostrar.Rows.Count > 0
                ' The wait cursor is restored only on this validated path; the message branches
                ' below never set it.
                Cursor.Current = Cursors.Default
            Else
                ' A missing type leaves the grid empty and moves focus to the type combo so the
                ' user can correct it.
                MessageBox.Show("Debe seleccionar Producto o Servicio. Verifique.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                cmbTipo.Focus()
            End If 'Me.cmbTipo.SelectedValue > 0
        Else
            ' A missing company stops the search before the type is checked and moves focus to the
            ' company combo.
            MessageBox.Show("Debe seleccionar una Empresa. Verifique.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            cmbEmpresa.Focus()
        End If 'Me.cmbEmpresa.SelectedValue > 0
    End Sub

End Class
