Imports System.Data.SqlClient
Imports ClosedXML.Excel

''' <summary>
''' Importar / Exportar: the dollar cost and prices 1 to 3 (SAPROD_10) of a branch's active products to an .xlsx
''' (CODIGO, DESCRIPCION, COSTO, PRECIO 1, PRECIO 2, PRECIO 3), and such a sheet back into a branch: each row
''' whose code the branch has updates its SAPROD_10 row.
''' </summary>
Public Class frmExportar

    ''' <summary>
    ''' The six headers follow the column order of the export SELECT, and the import reads cells by
    ''' the same positions (1 code, 3 cost, 4 to 6 prices), so reordering one means reordering the
    ''' other. Their count is also the least number of used cells the import accepts in the first
    ''' row.
    ''' </summary>
    Private ReadOnly Encabezados() As String = {"CODIGO", "DESCRIPCION", "COSTO", "PRECIO 1", "PRECIO 2", "PRECIO 3"}

    Private Sub frmExportar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Only branches with TipoConex '1' are listed. SelectedValue is then set to 0 so that,
        ' unless a branch has seq 0, none starts chosen and EmpresaElegida refuses until the user
        ' picks one.
        cmbEmpresa.DataSource = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)
        cmbEmpresa.DisplayMember = "sucursal"
        cmbEmpresa.ValueMember = "seq"
        cmbEmpresa.SelectedValue = 0
    End Sub

    Private Sub cmdCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    ''' <summary>
    ''' This must run before any query on CadenaConexSucursal. It calls ConfiguracionEmpresasBD with
    ''' the chosen seq, and both buttons read the branch database only after it returns True.
    ''' </summary>
    Private Function EmpresaElegida() As Boolean
        If cmbEmpresa.SelectedValue > 0 Then
            ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
            Return True
        End If
        MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return False
    End Function

    Private Sub cmdExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportar.Click
        If Not EmpresaElegida() Then Exit Sub
        ' The LEFT JOIN keeps an active product that has no SAPROD_10 row, exporting its cost and
        ' prices as 0. Such a product has no row for the import's UPDATE to change.
        Dim dt As DataTable = BaseDatos.HacerQuery("SELECT P.CodProd,IsNull(P.Descrip,'') AS Descrip,IsNull(D.Costodolar,0) AS Costo,IsNull(D.Pvpdolar1,0) AS P1,IsNull(D.Pvpdolar2,0) AS P2,IsNull(D.Pvpdolar3,0) AS P3 FROM SAPROD P LEFT JOIN SAPROD_10 D ON D.CodProd=P.CodProd WHERE P.Activo=1 ORDER BY P.CodProd", CadenaConexSucursal)

        Dim save_Dialog As New SaveFileDialog
        save_Dialog.Title = "Guardar documento Excel"
        save_Dialog.Filter = "Excel File|*.xlsx"
        ' H, m and s are not zero-padded, so a time of 9:07:03 puts "973" at the end of the name.
        save_Dialog.FileName = "PRECIOS_" & DateTime.Now.ToString("ddMMyyyyHms")
        If save_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                Using wb As New XLWorkbook
                    Dim ws As IXLWorksheet = wb.AddWorksheet("Precios")
                    For c As Integer = 0 To Encabezados.Length - 1
                        ws.Cell(1, c + 1).Value = Encabezados(c)
                    Next
                    ' Data starts at sheet row 2 under the header. Column c of the DataTable lands
                    ' under header c because the SELECT returns the six columns in header order,
                    ' and FromObject keeps numbers as numeric cells.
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
    End Sub

    ''' <summary>Rows from the second on; a code the branch does not have is counted as not processed.</summary>
    Private Sub cmdImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportar.Click
        If Not EmpresaElegida() Then Exit Sub
        Dim open_Dialog As New OpenFileDialog
        open_Dialog.Title = "Abrir documento Excel"
        open_Dialog.Filter = "Excel File|*.xlsx"
        If open_Dialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim Contador As Integer = 0
        Dim Total As Integer = 0
        Try
            ' Only the first worksheet is read. The check counts the used cells in the first used
            ' row but does not compare their text, so any six-cell header passes, while an empty
            ' sheet stops here.
            Using wb As New XLWorkbook(open_Dialog.FileName)
                Dim ws As IXLWorksheet = wb.Worksheet(1)
                If ws.FirstRowUsed() Is Nothing OrElse ws.FirstRowUsed().CellsUsed().Count() < Encabezados.Length Then
                    MessageBox.Show("El archivo no coincide con la estructura esperada." & Environment.NewLine & String.Join(", ", Encabezados), "Estructura Inválida", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                ' One connection serves every row, and each UPDATE runs as its row is reached.
                ' When a later row throws, the rows before it stay written and the summary message
                ' is skipped.
                Using cn As New SqlConnection(CadenaConexSucursal)
                    cn.Open()
                    ' Skip(1) drops the first used row, taken as the header. Blank rows are not in
                    ' RowsUsed, so they do not count toward Total.
                    For Each row In ws.RowsUsed().Skip(1)
                        Total += 1
                        ' Contador adds what NonQueryParam returns for each row, and the code is
                        ' trimmed before matching. A cost or price cell that cannot be read as
                        ' Double throws and ends the loop in the Catch.
                        Contador += NonQueryParam("UPDATE SAPROD_10 SET Costodolar=@Costo,Pvpdolar1=@P1,Pvpdolar2=@P2,Pvpdolar3=@P3,Fecha=GETDATE(),CodUsua=@CodUsua,FechaUpdate=GETDATE() WHERE CodProd=@CodProd", cn, Nothing,
                                                  New SqlParameter("@Costo", row.Cell(3).GetValue(Of Double)()), New SqlParameter("@P1", row.Cell(4).GetValue(Of Double)()),
                                                  New SqlParameter("@P2", row.Cell(5).GetValue(Of Double)()), New SqlParameter("@P3", row.Cell(6).GetValue(Of Double)()),
                                                  New SqlParameter("@CodUsua", CodUsua), New SqlParameter("@CodProd", row.Cell(1).Value.ToString().Trim()))
                    Next
                End Using
            End Using
            ' For example, 10 data rows of which 8 codes exist in SAPROD_10 show "8 de 10".
            MessageBox.Show("Total Procesados: " & Contador & " de " & Total, "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Error al importar: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
