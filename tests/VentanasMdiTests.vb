Imports System.Windows.Forms
Imports SolreRel

Public Class VentanasMdiTests

    ''' <summary>The main window is not shown: its Load is the licence wall, which ends the program.</summary>
    <Fact>
    Public Sub ElMenuVentanasAbreYCierraLasVentanasHijasYSalirPregunta()
        Dim m As New mdiSolreRel
        Dim h = m.Handle
        m.NewWindowToolStripMenuItem.PerformClick()
        m.NewWindowToolStripMenuItem.PerformClick()
        Assert.Equal({"Ventana 1", "Ventana 2"}, m.MdiChildren.Select(Function(f) f.Text).OrderBy(Function(t) t))
        m.CloseAllToolStripMenuItem.PerformClick()
        Assert.Empty(m.MdiChildren)
        Using v As New Ventanas(DialogResult.No)
            m.ExitToolStripMenuItem.PerformClick()
            Assert.Equal({"Esta seguro cerrar la aplicación?"}, v.Mensajes)
        End Using
        Assert.False(m.IsDisposed)
    End Sub

End Class
