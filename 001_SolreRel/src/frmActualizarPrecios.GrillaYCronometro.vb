' Drives the price-update form's grid selection, its rounding setting, a stopwatch label and a
' full reset of the form. Column 19 of DataGridView1 holds each row's check state: a double-click
' toggles one row and CheckBox1 sets every row at once. A manual toggle clears CheckBox1 so it
' stops implying that all rows are checked. The timer advances the shared hora, minuto, segundo
' and milisegundo fields, mostrarTiempo renders them, and DesactivarCronometro stops and zeroes
' them.
Imports System.ServiceProcess
Imports System.Threading
Imports System.Data.SqlClient
Partial Public Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens frmProductosSinActualizar modally with the factor text as FactorD, the same steps as
    ''' btnDiferencia_Click.
    ''' </summary>
    Private Sub cmdDiferencia_Click(sender As Object, e As EventArgs)
        Dim frm As New frmProductosSinActualizar()
        frm.FactorD = txtFactor.Text
        frm.ShowDialog()
    End Sub

    Private Sub cmbRedondeo_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbRedondeo.SelectionChangeCommitted
        Cursor.Current = Cursors.WaitCursor
        Redondeo = CInt(cmbRedondeo.SelectedValue)
        ' Saves the chosen rounding on the sucursales row whose seq matches the selected company,
        ' so it applies to that company from now on.
        NonQuery("UPDATE sucursales SET redondeo='" & Redondeo & "' WHERE seq='" & cmbEmpresa.SelectedValue & "' ", CStr(CadenaConex))
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
        If DataGridView1.Rows.Count > 0 Then
            ' Toggles only when the first cell of the first selected row is selected, so
            ' double-clicks on other cells leave the check unchanged.
            If DataGridView1.SelectedRows(0).Cells(0).Selected = True Then
                If DataGridView1.SelectedRows(0).Cells(19).Value = Windows.Forms.CheckState.Checked Then
                    DataGridView1.SelectedRows(0).Cells(19).Value = Windows.Forms.CheckState.Unchecked
                Else
                    DataGridView1.SelectedRows(0).Cells(19).Value = Windows.Forms.CheckState.Checked
                End If
                CheckBox1.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Click runs after Checked has already changed, so Checked here is the new state.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            If DataGridView1.Rows.Count > 0 Then
                For i = 0 To DataGridView1.RowCount - 1
                    DataGridView1.Rows.Item(i).Cells(19).Value = Windows.Forms.CheckState.Checked
                Next
            End If
        Else
            If DataGridView1.Rows.Count > 0 Then
                For i = 0 To DataGridView1.RowCount - 1
                    DataGridView1.Rows.Item(i).Cells(19).Value = Windows.Forms.CheckState.Unchecked
                Next
            End If
        End If
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Close()
    End Sub

    Sub mostrarTiempo()
        ' For example, hora=1, minuto=5, segundo=7 and milisegundo=3 give "01:05:07:3". Refresh
        ' repaints the label immediately instead of waiting for the next paint.
        lblCronometro.Text = String.Format("{0:D2}:{1:D2}:{2:D2}:{3:D1}", hora, minuto, segundo, milisegundo)
        lblCronometro.Refresh()
    End Sub

    Private Sub tmrCronometro_Tick(sender As Object, e As EventArgs) Handles tmrCronometro.Tick
        milisegundo += 1
        ' milisegundo only counts 0 to 8, so nine ticks advance segundo by one.
        If milisegundo = 9 Then
            milisegundo = 0
            segundo += 1
            If segundo = 60 Then
                segundo = 0
                minuto += 1
                If minuto = 60 Then
                    minuto = 0
                    hora += 1
                End If
            End If
        End If
        mostrarTiempo()
    End Sub

    Private Sub DesactivarCronometro()
        tmrCronometro.Enabled = False
        hora = 0
        minuto = 0
        segundo = 0
        milisegundo = 0
        ' Repaints the label so it reads 00:00:00:0 right after stopping.
        mostrarTiempo()
    End Sub

    Private Sub btnDiferencia_Click(sender As Object, e As EventArgs) Handles btnDiferencia.Click
        Dim frm As New frmProductosSinActualizar()
        frm.FactorD = txtFactor.Text
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Clears every selection to 0 and disables the dependent filters and the update group. It also
    ''' empties the grid, zeroes the counters and resets the var_chk price-column flags.
    ''' </summary>
    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        cmbEmpresa.SelectedValue = 0
        cmbTipo.SelectedValue = 0
        cmbTipo.Enabled = False
        cmbInstancia.SelectedValue = 0
        cmbInstancia.Enabled = False
        cmbMarca.SelectedValue = 0
        cmbMarca.Enabled = False

        chkExistencia.Checked = False
        chkExistencia.Enabled = False

        chkBD.Checked = False

        cmbRedondeo.SelectedValue = 0
        btnConsultar.Enabled = False
        DataGridView1.Rows.Clear()
        grpActualizar.Enabled = False

        ' Integer 0 is converted to the text "0".
        txtFactor.Text = 0
        txtFactorSympli.Text = 0
        lblIva.Text = 0
        lblTotalRegistros.Text = 0
        ProgressBar1.Maximum = 0

        lblTipoBd.Visible = True
        btnDiferencia.Enabled = False

        var_chkCostos = False
        var_chkPrecio1 = False
        var_chkPrecio2 = False
        var_chkPrecio3 = False
        var_chkPrecioU1 = False
        var_chkPrecioU2 = False
        var_chkPrecioU3 = False

        CheckBox1.Checked = False
        lblPorProgress.Text = "0%"
    End Sub

End Class
