Partial Class mdiSolreRel
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mdiSolreRel))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.mnuArchivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActualizarPreciosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.AjusteAutomáticoInventarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportarExportarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguraciónEstaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControlDeUsuariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcesosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecalcularNotaDeEntregaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventarioToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjusteAutomáticoDeInventarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TomaDeInventarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportarFichaDeProductosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportarFichaDeProductosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActualizarComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.CXCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecalcularCxCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CXPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecalcularCXPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.MesDeTrabajoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiarMesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarFichasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportes = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacturasYNotasDeEntregaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductosFacturadosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductosFacturadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CierreDeCajaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductosSinMovimientosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.FormasDePagoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ResumenGerencialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprasYOrdenDeComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductosCompradosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.TransaccionesPendientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReposiciónDeInventarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReposiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovimientosDeUnidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListadoDePreciosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostoDeExistenciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReporteDeProductosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.FarmaciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReposiciónInventarioAnualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransaccionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransaccionesContadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransaccionesCreditoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.CuentasPorCobrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuentasPorPagarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImpuestosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IVAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IVAComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.IGTFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReporteDeComisiónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComisionesDeVendedoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PorCobrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.HistorialTasaDeCambioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiarCódigosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProveedoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.AuditoriaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BuscarActualizaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripActualizarPrecios = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripExportar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripHistorialTasas = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripConexion = New System.Windows.Forms.ToolStripButton()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSalir = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripCanal = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripServerLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripServerName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripBdLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripBdName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripEmpresaLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripEmpresaName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSerialLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripSerialName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDiasLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripDiasName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblMensajeExpira = New System.Windows.Forms.Label()
        Me.lblMensajeVence = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArchivo, Me.ProcesosToolStripMenuItem, Me.mnuReportes, Me.ToolsMenu, Me.EditMenu, Me.HelpMenu, Me.ViewMenu, Me.WindowsMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(808, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuArchivo
        '
        Me.mnuArchivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActualizarPreciosToolStripMenuItem, Me.ToolStripSeparator9, Me.AjusteAutomáticoInventarioToolStripMenuItem, Me.ImportarExportarToolStripMenuItem, Me.ToolStripSeparator16, Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.ConfiguraciónEstaciónToolStripMenuItem, Me.ControlDeUsuariosToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.mnuArchivo.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.mnuArchivo.Name = "mnuArchivo"
        Me.mnuArchivo.Size = New System.Drawing.Size(60, 20)
        Me.mnuArchivo.Text = "&Archivo"
        '
        'ActualizarPreciosToolStripMenuItem
        '
        Me.ActualizarPreciosToolStripMenuItem.Image = CType(resources.GetObject("ActualizarPreciosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ActualizarPreciosToolStripMenuItem.Name = "ActualizarPreciosToolStripMenuItem"
        Me.ActualizarPreciosToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ActualizarPreciosToolStripMenuItem.Text = "Actualizar Precios"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(226, 6)
        '
        'AjusteAutomáticoInventarioToolStripMenuItem
        '
        Me.AjusteAutomáticoInventarioToolStripMenuItem.Image = CType(resources.GetObject("AjusteAutomáticoInventarioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AjusteAutomáticoInventarioToolStripMenuItem.Name = "AjusteAutomáticoInventarioToolStripMenuItem"
        Me.AjusteAutomáticoInventarioToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.AjusteAutomáticoInventarioToolStripMenuItem.Text = "Ajuste Automático Inventario"
        Me.AjusteAutomáticoInventarioToolStripMenuItem.Visible = False
        '
        'ImportarExportarToolStripMenuItem
        '
        Me.ImportarExportarToolStripMenuItem.Image = CType(resources.GetObject("ImportarExportarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImportarExportarToolStripMenuItem.Name = "ImportarExportarToolStripMenuItem"
        Me.ImportarExportarToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ImportarExportarToolStripMenuItem.Text = "Importar / Exportar "
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(226, 6)
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.NewToolStripMenuItem.Text = "&Nuevo"
        Me.NewToolStripMenuItem.Visible = False
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.OpenToolStripMenuItem.Text = "&Abrir"
        Me.OpenToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(226, 6)
        Me.ToolStripSeparator3.Visible = False
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.SaveToolStripMenuItem.Text = "&Guardar"
        Me.SaveToolStripMenuItem.Visible = False
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.SaveAsToolStripMenuItem.Text = "Guardar &como"
        Me.SaveAsToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(226, 6)
        Me.ToolStripSeparator4.Visible = False
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.PrintToolStripMenuItem.Text = "&Imprimir"
        Me.PrintToolStripMenuItem.Visible = False
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "&Vista previa de impresión"
        Me.PrintPreviewToolStripMenuItem.Visible = False
        '
        'ConfiguraciónEstaciónToolStripMenuItem
        '
        Me.ConfiguraciónEstaciónToolStripMenuItem.Image = CType(resources.GetObject("ConfiguraciónEstaciónToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ConfiguraciónEstaciónToolStripMenuItem.Name = "ConfiguraciónEstaciónToolStripMenuItem"
        Me.ConfiguraciónEstaciónToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ConfiguraciónEstaciónToolStripMenuItem.Text = "Conexiones"
        '
        'ControlDeUsuariosToolStripMenuItem
        '
        Me.ControlDeUsuariosToolStripMenuItem.Image = CType(resources.GetObject("ControlDeUsuariosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ControlDeUsuariosToolStripMenuItem.Name = "ControlDeUsuariosToolStripMenuItem"
        Me.ControlDeUsuariosToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ControlDeUsuariosToolStripMenuItem.Text = "Control de Usuarios"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(226, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(229, 22)
        Me.ExitToolStripMenuItem.Text = "&Salir"
        '
        'ProcesosToolStripMenuItem
        '
        Me.ProcesosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VentasToolStripMenuItem1, Me.InventarioToolStripMenuItem1, Me.ComprasToolStripMenuItem1, Me.ToolStripSeparator22, Me.CXCToolStripMenuItem, Me.CXPToolStripMenuItem, Me.ToolStripSeparator21, Me.MesDeTrabajoToolStripMenuItem, Me.BorrarFichasToolStripMenuItem})
        Me.ProcesosToolStripMenuItem.Name = "ProcesosToolStripMenuItem"
        Me.ProcesosToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ProcesosToolStripMenuItem.Text = "Procesos"
        '
        'VentasToolStripMenuItem1
        '
        Me.VentasToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecalcularNotaDeEntregaToolStripMenuItem})
        Me.VentasToolStripMenuItem1.Name = "VentasToolStripMenuItem1"
        Me.VentasToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.VentasToolStripMenuItem1.Text = "Ventas"
        '
        'RecalcularNotaDeEntregaToolStripMenuItem
        '
        Me.RecalcularNotaDeEntregaToolStripMenuItem.Name = "RecalcularNotaDeEntregaToolStripMenuItem"
        Me.RecalcularNotaDeEntregaToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.RecalcularNotaDeEntregaToolStripMenuItem.Text = "- Recalcular Nota de Entrega"
        '
        'InventarioToolStripMenuItem1
        '
        Me.InventarioToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjusteAutomáticoDeInventarioToolStripMenuItem, Me.TomaDeInventarioToolStripMenuItem, Me.ToolStripSeparator19, Me.ExportarFichaDeProductosToolStripMenuItem, Me.ImportarFichaDeProductosToolStripMenuItem})
        Me.InventarioToolStripMenuItem1.Name = "InventarioToolStripMenuItem1"
        Me.InventarioToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.InventarioToolStripMenuItem1.Text = "Inventario"
        '
        'AjusteAutomáticoDeInventarioToolStripMenuItem
        '
        Me.AjusteAutomáticoDeInventarioToolStripMenuItem.Name = "AjusteAutomáticoDeInventarioToolStripMenuItem"
        Me.AjusteAutomáticoDeInventarioToolStripMenuItem.Size = New System.Drawing.Size(342, 38)
        Me.AjusteAutomáticoDeInventarioToolStripMenuItem.Text = "- Ajuste Automático de Inventario"
        '
        'TomaDeInventarioToolStripMenuItem
        '
        Me.TomaDeInventarioToolStripMenuItem.Name = "TomaDeInventarioToolStripMenuItem"
        Me.TomaDeInventarioToolStripMenuItem.Size = New System.Drawing.Size(342, 38)
        Me.TomaDeInventarioToolStripMenuItem.Text = "- Toma de Inventario"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(339, 6)
        '
        'ExportarFichaDeProductosToolStripMenuItem
        '
        Me.ExportarFichaDeProductosToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ExportarFichaDeProductosToolStripMenuItem.Image = CType(resources.GetObject("ExportarFichaDeProductosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportarFichaDeProductosToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExportarFichaDeProductosToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportarFichaDeProductosToolStripMenuItem.Name = "ExportarFichaDeProductosToolStripMenuItem"
        Me.ExportarFichaDeProductosToolStripMenuItem.Size = New System.Drawing.Size(342, 38)
        Me.ExportarFichaDeProductosToolStripMenuItem.Text = "- Exportar Ficha de Productos (NUEVO)"
        '
        'ImportarFichaDeProductosToolStripMenuItem
        '
        Me.ImportarFichaDeProductosToolStripMenuItem.Name = "ImportarFichaDeProductosToolStripMenuItem"
        Me.ImportarFichaDeProductosToolStripMenuItem.Size = New System.Drawing.Size(342, 38)
        Me.ImportarFichaDeProductosToolStripMenuItem.Text = "- Carga Masiva de Productos ( Crea y Modifica )"
        '
        'ComprasToolStripMenuItem1
        '
        Me.ComprasToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActualizarComprasToolStripMenuItem})
        Me.ComprasToolStripMenuItem1.Name = "ComprasToolStripMenuItem1"
        Me.ComprasToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ComprasToolStripMenuItem1.Text = "Compras"
        '
        'ActualizarComprasToolStripMenuItem
        '
        Me.ActualizarComprasToolStripMenuItem.Name = "ActualizarComprasToolStripMenuItem"
        Me.ActualizarComprasToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ActualizarComprasToolStripMenuItem.Text = "- Actualizar Compras"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(177, 6)
        '
        'CXCToolStripMenuItem
        '
        Me.CXCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecalcularCxCToolStripMenuItem})
        Me.CXCToolStripMenuItem.Name = "CXCToolStripMenuItem"
        Me.CXCToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CXCToolStripMenuItem.Text = "CXC"
        '
        'RecalcularCxCToolStripMenuItem
        '
        Me.RecalcularCxCToolStripMenuItem.Name = "RecalcularCxCToolStripMenuItem"
        Me.RecalcularCxCToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RecalcularCxCToolStripMenuItem.Text = "- Recalcular CXC"
        '
        'CXPToolStripMenuItem
        '
        Me.CXPToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RecalcularCXPToolStripMenuItem})
        Me.CXPToolStripMenuItem.Name = "CXPToolStripMenuItem"
        Me.CXPToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CXPToolStripMenuItem.Text = "CXP"
        '
        'RecalcularCXPToolStripMenuItem
        '
        Me.RecalcularCXPToolStripMenuItem.Name = "RecalcularCXPToolStripMenuItem"
        Me.RecalcularCXPToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.RecalcularCXPToolStripMenuItem.Text = "- Recalcular CXP"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(177, 6)
        '
        'MesDeTrabajoToolStripMenuItem
        '
        Me.MesDeTrabajoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CambiarMesToolStripMenuItem})
        Me.MesDeTrabajoToolStripMenuItem.Name = "MesDeTrabajoToolStripMenuItem"
        Me.MesDeTrabajoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MesDeTrabajoToolStripMenuItem.Text = "Mes de Trabajo"
        '
        'CambiarMesToolStripMenuItem
        '
        Me.CambiarMesToolStripMenuItem.Name = "CambiarMesToolStripMenuItem"
        Me.CambiarMesToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.CambiarMesToolStripMenuItem.Text = "Cambiar Mes"
        '
        'BorrarFichasToolStripMenuItem
        '
        Me.BorrarFichasToolStripMenuItem.Name = "BorrarFichasToolStripMenuItem"
        Me.BorrarFichasToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BorrarFichasToolStripMenuItem.Text = "Borrar Fichas"
        '
        'mnuReportes
        '
        Me.mnuReportes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VentasToolStripMenuItem, Me.ComprasToolStripMenuItem, Me.InventarioToolStripMenuItem, Me.TransaccionesToolStripMenuItem, Me.ToolStripSeparator11, Me.ImpuestosToolStripMenuItem, Me.ReporteDeComisiónToolStripMenuItem, Me.ToolStripSeparator14, Me.HistorialTasaDeCambioToolStripMenuItem, Me.FichasToolStripMenuItem})
        Me.mnuReportes.Name = "mnuReportes"
        Me.mnuReportes.Size = New System.Drawing.Size(65, 20)
        Me.mnuReportes.Text = "Reportes"
        '
        'VentasToolStripMenuItem
        '
        Me.VentasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacturasYNotasDeEntregaToolStripMenuItem, Me.ToolStripSeparator24, Me.ProductosFacturadosToolStripMenuItem1, Me.ProductosFacturadosToolStripMenuItem, Me.CierreDeCajaToolStripMenuItem, Me.ProductosSinMovimientosToolStripMenuItem, Me.ToolStripSeparator12, Me.FormasDePagoToolStripMenuItem, Me.ToolStripSeparator23, Me.ResumenGerencialToolStripMenuItem})
        Me.VentasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VentasToolStripMenuItem.Name = "VentasToolStripMenuItem"
        Me.VentasToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.VentasToolStripMenuItem.Text = "Ventas"
        '
        'FacturasYNotasDeEntregaToolStripMenuItem
        '
        Me.FacturasYNotasDeEntregaToolStripMenuItem.Name = "FacturasYNotasDeEntregaToolStripMenuItem"
        Me.FacturasYNotasDeEntregaToolStripMenuItem.Size = New System.Drawing.Size(310, 38)
        Me.FacturasYNotasDeEntregaToolStripMenuItem.Text = "- Facturas y Nota de Entrega"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(307, 6)
        '
        'ProductosFacturadosToolStripMenuItem1
        '
        Me.ProductosFacturadosToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.ProductosFacturadosToolStripMenuItem1.Image = CType(resources.GetObject("ProductosFacturadosToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ProductosFacturadosToolStripMenuItem1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProductosFacturadosToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ProductosFacturadosToolStripMenuItem1.Name = "ProductosFacturadosToolStripMenuItem1"
        Me.ProductosFacturadosToolStripMenuItem1.Size = New System.Drawing.Size(310, 38)
        Me.ProductosFacturadosToolStripMenuItem1.Text = "- Productos Facturados (NUEVO)"
        '
        'ProductosFacturadosToolStripMenuItem
        '
        Me.ProductosFacturadosToolStripMenuItem.Name = "ProductosFacturadosToolStripMenuItem"
        Me.ProductosFacturadosToolStripMenuItem.Size = New System.Drawing.Size(310, 38)
        Me.ProductosFacturadosToolStripMenuItem.Text = "- Items Facturados"
        '
        'CierreDeCajaToolStripMenuItem
        '
        Me.CierreDeCajaToolStripMenuItem.Name = "CierreDeCajaToolStripMenuItem"
        Me.CierreDeCajaToolStripMenuItem.Size = New System.Drawing.Size(310, 38)
        Me.CierreDeCajaToolStripMenuItem.Text = "- Ventas Díarias de Productos con Utilidad"
        '
        'ProductosSinMovimientosToolStripMenuItem
        '
        Me.ProductosSinMovimientosToolStripMenuItem.Name = "ProductosSinMovimientosToolStripMenuItem"
        Me.ProductosSinMovimientosToolStripMenuItem.Size = New System.Drawing.Size(310, 38)
        Me.ProductosSinMovimientosToolStripMenuItem.Text = "- Productos sin Movimientos"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(307, 6)
        '
        'FormasDePagoToolStripMenuItem
        '
        Me.FormasDePagoToolStripMenuItem.Name = "FormasDePagoToolStripMenuItem"
        Me.FormasDePagoToolStripMenuItem.Size = New System.Drawing.Size(310, 38)
        Me.FormasDePagoToolStripMenuItem.Text = "- Formas de Pago"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(307, 6)
        '
        'ResumenGerencialToolStripMenuItem
        '
        Me.ResumenGerencialToolStripMenuItem.Enabled = False
        Me.ResumenGerencialToolStripMenuItem.Name = "ResumenGerencialToolStripMenuItem"
        Me.ResumenGerencialToolStripMenuItem.Size = New System.Drawing.Size(310, 38)
        Me.ResumenGerencialToolStripMenuItem.Text = "- Resumen Gerencial"
        '
        'ComprasToolStripMenuItem
        '
        Me.ComprasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComprasYOrdenDeComprasToolStripMenuItem, Me.ProductosCompradosToolStripMenuItem, Me.ToolStripSeparator18, Me.TransaccionesPendientesToolStripMenuItem})
        Me.ComprasToolStripMenuItem.Name = "ComprasToolStripMenuItem"
        Me.ComprasToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ComprasToolStripMenuItem.Text = "Compras"
        '
        'ComprasYOrdenDeComprasToolStripMenuItem
        '
        Me.ComprasYOrdenDeComprasToolStripMenuItem.Name = "ComprasYOrdenDeComprasToolStripMenuItem"
        Me.ComprasYOrdenDeComprasToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ComprasYOrdenDeComprasToolStripMenuItem.Text = "- Compras y Nota de Entrega"
        '
        'ProductosCompradosToolStripMenuItem
        '
        Me.ProductosCompradosToolStripMenuItem.Name = "ProductosCompradosToolStripMenuItem"
        Me.ProductosCompradosToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.ProductosCompradosToolStripMenuItem.Text = "- Productos Comprados"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(224, 6)
        '
        'TransaccionesPendientesToolStripMenuItem
        '
        Me.TransaccionesPendientesToolStripMenuItem.Name = "TransaccionesPendientesToolStripMenuItem"
        Me.TransaccionesPendientesToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.TransaccionesPendientesToolStripMenuItem.Text = "- Transacciones Pendientes"
        '
        'InventarioToolStripMenuItem
        '
        Me.InventarioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReposiciónDeInventarioToolStripMenuItem, Me.ReposiToolStripMenuItem, Me.MovimientosDeUnidadesToolStripMenuItem, Me.ToolStripSeparator13, Me.ListadoDePreciosToolStripMenuItem, Me.CostoDeExistenciasToolStripMenuItem, Me.ToolStripSeparator17, Me.ReporteDeProductosToolStripMenuItem, Me.ToolStripSeparator20, Me.FarmaciasToolStripMenuItem})
        Me.InventarioToolStripMenuItem.Name = "InventarioToolStripMenuItem"
        Me.InventarioToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.InventarioToolStripMenuItem.Text = "Inventario"
        '
        'ReposiciónDeInventarioToolStripMenuItem
        '
        Me.ReposiciónDeInventarioToolStripMenuItem.Name = "ReposiciónDeInventarioToolStripMenuItem"
        Me.ReposiciónDeInventarioToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.ReposiciónDeInventarioToolStripMenuItem.Text = "- Reposición de Inventario"
        '
        'ReposiToolStripMenuItem
        '
        Me.ReposiToolStripMenuItem.Name = "ReposiToolStripMenuItem"
        Me.ReposiToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.ReposiToolStripMenuItem.Text = "- Reposición de Inventario Quincenal"
        '
        'MovimientosDeUnidadesToolStripMenuItem
        '
        Me.MovimientosDeUnidadesToolStripMenuItem.Name = "MovimientosDeUnidadesToolStripMenuItem"
        Me.MovimientosDeUnidadesToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.MovimientosDeUnidadesToolStripMenuItem.Text = "- Movimientos de Unidades"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(266, 6)
        '
        'ListadoDePreciosToolStripMenuItem
        '
        Me.ListadoDePreciosToolStripMenuItem.Name = "ListadoDePreciosToolStripMenuItem"
        Me.ListadoDePreciosToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.ListadoDePreciosToolStripMenuItem.Text = "- Listado de Productos y Precios"
        '
        'CostoDeExistenciasToolStripMenuItem
        '
        Me.CostoDeExistenciasToolStripMenuItem.Name = "CostoDeExistenciasToolStripMenuItem"
        Me.CostoDeExistenciasToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.CostoDeExistenciasToolStripMenuItem.Text = "- Costo de Existencias"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(266, 6)
        '
        'ReporteDeProductosToolStripMenuItem
        '
        Me.ReporteDeProductosToolStripMenuItem.Name = "ReporteDeProductosToolStripMenuItem"
        Me.ReporteDeProductosToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.ReporteDeProductosToolStripMenuItem.Text = "- Reporte de Productos"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(266, 6)
        Me.ToolStripSeparator20.Visible = False
        '
        'FarmaciasToolStripMenuItem
        '
        Me.FarmaciasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LotesToolStripMenuItem, Me.ReposiciónInventarioAnualToolStripMenuItem})
        Me.FarmaciasToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarmaciasToolStripMenuItem.Name = "FarmaciasToolStripMenuItem"
        Me.FarmaciasToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.FarmaciasToolStripMenuItem.Text = "- Farmacias"
        '
        'LotesToolStripMenuItem
        '
        Me.LotesToolStripMenuItem.Name = "LotesToolStripMenuItem"
        Me.LotesToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.LotesToolStripMenuItem.Text = "- Productos - Lotes"
        '
        'ReposiciónInventarioAnualToolStripMenuItem
        '
        Me.ReposiciónInventarioAnualToolStripMenuItem.Name = "ReposiciónInventarioAnualToolStripMenuItem"
        Me.ReposiciónInventarioAnualToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.ReposiciónInventarioAnualToolStripMenuItem.Text = "- Reposición Inventario Anual"
        '
        'TransaccionesToolStripMenuItem
        '
        Me.TransaccionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransaccionesContadoToolStripMenuItem, Me.TransaccionesCreditoToolStripMenuItem, Me.ToolStripSeparator25, Me.CuentasPorCobrarToolStripMenuItem, Me.CuentasPorPagarToolStripMenuItem})
        Me.TransaccionesToolStripMenuItem.Name = "TransaccionesToolStripMenuItem"
        Me.TransaccionesToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.TransaccionesToolStripMenuItem.Text = "Transacciones"
        '
        'TransaccionesContadoToolStripMenuItem
        '
        Me.TransaccionesContadoToolStripMenuItem.Name = "TransaccionesContadoToolStripMenuItem"
        Me.TransaccionesContadoToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.TransaccionesContadoToolStripMenuItem.Text = "- Transacciones Contado"
        '
        'TransaccionesCreditoToolStripMenuItem
        '
        Me.TransaccionesCreditoToolStripMenuItem.Name = "TransaccionesCreditoToolStripMenuItem"
        Me.TransaccionesCreditoToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.TransaccionesCreditoToolStripMenuItem.Text = "- Transacciones Credito"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(201, 6)
        '
        'CuentasPorCobrarToolStripMenuItem
        '
        Me.CuentasPorCobrarToolStripMenuItem.Name = "CuentasPorCobrarToolStripMenuItem"
        Me.CuentasPorCobrarToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CuentasPorCobrarToolStripMenuItem.Text = "- Cuentas por Cobrar"
        '
        'CuentasPorPagarToolStripMenuItem
        '
        Me.CuentasPorPagarToolStripMenuItem.Name = "CuentasPorPagarToolStripMenuItem"
        Me.CuentasPorPagarToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CuentasPorPagarToolStripMenuItem.Text = "- Cuentas por Pagar"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(201, 6)
        '
        'ImpuestosToolStripMenuItem
        '
        Me.ImpuestosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IVAToolStripMenuItem, Me.IVAComprasToolStripMenuItem, Me.ToolStripSeparator15, Me.IGTFToolStripMenuItem})
        Me.ImpuestosToolStripMenuItem.Name = "ImpuestosToolStripMenuItem"
        Me.ImpuestosToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ImpuestosToolStripMenuItem.Text = "Impuestos"
        '
        'IVAToolStripMenuItem
        '
        Me.IVAToolStripMenuItem.Name = "IVAToolStripMenuItem"
        Me.IVAToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.IVAToolStripMenuItem.Text = "- Libro Ventas I.V.A"
        '
        'IVAComprasToolStripMenuItem
        '
        Me.IVAComprasToolStripMenuItem.Enabled = False
        Me.IVAComprasToolStripMenuItem.Name = "IVAComprasToolStripMenuItem"
        Me.IVAComprasToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.IVAComprasToolStripMenuItem.Text = "- Libro Compras I.V.A"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(184, 6)
        '
        'IGTFToolStripMenuItem
        '
        Me.IGTFToolStripMenuItem.Name = "IGTFToolStripMenuItem"
        Me.IGTFToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.IGTFToolStripMenuItem.Text = "- IGTF"
        '
        'ReporteDeComisiónToolStripMenuItem
        '
        Me.ReporteDeComisiónToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComisionesDeVendedoresToolStripMenuItem, Me.PorCobrosToolStripMenuItem})
        Me.ReporteDeComisiónToolStripMenuItem.Name = "ReporteDeComisiónToolStripMenuItem"
        Me.ReporteDeComisiónToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ReporteDeComisiónToolStripMenuItem.Text = "Comisiones"
        '
        'ComisionesDeVendedoresToolStripMenuItem
        '
        Me.ComisionesDeVendedoresToolStripMenuItem.Name = "ComisionesDeVendedoresToolStripMenuItem"
        Me.ComisionesDeVendedoresToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ComisionesDeVendedoresToolStripMenuItem.Text = "- Vendedores"
        '
        'PorCobrosToolStripMenuItem
        '
        Me.PorCobrosToolStripMenuItem.Name = "PorCobrosToolStripMenuItem"
        Me.PorCobrosToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PorCobrosToolStripMenuItem.Text = "- Servidores"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(201, 6)
        '
        'HistorialTasaDeCambioToolStripMenuItem
        '
        Me.HistorialTasaDeCambioToolStripMenuItem.Name = "HistorialTasaDeCambioToolStripMenuItem"
        Me.HistorialTasaDeCambioToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.HistorialTasaDeCambioToolStripMenuItem.Text = "Historial Tasa de Cambio"
        '
        'FichasToolStripMenuItem
        '
        Me.FichasToolStripMenuItem.Name = "FichasToolStripMenuItem"
        Me.FichasToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.FichasToolStripMenuItem.Text = "Fichas"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CambiarCódigosToolStripMenuItem, Me.ToolStripSeparator27, Me.AuditoriaToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(46, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'CambiarCódigosToolStripMenuItem
        '
        Me.CambiarCódigosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientesToolStripMenuItem, Me.ProveedoresToolStripMenuItem, Me.ToolStripSeparator29, Me.ProductosToolStripMenuItem})
        Me.CambiarCódigosToolStripMenuItem.Name = "CambiarCódigosToolStripMenuItem"
        Me.CambiarCódigosToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CambiarCódigosToolStripMenuItem.Text = "Cambiar Códigos"
        '
        'ClientesToolStripMenuItem
        '
        Me.ClientesToolStripMenuItem.Name = "ClientesToolStripMenuItem"
        Me.ClientesToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ClientesToolStripMenuItem.Text = "Clientes"
        '
        'ProveedoresToolStripMenuItem
        '
        Me.ProveedoresToolStripMenuItem.Name = "ProveedoresToolStripMenuItem"
        Me.ProveedoresToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ProveedoresToolStripMenuItem.Text = "Proveedores"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(136, 6)
        '
        'ProductosToolStripMenuItem
        '
        Me.ProductosToolStripMenuItem.Name = "ProductosToolStripMenuItem"
        Me.ProductosToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ProductosToolStripMenuItem.Text = "Productos"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(177, 6)
        '
        'AuditoriaToolStripMenuItem
        '
        Me.AuditoriaToolStripMenuItem.Name = "AuditoriaToolStripMenuItem"
        Me.AuditoriaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AuditoriaToolStripMenuItem.Text = "Auditoria"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator7, Me.SelectAllToolStripMenuItem})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(49, 20)
        Me.EditMenu.Text = "&Editar"
        Me.EditMenu.Visible = False
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.UndoToolStripMenuItem.Text = "&Deshacer"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.RedoToolStripMenuItem.Text = "&Rehacer"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(201, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CutToolStripMenuItem.Text = "Cor&tar"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CopyToolStripMenuItem.Text = "&Copiar"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PasteToolStripMenuItem.Text = "&Pegar"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(201, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SelectAllToolStripMenuItem.Text = "Seleccionar &todo"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.BuscarActualizaciónToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(53, 20)
        Me.HelpMenu.Text = "Ay&uda"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contenido"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.IndexToolStripMenuItem.Text = "&Índice"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SearchToolStripMenuItem.Text = "&Buscar"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(180, 6)
        '
        'BuscarActualizaciónToolStripMenuItem
        '
        Me.BuscarActualizaciónToolStripMenuItem.Name = "BuscarActualizaciónToolStripMenuItem"
        Me.BuscarActualizaciónToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BuscarActualizaciónToolStripMenuItem.Text = "Buscar Actualización"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AboutToolStripMenuItem.Text = "&Acerca de..."
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(35, 20)
        Me.ViewMenu.Text = "&Ver"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Barra de herramientas"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Barra de estado"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(66, 20)
        Me.WindowsMenu.Text = "&Ventanas"
        Me.WindowsMenu.Visible = False
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.NewWindowToolStripMenuItem.Text = "&Nueva ventana"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascada"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Mosaico &vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Mosaico &horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&errar todo"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "&Organizar iconos"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripActualizarPrecios, Me.ToolStripSeparator10, Me.ToolStripExportar, Me.ToolStripSeparator1, Me.ToolStripHistorialTasas, Me.ToolStripSeparator26, Me.ToolStripConexion, Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton, Me.ToolStripSalir})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(808, 55)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripActualizarPrecios
        '
        Me.ToolStripActualizarPrecios.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripActualizarPrecios.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripActualizarPrecios.Image = CType(resources.GetObject("ToolStripActualizarPrecios.Image"), System.Drawing.Image)
        Me.ToolStripActualizarPrecios.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripActualizarPrecios.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripActualizarPrecios.Name = "ToolStripActualizarPrecios"
        Me.ToolStripActualizarPrecios.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripActualizarPrecios.Text = "ToolStripButton1"
        Me.ToolStripActualizarPrecios.ToolTipText = "Actualizar Precios"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripExportar
        '
        Me.ToolStripExportar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripExportar.Image = CType(resources.GetObject("ToolStripExportar.Image"), System.Drawing.Image)
        Me.ToolStripExportar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripExportar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripExportar.Name = "ToolStripExportar"
        Me.ToolStripExportar.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripExportar.Text = "ToolStripButton4"
        Me.ToolStripExportar.ToolTipText = "Importar / Exportar"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripHistorialTasas
        '
        Me.ToolStripHistorialTasas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripHistorialTasas.Image = CType(resources.GetObject("ToolStripHistorialTasas.Image"), System.Drawing.Image)
        Me.ToolStripHistorialTasas.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripHistorialTasas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripHistorialTasas.Name = "ToolStripHistorialTasas"
        Me.ToolStripHistorialTasas.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripHistorialTasas.Text = "Historial Tasas"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 55)
        '
        'ToolStripConexion
        '
        Me.ToolStripConexion.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripConexion.Image = CType(resources.GetObject("ToolStripConexion.Image"), System.Drawing.Image)
        Me.ToolStripConexion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripConexion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripConexion.Name = "ToolStripConexion"
        Me.ToolStripConexion.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripConexion.Text = "Conexiones"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 52)
        Me.NewToolStripButton.Text = "Nuevo"
        Me.NewToolStripButton.Visible = False
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 52)
        Me.OpenToolStripButton.Text = "Abrir"
        Me.OpenToolStripButton.Visible = False
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 52)
        Me.SaveToolStripButton.Text = "Guardar"
        Me.SaveToolStripButton.Visible = False
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 52)
        Me.PrintToolStripButton.Text = "Imprimir"
        Me.PrintToolStripButton.Visible = False
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 52)
        Me.PrintPreviewToolStripButton.Text = "Vista previa de impresión"
        Me.PrintPreviewToolStripButton.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 55)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 52)
        Me.HelpToolStripButton.Text = "Ayuda"
        Me.HelpToolStripButton.Visible = False
        '
        'ToolStripSalir
        '
        Me.ToolStripSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSalir.Image = CType(resources.GetObject("ToolStripSalir.Image"), System.Drawing.Image)
        Me.ToolStripSalir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSalir.Name = "ToolStripSalir"
        Me.ToolStripSalir.Size = New System.Drawing.Size(52, 52)
        Me.ToolStripSalir.Text = "Salir del Sistema"
        '
        'StatusStrip
        '
        Me.StatusStrip.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripCanal, Me.ToolStripServerLabel, Me.ToolStripServerName, Me.ToolStripBdLabel, Me.ToolStripBdName, Me.ToolStripEmpresaLabel, Me.ToolStripEmpresaName, Me.ToolStripSerialLabel, Me.ToolStripSerialName, Me.ToolStripDiasLabel, Me.ToolStripDiasName, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 460)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(808, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel1.Text = "Canal:"
        '
        'ToolStripCanal
        '
        Me.ToolStripCanal.Name = "ToolStripCanal"
        Me.ToolStripCanal.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripServerLabel
        '
        Me.ToolStripServerLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripServerLabel.Image = CType(resources.GetObject("ToolStripServerLabel.Image"), System.Drawing.Image)
        Me.ToolStripServerLabel.Name = "ToolStripServerLabel"
        Me.ToolStripServerLabel.Size = New System.Drawing.Size(64, 17)
        Me.ToolStripServerLabel.Text = "Server:"
        '
        'ToolStripServerName
        '
        Me.ToolStripServerName.Name = "ToolStripServerName"
        Me.ToolStripServerName.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripBdLabel
        '
        Me.ToolStripBdLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripBdLabel.Image = CType(resources.GetObject("ToolStripBdLabel.Image"), System.Drawing.Image)
        Me.ToolStripBdLabel.Name = "ToolStripBdLabel"
        Me.ToolStripBdLabel.Size = New System.Drawing.Size(104, 17)
        Me.ToolStripBdLabel.Text = "Base de Datos:"
        '
        'ToolStripBdName
        '
        Me.ToolStripBdName.Name = "ToolStripBdName"
        Me.ToolStripBdName.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripEmpresaLabel
        '
        Me.ToolStripEmpresaLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripEmpresaLabel.Image = CType(resources.GetObject("ToolStripEmpresaLabel.Image"), System.Drawing.Image)
        Me.ToolStripEmpresaLabel.Name = "ToolStripEmpresaLabel"
        Me.ToolStripEmpresaLabel.Size = New System.Drawing.Size(73, 17)
        Me.ToolStripEmpresaLabel.Text = "Empresa:"
        '
        'ToolStripEmpresaName
        '
        Me.ToolStripEmpresaName.Name = "ToolStripEmpresaName"
        Me.ToolStripEmpresaName.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripSerialLabel
        '
        Me.ToolStripSerialLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripSerialLabel.Image = CType(resources.GetObject("ToolStripSerialLabel.Image"), System.Drawing.Image)
        Me.ToolStripSerialLabel.Name = "ToolStripSerialLabel"
        Me.ToolStripSerialLabel.Size = New System.Drawing.Size(57, 17)
        Me.ToolStripSerialLabel.Text = "Serial:"
        '
        'ToolStripSerialName
        '
        Me.ToolStripSerialName.Name = "ToolStripSerialName"
        Me.ToolStripSerialName.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripDiasLabel
        '
        Me.ToolStripDiasLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDiasLabel.Image = CType(resources.GetObject("ToolStripDiasLabel.Image"), System.Drawing.Image)
        Me.ToolStripDiasLabel.Name = "ToolStripDiasLabel"
        Me.ToolStripDiasLabel.Size = New System.Drawing.Size(49, 17)
        Me.ToolStripDiasLabel.Text = "Días:"
        '
        'ToolStripDiasName
        '
        Me.ToolStripDiasName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDiasName.Name = "ToolStripDiasName"
        Me.ToolStripDiasName.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Red
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(156, 17)
        Me.ToolStripStatusLabel3.Text = "Versión Beta NO Comercial"
        Me.ToolStripStatusLabel3.Visible = False
        '
        'lblMensajeExpira
        '
        Me.lblMensajeExpira.AutoSize = True
        Me.lblMensajeExpira.BackColor = System.Drawing.Color.Red
        Me.lblMensajeExpira.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensajeExpira.ForeColor = System.Drawing.Color.White
        Me.lblMensajeExpira.Location = New System.Drawing.Point(-3, 83)
        Me.lblMensajeExpira.Name = "lblMensajeExpira"
        Me.lblMensajeExpira.Size = New System.Drawing.Size(327, 32)
        Me.lblMensajeExpira.TabIndex = 62
        Me.lblMensajeExpira.Text = "Su Licencia a expirado, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "debe contactar al Canal Contoso para su Ac" &
    "tivación."
        Me.lblMensajeExpira.Visible = False
        '
        'lblMensajeVence
        '
        Me.lblMensajeVence.AutoSize = True
        Me.lblMensajeVence.BackColor = System.Drawing.Color.Gold
        Me.lblMensajeVence.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensajeVence.ForeColor = System.Drawing.Color.Black
        Me.lblMensajeVence.Location = New System.Drawing.Point(-3, 83)
        Me.lblMensajeVence.Name = "lblMensajeVence"
        Me.lblMensajeVence.Size = New System.Drawing.Size(334, 32)
        Me.lblMensajeVence.TabIndex = 63
        Me.lblMensajeVence.Text = "Su Licencia está proxima a vencer, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "debe contactar al Canal Contoso" &
    " para su Renovación."
        Me.lblMensajeVence.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(642, 29)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(162, 46)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 72
        Me.PictureBox3.TabStop = False
        '
        'mdiSolreRel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(808, 482)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblMensajeExpira)
        Me.Controls.Add(Me.lblMensajeVence)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "mdiSolreRel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "mdiSolreRel"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
