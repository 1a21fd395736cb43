Imports ClosedXML.Excel

''' <summary>
''' Exportar Ficha de Productos: the active products (or services) of a branch in an .xlsx laid out as
''' frmCargaMasiva reads it back (its twenty grid columns in order, with the dollar cost and prices), so the
''' sheet can be edited and loaded there.
''' </summary>
Public Class frmExportarFichaDeProductos

    ''' <summary>
    ''' These are twenty headers in the order of the twenty columns both queries return. The export
    ''' writes column c of the result under header c, so a column added to one query must also be
    ''' added to the other and here.
    ''' </summary>
    Private ReadOnly Encabezados() As String = {"Código", "Referencia", "Instancia", "Descripción", "Descripción 2", "Descripción 3", "Marca", "Unidad", "Impuesto", "Costo Act", "Precio 1", "Precio 2", "Precio 3", "Precio U1", "Precio U2", "Precio U3", "Existencia", "Precio Oferta 1", "Precio Oferta 2", "Precio Oferta 3"}

    Private Sub frmExportarFichaDeProductos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0

        ' The type list is built in code, with Id 1 for Productos and Id 2 for Servicios, and
        ' products are chosen at start.
        Dim dtTipo As New DataTable
        dtTipo.Columns.Add("Id", GetType(Integer))
        dtTipo.Columns.Add("Descrip", GetType(String))
        dtTipo.Rows.Add(1, "Productos")
        dtTipo.Rows.Add(2, "Servicios")
        cmbTipo.DataSource = dtTipo
        cmbTipo.DisplayMember = "Descrip"
        cmbTipo.ValueMember = "Id"
        cmbTipo.SelectedValue = 1
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub cmdProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProcesar.Click
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' This points CadenaConexSucursal at the chosen branch, and the query below runs against
        ' it.
        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)

        ' The tax column holds IVA for a taxed item; frmCargaMasiva takes any other value as exempt.
        Dim sql As String
        ' Only Id 2 picks services; any other value exports products.
        If cmbTipo.SelectedValue = 2 Then
            ' Services have no reference, brand, unit prices or stock, so fixed '' and 0 fill
            ' those places to keep twenty columns. The IVA filter sits in the LEFT JOIN's ON
            ' clause, so an item without an IVA row still appears with an empty tax, and two IVA
            ' rows for one code would list it twice.
            sql = "SELECT S.CodServ,'' AS Refere,S.CodInst,IsNull(S.Descrip,'') AS Descrip,IsNull(S.Descrip2,'') AS Descrip2,IsNull(S.Descrip3,'') AS Descrip3,'' AS Marca,IsNull(S.Unidad,'') AS Unidad,IsNull(T.CodTaxs,'') AS Impuesto," &
                  "IsNull(D.Costodolar,0) AS Costo,IsNull(D.Pvpdolar1,0) AS P1,IsNull(D.Pvpdolar2,0) AS P2,IsNull(D.Pvpdolar3,0) AS P3,0 AS PU1,0 AS PU2,0 AS PU3,0 AS Existen," &
                  "IsNull(D.PrecioOferta,0) AS O1,IsNull(D.PrecioOferta2,0) AS O2,IsNull(D.PrecioOferta3,0) AS O3 " &
                  "FROM SASERV S LEFT JOIN SASERV_10 D ON D.CodServ=S.CodServ LEFT JOIN SATAXSRV T ON T.CodServ=S.CodServ AND T.CodTaxs='IVA' WHERE S.Activo=1 ORDER BY S.CodServ"
        Else
            ' Products have the same shape, with Refere, Marca, the three unit prices and Existen
            ' read from the tables. A product without a SAPROD_10 row exports zeros.
            sql = "SELECT P.CodProd,IsNull(P.Refere,'') AS Refere,P.CodInst,IsNull(P.Descrip,'') AS Descrip,IsNull(P.Descrip2,'') AS Descrip2,IsNull(P.Descrip3,'') AS Descrip3,IsNull(P.Marca,'') AS Marca,IsNull(P.Unidad,'') AS Unidad,IsNull(T.CodTaxs,'') AS Impuesto," &
                  "IsNull(D.Costodolar,0) AS Costo,IsNull(D.Pvpdolar1,0) AS P1,IsNull(D.Pvpdolar2,0) AS P2,IsNull(D.Pvpdolar3,0) AS P3,IsNull(D.PvpdolarU1,0) AS PU1,IsNull(D.PvpdolarU2,0) AS PU2,IsNull(D.PvpdolarU3,0) AS PU3,P.Existen," &
                  "IsNull(D.PrecioOferta,0) AS O1,IsNull(D.PrecioOferta2,0) AS O2,IsNull(D.PrecioOferta3,0) AS O3 " &
                  "FROM SAPROD P LEFT JOIN SAPROD_10 D ON D.CodProd=P.CodProd LEFT JOIN SATAXPRD T ON T.CodProd=P.CodProd AND T.CodTaxs='IVA' WHERE P.Activo=1 ORDER BY P.CodProd"
        End If

        ' The wait cursor covers the query and the file writing, and it is put back at the end of
        ' the Sub whether the dialog was accepted or cancelled.
        Cursor.Current = Cursors.WaitCursor
        Dim dt As DataTable = BaseDatos.HacerQuery(sql, CadenaConexSucursal)

        Dim save_Dialog As New SaveFileDialog
        save_Dialog.Title = "Guardar documento Excel"
        save_Dialog.Filter = "Excel File|*.xlsx"
        ' The display text is upper-cased into the name, e.g. FICHA_SERVICIOS_ followed by the
        ' unpadded date and time.
        save_Dialog.FileName = "FICHA_" & UCase(cmbTipo.Text) & "_" & DateTime.Now.ToString("ddMMyyyyHms")
        If save_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Using wb As New XLWorkbook
                    ' The worksheet is named after the chosen type, Productos or Servicios.
                    Dim ws As IXLWorksheet = wb.AddWorksheet(cmbTipo.Text)
                    For c As Integer = 0 To Encabezados.Length - 1
                        ws.Cell(1, c + 1).Value = Encabezados(c)
                    Next
                    ' Rows start at sheet row 2 under the headers, and FromObject keeps the
                    ' numeric columns as numbers.
                    For f As Integer = 0 To dt.Rows.Count - 1
                        For c As Integer = 0 To Encabezados.Length - 1
                            ws.Cell(f + 2, c + 1).Value = XLCellValue.FromObject(dt.Rows(f)(c))
                        Next
                    Next
                    ws.Columns().AdjustToContents()
                    wb.SaveAs(save_Dialog.FileName)
                End Using
                MessageBox.Show("El Archivo se Guardo Correctamente. Registros: " & dt.Rows.Count, "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show("Error Exportar los datos a excel. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("Cancelo la Operación.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Cursor.Current = Cursors.Default
    End Sub

End Class
