Partial Class frmCargaMasiva
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCargaMasiva))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.chkOpeI = New System.Windows.Forms.CheckBox()
        Me.chkIva = New System.Windows.Forms.CheckBox()
        Me.cmdExportar = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.panelActualizando = New System.Windows.Forms.Panel()
        Me.lblPanelDescrip = New System.Windows.Forms.Label()
        Me.lblPanelPorcentaje = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.lblTotalRegistros = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbEmpresa = New System.Windows.Forms.ComboBox()
        Me.cmdLimpiar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbDeposito = New System.Windows.Forms.ComboBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbTipo = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnBuscarArchivo = New System.Windows.Forms.Button()
        Me.txtRutaArchivo = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblTipoBd = New System.Windows.Forms.Label()
        Me.btnProcesar = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CodItems = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Refere = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodInstancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descripcion2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descripcion3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Marca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Inidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Impuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostoUsd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pvp1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pvp2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pvp3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioU1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioU2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioU3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Existencia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOferta1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOferta2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrecioOferta3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2.SuspendLayout()
        Me.panelActualizando.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkOpeI
        '
        Me.chkOpeI.AutoSize = True
        Me.chkOpeI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkOpeI.Enabled = False
        Me.chkOpeI.Location = New System.Drawing.Point(149, 434)
        Me.chkOpeI.Name = "chkOpeI"
        Me.chkOpeI.Size = New System.Drawing.Size(168, 17)
        Me.chkOpeI.TabIndex = 96
        Me.chkOpeI.Text = "Crear Operación de Inventario"
        Me.chkOpeI.UseVisualStyleBackColor = True
        '
        'chkIva
        '
        Me.chkIva.AutoSize = True
        Me.chkIva.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIva.Enabled = False
        Me.chkIva.Location = New System.Drawing.Point(149, 415)
        Me.chkIva.Name = "chkIva"
        Me.chkIva.Size = New System.Drawing.Size(109, 17)
        Me.chkIva.TabIndex = 95
        Me.chkIva.Text = "Impuesto Incluido"
        Me.chkIva.UseVisualStyleBackColor = True
        '
        'cmdExportar
        '
        Me.cmdExportar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmdExportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdExportar.Enabled = False
        Me.cmdExportar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportar.ForeColor = System.Drawing.Color.Gainsboro
        Me.cmdExportar.Image = CType(resources.GetObject("cmdExportar.Image"), System.Drawing.Image)
        Me.cmdExportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExportar.Location = New System.Drawing.Point(13, 411)
        Me.cmdExportar.Name = "cmdExportar"
        Me.cmdExportar.Size = New System.Drawing.Size(130, 45)
        Me.cmdExportar.TabIndex = 94
        Me.cmdExportar.Text = "Exportar Instancias"
        Me.cmdExportar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExportar.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.panelActualizando)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.lblTotalRegistros)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 162)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(688, 239)
        Me.GroupBox2.TabIndex = 93
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Productos y/o Servicios"
        '
        'panelActualizando
        '
        Me.panelActualizando.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelActualizando.Controls.Add(Me.lblPanelDescrip)
        Me.panelActualizando.Controls.Add(Me.lblPanelPorcentaje)
        Me.panelActualizando.Controls.Add(Me.Label3)
        Me.panelActualizando.Controls.Add(Me.ProgressBar1)
        Me.panelActualizando.Location = New System.Drawing.Point(184, 72)
        Me.panelActualizando.Name = "panelActualizando"
        Me.panelActualizando.Size = New System.Drawing.Size(321, 94)
        Me.panelActualizando.TabIndex = 214
        Me.panelActualizando.Visible = False
        '
        'lblPanelDescrip
        '
        Me.lblPanelDescrip.AutoSize = True
        Me.lblPanelDescrip.Location = New System.Drawing.Point(7, 5)
        Me.lblPanelDescrip.Name = "lblPanelDescrip"
        Me.lblPanelDescrip.Size = New System.Drawing.Size(43, 13)
        Me.lblPanelDescrip.TabIndex = 3
        Me.lblPanelDescrip.Text = "Descrip"
        '
        'lblPanelPorcentaje
        '
        Me.lblPanelPorcentaje.AutoSize = True
        Me.lblPanelPorcentaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelPorcentaje.Location = New System.Drawing.Point(7, 27)
        Me.lblPanelPorcentaje.Name = "lblPanelPorcentaje"
        Me.lblPanelPorcentaje.Size = New System.Drawing.Size(23, 13)
        Me.lblPanelPorcentaje.TabIndex = 2
        Me.lblPanelPorcentaje.Text = "0%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(221, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Actualizando Información, espere por favor ..."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 43)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(300, 23)
        Me.ProgressBar1.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodItems, Me.Refere, Me.CodInstancia, Me.Descripcion, Me.Descripcion2, Me.Descripcion3, Me.Marca, Me.Inidad, Me.Impuesto, Me.CostoUsd, Me.Pvp1, Me.Pvp2, Me.Pvp3, Me.PrecioU1, Me.PrecioU2, Me.PrecioU3, Me.Existencia, Me.PrecioOferta1, Me.PrecioOferta2, Me.PrecioOferta3})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(11, 17)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(666, 190)
        Me.DataGridView1.TabIndex = 1
        '
        'lblTotalRegistros
        '
        Me.lblTotalRegistros.AutoSize = True
        Me.lblTotalRegistros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRegistros.Location = New System.Drawing.Point(109, 212)
        Me.lblTotalRegistros.Name = "lblTotalRegistros"
        Me.lblTotalRegistros.Size = New System.Drawing.Size(15, 16)
        Me.lblTotalRegistros.TabIndex = 47
        Me.lblTotalRegistros.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 214)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Total Registros:"
        '
        'cmbEmpresa
        '
        Me.cmbEmpresa.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbEmpresa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbEmpresa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmpresa.FormattingEnabled = True
        Me.cmbEmpresa.Location = New System.Drawing.Point(13, 87)
        Me.cmbEmpresa.Name = "cmbEmpresa"
        Me.cmbEmpresa.Size = New System.Drawing.Size(345, 21)
        Me.cmbEmpresa.TabIndex = 91
        '
        'cmdLimpiar
        '
        Me.cmdLimpiar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.cmdLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdLimpiar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLimpiar.ForeColor = System.Drawing.Color.Gainsboro
        Me.cmdLimpiar.Image = CType(resources.GetObject("cmdLimpiar.Image"), System.Drawing.Image)
        Me.cmdLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdLimpiar.Location = New System.Drawing.Point(13, 457)
        Me.cmdLimpiar.Name = "cmdLimpiar"
        Me.cmdLimpiar.Size = New System.Drawing.Size(130, 45)
        Me.cmdLimpiar.TabIndex = 88
        Me.cmdLimpiar.Text = "Limpiar"
        Me.cmdLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdLimpiar.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 15)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Deposito destino:"
        '
        'cmbDeposito
        '
        Me.cmbDeposito.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbDeposito.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDeposito.Enabled = False
        Me.cmbDeposito.FormattingEnabled = True
        Me.cmbDeposito.Location = New System.Drawing.Point(13, 136)
        Me.cmbDeposito.Name = "cmbDeposito"
        Me.cmbDeposito.Size = New System.Drawing.Size(345, 21)
        Me.cmbDeposito.TabIndex = 85
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(-6, 47)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(725, 5)
        Me.Panel6.TabIndex = 194
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(659, 40)
        Me.Label4.TabIndex = 193
        Me.Label4.Text = "Importar (Crea y Modifica Productos y Servicios)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.Location = New System.Drawing.Point(676, 5)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(33, 34)
        Me.btnCerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCerrar.TabIndex = 192
        Me.btnCerrar.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(364, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(143, 14)
        Me.Label9.TabIndex = 202
        Me.Label9.Text = "Productos o Servicios:"
        '
        'cmbTipo
        '
        Me.cmbTipo.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbTipo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipo.Enabled = False
        Me.cmbTipo.FormattingEnabled = True
        Me.cmbTipo.Location = New System.Drawing.Point(367, 87)
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.Size = New System.Drawing.Size(177, 21)
        Me.cmbTipo.TabIndex = 201
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 14)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "Empresa"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(364, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 15)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "Ruta de Plantilla:"
        '
        'btnBuscarArchivo
        '
        Me.btnBuscarArchivo.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnBuscarArchivo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuscarArchivo.Enabled = False
        Me.btnBuscarArchivo.Image = CType(resources.GetObject("btnBuscarArchivo.Image"), System.Drawing.Image)
        Me.btnBuscarArchivo.Location = New System.Drawing.Point(660, 121)
        Me.btnBuscarArchivo.Name = "btnBuscarArchivo"
        Me.btnBuscarArchivo.Size = New System.Drawing.Size(45, 45)
        Me.btnBuscarArchivo.TabIndex = 204
        Me.btnBuscarArchivo.Text = "..."
        Me.btnBuscarArchivo.UseVisualStyleBackColor = False
        '
        'txtRutaArchivo
        '
        Me.txtRutaArchivo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRutaArchivo.Location = New System.Drawing.Point(367, 137)
        Me.txtRutaArchivo.Name = "txtRutaArchivo"
        Me.txtRutaArchivo.ReadOnly = True
        Me.txtRutaArchivo.Size = New System.Drawing.Size(289, 20)
        Me.txtRutaArchivo.TabIndex = 203
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(539, 429)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(162, 46)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 207
        Me.PictureBox3.TabStop = False
        '
        'lblTipoBd
        '
        Me.lblTipoBd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTipoBd.BackColor = System.Drawing.Color.Black
        Me.lblTipoBd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoBd.ForeColor = System.Drawing.Color.Cyan
        Me.lblTipoBd.Location = New System.Drawing.Point(539, 478)
        Me.lblTipoBd.Name = "lblTipoBd"
        Me.lblTipoBd.Size = New System.Drawing.Size(162, 23)
        Me.lblTipoBd.TabIndex = 206
        Me.lblTipoBd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnProcesar
        '
        Me.btnProcesar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnProcesar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnProcesar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProcesar.FlatAppearance.BorderSize = 0
        Me.btnProcesar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnProcesar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnProcesar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcesar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnProcesar.Image = CType(resources.GetObject("btnProcesar.Image"), System.Drawing.Image)
        Me.btnProcesar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProcesar.Location = New System.Drawing.Point(291, 457)
        Me.btnProcesar.Name = "btnProcesar"
        Me.btnProcesar.Size = New System.Drawing.Size(130, 45)
        Me.btnProcesar.TabIndex = 208
        Me.btnProcesar.Text = "   Procesar"
        Me.btnProcesar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProcesar.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(0, 508)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(716, 5)
        Me.Panel2.TabIndex = 209
        '
        'CodItems
        '
        Me.CodItems.HeaderText = "Código"
        Me.CodItems.Name = "CodItems"
        Me.CodItems.ReadOnly = True
        '
        'Refere
        '
        Me.Refere.HeaderText = "Referencia"
        Me.Refere.Name = "Refere"
        Me.Refere.ReadOnly = True
        '
        'CodInstancia
        '
        Me.CodInstancia.HeaderText = "Instancia"
        Me.CodInstancia.Name = "CodInstancia"
        Me.CodInstancia.ReadOnly = True
        '
        'Descripcion
        '
        Me.Descripcion.HeaderText = "Descripción"
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.ReadOnly = True
        Me.Descripcion.Width = 200
        '
        'Descripcion2
        '
        Me.Descripcion2.HeaderText = "Descripción 2"
        Me.Descripcion2.Name = "Descripcion2"
        Me.Descripcion2.ReadOnly = True
        '
        'Descripcion3
        '
        Me.Descripcion3.HeaderText = "Descripción 3"
        Me.Descripcion3.Name = "Descripcion3"
        Me.Descripcion3.ReadOnly = True
        '
        'Marca
        '
        Me.Marca.HeaderText = "Marca"
        Me.Marca.Name = "Marca"
        Me.Marca.ReadOnly = True
        '
        'Inidad
        '
        Me.Inidad.HeaderText = "Unidad"
        Me.Inidad.Name = "Inidad"
        Me.Inidad.ReadOnly = True
        '
        'Impuesto
        '
        Me.Impuesto.HeaderText = "Impuesto"
        Me.Impuesto.Name = "Impuesto"
        Me.Impuesto.ReadOnly = True
        '
        'CostoUsd
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CostoUsd.DefaultCellStyle = DataGridViewCellStyle1
        Me.CostoUsd.HeaderText = "Costo Act"
        Me.CostoUsd.Name = "CostoUsd"
        Me.CostoUsd.ReadOnly = True
        '
        'Pvp1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Pvp1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Pvp1.HeaderText = "Precio 1"
        Me.Pvp1.Name = "Pvp1"
        Me.Pvp1.ReadOnly = True
        '
        'Pvp2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Pvp2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Pvp2.HeaderText = "Precio 2"
        Me.Pvp2.Name = "Pvp2"
        Me.Pvp2.ReadOnly = True
        '
        'Pvp3
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Pvp3.DefaultCellStyle = DataGridViewCellStyle4
        Me.Pvp3.HeaderText = "Precio 3"
        Me.Pvp3.Name = "Pvp3"
        Me.Pvp3.ReadOnly = True
        '
        'PrecioU1
        '
        Me.PrecioU1.HeaderText = "Precio U1"
        Me.PrecioU1.Name = "PrecioU1"
        Me.PrecioU1.ReadOnly = True
        '
        'PrecioU2
        '
        Me.PrecioU2.HeaderText = "Precio U2"
        Me.PrecioU2.Name = "PrecioU2"
        Me.PrecioU2.ReadOnly = True
        '
        'PrecioU3
        '
        Me.PrecioU3.HeaderText = "Precio U3"
        Me.PrecioU3.Name = "PrecioU3"
        Me.PrecioU3.ReadOnly = True
        '
        'Existencia
        '
        Me.Existencia.HeaderText = "Existencia"
        Me.Existencia.Name = "Existencia"
        Me.Existencia.ReadOnly = True
        '
        'PrecioOferta1
        '
        Me.PrecioOferta1.HeaderText = "Precio Oferta 1"
        Me.PrecioOferta1.Name = "PrecioOferta1"
        Me.PrecioOferta1.ReadOnly = True
        '
        'PrecioOferta2
        '
        Me.PrecioOferta2.HeaderText = "Precio Oferta 2"
        Me.PrecioOferta2.Name = "PrecioOferta2"
        Me.PrecioOferta2.ReadOnly = True
        '
        'PrecioOferta3
        '
        Me.PrecioOferta3.HeaderText = "Precio Oferta 3"
        Me.PrecioOferta3.Name = "PrecioOferta3"
        Me.PrecioOferta3.ReadOnly = True
        '
        'frmCargaMasiva
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(713, 513)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnProcesar)
        Me.Controls.Add(Me.cmdLimpiar)
        Me.Controls.Add(Me.chkOpeI)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.chkIva)
        Me.Controls.Add(Me.lblTipoBd)
        Me.Controls.Add(Me.cmdExportar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnBuscarArchivo)
        Me.Controls.Add(Me.txtRutaArchivo)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmbTipo)
        Me.Controls.Add(Me.cmbEmpresa)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.cmbDeposito)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCargaMasiva"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crea y Modifica de Forma Masiva"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.panelActualizando.ResumeLayout(False)
        Me.panelActualizando.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
