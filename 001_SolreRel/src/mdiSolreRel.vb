' Declares part of a Windows Forms form that is marked as designer-generated: menu entries,
' separators, a tool strip button and a picture box, plus three state fields. The controls are
' Friend WithEvents fields. Any method of this partial class with a Handles clause on one of them
' is hooked up whenever that field is assigned. Code anywhere in the same assembly can also reach
' them directly. Because the class is Partial, its other declarations merge with these into one
' type, so every part of the class shares these fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mdiSolreRel
    Inherits System.Windows.Forms.Form

    'Required by the MDI Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reassigning a WithEvents field moves its Handles-bound handlers: the old object loses them
    ''' and the new one gains them. Replacing an item in code therefore keeps its event handling.
    ''' While the field is Nothing, no handler runs for it.
    ''' </summary>
    Friend WithEvents TransaccionesPendientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventarioToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjusteAutomáticoDeInventarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TomaDeInventarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransaccionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuentasPorCobrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuentasPorPagarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReposiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FarmaciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReposiciónInventarioAnualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlDeUsuariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComprasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActualizarComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CXCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecalcularCxCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CXPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecalcularCXPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MesDeTrabajoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiarMesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostoDeExistenciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarActualizaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CierreDeCajaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResumenGerencialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransaccionesContadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransaccionesCreditoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportarFichaDeProductosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportarFichaDeProductosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is a ToolStripButton rather than a menu item, so it raises button events rather than
    ''' the menu item ones its neighbours raise.
    ''' </summary>
    Friend WithEvents ToolStripHistorialTasas As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductosSinMovimientosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FichasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiarCódigosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProveedoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AuditoriaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarFichasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like the menu fields, this picture box is Friend WithEvents, so its events can also be bound
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ProductosFacturadosToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Being Public, it can be read or changed by any code that holds a reference to the form. As a
    ''' Boolean field, it is False until something assigns it.
    ''' </summary>
    Public dfrm As Boolean

    ''' <summary>
    ''' An Integer field starts at zero when the form is created. Its value lasts for the form's
    ''' lifetime rather than for a single call.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' This field is Nothing until assigned, so any code that restores a cursor from it depends on
    ''' it having been set first.
    ''' </summary>
    Private savedCursor As System.Windows.Forms.Cursor

End Class
