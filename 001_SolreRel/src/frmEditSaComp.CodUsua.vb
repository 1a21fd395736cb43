' Opens the user search dialog modally and, only when it closes with OK, copies the chosen user
' code and name into txtCodUsua and txtUsuario.
Partial Public Class frmEditSaComp
    Inherits System.Windows.Forms.Form

    Private Sub btnCodUsua_Click(sender As Object, e As EventArgs) Handles btnCodUsua.Click
        Dim ofrmBuscarUsuarios As New frmBuscarUsuarios
        ofrmBuscarUsuarios.ShowDialog()

        If ofrmBuscarUsuarios.DialogResult = Windows.Forms.DialogResult.OK Then
            txtCodUsua.Text = CStr(ofrmBuscarUsuarios.CodUsuaSearch)
            txtUsuario.Text = CStr(ofrmBuscarUsuarios.UsuarioSearch)
        End If
    End Sub
End Class
