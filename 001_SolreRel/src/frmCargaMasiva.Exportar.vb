' Part of a Windows form that resets its inputs, exports a list of instances with their product
' counts to an Excel workbook, closes itself and recolors buttons on hover. The export runs
' HacerQuery against CadenaConexSucursal and writes each returned row into a hidden Excel instance
' driven through COM automation. It then asks the user where to save the workbook. Resetting
' leaves only the company selection ready for input.
Imports System.Data.OleDb
Imports ClosedXML.Excel
Imports System.Data.SqlClient
Imports Microsoft
Partial Public Class frmCargaMasiva
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form back in its starting state by clearing the grid, zeroing the counters,
    ''' deselecting the combos, disabling the dependent controls and hiding the progress panel; the
    ''' Refresh calls repaint the labels immediately.
    ''' </summary>
    Private Sub limpiar()
        DataGridView1.Rows.Clear()
        ' The integer 0 is converted implicitly to the text "0".
        lblTotalRegistros.Text = 0
        btnBuscarArchivo.Enabled = False
        cmdExportar.Enabled = False
        cmbDeposito.SelectedValue = 0
        cmbDeposito.Enabled = False
        txtRutaArchivo.Text = ""
        cmbEmpresa.SelectedValue = 0
        cmbEmpresa.Focus()
        chkIva.Checked = False
        chkOpeI.Checked = False
        cmbTipo.SelectedValue = 0
        cmbTipo.Enabled = False
        chkOpeI.Checked = False
        chkOpeI.Enabled = False
        lblTipoBd.Text = ""
        panelActualizando.Visible = False
        ProgressBar1.Maximum = 0
        lblPanelDescrip.Text = ""
        lblPanelDescrip.Refresh()
        lblPanelPorcentaje.Text = "0%"
        lblPanelPorcentaje.Refresh()
    End Sub

    Private Sub cmdLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles cmdLimpiar.Click
        limpiar()
    End Sub

    Private Sub cmdLimpiar_MouseHover(sender As Object, e As EventArgs) Handles cmdLimpiar.MouseHover
        cmdLimpiar.BackColor = Color.Orange
    End Sub

    Private Sub cmdLimpiar_MouseLeave(sender As Object, e As EventArgs) Handles cmdLimpiar.MouseLeave
        ' Restores the standard blue that every hover handler here returns to on MouseLeave.
        cmdLimpiar.BackColor = Color.FromArgb(71, 122, 229)
    End Sub


    Private Sub cmdExportar_MouseHover(sender As Object, e As EventArgs) Handles cmdExportar.MouseHover
        cmdExportar.BackColor = Color.Orange
    End Sub

    Private Sub cmdExportar_MouseLeave(sender As Object, e As EventArgs) Handles cmdExportar.MouseLeave
        cmdExportar.BackColor = Color.FromArgb(71, 122, 229)
    End Sub


    Private Sub cmdExportar_Click(sender As Object, e As EventArgs) Handles cmdExportar.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Next sheet row to write; it starts at 2 because row 1 holds the headers. With three
            ' query rows, data lands in rows 2 to 4 and the counter ends at 5.
            Dim BUSCA_INSTX As Integer = 2
            ' Late-bound creation needs Excel installed; the instance stays invisible while it is
            ' filled.
            Dim APP_EXCEL As Microsoft.Office.Interop.Excel.Application = CreateObject("Excel.Application")
            APP_EXCEL.Visible = False
            Dim LIBRO_TRABAJO As Microsoft.Office.Interop.Excel.Workbook = APP_EXCEL.Workbooks.Add
            Dim hoja As Microsoft.Office.Interop.Excel.Worksheet = LIBRO_TRABAJO.ActiveSheet
            hoja.Cells(1, 1).Value = "CODIGO"
            hoja.Cells(1, 2).Value = "INSTANCIA"
            Dim tabla_porcentaje As New DataTable
            Dim strNivelinst As String = ""

            ' LEFT JOIN keeps instances that have no products, with a count of 0; Descripcion is
            ' indented three spaces per HLevel, so level 2 gets six leading spaces to show the
            ' hierarchy.
            tabla_porcentaje = HacerQuery("SELECT V.CodInst, V.HLevel, V.OrderByField, Replicate(' ',3*(V.HLevel))+ V.Descrip As Descripcion, Count(P.CodProd) As Cantidad From VW_ADM_INSTANCIAS V LEFT Join SAPROD P on V.CodInst = P.CodInst Where (V.TipoIns=0) And (SubString(V.OrderByField,1,Len(''+''))>=''+'') And (SubString(V.OrderByField,1,Len(''+''))<=''+'') Group By V.CodInst, V.HLevel, V.OrderByField, V.Descrip Order By OrderByField", CadenaConexSucursal)

            If tabla_porcentaje.Rows.Count > 0 Then
                For i As Integer = 0 To (tabla_porcentaje.Rows.Count - 1)
                    ' Text format "@" stops Excel from turning codes into numbers, which would
                    ' drop leading zeros.
                    hoja.Cells.Range("A" & BUSCA_INSTX & ":A" & BUSCA_INSTX).NumberFormat = "@"
                    hoja.Cells(BUSCA_INSTX, 1).Value = tabla_porcentaje.Rows(i).Item("CodInst")
                    hoja.Cells(BUSCA_INSTX, 2).Value = tabla_porcentaje.Rows(i).Item("Descripcion")
                    BUSCA_INSTX = BUSCA_INSTX + 1
                Next
            End If
            APP_EXCEL.Columns.AutoFit()
            APP_EXCEL.Rows.AutoFit()
            Dim open_Dialog As New SaveFileDialog
            open_Dialog.Title = "Guardar documento Excel"
            open_Dialog.Filter = "Excel File|*.xlsx"
            ' Default name gets a timestamp; H, m and s are unpadded, so 9:05:07 becomes "957".
            open_Dialog.FileName = "INSTANCIAS_" & DateTime.Now.ToString("ddMMyyyyHms")

            If open_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                LIBRO_TRABAJO.SaveAs(open_Dialog.FileName)
                APP_EXCEL.Workbooks.Close()
                APP_EXCEL.Quit()
                MessageBox.Show("El Archivo se Guardo Correctamente.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Cancelo la Operación.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            ' Any failure in the query, Excel automation or saving ends up here with a single
            ' generic message; the cursor is reset after the Try block in every case.
            MessageBox.Show("Error Exportar los datos a excel.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Setting DialogResult closes the form when it was shown modally.
        Me.DialogResult = DialogResult.Abort
    End Sub

    Private Sub btnProcesar_MouseHover(sender As Object, e As EventArgs) Handles btnProcesar.MouseHover
        btnProcesar.BackColor = Color.Orange
    End Sub

    Private Sub btnProcesar_MouseLeave(sender As Object, e As EventArgs) Handles btnProcesar.MouseLeave
        btnProcesar.BackColor = Color.FromArgb(71, 122, 229)
    End Sub


End Class
