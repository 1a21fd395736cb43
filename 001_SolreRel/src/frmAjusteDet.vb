''' <summary>
''' Dialog form that colours the detail grid's column headers when it loads, fixes the grid's row
''' order and column layout, and closes with a Cancel or OK result for the code that showed it.
''' </summary>
Public Class frmAjusteDet
    Private Sub frmAjusteDet_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Columns 3 to 5 get blue headers and columns 6 to 8 green, so the grid needs at least
        ' nine columns or loading throws an index error.
        dgvDetalle.Columns(3).HeaderCell.Style.BackColor = Color.Blue
        dgvDetalle.Columns(3).HeaderCell.Style.ForeColor = Color.White

        dgvDetalle.Columns(4).HeaderCell.Style.BackColor = Color.Blue
        dgvDetalle.Columns(4).HeaderCell.Style.ForeColor = Color.White

        dgvDetalle.Columns(5).HeaderCell.Style.BackColor = Color.Blue
        dgvDetalle.Columns(5).HeaderCell.Style.ForeColor = Color.White


        dgvDetalle.Columns(6).HeaderCell.Style.BackColor = Color.Green
        dgvDetalle.Columns(6).HeaderCell.Style.ForeColor = Color.White

        dgvDetalle.Columns(7).HeaderCell.Style.BackColor = Color.Green
        dgvDetalle.Columns(7).HeaderCell.Style.ForeColor = Color.White

        dgvDetalle.Columns(8).HeaderCell.Style.BackColor = Color.Green
        dgvDetalle.Columns(8).HeaderCell.Style.ForeColor = Color.White


        ' Every column is made unsortable, and user reordering is blocked below.
        For Each column As DataGridViewColumn In dgvDetalle.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        dgvDetalle.AllowUserToOrderColumns = False
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Setting DialogResult closes a modally shown form and hands Cancel back to the caller.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        ' Returns OK instead, telling the caller the user chose to process.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
