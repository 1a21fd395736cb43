Partial Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbEmpresa As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbInstancia As System.Windows.Forms.ComboBox
    Friend WithEvents chkExistencia As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbMarca As System.Windows.Forms.ComboBox
    Friend WithEvents grpActualizar As System.Windows.Forms.GroupBox
    Friend WithEvents chkOferta As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecioU As System.Windows.Forms.CheckBox
    Friend WithEvents chkLotes As System.Windows.Forms.CheckBox
    Friend WithEvents chkTasaSimplyDolar As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblIva As System.Windows.Forms.Label
    Friend WithEvents txtFactor As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTotalRegistros As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdBcv As System.Windows.Forms.Button
    Friend WithEvents chkPorPorcentaje As System.Windows.Forms.CheckBox
    Friend WithEvents lblPorcentaje As System.Windows.Forms.Label
    Friend WithEvents chkBD As System.Windows.Forms.CheckBox
    Friend WithEvents lblTipoBd As System.Windows.Forms.Label
    Friend WithEvents txtFactorSympli As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbRedondeo As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnActualizar As System.Windows.Forms.Button
    Friend WithEvents btnDiferencia As System.Windows.Forms.Button
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnConsultar As System.Windows.Forms.Button
    Friend WithEvents lblCronometro As System.Windows.Forms.Label
    Friend WithEvents tmrCronometro As System.Windows.Forms.Timer
    Friend WithEvents chkPrecio1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecio2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecio3 As System.Windows.Forms.CheckBox
    Friend WithEvents CodItems As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostoAct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Precio1Bs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Precio2Bs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Precio3Bs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostoUsd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pvp1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pvp2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pvp3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PorPvp1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PorPvp2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PorPvp3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EsExento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Iva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PvpdolarU1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PvpdolarU2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PvpdolarU3 As System.Windows.Forms.DataGridViewTextBoxColumn

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActualizarPrecios))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbEmpresa = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbTipo = New System.Windows.Forms.ComboBox()
        Me.chkExistencia = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbInstancia = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbMarca = New System.Windows.Forms.ComboBox()
        Me.btnConsultar = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CodItems = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostoAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Precio1Bs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Precio2Bs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Precio3Bs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostoUsd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pvp1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pvp2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pvp3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PorPvp1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PorPvp2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PorPvp3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EsExento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Iva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PvpdolarU1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PvpdolarU2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PvpdolarU3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PvpOferta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PvpOferta2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PvpOferta3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTotalRegistros = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.grpActualizar = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFactor = New System.Windows.Forms.TextBox()
        Me.cmdBcv = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numericDecimal = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbRedondeo = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFactorSympli = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblIva = New System.Windows.Forms.Label()
        Me.chkPrecio1 = New System.Windows.Forms.CheckBox()
        Me.chkPrecio2 = New System.Windows.Forms.CheckBox()
        Me.chkPrecio3 = New System.Windows.Forms.CheckBox()
        Me.chkPrecioU = New System.Windows.Forms.CheckBox()
        Me.chkPrecioU1 = New System.Windows.Forms.CheckBox()
        Me.chkPrecioU2 = New System.Windows.Forms.CheckBox()
        Me.chkPrecioU3 = New System.Windows.Forms.CheckBox()
        Me.chkOferta = New System.Windows.Forms.CheckBox()
        Me.chkLotes = New System.Windows.Forms.CheckBox()
        Me.chkTasaSimplyDolar = New System.Windows.Forms.CheckBox()
        Me.chkPorPorcentaje = New System.Windows.Forms.CheckBox()
        Me.chkBD = New System.Windows.Forms.CheckBox()
        Me.btnActualizar = New System.Windows.Forms.Button()
        Me.btnDiferencia = New System.Windows.Forms.Button()
        Me.btnLimpiar = New System.Windows.Forms.Button()
        Me.lblTipoBd = New System.Windows.Forms.Label()
        Me.lblCronometro = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblPorcentaje = New System.Windows.Forms.Label()
        Me.lblPorProgress = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.panelActualizando = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblPanelDescrip = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.lblPanelPorcentaje = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tmrCronometro = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpActualizar.SuspendLayout()
        Me.panelActualizando.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numericDecimal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 2)
        Me.Label11.Size = New System.Drawing.Size(500, 40)
        Me.Label11.Text = "Actualizar Precios"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Name = "Label11"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.Location = New System.Drawing.Point(955, 5)
        Me.btnCerrar.Size = New System.Drawing.Size(33, 34)
        Me.btnCerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCerrar.TabStop = False
        Me.btnCerrar.Name = "btnCerrar"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(-10, 44)
        Me.Panel6.Size = New System.Drawing.Size(1014, 5)
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.Name = "Panel6"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnConsultar)
        Me.GroupBox1.Controls.Add(Me.cmbMarca)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbInstancia)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.chkExistencia)
        Me.GroupBox1.Controls.Add(Me.cmbTipo)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbEmpresa)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 50)
        Me.GroupBox1.Size = New System.Drawing.Size(990, 104)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 13)
        Me.Label1.Text = "Empresa:"
        Me.Label1.Name = "Label1"
        '
        'cmbEmpresa
        '
        Me.cmbEmpresa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbEmpresa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmpresa.FormattingEnabled = True
        Me.cmbEmpresa.Location = New System.Drawing.Point(6, 29)
        Me.cmbEmpresa.Size = New System.Drawing.Size(397, 21)
        Me.cmbEmpresa.Name = "cmbEmpresa"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(408, 13)
        Me.Label9.Text = "Productos o Servicios:"
        Me.Label9.Name = "Label9"
        '
        'cmbTipo
        '
        Me.cmbTipo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipo.Enabled = False
        Me.cmbTipo.FormattingEnabled = True
        Me.cmbTipo.Location = New System.Drawing.Point(411, 29)
        Me.cmbTipo.Size = New System.Drawing.Size(183, 21)
        Me.cmbTipo.Name = "cmbTipo"
        '
        'chkExistencia
        '
        Me.chkExistencia.AutoSize = True
        Me.chkExistencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkExistencia.Enabled = False
        Me.chkExistencia.Location = New System.Drawing.Point(603, 31)
        Me.chkExistencia.Size = New System.Drawing.Size(154, 17)
        Me.chkExistencia.Text = "Productos con existencias."
        Me.chkExistencia.UseVisualStyleBackColor = True
        Me.chkExistencia.Name = "chkExistencia"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 54)
        Me.Label2.Text = "Instancias:"
        Me.Label2.Name = "Label2"
        '
        'cmbInstancia
        '
        Me.cmbInstancia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbInstancia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInstancia.Enabled = False
        Me.cmbInstancia.FormattingEnabled = True
        Me.cmbInstancia.Location = New System.Drawing.Point(6, 70)
        Me.cmbInstancia.Size = New System.Drawing.Size(397, 21)
        Me.cmbInstancia.Name = "cmbInstancia"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(408, 54)
        Me.Label3.Text = "Marca:"
        Me.Label3.Name = "Label3"
        '
        'cmbMarca
        '
        Me.cmbMarca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMarca.Enabled = False
        Me.cmbMarca.FormattingEnabled = True
        Me.cmbMarca.Location = New System.Drawing.Point(411, 70)
        Me.cmbMarca.Size = New System.Drawing.Size(183, 21)
        Me.cmbMarca.Name = "cmbMarca"
        '
        'btnConsultar
        '
        Me.btnConsultar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnConsultar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConsultar.Enabled = False
        Me.btnConsultar.FlatAppearance.BorderSize = 0
        Me.btnConsultar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConsultar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsultar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnConsultar.Image = CType(resources.GetObject("btnConsultar.Image"), System.Drawing.Image)
        Me.btnConsultar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConsultar.Location = New System.Drawing.Point(850, 51)
        Me.btnConsultar.Size = New System.Drawing.Size(130, 40)
        Me.btnConsultar.Text = "  Consultar"
        Me.btnConsultar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConsultar.UseVisualStyleBackColor = False
        Me.btnConsultar.Name = "btnConsultar"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.lblTotalRegistros)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.DataGridView1)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 156)
        Me.GroupBox3.Size = New System.Drawing.Size(990, 262)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Productos y/o Servicios"
        Me.GroupBox3.Name = "GroupBox3"
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodItems, Me.Descripcion, Me.CostoAct, Me.Precio1Bs, Me.Precio2Bs, Me.Precio3Bs, Me.CostoUsd, Me.Pvp1, Me.Pvp2, Me.Pvp3, Me.PorPvp1, Me.PorPvp2, Me.PorPvp3, Me.EsExento, Me.Iva, Me.PvpdolarU1, Me.PvpdolarU2, Me.PvpdolarU3, Me.PvpOferta, Me.Check, Me.PvpOferta2, Me.PvpOferta3})
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(6, 19)
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(978, 215)
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Name = "DataGridView1"
        '
        'CodItems
        '
        Me.CodItems.Frozen = True
        Me.CodItems.HeaderText = "Código"
        Me.CodItems.ReadOnly = True
        Me.CodItems.Name = "CodItems"
        '
        'Descripcion
        '
        Me.Descripcion.Frozen = True
        Me.Descripcion.HeaderText = "Descripción"
        Me.Descripcion.ReadOnly = True
        Me.Descripcion.Width = 200
        Me.Descripcion.Name = "Descripcion"
        '
        'CostoAct
        '
        Me.CostoAct.HeaderText = "Costo Bs"
        Me.CostoAct.ReadOnly = True
        Me.CostoAct.Name = "CostoAct"
        '
        'Precio1Bs
        '
        Me.Precio1Bs.HeaderText = "Precio 1 Bs"
        Me.Precio1Bs.ReadOnly = True
        Me.Precio1Bs.Name = "Precio1Bs"
        '
        'Precio2Bs
        '
        Me.Precio2Bs.HeaderText = "Precio 2 Bs"
        Me.Precio2Bs.ReadOnly = True
        Me.Precio2Bs.Name = "Precio2Bs"
        '
        'Precio3Bs
        '
        Me.Precio3Bs.HeaderText = "Precio 3 Bs"
        Me.Precio3Bs.ReadOnly = True
        Me.Precio3Bs.Name = "Precio3Bs"
        '
        'CostoUsd
        '
        Me.CostoUsd.HeaderText = "Costo Usd"
        Me.CostoUsd.ReadOnly = True
        Me.CostoUsd.Name = "CostoUsd"
        '
        'Pvp1
        '
        Me.Pvp1.HeaderText = "Pvp 1 Usd"
        Me.Pvp1.ReadOnly = True
        Me.Pvp1.Name = "Pvp1"
        '
        'Pvp2
        '
        Me.Pvp2.HeaderText = "Pvp 2 Usd"
        Me.Pvp2.ReadOnly = True
        Me.Pvp2.Name = "Pvp2"
        '
        'Pvp3
        '
        Me.Pvp3.HeaderText = "Pvp 3 Usd"
        Me.Pvp3.ReadOnly = True
        Me.Pvp3.Name = "Pvp3"
        '
        'PorPvp1
        '
        Me.PorPvp1.HeaderText = "% Pvp 1"
        Me.PorPvp1.ReadOnly = True
        Me.PorPvp1.Visible = False
        Me.PorPvp1.Width = 80
        Me.PorPvp1.Name = "PorPvp1"
        '
        'PorPvp2
        '
        Me.PorPvp2.HeaderText = "% Pvp 2"
        Me.PorPvp2.ReadOnly = True
        Me.PorPvp2.Visible = False
        Me.PorPvp2.Width = 80
        Me.PorPvp2.Name = "PorPvp2"
        '
        'PorPvp3
        '
        Me.PorPvp3.HeaderText = "% Pvp 3"
        Me.PorPvp3.ReadOnly = True
        Me.PorPvp3.Visible = False
        Me.PorPvp3.Width = 80
        Me.PorPvp3.Name = "PorPvp3"
        '
        'EsExento
        '
        Me.EsExento.HeaderText = "EsExento"
        Me.EsExento.ReadOnly = True
        Me.EsExento.Visible = False
        Me.EsExento.Name = "EsExento"
        '
        'Iva
        '
        Me.Iva.HeaderText = "Iva"
        Me.Iva.ReadOnly = True
        Me.Iva.Visible = False
        Me.Iva.Name = "Iva"
        '
        'PvpdolarU1
        '
        Me.PvpdolarU1.HeaderText = "Pvp U1 Usd"
        Me.PvpdolarU1.ReadOnly = True
        Me.PvpdolarU1.Width = 80
        Me.PvpdolarU1.Name = "PvpdolarU1"
        '
        'PvpdolarU2
        '
        Me.PvpdolarU2.HeaderText = "Pvp U2 Usd"
        Me.PvpdolarU2.ReadOnly = True
        Me.PvpdolarU2.Width = 80
        Me.PvpdolarU2.Name = "PvpdolarU2"
        '
        'PvpdolarU3
        '
        Me.PvpdolarU3.HeaderText = "Pvp U3 Usd"
        Me.PvpdolarU3.ReadOnly = True
        Me.PvpdolarU3.Width = 80
        Me.PvpdolarU3.Name = "PvpdolarU3"
        '
        'PvpOferta
        '
        Me.PvpOferta.HeaderText = "Pvp Oferta Usd"
        Me.PvpOferta.ReadOnly = True
        Me.PvpOferta.Name = "PvpOferta"
        '
        'Check
        '
        Me.Check.HeaderText = "Actualizar"
        Me.Check.ReadOnly = True
        Me.Check.Width = 70
        Me.Check.Name = "Check"
        '
        'PvpOferta2
        '
        Me.PvpOferta2.HeaderText = "Pvp Oferta 2 Usd"
        Me.PvpOferta2.ReadOnly = True
        Me.PvpOferta2.Name = "PvpOferta2"
        '
        'PvpOferta3
        '
        Me.PvpOferta3.HeaderText = "Pvp Oferta 3 Usd"
        Me.PvpOferta3.ReadOnly = True
        Me.PvpOferta3.Name = "PvpOferta3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 240)
        Me.Label5.Text = "Total Registros:"
        Me.Label5.Name = "Label5"
        '
        'lblTotalRegistros
        '
        Me.lblTotalRegistros.AutoSize = True
        Me.lblTotalRegistros.Location = New System.Drawing.Point(109, 238)
        Me.lblTotalRegistros.Text = "0"
        Me.lblTotalRegistros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRegistros.Name = "lblTotalRegistros"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(840, 240)
        Me.CheckBox1.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox1.Text = "Seleccionar todos"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Name = "CheckBox1"
        '
        'grpActualizar
        '
        Me.grpActualizar.Controls.Add(Me.chkBD)
        Me.grpActualizar.Controls.Add(Me.chkPorPorcentaje)
        Me.grpActualizar.Controls.Add(Me.chkTasaSimplyDolar)
        Me.grpActualizar.Controls.Add(Me.chkLotes)
        Me.grpActualizar.Controls.Add(Me.chkOferta)
        Me.grpActualizar.Controls.Add(Me.chkPrecioU3)
        Me.grpActualizar.Controls.Add(Me.chkPrecioU2)
        Me.grpActualizar.Controls.Add(Me.chkPrecioU1)
        Me.grpActualizar.Controls.Add(Me.chkPrecioU)
        Me.grpActualizar.Controls.Add(Me.chkPrecio3)
        Me.grpActualizar.Controls.Add(Me.chkPrecio2)
        Me.grpActualizar.Controls.Add(Me.chkPrecio1)
        Me.grpActualizar.Controls.Add(Me.lblIva)
        Me.grpActualizar.Controls.Add(Me.Label7)
        Me.grpActualizar.Controls.Add(Me.txtFactorSympli)
        Me.grpActualizar.Controls.Add(Me.Label8)
        Me.grpActualizar.Controls.Add(Me.cmbRedondeo)
        Me.grpActualizar.Controls.Add(Me.Label6)
        Me.grpActualizar.Controls.Add(Me.numericDecimal)
        Me.grpActualizar.Controls.Add(Me.Label10)
        Me.grpActualizar.Controls.Add(Me.cmdBcv)
        Me.grpActualizar.Controls.Add(Me.txtFactor)
        Me.grpActualizar.Controls.Add(Me.Label4)
        Me.grpActualizar.Enabled = False
        Me.grpActualizar.Location = New System.Drawing.Point(2, 420)
        Me.grpActualizar.Size = New System.Drawing.Size(660, 172)
        Me.grpActualizar.TabStop = False
        Me.grpActualizar.Text = "Actualizar"
        Me.grpActualizar.Name = "grpActualizar"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 22)
        Me.Label4.Text = "Tasa / Factor:"
        Me.Label4.Name = "Label4"
        '
        'txtFactor
        '
        Me.txtFactor.Location = New System.Drawing.Point(10, 38)
        Me.txtFactor.Size = New System.Drawing.Size(110, 20)
        Me.txtFactor.Text = "0"
        Me.txtFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFactor.Name = "txtFactor"
        '
        'cmdBcv
        '
        Me.cmdBcv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdBcv.Location = New System.Drawing.Point(125, 36)
        Me.cmdBcv.Size = New System.Drawing.Size(60, 24)
        Me.cmdBcv.Text = "BCV"
        Me.cmdBcv.UseVisualStyleBackColor = True
        Me.cmdBcv.Name = "cmdBcv"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(195, 22)
        Me.Label10.Text = "Decimales:"
        Me.Label10.Name = "Label10"
        '
        'numericDecimal
        '
        Me.numericDecimal.Location = New System.Drawing.Point(195, 38)
        Me.numericDecimal.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.numericDecimal.Size = New System.Drawing.Size(50, 20)
        Me.numericDecimal.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.numericDecimal.Name = "numericDecimal"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(255, 22)
        Me.Label6.Text = "Redondeo:"
        Me.Label6.Name = "Label6"
        '
        'cmbRedondeo
        '
        Me.cmbRedondeo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbRedondeo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRedondeo.FormattingEnabled = True
        Me.cmbRedondeo.Location = New System.Drawing.Point(255, 38)
        Me.cmbRedondeo.Size = New System.Drawing.Size(110, 21)
        Me.cmbRedondeo.Name = "cmbRedondeo"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(375, 22)
        Me.Label8.Text = "Factor Simply:"
        Me.Label8.Name = "Label8"
        '
        'txtFactorSympli
        '
        Me.txtFactorSympli.Location = New System.Drawing.Point(375, 38)
        Me.txtFactorSympli.Size = New System.Drawing.Size(90, 20)
        Me.txtFactorSympli.Text = "0"
        Me.txtFactorSympli.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFactorSympli.Name = "txtFactorSympli"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(475, 22)
        Me.Label7.Text = "Iva %:"
        Me.Label7.Name = "Label7"
        '
        'lblIva
        '
        Me.lblIva.AutoSize = True
        Me.lblIva.Location = New System.Drawing.Point(475, 41)
        Me.lblIva.Text = "0"
        Me.lblIva.Name = "lblIva"
        '
        'chkPrecio1
        '
        Me.chkPrecio1.AutoSize = True
        Me.chkPrecio1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecio1.Location = New System.Drawing.Point(10, 72)
        Me.chkPrecio1.Size = New System.Drawing.Size(120, 17)
        Me.chkPrecio1.Text = "Precio 1"
        Me.chkPrecio1.UseVisualStyleBackColor = True
        Me.chkPrecio1.Name = "chkPrecio1"
        '
        'chkPrecio2
        '
        Me.chkPrecio2.AutoSize = True
        Me.chkPrecio2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecio2.Location = New System.Drawing.Point(10, 95)
        Me.chkPrecio2.Size = New System.Drawing.Size(120, 17)
        Me.chkPrecio2.Text = "Precio 2"
        Me.chkPrecio2.UseVisualStyleBackColor = True
        Me.chkPrecio2.Name = "chkPrecio2"
        '
        'chkPrecio3
        '
        Me.chkPrecio3.AutoSize = True
        Me.chkPrecio3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecio3.Location = New System.Drawing.Point(10, 118)
        Me.chkPrecio3.Size = New System.Drawing.Size(120, 17)
        Me.chkPrecio3.Text = "Precio 3"
        Me.chkPrecio3.UseVisualStyleBackColor = True
        Me.chkPrecio3.Name = "chkPrecio3"
        '
        'chkPrecioU
        '
        Me.chkPrecioU.AutoSize = True
        Me.chkPrecioU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecioU.Location = New System.Drawing.Point(125, 141)
        Me.chkPrecioU.Size = New System.Drawing.Size(120, 17)
        Me.chkPrecioU.Text = "Precios unitarios"
        Me.chkPrecioU.UseVisualStyleBackColor = True
        Me.chkPrecioU.Name = "chkPrecioU"
        '
        'chkPrecioU1
        '
        Me.chkPrecioU1.AutoSize = True
        Me.chkPrecioU1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecioU1.Location = New System.Drawing.Point(125, 72)
        Me.chkPrecioU1.Size = New System.Drawing.Size(120, 17)
        Me.chkPrecioU1.Text = "Precio U1"
        Me.chkPrecioU1.UseVisualStyleBackColor = True
        Me.chkPrecioU1.Name = "chkPrecioU1"
        '
        'chkPrecioU2
        '
        Me.chkPrecioU2.AutoSize = True
        Me.chkPrecioU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecioU2.Location = New System.Drawing.Point(125, 95)
        Me.chkPrecioU2.Size = New System.Drawing.Size(120, 17)
        Me.chkPrecioU2.Text = "Precio U2"
        Me.chkPrecioU2.UseVisualStyleBackColor = True
        Me.chkPrecioU2.Name = "chkPrecioU2"
        '
        'chkPrecioU3
        '
        Me.chkPrecioU3.AutoSize = True
        Me.chkPrecioU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecioU3.Location = New System.Drawing.Point(125, 118)
        Me.chkPrecioU3.Size = New System.Drawing.Size(120, 17)
        Me.chkPrecioU3.Text = "Precio U3"
        Me.chkPrecioU3.UseVisualStyleBackColor = True
        Me.chkPrecioU3.Name = "chkPrecioU3"
        '
        'chkOferta
        '
        Me.chkOferta.AutoSize = True
        Me.chkOferta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkOferta.Location = New System.Drawing.Point(255, 72)
        Me.chkOferta.Size = New System.Drawing.Size(120, 17)
        Me.chkOferta.Text = "Ofertas"
        Me.chkOferta.UseVisualStyleBackColor = True
        Me.chkOferta.Name = "chkOferta"
        '
        'chkLotes
        '
        Me.chkLotes.AutoSize = True
        Me.chkLotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkLotes.Location = New System.Drawing.Point(255, 95)
        Me.chkLotes.Size = New System.Drawing.Size(120, 17)
        Me.chkLotes.Text = "Lotes"
        Me.chkLotes.UseVisualStyleBackColor = True
        Me.chkLotes.Name = "chkLotes"
        '
        'chkTasaSimplyDolar
        '
        Me.chkTasaSimplyDolar.AutoSize = True
        Me.chkTasaSimplyDolar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTasaSimplyDolar.Location = New System.Drawing.Point(255, 118)
        Me.chkTasaSimplyDolar.Size = New System.Drawing.Size(120, 17)
        Me.chkTasaSimplyDolar.Text = "Tasa Simply Dólar"
        Me.chkTasaSimplyDolar.UseVisualStyleBackColor = True
        Me.chkTasaSimplyDolar.Name = "chkTasaSimplyDolar"
        '
        'chkPorPorcentaje
        '
        Me.chkPorPorcentaje.AutoSize = True
        Me.chkPorPorcentaje.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPorPorcentaje.Location = New System.Drawing.Point(420, 72)
        Me.chkPorPorcentaje.Size = New System.Drawing.Size(120, 17)
        Me.chkPorPorcentaje.Text = "Por porcentaje"
        Me.chkPorPorcentaje.UseVisualStyleBackColor = True
        Me.chkPorPorcentaje.Name = "chkPorPorcentaje"
        '
        'chkBD
        '
        Me.chkBD.AutoSize = True
        Me.chkBD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkBD.Enabled = False
        Me.chkBD.Location = New System.Drawing.Point(420, 95)
        Me.chkBD.Size = New System.Drawing.Size(120, 17)
        Me.chkBD.Text = "Base de datos en $"
        Me.chkBD.UseVisualStyleBackColor = True
        Me.chkBD.Name = "chkBD"
        '
        'btnActualizar
        '
        Me.btnActualizar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnActualizar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnActualizar.FlatAppearance.BorderSize = 0
        Me.btnActualizar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActualizar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnActualizar.Location = New System.Drawing.Point(670, 430)
        Me.btnActualizar.Size = New System.Drawing.Size(150, 45)
        Me.btnActualizar.Text = "   Actualizar"
        Me.btnActualizar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnActualizar.UseVisualStyleBackColor = False
        Me.btnActualizar.Name = "btnActualizar"
        '
        'btnDiferencia
        '
        Me.btnDiferencia.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnDiferencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDiferencia.Enabled = False
        Me.btnDiferencia.FlatAppearance.BorderSize = 0
        Me.btnDiferencia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiferencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiferencia.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnDiferencia.Image = CType(resources.GetObject("btnDiferencia.Image"), System.Drawing.Image)
        Me.btnDiferencia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDiferencia.Location = New System.Drawing.Point(830, 430)
        Me.btnDiferencia.Size = New System.Drawing.Size(150, 45)
        Me.btnDiferencia.Text = "   Diferencias"
        Me.btnDiferencia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDiferencia.UseVisualStyleBackColor = False
        Me.btnDiferencia.Name = "btnDiferencia"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.FlatAppearance.BorderSize = 0
        Me.btnLimpiar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLimpiar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpiar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnLimpiar.Image = CType(resources.GetObject("btnLimpiar.Image"), System.Drawing.Image)
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(670, 480)
        Me.btnLimpiar.Size = New System.Drawing.Size(150, 45)
        Me.btnLimpiar.Text = "   Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = False
        Me.btnLimpiar.Name = "btnLimpiar"
        '
        'lblTipoBd
        '
        Me.lblTipoBd.BackColor = System.Drawing.Color.Black
        Me.lblTipoBd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoBd.ForeColor = System.Drawing.Color.Cyan
        Me.lblTipoBd.Location = New System.Drawing.Point(830, 480)
        Me.lblTipoBd.Size = New System.Drawing.Size(150, 23)
        Me.lblTipoBd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTipoBd.Name = "lblTipoBd"
        '
        'lblCronometro
        '
        Me.lblCronometro.AutoSize = True
        Me.lblCronometro.Location = New System.Drawing.Point(830, 508)
        Me.lblCronometro.Text = "00:00:00:0"
        Me.lblCronometro.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCronometro.Name = "lblCronometro"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(670, 532)
        Me.Label12.Text = "Progreso:"
        Me.Label12.Name = "Label12"
        '
        'lblPorcentaje
        '
        Me.lblPorcentaje.AutoSize = True
        Me.lblPorcentaje.Location = New System.Drawing.Point(730, 532)
        Me.lblPorcentaje.Text = "0"
        Me.lblPorcentaje.Name = "lblPorcentaje"
        '
        'lblPorProgress
        '
        Me.lblPorProgress.AutoSize = True
        Me.lblPorProgress.Location = New System.Drawing.Point(940, 532)
        Me.lblPorProgress.Text = "0%"
        Me.lblPorProgress.Name = "lblPorProgress"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(670, 550)
        Me.ProgressBar1.Size = New System.Drawing.Size(310, 23)
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'panelActualizando
        '
        Me.panelActualizando.Controls.Add(Me.lblPanelPorcentaje)
        Me.panelActualizando.Controls.Add(Me.ProgressBar2)
        Me.panelActualizando.Controls.Add(Me.lblPanelDescrip)
        Me.panelActualizando.Controls.Add(Me.Label13)
        Me.panelActualizando.BackColor = System.Drawing.Color.White
        Me.panelActualizando.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelActualizando.Location = New System.Drawing.Point(250, 250)
        Me.panelActualizando.Size = New System.Drawing.Size(500, 120)
        Me.panelActualizando.Visible = False
        Me.panelActualizando.Name = "panelActualizando"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 10)
        Me.Label13.Text = "Actualizando precios..."
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Name = "Label13"
        '
        'lblPanelDescrip
        '
        Me.lblPanelDescrip.Size = New System.Drawing.Size(480, 13)
        Me.lblPanelDescrip.Location = New System.Drawing.Point(10, 40)
        Me.lblPanelDescrip.Text = ""
        Me.lblPanelDescrip.Name = "lblPanelDescrip"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(10, 60)
        Me.ProgressBar2.Size = New System.Drawing.Size(478, 23)
        Me.ProgressBar2.Name = "ProgressBar2"
        '
        'lblPanelPorcentaje
        '
        Me.lblPanelPorcentaje.AutoSize = True
        Me.lblPanelPorcentaje.Location = New System.Drawing.Point(10, 90)
        Me.lblPanelPorcentaje.Text = "0% Completado"
        Me.lblPanelPorcentaje.Name = "lblPanelPorcentaje"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(-10, 598)
        Me.Panel2.Size = New System.Drawing.Size(1014, 5)
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Name = "Panel2"
        '
        'tmrCronometro
        '
        Me.tmrCronometro.Interval = 100
        '
        'frmActualizarPrecios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(994, 603)
        Me.ControlBox = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualizar Precios"
        Me.KeyPreview = True
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.panelActualizando)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lblPorProgress)
        Me.Controls.Add(Me.lblPorcentaje)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblCronometro)
        Me.Controls.Add(Me.lblTipoBd)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnDiferencia)
        Me.Controls.Add(Me.btnActualizar)
        Me.Controls.Add(Me.grpActualizar)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.Label11)
        Me.Name = "frmActualizarPrecios"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpActualizar.ResumeLayout(False)
        Me.grpActualizar.PerformLayout()
        Me.panelActualizando.ResumeLayout(False)
        Me.panelActualizando.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numericDecimal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
