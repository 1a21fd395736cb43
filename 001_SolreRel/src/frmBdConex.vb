''' <summary>
''' First run without configuracion.ini: asks for the main database connection, tests it and
''' writes the file that LeerArchivoConfiguracionBD reads on the next start.
''' </summary>
Public Class frmBdConex

    Private Function CadenaFormulario() As String
        Return "Data Source=" & txtServidor.Text & ";Initial Catalog=" & txtBaseDatos.Text & ";User ID =" & txtUsuario.Text & ";Password=" & txtClave.Text & ""
    End Function

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Not BaseDatos.ProbarConexion(CadenaFormulario()) Then
            MsgBox("No se pudo conectar con la base de datos", MsgBoxStyle.Critical)
            Exit Sub
        End If
        CrearArchivoConfiguracionBD(txtServidor.Text, txtBaseDatos.Text, txtUsuario.Text, txtClave.Text)
        DialogResult = DialogResult.OK
        Close()
    End Sub

End Class
