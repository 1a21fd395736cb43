Imports System.Data.SqlClient

''' <summary>
''' Asks a user of SSUSRS for his password before a settings entry opens. The callers go on only on
''' DialogResult.OK; Cancelar gives Abort. A wrong user or password keeps the window open.
''' </summary>
Public Class frmLoginPermiso

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Dim dt As New DataTable
        Try
            Using cn As New SqlConnection(CadenaConex)
                Dim cm As New SqlCommand("SELECT CodUsua,Descrip FROM SSUSRS WHERE CodUsua=@CodUsua AND Password=@Clave", cn)
                cm.Parameters.AddWithValue("@CodUsua", txtUsuario.Text.Trim())
                cm.Parameters.AddWithValue("@Clave", txtClave.Text)
                Dim da As New SqlDataAdapter(cm)
                da.Fill(dt)
            End Using
        Catch ex As Exception
            RegistrarLog(ex.Message)
        End Try

        If dt.Rows.Count = 0 Then
            MessageBox.Show("Usuario o clave incorrectos.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtClave.Clear()
            txtClave.Focus()
            Exit Sub
        End If

        CodUsuaLogin = dt.Rows(0)("CodUsua").ToString()
        CodUsua = CodUsuaLogin
        DescripLogin = dt.Rows(0)("Descrip").ToString()
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.DialogResult = DialogResult.Abort
    End Sub

End Class
