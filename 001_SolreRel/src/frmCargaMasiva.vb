' Loads the first worksheet of an Excel workbook into a DataGridView with ClosedXML, matching
' columns by position. The sheet is rejected if its first used row has fewer used cells than the
' grid has columns. Otherwise the grid is cleared and each used row after the header becomes one
' grid row of text values.
Imports System.IO
Imports ClosedXML.Excel
Imports System.Windows.Forms
Imports System.Linq

Partial Public Class frmCargaMasiva
    Inherits System.Windows.Forms.Form

#Region " LOGICA DE IMPORTACION "

    ''' <summary>
    ''' The grid's column count sets how many sheet columns are read, and existing rows are replaced
    ''' rather than appended to.
    ''' </summary>
    Private Sub ImportarExcelAGrid(rutaArchivo As String, dgv As DataGridView)
        ' 1. Validar Existencia
        If Not File.Exists(rutaArchivo) Then
            MessageBox.Show("El archivo no existe en la ruta especificada.", "Error de Ruta", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        Try
            Using wb As New XLWorkbook(rutaArchivo)
                Dim ws As IXLWorksheet = wb.Worksheet(1) ' Asumimos Hoja 1

                ' 2. Validar Estructura (Número de Columnas)
                Dim columnasExcel As Integer = ws.FirstRowUsed().CellsUsed().Count()
                Dim columnasGrid As Integer = dgv.ColumnCount

                ' Blank header cells are not counted, so 5 filled headers against 6 grid columns
                ' is rejected. A sheet with 8 filled headers passes, and its columns 7 and 8 are
                ' ignored.
                If columnasExcel < columnasGrid Then
                    Dim msg As String = $"El archivo no coincide con la estructura esperada.{Environment.NewLine}Columnas en Excel: {columnasExcel}{Environment.NewLine}Columnas requeridas: {columnasGrid}"
                    MessageBox.Show(msg, "Estructura Inválida", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If

                ' 3. Limpiar Grid y Comenzar Carga
                Cursor.Current = Cursors.WaitCursor
                dgv.Rows.Clear()

                ' Leemos desde la fila 2 (asumiendo fila 1 encabezados)
                Dim rows = ws.RowsUsed(XLCellsUsedOptions.AllContents).Skip(1)

                ' Blank rows are skipped, and Skip(1) drops the first used row as the header even
                ' when the sheet starts below row 1.
                For Each row In rows
                    Dim valores(dgv.ColumnCount - 1) As Object

                    ' Leemos columna por columna (asumiendo orden exacto de izq a derecha)
                    For i As Integer = 0 To dgv.ColumnCount - 1
                        ' Cell is 1-based, so grid column 0 reads sheet column A, and every value
                        ' is stored as its string form.
                        valores(i) = row.Cell(i + 1).Value.ToString()
                    Next

                    dgv.Rows.Add(valores)
                Next

                Cursor.Current = Cursors.Default
                MessageBox.Show("Se han importado " & dgv.Rows.Count & " registros.", "Carga Exitosa", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
            ' This runs after the workbook has been disposed.
            lblTotalRegistros.Text = dgv.Rows.Count

        Catch ex As Exception
            MessageBox.Show("Error al importar: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
