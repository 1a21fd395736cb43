''' <summary>
''' Lists active products whose SAPROD_10 dollar value differs from FactorD, one grid row each with
''' a running number, code, description and that value to two decimals. FactorD must be set before
''' the form loads, because the Load handler builds the query from it.
''' </summary>
Public Class frmProductosSinActualizar
    Dim Cadena As String = ""
    Public FactorD As Double = 0
    Private Sub frmProductosSinActualizar_Load(sender As Object, e As EventArgs) Handles Me.Load
        DataGridView1.Rows.Clear()
        Dim Contador = 0
        ' The comma-to-dot replace makes a decimal comma such as 36,5 reach the query as 36.5.
        Dim dt = HacerQuery("SELECT SAPROD_10.CodProd,SAPROD.Descrip,SAPROD_10.Dolar FROM SAPROD_10 INNER JOIN SAPROD ON (SAPROD.CodProd=SAPROD_10.CodProd) WHERE SAPROD_10.Dolar <> '" & Replace(FactorD, ",", ".") & "' AND SAPROD.Activo=1 ", CadenaConexSucursal)

        ' With no matches, the grid stays empty and lblCantidad keeps its old text.
        If dt.Rows.Count > 0 Then
            lblCantidad.Text = dt.Rows.Count
            For i As Integer = 0 To dt.Rows.Count - 1
                Contador += 1
                ' Both branches append a row; only the first row is also selected, so CurrentRow
                ' points at it.
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows().Add()
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Value = Contador
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Value = dt.Rows(i).Item("CodProd")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(2).Value = dt.Rows(i).Item("Descrip")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = FormatNumber(dt.Rows(i).Item("Dolar"), 2)
                Else
                    DataGridView1.Rows().Add()
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Selected = True
                    DataGridView1.CurrentRow.Cells(0).Value = Contador
                    DataGridView1.CurrentRow.Cells(1).Value = dt.Rows(i).Item("CodProd")
                    DataGridView1.CurrentRow.Cells(2).Value = dt.Rows(i).Item("Descrip")
                    DataGridView1.CurrentRow.Cells(3).Value = FormatNumber(dt.Rows(i).Item("Dolar"), 2)
                End If
            Next
        End If
    End Sub

    Private Sub cmdCerrar_Click(sender As Object, e As EventArgs) Handles cmdCerrar.Click
        Me.Close()
    End Sub
End Class
