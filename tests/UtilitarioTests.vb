Imports System.Windows.Forms
Imports SolreRel

Public Class UtilitarioTests

    ''' <summary>Opens mdiUtilitario as the main window's PictureBox3 does and clicks each entry.</summary>
    <Fact>
    Public Sub MdiUtilitarioAbreElFormularioDeCadaEntrada()
        Entorno.Preparar()
        Dim abiertos As New List(Of String)
        ' Each handled form type is logged by name and closed at once, so no opened dialog stays
        ' open and blocks the test.
        Dim cerrar = Sub(f As Form)
                         abiertos.Add(f.GetType().Name)
                         f.Close()
                     End Sub
        Using v As New Ventanas()
            v.Al(Of frmEditSaacxp)(cerrar).Al(Of frmEditSaComp)(cerrar).Al(Of frmRolesUser)(cerrar)
            v.Al(Of frmEditCliente)(cerrar).Al(Of frmEditProveedor)(cerrar).Al(Of frmBuscarArticulos)(cerrar)
            v.Al(Of frmLoginPermiso)(Sub(f)
                                         abiertos.Add(f.GetType().Name)
                                         ' The login form is not closed but passed to
                                         ' Entorno.Entrar, so the guarded entry can go on to open
                                         ' its own form.
                                         Entorno.Entrar(f)
                                     End Sub)
            v.Al(Of mdiUtilitario)(Sub(u)
                                       Try
                                           ' Tools entries are clicked before Configurar entries;
                                           ' Cast throws if either menu holds a non-menu item such
                                           ' as a separator.
                                           For Each entrada As ToolStripMenuItem In u.ToolsMenu.DropDownItems.Cast(Of ToolStripMenuItem).Concat(u.ConfigurarMenu.DropDownItems.Cast(Of ToolStripMenuItem))
                                               entrada.PerformClick()
                                           Next
                                       Finally
                                           ' Closing in Finally ends the modal loop even when a
                                           ' click throws, so ShowDialog below returns.
                                           u.Close()
                                       End Try
                                   End Sub)
            Dim fr As New mdiUtilitario
            fr.ShowDialog()
        End Using
        ' Three of the opened forms are expected to come right after a login prompt.
        Assert.Equal({"frmLoginPermiso", "frmEditCliente", "frmLoginPermiso", "frmEditProveedor", "frmLoginPermiso", "frmBuscarArticulos",
                      "frmEditSaacxp", "frmEditSaComp", "frmRolesUser"}, abiertos)
    End Sub

End Class
