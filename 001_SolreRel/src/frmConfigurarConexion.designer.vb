Partial Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigurarConexion))
        GroupBox1 = New GroupBox()
        btnLimpiar = New Button()
        TabControl1 = New TabControl()
        TabPage1 = New TabPage()
        lblOcultarRef = New Label()
        chkOcultarRef = New CheckBox()
        chkComprasTesoroLibroIva = New CheckBox()
        Panel10 = New Panel()
        chkCompraInternacionalLibroIva = New CheckBox()
        Panel9 = New Panel()
        Label5 = New Label()
        cmbUsuarioDepo = New ComboBox()
        chkFactorCxC = New CheckBox()
        chkUsuario = New CheckBox()
        Panel3 = New Panel()
        cmbDeposito = New ComboBox()
        Label2 = New Label()
        chkDeposito = New CheckBox()
        chkProrrateo = New CheckBox()
        chkAuditoriaPrecios = New CheckBox()
        chkCostoCompraRef = New CheckBox()
        ActPresu = New CheckBox()
        Panel2 = New Panel()
        Panel1 = New Panel()
        Label1 = New Label()
        chkMonedaClie = New CheckBox()
        chkCostos = New CheckBox()
        chkMonedaProv = New CheckBox()
        chkCostoPro = New CheckBox()
        chkVerModuloPrecios = New CheckBox()
        chkCostoAnt = New CheckBox()
        chkPrecio1 = New CheckBox()
        chkIvaCosto = New CheckBox()
        chkIva = New CheckBox()
        chkPrecio2 = New CheckBox()
        chkActualizaCompra = New CheckBox()
        chkSAACXC = New CheckBox()
        chkSAACXP = New CheckBox()
        chkPrecio3 = New CheckBox()
        chkPrecioU1 = New CheckBox()
        chkPrecioU2 = New CheckBox()
        chkPrecioU3 = New CheckBox()
        chkDolarRef = New CheckBox()
        chkUtilidadDepartamento = New CheckBox()
        TabPage2 = New TabPage()
        Panel8 = New Panel()
        Panel5 = New Panel()
        Label4 = New Label()
        cmdPlay = New Button()
        cmbConexion = New ComboBox()
        cmdStop = New Button()
        cmdGuardar = New Button()
        Label21 = New Label()
        cmbMoneda = New ComboBox()
        Panel4 = New Panel()
        Label7 = New Label()
        chkServer = New CheckBox()
        cmdBuscarArchivo = New Button()
        Label10 = New Label()
        Label3 = New Label()
        txtRutaArchivo = New TextBox()
        Label20 = New Label()
        cmbSeparadorDecimal = New ComboBox()
        PictureBox2 = New PictureBox()
        txtHostNameBalanza = New TextBox()
        Label11 = New Label()
        cmbPrecio = New ComboBox()
        Label19 = New Label()
        cmbTipoBalanza = New ComboBox()
        Label8 = New Label()
        Label9 = New Label()
        txtDireccionMACBalanza = New TextBox()
        TabPage3 = New TabPage()
        txtSiglasMonedaReferencial = New TextBox()
        Label17 = New Label()
        Label16 = New Label()
        cmbOperacion = New ComboBox()
        txtMonedaReferencial = New TextBox()
        txtSiglasMonedaBase = New TextBox()
        Label14 = New Label()
        PictureBox1 = New PictureBox()
        Label15 = New Label()
        Panel11 = New Panel()
        Label6 = New Label()
        Label12 = New Label()
        txtMonedaBase = New TextBox()
        cmbTipoMoneda = New ComboBox()
        Label13 = New Label()
        TabPage4 = New TabPage()
        lblCxP = New Label()
        lblCompras = New Label()
        Label27 = New Label()
        Label26 = New Label()
        btnEjecutarCambio = New Button()
        Panel13 = New Panel()
        btnConsultarCompras = New Button()
        Label25 = New Label()
        Label24 = New Label()
        dtpFechaHastaCompra = New DateTimePicker()
        dtpFechaDesdeCompra = New DateTimePicker()
        Panel12 = New Panel()
        Label23 = New Label()
        TabPage5 = New TabPage()
        chkNotificarFactor = New CheckBox()
        Panel14 = New Panel()
        Label28 = New Label()
        btnEditar = New Button()
        Label22 = New Label()
        btnNewConexion = New Button()
        cmbConexiones = New ComboBox()
        rbSinIva = New RadioButton()
        rbConIva = New RadioButton()
        chkActCxC = New CheckBox()
        chkSP = New CheckBox()
        chkProdImp = New CheckBox()
        chkDolarRefPvp = New CheckBox()
        chkBD = New CheckBox()
        linkUrlWeb = New LinkLabel()
        Panel6 = New Panel()
        Label18 = New Label()
        Panel7 = New Panel()
        Button1 = New Button()
        btnCerrar = New PictureBox()
        rbSinIvaPvp = New RadioButton()
        rbConIvaPvp = New RadioButton()
        GroupBox3 = New GroupBox()
        GroupBox1.SuspendLayout()
        TabControl1.SuspendLayout()
        TabPage1.SuspendLayout()
        TabPage2.SuspendLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        TabPage3.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        TabPage4.SuspendLayout()
        TabPage5.SuspendLayout()
        CType(btnCerrar, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        SuspendLayout()
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(btnLimpiar)
        GroupBox1.Controls.Add(TabControl1)
        GroupBox1.Controls.Add(btnEditar)
        GroupBox1.Controls.Add(Label22)
        GroupBox1.Controls.Add(btnNewConexion)
        GroupBox1.Controls.Add(cmbConexiones)
        GroupBox1.Location = New Point(3, 49)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(808, 589)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        ' 
        ' btnLimpiar
        ' 
        btnLimpiar.BackColor = Color.Transparent
        btnLimpiar.BackgroundImageLayout = ImageLayout.Zoom
        btnLimpiar.Cursor = Cursors.Hand
        btnLimpiar.FlatAppearance.BorderSize = 0
        btnLimpiar.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(33), CByte(50), CByte(70))
        btnLimpiar.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(12), CByte(61), CByte(92))
        btnLimpiar.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnLimpiar.ForeColor = Color.Black
        btnLimpiar.Image = CType(resources.GetObject("btnLimpiar.Image"), Image)
        btnLimpiar.ImageAlign = ContentAlignment.MiddleLeft
        btnLimpiar.Location = New Point(711, 548)
        btnLimpiar.Name = "btnLimpiar"
        btnLimpiar.Size = New Size(85, 35)
        btnLimpiar.TabIndex = 126
        btnLimpiar.Text = "  Limpiar"
        btnLimpiar.TextAlign = ContentAlignment.MiddleRight
        btnLimpiar.UseVisualStyleBackColor = False
        ' 
        ' TabControl1
        ' 
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Controls.Add(TabPage5)
        TabControl1.Cursor = Cursors.Hand
        TabControl1.Location = New Point(8, 71)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(792, 475)
        TabControl1.TabIndex = 140
        ' 
        ' TabPage1
        ' 
        TabPage1.Controls.Add(lblOcultarRef)
        TabPage1.Controls.Add(chkOcultarRef)
        TabPage1.Controls.Add(chkComprasTesoroLibroIva)
        TabPage1.Controls.Add(Panel10)
        TabPage1.Controls.Add(chkCompraInternacionalLibroIva)
        TabPage1.Controls.Add(Panel9)
        TabPage1.Controls.Add(Label5)
        TabPage1.Controls.Add(cmbUsuarioDepo)
        TabPage1.Controls.Add(chkFactorCxC)
        TabPage1.Controls.Add(chkUsuario)
        TabPage1.Controls.Add(Panel3)
        TabPage1.Controls.Add(cmbDeposito)
        TabPage1.Controls.Add(Label2)
        TabPage1.Controls.Add(chkDeposito)
        TabPage1.Controls.Add(chkProrrateo)
        TabPage1.Controls.Add(chkAuditoriaPrecios)
        TabPage1.Controls.Add(chkCostoCompraRef)
        TabPage1.Controls.Add(ActPresu)
        TabPage1.Controls.Add(Panel2)
        TabPage1.Controls.Add(Panel1)
        TabPage1.Controls.Add(Label1)
        TabPage1.Controls.Add(chkMonedaClie)
        TabPage1.Controls.Add(chkCostos)
        TabPage1.Controls.Add(chkMonedaProv)
        TabPage1.Controls.Add(chkCostoPro)
        TabPage1.Controls.Add(chkVerModuloPrecios)
        TabPage1.Controls.Add(chkCostoAnt)
        TabPage1.Controls.Add(chkPrecio1)
        TabPage1.Controls.Add(chkIvaCosto)
        TabPage1.Controls.Add(chkIva)
        TabPage1.Controls.Add(chkPrecio2)
        TabPage1.Controls.Add(chkActualizaCompra)
        TabPage1.Controls.Add(chkSAACXC)
        TabPage1.Controls.Add(chkSAACXP)
        TabPage1.Controls.Add(chkPrecio3)
        TabPage1.Controls.Add(chkPrecioU1)
        TabPage1.Controls.Add(chkPrecioU2)
        TabPage1.Controls.Add(chkPrecioU3)
        TabPage1.Controls.Add(chkDolarRef)
        TabPage1.Controls.Add(chkUtilidadDepartamento)
        TabPage1.Location = New Point(4, 22)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New Padding(3)
        TabPage1.Size = New Size(784, 449)
        TabPage1.TabIndex = 0
        TabPage1.Text = "🏷 Precios"
        TabPage1.UseVisualStyleBackColor = True
        ' 
        ' lblOcultarRef
        ' 
        lblOcultarRef.AutoSize = True
        lblOcultarRef.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Italic, GraphicsUnit.Point, CByte(0))
        lblOcultarRef.ForeColor = Color.Red
        lblOcultarRef.Location = New Point(515, 40)
        lblOcultarRef.Name = "lblOcultarRef"
        lblOcultarRef.Size = New Size(139, 16)
        lblOcultarRef.TabIndex = 142
        lblOcultarRef.Text = "Solo version >= 9.7.5.0"
        lblOcultarRef.Visible = False
        ' 
        ' chkOcultarRef
        ' 
        chkOcultarRef.AutoSize = True
        chkOcultarRef.Cursor = Cursors.Hand
        chkOcultarRef.Enabled = False
        chkOcultarRef.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkOcultarRef.ForeColor = Color.Black
        chkOcultarRef.Location = New Point(518, 63)
        chkOcultarRef.Name = "chkOcultarRef"
        chkOcultarRef.Size = New Size(141, 17)
        chkOcultarRef.TabIndex = 141
        chkOcultarRef.Text = "Ocultar Precios en $REF"
        chkOcultarRef.UseVisualStyleBackColor = True
        chkOcultarRef.Visible = False
        ' 
        ' chkComprasTesoroLibroIva
        ' 
        chkComprasTesoroLibroIva.AutoSize = True
        chkComprasTesoroLibroIva.Cursor = Cursors.Hand
        chkComprasTesoroLibroIva.Enabled = False
        chkComprasTesoroLibroIva.Location = New Point(10, 426)
        chkComprasTesoroLibroIva.Name = "chkComprasTesoroLibroIva"
        chkComprasTesoroLibroIva.Size = New Size(169, 17)
        chkComprasTesoroLibroIva.TabIndex = 1
        chkComprasTesoroLibroIva.Text = "Compras Tesoro al Libro I.V.A."
        chkComprasTesoroLibroIva.UseVisualStyleBackColor = True
        ' 
        ' Panel10
        ' 
        Panel10.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel10.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel10.Location = New Point(10, 364)
        Panel10.Name = "Panel10"
        Panel10.Size = New Size(765, 2)
        Panel10.TabIndex = 140
        ' 
        ' chkCompraInternacionalLibroIva
        ' 
        chkCompraInternacionalLibroIva.AutoSize = True
        chkCompraInternacionalLibroIva.Cursor = Cursors.Hand
        chkCompraInternacionalLibroIva.Enabled = False
        chkCompraInternacionalLibroIva.Location = New Point(10, 403)
        chkCompraInternacionalLibroIva.Name = "chkCompraInternacionalLibroIva"
        chkCompraInternacionalLibroIva.Size = New Size(208, 17)
        chkCompraInternacionalLibroIva.TabIndex = 0
        chkCompraInternacionalLibroIva.Text = "Compras Internacionales al Libro I.V.A."
        chkCompraInternacionalLibroIva.UseVisualStyleBackColor = True
        ' 
        ' Panel9
        ' 
        Panel9.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel9.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel9.Location = New Point(10, 395)
        Panel9.Name = "Panel9"
        Panel9.Size = New Size(765, 2)
        Panel9.TabIndex = 139
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label5.ForeColor = Color.DimGray
        Label5.Location = New Point(6, 378)
        Label5.Name = "Label5"
        Label5.Size = New Size(187, 13)
        Label5.TabIndex = 138
        Label5.Text = "MÓDULO DE IMPORTACIONES"
        ' 
        ' cmbUsuarioDepo
        ' 
        cmbUsuarioDepo.Cursor = Cursors.Hand
        cmbUsuarioDepo.DropDownStyle = ComboBoxStyle.DropDownList
        cmbUsuarioDepo.Enabled = False
        cmbUsuarioDepo.FormattingEnabled = True
        cmbUsuarioDepo.Location = New Point(518, 244)
        cmbUsuarioDepo.Name = "cmbUsuarioDepo"
        cmbUsuarioDepo.Size = New Size(256, 21)
        cmbUsuarioDepo.TabIndex = 91
        ' 
        ' chkFactorCxC
        ' 
        chkFactorCxC.AutoSize = True
        chkFactorCxC.Cursor = Cursors.Hand
        chkFactorCxC.Enabled = False
        chkFactorCxC.Location = New Point(282, 297)
        chkFactorCxC.Name = "chkFactorCxC"
        chkFactorCxC.Size = New Size(148, 17)
        chkFactorCxC.TabIndex = 137
        chkFactorCxC.Text = "Activa Factor Default CxC"
        chkFactorCxC.UseVisualStyleBackColor = True
        ' 
        ' chkUsuario
        ' 
        chkUsuario.AutoSize = True
        chkUsuario.Enabled = False
        chkUsuario.Location = New Point(518, 227)
        chkUsuario.Name = "chkUsuario"
        chkUsuario.Size = New Size(94, 17)
        chkUsuario.TabIndex = 90
        chkUsuario.Text = "Usuario Depo."
        chkUsuario.UseVisualStyleBackColor = True
        ' 
        ' Panel3
        ' 
        Panel3.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel3.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel3.Location = New Point(10, 169)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(765, 2)
        Panel3.TabIndex = 135
        ' 
        ' cmbDeposito
        ' 
        cmbDeposito.Cursor = Cursors.Hand
        cmbDeposito.DropDownStyle = ComboBoxStyle.DropDownList
        cmbDeposito.Enabled = False
        cmbDeposito.FormattingEnabled = True
        cmbDeposito.Location = New Point(518, 199)
        cmbDeposito.Name = "cmbDeposito"
        cmbDeposito.Size = New Size(256, 21)
        cmbDeposito.TabIndex = 81
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.DimGray
        Label2.Location = New Point(6, 152)
        Label2.Name = "Label2"
        Label2.Size = New Size(149, 13)
        Label2.TabIndex = 134
        Label2.Text = "OPCIONES DE PRECIOS"
        ' 
        ' chkDeposito
        ' 
        chkDeposito.AutoSize = True
        chkDeposito.Enabled = False
        chkDeposito.Location = New Point(518, 179)
        chkDeposito.Name = "chkDeposito"
        chkDeposito.Size = New Size(87, 17)
        chkDeposito.TabIndex = 80
        chkDeposito.Text = "Depósito Fijo"
        chkDeposito.UseVisualStyleBackColor = True
        ' 
        ' chkProrrateo
        ' 
        chkProrrateo.AutoSize = True
        chkProrrateo.Cursor = Cursors.Hand
        chkProrrateo.Enabled = False
        chkProrrateo.Location = New Point(10, 247)
        chkProrrateo.Name = "chkProrrateo"
        chkProrrateo.Size = New Size(158, 17)
        chkProrrateo.TabIndex = 131
        chkProrrateo.Text = "Tiene Prorrateo en Compras"
        chkProrrateo.UseVisualStyleBackColor = True
        ' 
        ' chkAuditoriaPrecios
        ' 
        chkAuditoriaPrecios.AutoSize = True
        chkAuditoriaPrecios.Cursor = Cursors.Hand
        chkAuditoriaPrecios.Enabled = False
        chkAuditoriaPrecios.Location = New Point(282, 199)
        chkAuditoriaPrecios.Name = "chkAuditoriaPrecios"
        chkAuditoriaPrecios.Size = New Size(156, 17)
        chkAuditoriaPrecios.TabIndex = 133
        chkAuditoriaPrecios.Text = "Activar Auditoria de Precios"
        chkAuditoriaPrecios.UseVisualStyleBackColor = True
        ' 
        ' chkCostoCompraRef
        ' 
        chkCostoCompraRef.Cursor = Cursors.Hand
        chkCostoCompraRef.Enabled = False
        chkCostoCompraRef.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkCostoCompraRef.ForeColor = Color.Black
        chkCostoCompraRef.Location = New Point(10, 222)
        chkCostoCompraRef.Name = "chkCostoCompraRef"
        chkCostoCompraRef.Size = New Size(218, 21)
        chkCostoCompraRef.TabIndex = 135
        chkCostoCompraRef.Text = "Actualiza Costo desde Compra en $ REF"
        chkCostoCompraRef.UseVisualStyleBackColor = True
        ' 
        ' ActPresu
        ' 
        ActPresu.Cursor = Cursors.Hand
        ActPresu.Enabled = False
        ActPresu.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ActPresu.ForeColor = Color.Black
        ActPresu.Location = New Point(10, 340)
        ActPresu.Name = "ActPresu"
        ActPresu.Size = New Size(295, 21)
        ActPresu.TabIndex = 88
        ActPresu.Text = "Recalcula Presupuesto, Pedido y Transacción en Espera"
        ActPresu.UseVisualStyleBackColor = True
        ' 
        ' Panel2
        ' 
        Panel2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel2.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel2.Location = New Point(10, 134)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(765, 2)
        Panel2.TabIndex = 133
        ' 
        ' Panel1
        ' 
        Panel1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel1.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel1.Location = New Point(9, 29)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(765, 2)
        Panel1.TabIndex = 125
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.DimGray
        Label1.Location = New Point(6, 11)
        Label1.Name = "Label1"
        Label1.Size = New Size(142, 13)
        Label1.TabIndex = 0
        Label1.Text = "ACTUALIZAR PRECIOS"
        ' 
        ' chkMonedaClie
        ' 
        chkMonedaClie.Cursor = Cursors.Hand
        chkMonedaClie.Enabled = False
        chkMonedaClie.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkMonedaClie.ForeColor = Color.Black
        chkMonedaClie.Location = New Point(10, 270)
        chkMonedaClie.Name = "chkMonedaClie"
        chkMonedaClie.Size = New Size(221, 21)
        chkMonedaClie.TabIndex = 86
        chkMonedaClie.Text = "Usa Moneda Referencial en Clientes"
        chkMonedaClie.UseVisualStyleBackColor = True
        ' 
        ' chkCostos
        ' 
        chkCostos.AutoSize = True
        chkCostos.Cursor = Cursors.Hand
        chkCostos.Enabled = False
        chkCostos.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkCostos.ForeColor = Color.Black
        chkCostos.Location = New Point(9, 40)
        chkCostos.Name = "chkCostos"
        chkCostos.Size = New Size(87, 17)
        chkCostos.TabIndex = 103
        chkCostos.Text = "Costo Actual"
        chkCostos.UseVisualStyleBackColor = True
        ' 
        ' chkMonedaProv
        ' 
        chkMonedaProv.Cursor = Cursors.Hand
        chkMonedaProv.Enabled = False
        chkMonedaProv.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkMonedaProv.ForeColor = Color.Black
        chkMonedaProv.Location = New Point(10, 318)
        chkMonedaProv.Name = "chkMonedaProv"
        chkMonedaProv.Size = New Size(224, 21)
        chkMonedaProv.TabIndex = 87
        chkMonedaProv.Text = "Usa Moneda Referencial en Proveedores"
        chkMonedaProv.UseVisualStyleBackColor = True
        ' 
        ' chkCostoPro
        ' 
        chkCostoPro.AutoSize = True
        chkCostoPro.Cursor = Cursors.Hand
        chkCostoPro.Enabled = False
        chkCostoPro.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkCostoPro.ForeColor = Color.Black
        chkCostoPro.Location = New Point(9, 63)
        chkCostoPro.Name = "chkCostoPro"
        chkCostoPro.Size = New Size(101, 17)
        chkCostoPro.TabIndex = 128
        chkCostoPro.Text = "Costo Promedio"
        chkCostoPro.UseVisualStyleBackColor = True
        ' 
        ' chkVerModuloPrecios
        ' 
        chkVerModuloPrecios.AutoSize = True
        chkVerModuloPrecios.Cursor = Cursors.Hand
        chkVerModuloPrecios.Enabled = False
        chkVerModuloPrecios.Location = New Point(9, 111)
        chkVerModuloPrecios.Name = "chkVerModuloPrecios"
        chkVerModuloPrecios.Size = New Size(182, 17)
        chkVerModuloPrecios.TabIndex = 132
        chkVerModuloPrecios.Text = "Ver en Módulo Actualizar Precios"
        chkVerModuloPrecios.UseVisualStyleBackColor = True
        ' 
        ' chkCostoAnt
        ' 
        chkCostoAnt.AutoSize = True
        chkCostoAnt.Cursor = Cursors.Hand
        chkCostoAnt.Enabled = False
        chkCostoAnt.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkCostoAnt.ForeColor = Color.Black
        chkCostoAnt.Location = New Point(9, 86)
        chkCostoAnt.Name = "chkCostoAnt"
        chkCostoAnt.Size = New Size(96, 17)
        chkCostoAnt.TabIndex = 129
        chkCostoAnt.Text = "Costo Anterior"
        chkCostoAnt.UseVisualStyleBackColor = True
        ' 
        ' chkPrecio1
        ' 
        chkPrecio1.AutoSize = True
        chkPrecio1.Cursor = Cursors.Hand
        chkPrecio1.Enabled = False
        chkPrecio1.Location = New Point(282, 40)
        chkPrecio1.Name = "chkPrecio1"
        chkPrecio1.Size = New Size(65, 17)
        chkPrecio1.TabIndex = 104
        chkPrecio1.Text = "Precio 1"
        chkPrecio1.UseVisualStyleBackColor = True
        ' 
        ' chkIvaCosto
        ' 
        chkIvaCosto.Cursor = Cursors.Hand
        chkIvaCosto.Enabled = False
        chkIvaCosto.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkIvaCosto.Location = New Point(282, 176)
        chkIvaCosto.Name = "chkIvaCosto"
        chkIvaCosto.Size = New Size(160, 19)
        chkIvaCosto.TabIndex = 111
        chkIvaCosto.Text = "Incluir Impuesto en Costo"
        chkIvaCosto.UseVisualStyleBackColor = True
        ' 
        ' chkIva
        ' 
        chkIva.Cursor = Cursors.Hand
        chkIva.Enabled = False
        chkIva.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkIva.Location = New Point(10, 177)
        chkIva.Name = "chkIva"
        chkIva.Size = New Size(158, 17)
        chkIva.TabIndex = 110
        chkIva.Text = "Incluir Impuesto en Precios"
        chkIva.UseVisualStyleBackColor = True
        ' 
        ' chkPrecio2
        ' 
        chkPrecio2.AutoSize = True
        chkPrecio2.Cursor = Cursors.Hand
        chkPrecio2.Enabled = False
        chkPrecio2.Location = New Point(282, 63)
        chkPrecio2.Name = "chkPrecio2"
        chkPrecio2.Size = New Size(65, 17)
        chkPrecio2.TabIndex = 105
        chkPrecio2.Text = "Precio 2"
        chkPrecio2.UseVisualStyleBackColor = True
        ' 
        ' chkActualizaCompra
        ' 
        chkActualizaCompra.Cursor = Cursors.Hand
        chkActualizaCompra.Enabled = False
        chkActualizaCompra.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkActualizaCompra.ForeColor = Color.Black
        chkActualizaCompra.Location = New Point(282, 271)
        chkActualizaCompra.Name = "chkActualizaCompra"
        chkActualizaCompra.Size = New Size(121, 21)
        chkActualizaCompra.TabIndex = 82
        chkActualizaCompra.Text = "Actualiza Compras"
        chkActualizaCompra.UseVisualStyleBackColor = True
        ' 
        ' chkSAACXC
        ' 
        chkSAACXC.Cursor = Cursors.Hand
        chkSAACXC.Enabled = False
        chkSAACXC.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkSAACXC.ForeColor = Color.Black
        chkSAACXC.Location = New Point(282, 221)
        chkSAACXC.Name = "chkSAACXC"
        chkSAACXC.Size = New Size(164, 21)
        chkSAACXC.TabIndex = 94
        chkSAACXC.Text = "Recalcula CxC Automático"
        chkSAACXC.UseVisualStyleBackColor = True
        ' 
        ' chkSAACXP
        ' 
        chkSAACXP.Cursor = Cursors.Hand
        chkSAACXP.Enabled = False
        chkSAACXP.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkSAACXP.ForeColor = Color.Black
        chkSAACXP.Location = New Point(282, 248)
        chkSAACXP.Name = "chkSAACXP"
        chkSAACXP.Size = New Size(208, 21)
        chkSAACXP.TabIndex = 95
        chkSAACXP.Text = "Recalcula CxP Automático"
        chkSAACXP.UseVisualStyleBackColor = True
        ' 
        ' chkPrecio3
        ' 
        chkPrecio3.AutoSize = True
        chkPrecio3.Cursor = Cursors.Hand
        chkPrecio3.Enabled = False
        chkPrecio3.Location = New Point(282, 86)
        chkPrecio3.Name = "chkPrecio3"
        chkPrecio3.Size = New Size(65, 17)
        chkPrecio3.TabIndex = 106
        chkPrecio3.Text = "Precio 3"
        chkPrecio3.UseVisualStyleBackColor = True
        ' 
        ' chkPrecioU1
        ' 
        chkPrecioU1.AutoSize = True
        chkPrecioU1.Cursor = Cursors.Hand
        chkPrecioU1.Enabled = False
        chkPrecioU1.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkPrecioU1.ForeColor = Color.Black
        chkPrecioU1.Location = New Point(354, 40)
        chkPrecioU1.Name = "chkPrecioU1"
        chkPrecioU1.Size = New Size(104, 17)
        chkPrecioU1.TabIndex = 107
        chkPrecioU1.Text = "Precio Unitario 1"
        chkPrecioU1.UseVisualStyleBackColor = True
        ' 
        ' chkPrecioU2
        ' 
        chkPrecioU2.AutoSize = True
        chkPrecioU2.Cursor = Cursors.Hand
        chkPrecioU2.Enabled = False
        chkPrecioU2.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkPrecioU2.ForeColor = Color.Black
        chkPrecioU2.Location = New Point(354, 63)
        chkPrecioU2.Name = "chkPrecioU2"
        chkPrecioU2.Size = New Size(104, 17)
        chkPrecioU2.TabIndex = 108
        chkPrecioU2.Text = "Precio Unitario 2"
        chkPrecioU2.UseVisualStyleBackColor = True
        ' 
        ' chkPrecioU3
        ' 
        chkPrecioU3.AutoSize = True
        chkPrecioU3.Cursor = Cursors.Hand
        chkPrecioU3.Enabled = False
        chkPrecioU3.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkPrecioU3.ForeColor = Color.Black
        chkPrecioU3.Location = New Point(354, 86)
        chkPrecioU3.Name = "chkPrecioU3"
        chkPrecioU3.Size = New Size(104, 17)
        chkPrecioU3.TabIndex = 109
        chkPrecioU3.Text = "Precio Unitario 3"
        chkPrecioU3.UseVisualStyleBackColor = True
        ' 
        ' chkDolarRef
        ' 
        chkDolarRef.Cursor = Cursors.Hand
        chkDolarRef.Enabled = False
        chkDolarRef.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkDolarRef.ForeColor = Color.Black
        chkDolarRef.Location = New Point(10, 198)
        chkDolarRef.Name = "chkDolarRef"
        chkDolarRef.Size = New Size(218, 21)
        chkDolarRef.TabIndex = 93
        chkDolarRef.Text = "Actualiza Costo Automatico $ REF"
        chkDolarRef.UseVisualStyleBackColor = True
        ' 
        ' chkUtilidadDepartamento
        ' 
        chkUtilidadDepartamento.Cursor = Cursors.Hand
        chkUtilidadDepartamento.Enabled = False
        chkUtilidadDepartamento.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkUtilidadDepartamento.ForeColor = Color.Black
        chkUtilidadDepartamento.Location = New Point(10, 294)
        chkUtilidadDepartamento.Name = "chkUtilidadDepartamento"
        chkUtilidadDepartamento.Size = New Size(157, 21)
        chkUtilidadDepartamento.TabIndex = 92
        chkUtilidadDepartamento.Text = "Utilidad por departamento"
        chkUtilidadDepartamento.UseVisualStyleBackColor = True
        ' 
        ' TabPage2
        ' 
        TabPage2.Controls.Add(Panel8)
        TabPage2.Controls.Add(Panel5)
        TabPage2.Controls.Add(Label4)
        TabPage2.Controls.Add(cmdPlay)
        TabPage2.Controls.Add(cmbConexion)
        TabPage2.Controls.Add(cmdStop)
        TabPage2.Controls.Add(cmdGuardar)
        TabPage2.Controls.Add(Label21)
        TabPage2.Controls.Add(cmbMoneda)
        TabPage2.Controls.Add(Panel4)
        TabPage2.Controls.Add(Label7)
        TabPage2.Controls.Add(chkServer)
        TabPage2.Controls.Add(cmdBuscarArchivo)
        TabPage2.Controls.Add(Label10)
        TabPage2.Controls.Add(Label3)
        TabPage2.Controls.Add(txtRutaArchivo)
        TabPage2.Controls.Add(Label20)
        TabPage2.Controls.Add(cmbSeparadorDecimal)
        TabPage2.Controls.Add(PictureBox2)
        TabPage2.Controls.Add(txtHostNameBalanza)
        TabPage2.Controls.Add(Label11)
        TabPage2.Controls.Add(cmbPrecio)
        TabPage2.Controls.Add(Label19)
        TabPage2.Controls.Add(cmbTipoBalanza)
        TabPage2.Controls.Add(Label8)
        TabPage2.Controls.Add(Label9)
        TabPage2.Controls.Add(txtDireccionMACBalanza)
        TabPage2.Location = New Point(4, 22)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New Padding(3)
        TabPage2.Size = New Size(784, 449)
        TabPage2.TabIndex = 1
        TabPage2.Text = "⚙ Servicios"
        TabPage2.UseVisualStyleBackColor = True
        ' 
        ' Panel8
        ' 
        Panel8.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel8.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel8.Location = New Point(10, 168)
        Panel8.Name = "Panel8"
        Panel8.Size = New Size(765, 2)
        Panel8.TabIndex = 130
        ' 
        ' Panel5
        ' 
        Panel5.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel5.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel5.Location = New Point(11, 217)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(765, 2)
        Panel5.TabIndex = 129
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.ForeColor = Color.DimGray
        Label4.Location = New Point(8, 199)
        Label4.Name = "Label4"
        Label4.Size = New Size(139, 13)
        Label4.TabIndex = 128
        Label4.Text = "CONEXIÓN SERVIDOR"
        ' 
        ' cmdPlay
        ' 
        cmdPlay.Cursor = Cursors.Hand
        cmdPlay.Image = CType(resources.GetObject("cmdPlay.Image"), Image)
        cmdPlay.Location = New Point(690, 123)
        cmdPlay.Name = "cmdPlay"
        cmdPlay.Size = New Size(41, 38)
        cmdPlay.TabIndex = 85
        cmdPlay.UseVisualStyleBackColor = True
        ' 
        ' cmbConexion
        ' 
        cmbConexion.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        cmbConexion.DropDownStyle = ComboBoxStyle.DropDownList
        cmbConexion.FormattingEnabled = True
        cmbConexion.Location = New Point(11, 261)
        cmbConexion.Name = "cmbConexion"
        cmbConexion.Size = New Size(365, 21)
        cmbConexion.TabIndex = 125
        ' 
        ' cmdStop
        ' 
        cmdStop.Cursor = Cursors.Hand
        cmdStop.Image = CType(resources.GetObject("cmdStop.Image"), Image)
        cmdStop.Location = New Point(737, 123)
        cmdStop.Name = "cmdStop"
        cmdStop.Size = New Size(41, 38)
        cmdStop.TabIndex = 86
        cmdStop.UseVisualStyleBackColor = True
        ' 
        ' cmdGuardar
        ' 
        cmdGuardar.AccessibleName = ""
        cmdGuardar.Cursor = Cursors.Hand
        cmdGuardar.Image = CType(resources.GetObject("cmdGuardar.Image"), Image)
        cmdGuardar.Location = New Point(643, 124)
        cmdGuardar.Name = "cmdGuardar"
        cmdGuardar.Size = New Size(41, 38)
        cmdGuardar.TabIndex = 87
        cmdGuardar.Tag = ""
        cmdGuardar.UseVisualStyleBackColor = True
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.Location = New Point(640, 38)
        Label21.Name = "Label21"
        Label21.Size = New Size(46, 13)
        Label21.TabIndex = 96
        Label21.Text = "Moneda"
        ' 
        ' cmbMoneda
        ' 
        cmbMoneda.Cursor = Cursors.Hand
        cmbMoneda.DropDownStyle = ComboBoxStyle.DropDownList
        cmbMoneda.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmbMoneda.FormattingEnabled = True
        cmbMoneda.Location = New Point(643, 53)
        cmbMoneda.Name = "cmbMoneda"
        cmbMoneda.Size = New Size(82, 21)
        cmbMoneda.TabIndex = 95
        ' 
        ' Panel4
        ' 
        Panel4.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel4.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel4.Location = New Point(11, 27)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(765, 2)
        Panel4.TabIndex = 127
        ' 
        ' Label7
        ' 
        Label7.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        Label7.AutoSize = True
        Label7.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.Location = New Point(9, 242)
        Label7.Name = "Label7"
        Label7.Size = New Size(78, 13)
        Label7.TabIndex = 89
        Label7.Text = "Url del Servicio"
        ' 
        ' chkServer
        ' 
        chkServer.AutoSize = True
        chkServer.Cursor = Cursors.Hand
        chkServer.Location = New Point(90, 135)
        chkServer.Name = "chkServer"
        chkServer.Size = New Size(152, 17)
        chkServer.TabIndex = 0
        chkServer.Text = "Esta estación es Servidor?"
        chkServer.UseVisualStyleBackColor = True
        ' 
        ' cmdBuscarArchivo
        ' 
        cmdBuscarArchivo.Cursor = Cursors.Hand
        cmdBuscarArchivo.Image = CType(resources.GetObject("cmdBuscarArchivo.Image"), Image)
        cmdBuscarArchivo.Location = New Point(643, 80)
        cmdBuscarArchivo.Name = "cmdBuscarArchivo"
        cmdBuscarArchivo.Size = New Size(41, 38)
        cmdBuscarArchivo.TabIndex = 83
        cmdBuscarArchivo.Text = "..."
        cmdBuscarArchivo.UseVisualStyleBackColor = True
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New Point(214, 77)
        Label10.Name = "Label10"
        Label10.Size = New Size(84, 13)
        Label10.TabIndex = 84
        Label10.Text = "Ruta de Archivo"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = Color.DimGray
        Label3.Location = New Point(8, 9)
        Label3.Name = "Label3"
        Label3.Size = New Size(148, 13)
        Label3.TabIndex = 126
        Label3.Text = "CONFIGURAR BALANZA"
        ' 
        ' txtRutaArchivo
        ' 
        txtRutaArchivo.BorderStyle = BorderStyle.FixedSingle
        txtRutaArchivo.Location = New Point(217, 93)
        txtRutaArchivo.Name = "txtRutaArchivo"
        txtRutaArchivo.ReadOnly = True
        txtRutaArchivo.Size = New Size(404, 20)
        txtRutaArchivo.TabIndex = 82
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.Location = New Point(525, 39)
        Label20.Name = "Label20"
        Label20.Size = New Size(97, 13)
        Label20.TabIndex = 94
        Label20.Text = "Separador Decimal"
        ' 
        ' cmbSeparadorDecimal
        ' 
        cmbSeparadorDecimal.Cursor = Cursors.Hand
        cmbSeparadorDecimal.DropDownStyle = ComboBoxStyle.DropDownList
        cmbSeparadorDecimal.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmbSeparadorDecimal.FormattingEnabled = True
        cmbSeparadorDecimal.Location = New Point(528, 54)
        cmbSeparadorDecimal.Name = "cmbSeparadorDecimal"
        cmbSeparadorDecimal.Size = New Size(93, 21)
        cmbSeparadorDecimal.TabIndex = 93
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), Image)
        PictureBox2.Location = New Point(11, 45)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(64, 64)
        PictureBox2.SizeMode = PictureBoxSizeMode.AutoSize
        PictureBox2.TabIndex = 92
        PictureBox2.TabStop = False
        ' 
        ' txtHostNameBalanza
        ' 
        txtHostNameBalanza.Enabled = False
        txtHostNameBalanza.Location = New Point(90, 54)
        txtHostNameBalanza.Name = "txtHostNameBalanza"
        txtHostNameBalanza.Size = New Size(110, 20)
        txtHostNameBalanza.TabIndex = 1
        txtHostNameBalanza.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(399, 38)
        Label11.Name = "Label11"
        Label11.Size = New Size(76, 13)
        Label11.TabIndex = 89
        Label11.Text = "Tipo de Precio"
        ' 
        ' cmbPrecio
        ' 
        cmbPrecio.Cursor = Cursors.Hand
        cmbPrecio.DropDownStyle = ComboBoxStyle.DropDownList
        cmbPrecio.FormattingEnabled = True
        cmbPrecio.Location = New Point(402, 53)
        cmbPrecio.Name = "cmbPrecio"
        cmbPrecio.Size = New Size(108, 21)
        cmbPrecio.TabIndex = 88
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Location = New Point(212, 38)
        Label19.Name = "Label19"
        Label19.Size = New Size(84, 13)
        Label19.TabIndex = 91
        Label19.Text = "Tipo de Balanza"
        ' 
        ' cmbTipoBalanza
        ' 
        cmbTipoBalanza.Cursor = Cursors.Hand
        cmbTipoBalanza.DropDownStyle = ComboBoxStyle.DropDownList
        cmbTipoBalanza.FormattingEnabled = True
        cmbTipoBalanza.Location = New Point(217, 53)
        cmbTipoBalanza.Name = "cmbTipoBalanza"
        cmbTipoBalanza.Size = New Size(159, 21)
        cmbTipoBalanza.TabIndex = 90
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(87, 38)
        Label8.Name = "Label8"
        Label8.Size = New Size(57, 13)
        Label8.TabIndex = 3
        Label8.Text = "HostName"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(87, 77)
        Label9.Name = "Label9"
        Label9.Size = New Size(78, 13)
        Label9.TabIndex = 4
        Label9.Text = "Dirección MAC"
        ' 
        ' txtDireccionMACBalanza
        ' 
        txtDireccionMACBalanza.Enabled = False
        txtDireccionMACBalanza.Location = New Point(90, 93)
        txtDireccionMACBalanza.Name = "txtDireccionMACBalanza"
        txtDireccionMACBalanza.Size = New Size(109, 20)
        txtDireccionMACBalanza.TabIndex = 2
        txtDireccionMACBalanza.TextAlign = HorizontalAlignment.Center
        ' 
        ' TabPage3
        ' 
        TabPage3.Controls.Add(txtSiglasMonedaReferencial)
        TabPage3.Controls.Add(Label17)
        TabPage3.Controls.Add(Label16)
        TabPage3.Controls.Add(cmbOperacion)
        TabPage3.Controls.Add(txtMonedaReferencial)
        TabPage3.Controls.Add(txtSiglasMonedaBase)
        TabPage3.Controls.Add(Label14)
        TabPage3.Controls.Add(PictureBox1)
        TabPage3.Controls.Add(Label15)
        TabPage3.Controls.Add(Panel11)
        TabPage3.Controls.Add(Label6)
        TabPage3.Controls.Add(Label12)
        TabPage3.Controls.Add(txtMonedaBase)
        TabPage3.Controls.Add(cmbTipoMoneda)
        TabPage3.Controls.Add(Label13)
        TabPage3.Location = New Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New Padding(3)
        TabPage3.Size = New Size(784, 449)
        TabPage3.TabIndex = 2
        TabPage3.Text = "💱 Monedas"
        TabPage3.UseVisualStyleBackColor = True
        ' 
        ' txtSiglasMonedaReferencial
        ' 
        txtSiglasMonedaReferencial.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtSiglasMonedaReferencial.Location = New Point(704, 61)
        txtSiglasMonedaReferencial.Name = "txtSiglasMonedaReferencial"
        txtSiglasMonedaReferencial.ReadOnly = True
        txtSiglasMonedaReferencial.Size = New Size(72, 22)
        txtSiglasMonedaReferencial.TabIndex = 9
        txtSiglasMonedaReferencial.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Location = New Point(237, 45)
        Label17.Name = "Label17"
        Label17.Size = New Size(56, 13)
        Label17.TabIndex = 11
        Label17.Text = "Operación"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Location = New Point(703, 45)
        Label16.Name = "Label16"
        Label16.Size = New Size(58, 13)
        Label16.TabIndex = 8
        Label16.Text = "Siglas Ref."
        ' 
        ' cmbOperacion
        ' 
        cmbOperacion.DropDownStyle = ComboBoxStyle.DropDownList
        cmbOperacion.Enabled = False
        cmbOperacion.FormattingEnabled = True
        cmbOperacion.Location = New Point(240, 61)
        cmbOperacion.Name = "cmbOperacion"
        cmbOperacion.Size = New Size(222, 21)
        cmbOperacion.TabIndex = 10
        ' 
        ' txtMonedaReferencial
        ' 
        txtMonedaReferencial.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtMonedaReferencial.Location = New Point(624, 61)
        txtMonedaReferencial.Name = "txtMonedaReferencial"
        txtMonedaReferencial.ReadOnly = True
        txtMonedaReferencial.Size = New Size(72, 22)
        txtMonedaReferencial.TabIndex = 5
        txtMonedaReferencial.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtSiglasMonedaBase
        ' 
        txtSiglasMonedaBase.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtSiglasMonedaBase.Location = New Point(546, 61)
        txtSiglasMonedaBase.Name = "txtSiglasMonedaBase"
        txtSiglasMonedaBase.ReadOnly = True
        txtSiglasMonedaBase.Size = New Size(72, 22)
        txtSiglasMonedaBase.TabIndex = 7
        txtSiglasMonedaBase.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Location = New Point(623, 45)
        Label14.Name = "Label14"
        Label14.Size = New Size(69, 13)
        Label14.TabIndex = 4
        Label14.Text = "Moneda Ref."
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Cursor = Cursors.Hand
        PictureBox1.Location = New Point(758, 5)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(18, 18)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 89
        PictureBox1.TabStop = False
        PictureBox1.Visible = False
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Location = New Point(545, 45)
        Label15.Name = "Label15"
        Label15.Size = New Size(65, 13)
        Label15.TabIndex = 6
        Label15.Text = "Siglas Base "
        ' 
        ' Panel11
        ' 
        Panel11.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel11.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel11.Location = New Point(11, 29)
        Panel11.Name = "Panel11"
        Panel11.Size = New Size(765, 2)
        Panel11.TabIndex = 129
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = Color.DimGray
        Label6.Location = New Point(8, 11)
        Label6.Name = "Label6"
        Label6.Size = New Size(237, 13)
        Label6.TabIndex = 128
        Label6.Text = "CONFIGURACIÓN DE MONEDAS EN BD"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(8, 45)
        Label12.Name = "Label12"
        Label12.Size = New Size(116, 13)
        Label12.TabIndex = 1
        Label12.Text = "Tipo de Base de Datos"
        ' 
        ' txtMonedaBase
        ' 
        txtMonedaBase.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtMonedaBase.Location = New Point(467, 61)
        txtMonedaBase.Name = "txtMonedaBase"
        txtMonedaBase.ReadOnly = True
        txtMonedaBase.Size = New Size(72, 22)
        txtMonedaBase.TabIndex = 3
        txtMonedaBase.TextAlign = HorizontalAlignment.Center
        ' 
        ' cmbTipoMoneda
        ' 
        cmbTipoMoneda.Cursor = Cursors.Hand
        cmbTipoMoneda.FormattingEnabled = True
        cmbTipoMoneda.Location = New Point(10, 61)
        cmbTipoMoneda.Name = "cmbTipoMoneda"
        cmbTipoMoneda.Size = New Size(222, 21)
        cmbTipoMoneda.TabIndex = 0
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Location = New Point(466, 45)
        Label13.Name = "Label13"
        Label13.Size = New Size(73, 13)
        Label13.TabIndex = 2
        Label13.Text = "Moneda Base"
        ' 
        ' TabPage4
        ' 
        TabPage4.Controls.Add(lblCxP)
        TabPage4.Controls.Add(lblCompras)
        TabPage4.Controls.Add(Label27)
        TabPage4.Controls.Add(Label26)
        TabPage4.Controls.Add(btnEjecutarCambio)
        TabPage4.Controls.Add(Panel13)
        TabPage4.Controls.Add(btnConsultarCompras)
        TabPage4.Controls.Add(Label25)
        TabPage4.Controls.Add(Label24)
        TabPage4.Controls.Add(dtpFechaHastaCompra)
        TabPage4.Controls.Add(dtpFechaDesdeCompra)
        TabPage4.Controls.Add(Panel12)
        TabPage4.Controls.Add(Label23)
        TabPage4.Location = New Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New Padding(3)
        TabPage4.Size = New Size(784, 449)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Procesos"
        TabPage4.UseVisualStyleBackColor = True
        ' 
        ' lblCxP
        ' 
        lblCxP.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblCxP.Location = New Point(565, 70)
        lblCxP.Name = "lblCxP"
        lblCxP.Size = New Size(45, 23)
        lblCxP.TabIndex = 142
        lblCxP.Text = "0"
        lblCxP.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' lblCompras
        ' 
        lblCompras.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblCompras.Location = New Point(479, 70)
        lblCompras.Name = "lblCompras"
        lblCompras.Size = New Size(45, 23)
        lblCompras.TabIndex = 141
        lblCompras.Text = "0"
        lblCompras.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label27
        ' 
        Label27.AutoSize = True
        Label27.Location = New Point(574, 48)
        Label27.Name = "Label27"
        Label27.Size = New Size(26, 13)
        Label27.TabIndex = 140
        Label27.Text = "CxP"
        ' 
        ' Label26
        ' 
        Label26.AutoSize = True
        Label26.Location = New Point(476, 48)
        Label26.Name = "Label26"
        Label26.Size = New Size(48, 13)
        Label26.TabIndex = 139
        Label26.Text = "Compras"
        ' 
        ' btnEjecutarCambio
        ' 
        btnEjecutarCambio.Enabled = False
        btnEjecutarCambio.Location = New Point(699, 70)
        btnEjecutarCambio.Name = "btnEjecutarCambio"
        btnEjecutarCambio.Size = New Size(75, 23)
        btnEjecutarCambio.TabIndex = 138
        btnEjecutarCambio.Text = "Ejecutar"
        btnEjecutarCambio.UseVisualStyleBackColor = True
        ' 
        ' Panel13
        ' 
        Panel13.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel13.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel13.Location = New Point(10, 114)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(765, 2)
        Panel13.TabIndex = 137
        ' 
        ' btnConsultarCompras
        ' 
        btnConsultarCompras.Enabled = False
        btnConsultarCompras.Location = New Point(325, 70)
        btnConsultarCompras.Name = "btnConsultarCompras"
        btnConsultarCompras.Size = New Size(75, 23)
        btnConsultarCompras.TabIndex = 136
        btnConsultarCompras.Text = "Consultar"
        btnConsultarCompras.UseVisualStyleBackColor = True
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.Location = New Point(169, 57)
        Label25.Name = "Label25"
        Label25.Size = New Size(35, 13)
        Label25.TabIndex = 135
        Label25.Text = "Hasta"
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.Location = New Point(21, 57)
        Label24.Name = "Label24"
        Label24.Size = New Size(38, 13)
        Label24.TabIndex = 134
        Label24.Text = "Desde"
        ' 
        ' dtpFechaHastaCompra
        ' 
        dtpFechaHastaCompra.CustomFormat = "dd/MM/yyyy"
        dtpFechaHastaCompra.Enabled = False
        dtpFechaHastaCompra.Format = DateTimePickerFormat.Custom
        dtpFechaHastaCompra.Location = New Point(172, 73)
        dtpFechaHastaCompra.Name = "dtpFechaHastaCompra"
        dtpFechaHastaCompra.Size = New Size(127, 20)
        dtpFechaHastaCompra.TabIndex = 133
        dtpFechaHastaCompra.Value = New Date(2026, 5, 18, 0, 0, 0, 0)
        ' 
        ' dtpFechaDesdeCompra
        ' 
        dtpFechaDesdeCompra.CustomFormat = "dd/MM/yyyy"
        dtpFechaDesdeCompra.Enabled = False
        dtpFechaDesdeCompra.Format = DateTimePickerFormat.Custom
        dtpFechaDesdeCompra.Location = New Point(24, 73)
        dtpFechaDesdeCompra.Name = "dtpFechaDesdeCompra"
        dtpFechaDesdeCompra.Size = New Size(127, 20)
        dtpFechaDesdeCompra.TabIndex = 132
        dtpFechaDesdeCompra.Value = New Date(2026, 5, 18, 0, 0, 0, 0)
        ' 
        ' Panel12
        ' 
        Panel12.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel12.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel12.Location = New Point(11, 35)
        Panel12.Name = "Panel12"
        Panel12.Size = New Size(765, 2)
        Panel12.TabIndex = 131
        ' 
        ' Label23
        ' 
        Label23.AutoSize = True
        Label23.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label23.ForeColor = Color.DimGray
        Label23.Location = New Point(8, 17)
        Label23.Name = "Label23"
        Label23.Size = New Size(360, 13)
        Label23.TabIndex = 130
        Label23.Text = "CORRECCIÓN DE FECHAS (Posteo y Documento) en Compras"
        ' 
        ' TabPage5
        ' 
        TabPage5.Controls.Add(chkNotificarFactor)
        TabPage5.Controls.Add(Panel14)
        TabPage5.Controls.Add(Label28)
        TabPage5.Location = New Point(4, 22)
        TabPage5.Name = "TabPage5"
        TabPage5.Padding = New Padding(3)
        TabPage5.Size = New Size(784, 449)
        TabPage5.TabIndex = 4
        TabPage5.Text = "Notificaciones Telegram"
        TabPage5.UseVisualStyleBackColor = True
        ' 
        ' chkNotificarFactor
        ' 
        chkNotificarFactor.AutoSize = True
        chkNotificarFactor.Cursor = Cursors.Hand
        chkNotificarFactor.Enabled = False
        chkNotificarFactor.Location = New Point(40, 67)
        chkNotificarFactor.Name = "chkNotificarFactor"
        chkNotificarFactor.Size = New Size(147, 17)
        chkNotificarFactor.TabIndex = 138
        chkNotificarFactor.Text = "Notificar cambio de factor"
        chkNotificarFactor.UseVisualStyleBackColor = True
        ' 
        ' Panel14
        ' 
        Panel14.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel14.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel14.Location = New Point(11, 34)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(765, 2)
        Panel14.TabIndex = 133
        ' 
        ' Label28
        ' 
        Label28.AutoSize = True
        Label28.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label28.ForeColor = Color.DimGray
        Label28.Location = New Point(8, 16)
        Label28.Name = "Label28"
        Label28.Size = New Size(267, 13)
        Label28.TabIndex = 132
        Label28.Text = "NOTIFICACIONES TELEGRAM DISPONIBLES"
        ' 
        ' btnEditar
        ' 
        btnEditar.BackColor = Color.Transparent
        btnEditar.BackgroundImageLayout = ImageLayout.Zoom
        btnEditar.Cursor = Cursors.Hand
        btnEditar.Enabled = False
        btnEditar.FlatAppearance.BorderSize = 0
        btnEditar.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(33), CByte(50), CByte(70))
        btnEditar.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(12), CByte(61), CByte(92))
        btnEditar.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnEditar.ForeColor = Color.Black
        btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), Image)
        btnEditar.ImageAlign = ContentAlignment.MiddleLeft
        btnEditar.Location = New Point(620, 548)
        btnEditar.Name = "btnEditar"
        btnEditar.Size = New Size(85, 35)
        btnEditar.TabIndex = 134
        btnEditar.Text = "  Guardar"
        btnEditar.TextAlign = ContentAlignment.MiddleRight
        btnEditar.UseVisualStyleBackColor = False
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.Location = New Point(9, 12)
        Label22.Name = "Label22"
        Label22.Size = New Size(126, 13)
        Label22.TabIndex = 139
        Label22.Text = "Conexiones configuradas"
        ' 
        ' btnNewConexion
        ' 
        btnNewConexion.BackColor = Color.Transparent
        btnNewConexion.BackgroundImageLayout = ImageLayout.None
        btnNewConexion.Cursor = Cursors.Hand
        btnNewConexion.FlatAppearance.BorderSize = 0
        btnNewConexion.FlatAppearance.MouseDownBackColor = Color.FromArgb(CByte(33), CByte(50), CByte(70))
        btnNewConexion.FlatAppearance.MouseOverBackColor = Color.FromArgb(CByte(12), CByte(61), CByte(92))
        btnNewConexion.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnNewConexion.ForeColor = Color.Black
        btnNewConexion.Image = CType(resources.GetObject("btnNewConexion.Image"), Image)
        btnNewConexion.ImageAlign = ContentAlignment.MiddleLeft
        btnNewConexion.Location = New Point(626, 16)
        btnNewConexion.Name = "btnNewConexion"
        btnNewConexion.Size = New Size(174, 49)
        btnNewConexion.TabIndex = 138
        btnNewConexion.Text = "Configurar Conexión SQL"
        btnNewConexion.TextAlign = ContentAlignment.MiddleRight
        btnNewConexion.UseVisualStyleBackColor = False
        ' 
        ' cmbConexiones
        ' 
        cmbConexiones.Cursor = Cursors.Hand
        cmbConexiones.DropDownStyle = ComboBoxStyle.DropDownList
        cmbConexiones.Font = New Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmbConexiones.FormattingEnabled = True
        cmbConexiones.Location = New Point(9, 28)
        cmbConexiones.Name = "cmbConexiones"
        cmbConexiones.Size = New Size(604, 28)
        cmbConexiones.TabIndex = 137
        ' 
        ' rbSinIva
        ' 
        rbSinIva.AutoSize = True
        rbSinIva.Cursor = Cursors.Hand
        rbSinIva.Enabled = False
        rbSinIva.Location = New Point(953, 410)
        rbSinIva.Name = "rbSinIva"
        rbSinIva.Size = New Size(60, 17)
        rbSinIva.TabIndex = 85
        rbSinIva.TabStop = True
        rbSinIva.Text = "Sin IVA"
        rbSinIva.UseVisualStyleBackColor = True
        ' 
        ' rbConIva
        ' 
        rbConIva.AutoSize = True
        rbConIva.Cursor = Cursors.Hand
        rbConIva.Enabled = False
        rbConIva.Location = New Point(882, 410)
        rbConIva.Name = "rbConIva"
        rbConIva.Size = New Size(64, 17)
        rbConIva.TabIndex = 84
        rbConIva.TabStop = True
        rbConIva.Text = "Con IVA"
        rbConIva.UseVisualStyleBackColor = True
        ' 
        ' chkActCxC
        ' 
        chkActCxC.Cursor = Cursors.Hand
        chkActCxC.Enabled = False
        chkActCxC.Font = New Font("Tahoma", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkActCxC.ForeColor = Color.Black
        chkActCxC.Location = New Point(847, 389)
        chkActCxC.Name = "chkActCxC"
        chkActCxC.Size = New Size(127, 21)
        chkActCxC.TabIndex = 83
        chkActCxC.Text = "Actualizar NE CxC"
        chkActCxC.UseVisualStyleBackColor = True
        ' 
        ' chkSP
        ' 
        chkSP.Cursor = Cursors.Hand
        chkSP.Enabled = False
        chkSP.Font = New Font("Tahoma", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkSP.ForeColor = Color.FromArgb(CByte(192), CByte(64), CByte(0))
        chkSP.Location = New Point(847, 333)
        chkSP.Name = "chkSP"
        chkSP.Size = New Size(180, 19)
        chkSP.TabIndex = 96
        chkSP.Text = "Actualiza Precios con SP"
        chkSP.UseVisualStyleBackColor = True
        chkSP.Visible = False
        ' 
        ' chkProdImp
        ' 
        chkProdImp.Cursor = Cursors.Hand
        chkProdImp.Enabled = False
        chkProdImp.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkProdImp.ForeColor = Color.Black
        chkProdImp.Location = New Point(847, 306)
        chkProdImp.Name = "chkProdImp"
        chkProdImp.Size = New Size(158, 21)
        chkProdImp.TabIndex = 130
        chkProdImp.Text = "Usa Productos Importados"
        chkProdImp.UseVisualStyleBackColor = True
        chkProdImp.Visible = False
        ' 
        ' chkDolarRefPvp
        ' 
        chkDolarRefPvp.Cursor = Cursors.Hand
        chkDolarRefPvp.Enabled = False
        chkDolarRefPvp.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkDolarRefPvp.ForeColor = Color.Black
        chkDolarRefPvp.Location = New Point(847, 358)
        chkDolarRefPvp.Name = "chkDolarRefPvp"
        chkDolarRefPvp.Size = New Size(212, 21)
        chkDolarRefPvp.TabIndex = 97
        chkDolarRefPvp.Text = "Actualizar PVP Automatico $ REF"
        chkDolarRefPvp.UseVisualStyleBackColor = True
        chkDolarRefPvp.Visible = False
        ' 
        ' chkBD
        ' 
        chkBD.Cursor = Cursors.Hand
        chkBD.Enabled = False
        chkBD.Font = New Font("Tahoma", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkBD.ForeColor = Color.Green
        chkBD.Location = New Point(847, 285)
        chkBD.Name = "chkBD"
        chkBD.Size = New Size(149, 15)
        chkBD.TabIndex = 79
        chkBD.Text = "Base de Datos en USD"
        chkBD.UseVisualStyleBackColor = True
        chkBD.Visible = False
        ' 
        ' linkUrlWeb
        ' 
        linkUrlWeb.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        linkUrlWeb.Font = New Font("Microsoft Sans Serif", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        linkUrlWeb.Location = New Point(438, 645)
        linkUrlWeb.Name = "linkUrlWeb"
        linkUrlWeb.Size = New Size(378, 28)
        linkUrlWeb.TabIndex = 87
        linkUrlWeb.TabStop = True
        linkUrlWeb.Text = "LinkLabel1"
        linkUrlWeb.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Panel6
        ' 
        Panel6.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Panel6.BackColor = Color.FromArgb(CByte(255), CByte(128), CByte(0))
        Panel6.Location = New Point(-13, 43)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(836, 5)
        Panel6.TabIndex = 123
        ' 
        ' Label18
        ' 
        Label18.Font = New Font("Microsoft Sans Serif", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label18.Location = New Point(3, 2)
        Label18.Name = "Label18"
        Label18.Size = New Size(379, 40)
        Label18.TabIndex = 122
        Label18.Text = "Configuración General"
        Label18.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Panel7
        ' 
        Panel7.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Panel7.BackColor = Color.FromArgb(CByte(255), CByte(128), CByte(0))
        Panel7.Location = New Point(-8, 679)
        Panel7.Name = "Panel7"
        Panel7.Size = New Size(836, 5)
        Panel7.TabIndex = 124
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(832, 538)
        Button1.Name = "Button1"
        Button1.Size = New Size(105, 23)
        Button1.TabIndex = 126
        Button1.Text = "Button1"
        Button1.UseVisualStyleBackColor = True
        Button1.Visible = False
        ' 
        ' btnCerrar
        ' 
        btnCerrar.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        btnCerrar.Cursor = Cursors.Hand
        btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), Image)
        btnCerrar.Location = New Point(782, 5)
        btnCerrar.Name = "btnCerrar"
        btnCerrar.Size = New Size(33, 34)
        btnCerrar.SizeMode = PictureBoxSizeMode.StretchImage
        btnCerrar.TabIndex = 121
        btnCerrar.TabStop = False
        ' 
        ' rbSinIvaPvp
        ' 
        rbSinIvaPvp.AutoSize = True
        rbSinIvaPvp.Cursor = Cursors.Hand
        rbSinIvaPvp.Enabled = False
        rbSinIvaPvp.Location = New Point(121, 29)
        rbSinIvaPvp.Name = "rbSinIvaPvp"
        rbSinIvaPvp.Size = New Size(60, 17)
        rbSinIvaPvp.TabIndex = 99
        rbSinIvaPvp.TabStop = True
        rbSinIvaPvp.Text = "Sin IVA"
        rbSinIvaPvp.UseVisualStyleBackColor = True
        ' 
        ' rbConIvaPvp
        ' 
        rbConIvaPvp.AutoSize = True
        rbConIvaPvp.Cursor = Cursors.Hand
        rbConIvaPvp.Enabled = False
        rbConIvaPvp.Location = New Point(30, 29)
        rbConIvaPvp.Name = "rbConIvaPvp"
        rbConIvaPvp.Size = New Size(64, 17)
        rbConIvaPvp.TabIndex = 98
        rbConIvaPvp.TabStop = True
        rbConIvaPvp.Text = "Con IVA"
        rbConIvaPvp.UseVisualStyleBackColor = True
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(rbConIvaPvp)
        GroupBox3.Controls.Add(rbSinIvaPvp)
        GroupBox3.Location = New Point(877, 144)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(224, 55)
        GroupBox3.TabIndex = 101
        GroupBox3.TabStop = False
        GroupBox3.Visible = False
        ' 
        ' frmConfigurarConexion
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        ClientSize = New Size(820, 684)
        ControlBox = False
        Controls.Add(chkDolarRefPvp)
        Controls.Add(Button1)
        Controls.Add(chkBD)
        Controls.Add(Panel7)
        Controls.Add(rbSinIva)
        Controls.Add(Panel6)
        Controls.Add(Label18)
        Controls.Add(rbConIva)
        Controls.Add(btnCerrar)
        Controls.Add(chkSP)
        Controls.Add(chkActCxC)
        Controls.Add(linkUrlWeb)
        Controls.Add(GroupBox1)
        Controls.Add(chkProdImp)
        Controls.Add(GroupBox3)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "frmConfigurarConexion"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Configurar Conexiones"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage1.PerformLayout()
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        TabPage5.ResumeLayout(False)
        TabPage5.PerformLayout()
        CType(btnCerrar, ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
