' Checks six percentage text boxes as the user leaves each one, accepting only numbers from 0 to
' 99 written with "." as the decimal separator. Each Leave handler parses only its own box, with
' no shared state and no required order. On a bad value it shows a warning, puts focus back and
' selects the text for retyping. A separate function applies the same test to any string and
' returns the answer without a message.
Imports System.Globalization
Imports System.Data.SqlClient

Partial Public Class frmAjusteInventario
    Inherits System.Windows.Forms.Form

    ' ----------- NUEVO: Validar % ----------------
    Private Sub txtPrecio1_Leave(sender As Object, e As EventArgs) Handles txtPrecio1.Leave
        Dim tmp As Double
        ' Parsing uses the invariant culture, so only "." is a decimal point whatever the user's
        ' regional settings. A comma is not accepted, so "50,5" and "1,5" fail to parse and are
        ' rejected. Empty or blank text fails to parse and also shows the warning. Both ends are
        ' inclusive: 0 and 99 pass, 99.5 does not.
        If Not Double.TryParse(txtPrecio1.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tmp) OrElse tmp < 0 OrElse tmp > 99 Then
            MessageBox.Show("El porcentaje debe ser un valor entre 1 y 99.", "Valor inválido", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Focus and then SelectAll bring the user back to the rejected value so typing
            ' replaces it. The bad text stays in the box until the user changes it.
            txtPrecio1.Focus()
            txtPrecio1.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Same limits and parsing as the Leave handlers, but it only reports the result. Example:
    ''' "12.5" gives True, while "100" and "12,5" give False.
    ''' </summary>
    Private Function EsPorcentajeValido(txt As String) As Boolean
        Dim tmp As Double
        ' AndAlso short-circuits, so a failed parse returns False before the range checks. The
        ' zero left in tmp is never compared.
        Return Double.TryParse(txt, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tmp) AndAlso tmp >= 0 AndAlso tmp <= 99
    End Function
    Private Sub txtPrecio2_Leave(sender As Object, e As EventArgs) Handles txtPrecio2.Leave
        Dim tmp As Double
        ' Same test as txtPrecio1. OrElse goes straight to the warning on a failed parse, so the
        ' range checks run only on a parsed number.
        If Not Double.TryParse(txtPrecio2.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tmp) OrElse tmp < 0 OrElse tmp > 99 Then
            MessageBox.Show("El porcentaje debe ser un valor entre 1 y 99.", "Valor inválido", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPrecio2.Focus()
            txtPrecio2.SelectAll()
        End If
    End Sub
    Private Sub txtPrecio3_Leave(sender As Object, e As EventArgs) Handles txtPrecio3.Leave
        Dim tmp As Double
        If Not Double.TryParse(txtPrecio3.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tmp) OrElse tmp < 0 OrElse tmp > 99 Then
            MessageBox.Show("El porcentaje debe ser un valor entre 1 y 99.", "Valor inválido", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPrecio3.Focus()
            txtPrecio3.SelectAll()
        End If
    End Sub
    Private Sub txtPrecioU1_Leave(sender As Object, e As EventArgs) Handles txtPrecioU1.Leave
        Dim tmp As Double
        ' The txtPrecioU boxes use the same inclusive 0 to 99 range and warning as the three boxes
        ' above. Example: "99" passes and "99.01" is rejected.
        If Not Double.TryParse(txtPrecioU1.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tmp) OrElse tmp < 0 OrElse tmp > 99 Then
            MessageBox.Show("El porcentaje debe ser un valor entre 1 y 99.", "Valor inválido", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPrecioU1.Focus()
            txtPrecioU1.SelectAll()
        End If
    End Sub
    Private Sub txtPrecioU2_Leave(sender As Object, e As EventArgs) Handles txtPrecioU2.Leave
        Dim tmp As Double
        If Not Double.TryParse(txtPrecioU2.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tmp) OrElse tmp < 0 OrElse tmp > 99 Then
            MessageBox.Show("El porcentaje debe ser un valor entre 1 y 99.", "Valor inválido", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPrecioU2.Focus()
            txtPrecioU2.SelectAll()
        End If
    End Sub
    Private Sub txtPrecioU3_Leave(sender As Object, e As EventArgs) Handles txtPrecioU3.Leave
        Dim tmp As Double
        If Not Double.TryParse(txtPrecioU3.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tmp) OrElse tmp < 0 OrElse tmp > 99 Then
            MessageBox.Show("El porcentaje debe ser un valor entre 1 y 99.", "Valor inválido", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPrecioU3.Focus()
            txtPrecioU3.SelectAll()
        End If
    End Sub
End Class
