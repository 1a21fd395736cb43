''' <summary>
''' Utilities window (the main window's PictureBox3). Its entries are the "Tools" children and the
''' "Configurar" child "Menu de Sistema" that SplashPreciosDs.InsertarMenuItems registers, for the
''' forms the program holds; the code changes go through frmLoginPermiso as in mdiSolreRel.
''' </summary>
Public Class mdiUtilitario

    Private Sub ClientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientesToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Dim Frm As New frmEditCliente
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub ProveedoresToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProveedoresToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Dim Frm As New frmEditProveedor
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub ProductosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProductosToolStripMenuItem.Click
        Dim frmLogin As New frmLoginPermiso
        frmLogin.ShowDialog()

        If frmLogin.DialogResult = DialogResult.OK Then
            Dim Frm As New frmBuscarArticulos
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub ComprasCxpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComprasCxpToolStripMenuItem.Click
        Dim frm As New frmEditSaacxp
        frm.ShowDialog()
    End Sub

    Private Sub DocumentosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DocumentosToolStripMenuItem.Click
        Dim frm As New frmEditSaComp
        frm.ShowDialog()
    End Sub

    Private Sub MenuDeSistemaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuDeSistemaToolStripMenuItem.Click
        Dim frm As New frmRolesUser
        frm.ShowDialog()
    End Sub

End Class
