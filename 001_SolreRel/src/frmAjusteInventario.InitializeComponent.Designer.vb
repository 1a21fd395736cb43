Partial Class frmAjusteInventario
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim PvpdolarU1DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim PvpdolarU2DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim PvpdolarU3DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAjusteInventario))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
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
        Me.lblTotalRegistros = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnConsultar = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbMarca = New System.Windows.Forms.ComboBox()
        Me.chkExistencia = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbInstancia = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbTipo = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbEmpresa = New System.Windows.Forms.ComboBox()
        Me.chkIva = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbAjuste = New System.Windows.Forms.ComboBox()
        Me.txtPrecio1 = New System.Windows.Forms.TextBox()
        Me.txtPrecio2 = New System.Windows.Forms.TextBox()
        Me.txtPrecio3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPrecioU3 = New System.Windows.Forms.TextBox()
        Me.txtPrecioU2 = New System.Windows.Forms.TextBox()
        Me.txtPrecioU1 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblTipoBd = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbPrecio1 = New System.Windows.Forms.ComboBox()
        Me.cmbPrecio2 = New System.Windows.Forms.ComboBox()
        Me.cmbPrecio3 = New System.Windows.Forms.ComboBox()
        Me.cmbPrecioU3 = New System.Windows.Forms.ComboBox()
        Me.cmbPrecioU2 = New System.Windows.Forms.ComboBox()
        Me.cmbPrecioU1 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnClean = New System.Windows.Forms.Button()
        Me.btnProcesar = New System.Windows.Forms.Button()
        Me.btnVistaPrevia = New System.Windows.Forms.Button()
        Me.btnCerrar = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblPorcentaje = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(Me.lblTotalRegistros)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 156)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(758, 229)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Productos y/o Servicios"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodItems, Me.Descripcion, Me.CostoAct, Me.Precio1Bs, Me.Precio2Bs, Me.Precio3Bs, Me.CostoUsd, Me.Pvp1, Me.Pvp2, Me.Pvp3, Me.PorPvp1, Me.PorPvp2, Me.PorPvp3, Me.EsExento, Me.Iva, Me.PvpdolarU1, Me.PvpdolarU2, Me.PvpdolarU3, Me.PvpOferta})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(6, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(747, 187)
        Me.DataGridView1.TabIndex = 48
        '
        'CodItems
        '
        Me.CodItems.Frozen = True
        Me.CodItems.HeaderText = "Código"
        Me.CodItems.Name = "CodItems"
        Me.CodItems.ReadOnly = True
        '
        'Descripcion
        '
        Me.Descripcion.Frozen = True
        Me.Descripcion.HeaderText = "Descripción"
        Me.Descripcion.Name = "Descripcion"
        Me.Descripcion.ReadOnly = True
        Me.Descripcion.Width = 200
        '
        'CostoAct
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CostoAct.DefaultCellStyle = DataGridViewCellStyle1
        Me.CostoAct.HeaderText = "Costo Bs"
        Me.CostoAct.Name = "CostoAct"
        Me.CostoAct.ReadOnly = True
        Me.CostoAct.Visible = False
        '
        'Precio1Bs
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Precio1Bs.DefaultCellStyle = DataGridViewCellStyle2
        Me.Precio1Bs.HeaderText = "Precio 1 Bs"
        Me.Precio1Bs.Name = "Precio1Bs"
        Me.Precio1Bs.ReadOnly = True
        Me.Precio1Bs.Visible = False
        '
        'Precio2Bs
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Precio2Bs.DefaultCellStyle = DataGridViewCellStyle3
        Me.Precio2Bs.HeaderText = "Precio 2 Bs"
        Me.Precio2Bs.Name = "Precio2Bs"
        Me.Precio2Bs.ReadOnly = True
        Me.Precio2Bs.Visible = False
        '
        'Precio3Bs
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Precio3Bs.DefaultCellStyle = DataGridViewCellStyle4
        Me.Precio3Bs.HeaderText = "Precio 3 Bs"
        Me.Precio3Bs.Name = "Precio3Bs"
        Me.Precio3Bs.ReadOnly = True
        Me.Precio3Bs.Visible = False
        '
        'CostoUsd
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CostoUsd.DefaultCellStyle = DataGridViewCellStyle5
        Me.CostoUsd.HeaderText = "Costo Usd"
        Me.CostoUsd.Name = "CostoUsd"
        Me.CostoUsd.ReadOnly = True
        '
        'Pvp1
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Pvp1.DefaultCellStyle = DataGridViewCellStyle6
        Me.Pvp1.HeaderText = "Pvp 1 Usd"
        Me.Pvp1.Name = "Pvp1"
        Me.Pvp1.ReadOnly = True
        '
        'Pvp2
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Pvp2.DefaultCellStyle = DataGridViewCellStyle7
        Me.Pvp2.HeaderText = "Pvp 2 Usd"
        Me.Pvp2.Name = "Pvp2"
        Me.Pvp2.ReadOnly = True
        '
        'Pvp3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Pvp3.DefaultCellStyle = DataGridViewCellStyle8
        Me.Pvp3.HeaderText = "Pvp 3 Usd"
        Me.Pvp3.Name = "Pvp3"
        Me.Pvp3.ReadOnly = True
        '
        'PorPvp1
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PorPvp1.DefaultCellStyle = DataGridViewCellStyle9
        Me.PorPvp1.HeaderText = "% Pvp 1"
        Me.PorPvp1.Name = "PorPvp1"
        Me.PorPvp1.ReadOnly = True
        Me.PorPvp1.Width = 80
        '
        'PorPvp2
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PorPvp2.DefaultCellStyle = DataGridViewCellStyle10
        Me.PorPvp2.HeaderText = "% Pvp 2"
        Me.PorPvp2.Name = "PorPvp2"
        Me.PorPvp2.ReadOnly = True
        Me.PorPvp2.Width = 80
        '
        'PorPvp3
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PorPvp3.DefaultCellStyle = DataGridViewCellStyle11
        Me.PorPvp3.HeaderText = "% Pvp 3"
        Me.PorPvp3.Name = "PorPvp3"
        Me.PorPvp3.ReadOnly = True
        Me.PorPvp3.Width = 80
        '
        'EsExento
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EsExento.DefaultCellStyle = DataGridViewCellStyle12
        Me.EsExento.HeaderText = "EsExento"
        Me.EsExento.Name = "EsExento"
        Me.EsExento.ReadOnly = True
        '
        'Iva
        '
        Me.Iva.HeaderText = "Iva"
        Me.Iva.Name = "Iva"
        Me.Iva.ReadOnly = True
        '
        'PvpdolarU1
        '
        PvpdolarU1DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PvpdolarU1.DefaultCellStyle = PvpdolarU1DefaultCellStyle
        Me.PvpdolarU1.HeaderText = "Pvp U1 Usd"
        Me.PvpdolarU1.Name = "PvpdolarU1"
        Me.PvpdolarU1.ReadOnly = True
        Me.PvpdolarU1.Width = 80
        '
        'PvpdolarU2
        '
        PvpdolarU2DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PvpdolarU2.DefaultCellStyle = PvpdolarU2DefaultCellStyle
        Me.PvpdolarU2.HeaderText = "Pvp U2 Usd"
        Me.PvpdolarU2.Name = "PvpdolarU2"
        Me.PvpdolarU2.ReadOnly = True
        Me.PvpdolarU2.Width = 80
        '
        'PvpdolarU3
        '
        PvpdolarU3DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PvpdolarU3.DefaultCellStyle = PvpdolarU3DefaultCellStyle
        Me.PvpdolarU3.HeaderText = "Pvp U3 Usd"
        Me.PvpdolarU3.Name = "PvpdolarU3"
        Me.PvpdolarU3.ReadOnly = True
        Me.PvpdolarU3.Width = 80
        '
        'PvpOferta
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PvpOferta.DefaultCellStyle = DataGridViewCellStyle15
        Me.PvpOferta.HeaderText = "Pvp Oferta Usd"
        Me.PvpOferta.Name = "PvpOferta"
        Me.PvpOferta.ReadOnly = True
        '
        'lblTotalRegistros
        '
        Me.lblTotalRegistros.AutoSize = True
        Me.lblTotalRegistros.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalRegistros.Location = New System.Drawing.Point(109, 208)
        Me.lblTotalRegistros.Name = "lblTotalRegistros"
        Me.lblTotalRegistros.Size = New System.Drawing.Size(15, 16)
        Me.lblTotalRegistros.TabIndex = 47
        Me.lblTotalRegistros.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Total Registros:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.btnConsultar)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbMarca)
        Me.GroupBox1.Controls.Add(Me.chkExistencia)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbInstancia)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.cmbTipo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbEmpresa)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(758, 104)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(408, 54)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 133
        Me.Label21.Text = "Marca:"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel5.Location = New System.Drawing.Point(615, 51)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(5, 40)
        Me.Panel5.TabIndex = 132
        '
        'btnConsultar
        '
        Me.btnConsultar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnConsultar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnConsultar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConsultar.Enabled = False
        Me.btnConsultar.FlatAppearance.BorderSize = 0
        Me.btnConsultar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnConsultar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnConsultar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConsultar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConsultar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnConsultar.Image = CType(resources.GetObject("btnConsultar.Image"), System.Drawing.Image)
        Me.btnConsultar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConsultar.Location = New System.Drawing.Point(620, 51)
        Me.btnConsultar.Name = "btnConsultar"
        Me.btnConsultar.Size = New System.Drawing.Size(130, 40)
        Me.btnConsultar.TabIndex = 131
        Me.btnConsultar.Text = "  Consultar"
        Me.btnConsultar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConsultar.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(636, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 130
        Me.Label20.Text = "Factor:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(631, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Marca:"
        '
        'cmbMarca
        '
        Me.cmbMarca.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbMarca.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMarca.Enabled = False
        Me.cmbMarca.FormattingEnabled = True
        Me.cmbMarca.Location = New System.Drawing.Point(411, 70)
        Me.cmbMarca.Name = "cmbMarca"
        Me.cmbMarca.Size = New System.Drawing.Size(183, 21)
        Me.cmbMarca.TabIndex = 72
        '
        'chkExistencia
        '
        Me.chkExistencia.AutoSize = True
        Me.chkExistencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkExistencia.Enabled = False
        Me.chkExistencia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExistencia.Location = New System.Drawing.Point(603, 28)
        Me.chkExistencia.Name = "chkExistencia"
        Me.chkExistencia.Size = New System.Drawing.Size(154, 17)
        Me.chkExistencia.TabIndex = 70
        Me.chkExistencia.Text = "Productos con existencias."
        Me.chkExistencia.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Instancias:"
        '
        'cmbInstancia
        '
        Me.cmbInstancia.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbInstancia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbInstancia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInstancia.Enabled = False
        Me.cmbInstancia.FormattingEnabled = True
        Me.cmbInstancia.Location = New System.Drawing.Point(6, 70)
        Me.cmbInstancia.Name = "cmbInstancia"
        Me.cmbInstancia.Size = New System.Drawing.Size(397, 21)
        Me.cmbInstancia.TabIndex = 66
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(408, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(113, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Productos o Servicios:"
        '
        'cmbTipo
        '
        Me.cmbTipo.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbTipo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipo.Enabled = False
        Me.cmbTipo.FormattingEnabled = True
        Me.cmbTipo.Location = New System.Drawing.Point(411, 29)
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.Size = New System.Drawing.Size(183, 21)
        Me.cmbTipo.TabIndex = 64
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Empresa:"
        '
        'cmbEmpresa
        '
        Me.cmbEmpresa.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbEmpresa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbEmpresa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmpresa.FormattingEnabled = True
        Me.cmbEmpresa.Location = New System.Drawing.Point(6, 29)
        Me.cmbEmpresa.Name = "cmbEmpresa"
        Me.cmbEmpresa.Size = New System.Drawing.Size(397, 21)
        Me.cmbEmpresa.TabIndex = 6
        '
        'chkIva
        '
        Me.chkIva.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkIva.Enabled = False
        Me.chkIva.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIva.Location = New System.Drawing.Point(188, 386)
        Me.chkIva.Name = "chkIva"
        Me.chkIva.Size = New System.Drawing.Size(116, 19)
        Me.chkIva.TabIndex = 77
        Me.chkIva.Text = "Incluir Impuesto"
        Me.chkIva.UseVisualStyleBackColor = True
        Me.chkIva.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 390)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Ajuste por:"
        '
        'cmbAjuste
        '
        Me.cmbAjuste.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbAjuste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbAjuste.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAjuste.FormattingEnabled = True
        Me.cmbAjuste.Location = New System.Drawing.Point(16, 406)
        Me.cmbAjuste.Name = "cmbAjuste"
        Me.cmbAjuste.Size = New System.Drawing.Size(288, 21)
        Me.cmbAjuste.TabIndex = 78
        '
        'txtPrecio1
        '
        Me.txtPrecio1.Location = New System.Drawing.Point(65, 46)
        Me.txtPrecio1.Name = "txtPrecio1"
        Me.txtPrecio1.Size = New System.Drawing.Size(61, 20)
        Me.txtPrecio1.TabIndex = 82
        Me.txtPrecio1.Text = "0"
        Me.txtPrecio1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrecio2
        '
        Me.txtPrecio2.Location = New System.Drawing.Point(65, 72)
        Me.txtPrecio2.Name = "txtPrecio2"
        Me.txtPrecio2.Size = New System.Drawing.Size(61, 20)
        Me.txtPrecio2.TabIndex = 83
        Me.txtPrecio2.Text = "0"
        Me.txtPrecio2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrecio3
        '
        Me.txtPrecio3.Location = New System.Drawing.Point(65, 98)
        Me.txtPrecio3.Name = "txtPrecio3"
        Me.txtPrecio3.Size = New System.Drawing.Size(61, 20)
        Me.txtPrecio3.TabIndex = 84
        Me.txtPrecio3.Text = "0"
        Me.txtPrecio3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Precio 1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "Precio 2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "Precio 3"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(128, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 91
        Me.Label10.Text = "%"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(128, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 13)
        Me.Label11.TabIndex = 92
        Me.Label11.Text = "%"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(128, 101)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 93
        Me.Label12.Text = "%"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(133, 99)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 13)
        Me.Label13.TabIndex = 102
        Me.Label13.Text = "%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(133, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 13)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "%"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(133, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 13)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 99
        Me.Label16.Text = "Precio U3"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(54, 13)
        Me.Label17.TabIndex = 98
        Me.Label17.Text = "Precio U2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 13)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "Precio U1"
        '
        'txtPrecioU3
        '
        Me.txtPrecioU3.Location = New System.Drawing.Point(70, 96)
        Me.txtPrecioU3.Name = "txtPrecioU3"
        Me.txtPrecioU3.Size = New System.Drawing.Size(61, 20)
        Me.txtPrecioU3.TabIndex = 96
        Me.txtPrecioU3.Text = "0"
        Me.txtPrecioU3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrecioU2
        '
        Me.txtPrecioU2.Location = New System.Drawing.Point(70, 70)
        Me.txtPrecioU2.Name = "txtPrecioU2"
        Me.txtPrecioU2.Size = New System.Drawing.Size(61, 20)
        Me.txtPrecioU2.TabIndex = 95
        Me.txtPrecioU2.Text = "0"
        Me.txtPrecioU2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPrecioU1
        '
        Me.txtPrecioU1.Location = New System.Drawing.Point(70, 44)
        Me.txtPrecioU1.Name = "txtPrecioU1"
        Me.txtPrecioU1.Size = New System.Drawing.Size(61, 20)
        Me.txtPrecioU1.TabIndex = 94
        Me.txtPrecioU1.Text = "0"
        Me.txtPrecioU1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(-10, 44)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(784, 5)
        Me.Panel6.TabIndex = 123
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(379, 40)
        Me.Label19.TabIndex = 122
        Me.Label19.Text = "Ajuste de Inventario"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTipoBd
        '
        Me.lblTipoBd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTipoBd.BackColor = System.Drawing.Color.Black
        Me.lblTipoBd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoBd.ForeColor = System.Drawing.Color.Cyan
        Me.lblTipoBd.Location = New System.Drawing.Point(617, 388)
        Me.lblTipoBd.Name = "lblTipoBd"
        Me.lblTipoBd.Size = New System.Drawing.Size(142, 23)
        Me.lblTipoBd.TabIndex = 131
        Me.lblTipoBd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(-10, 578)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(784, 5)
        Me.Panel2.TabIndex = 129
        '
        'cmbPrecio1
        '
        Me.cmbPrecio1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbPrecio1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbPrecio1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrecio1.Enabled = False
        Me.cmbPrecio1.FormattingEnabled = True
        Me.cmbPrecio1.Location = New System.Drawing.Point(153, 45)
        Me.cmbPrecio1.Name = "cmbPrecio1"
        Me.cmbPrecio1.Size = New System.Drawing.Size(118, 21)
        Me.cmbPrecio1.TabIndex = 136
        '
        'cmbPrecio2
        '
        Me.cmbPrecio2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbPrecio2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbPrecio2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrecio2.Enabled = False
        Me.cmbPrecio2.FormattingEnabled = True
        Me.cmbPrecio2.Location = New System.Drawing.Point(153, 72)
        Me.cmbPrecio2.Name = "cmbPrecio2"
        Me.cmbPrecio2.Size = New System.Drawing.Size(118, 21)
        Me.cmbPrecio2.TabIndex = 137
        '
        'cmbPrecio3
        '
        Me.cmbPrecio3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbPrecio3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbPrecio3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrecio3.Enabled = False
        Me.cmbPrecio3.FormattingEnabled = True
        Me.cmbPrecio3.Location = New System.Drawing.Point(153, 98)
        Me.cmbPrecio3.Name = "cmbPrecio3"
        Me.cmbPrecio3.Size = New System.Drawing.Size(118, 21)
        Me.cmbPrecio3.TabIndex = 138
        '
        'cmbPrecioU3
        '
        Me.cmbPrecioU3.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbPrecioU3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbPrecioU3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrecioU3.Enabled = False
        Me.cmbPrecioU3.FormattingEnabled = True
        Me.cmbPrecioU3.Location = New System.Drawing.Point(158, 97)
        Me.cmbPrecioU3.Name = "cmbPrecioU3"
        Me.cmbPrecioU3.Size = New System.Drawing.Size(118, 21)
        Me.cmbPrecioU3.TabIndex = 141
        '
        'cmbPrecioU2
        '
        Me.cmbPrecioU2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbPrecioU2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbPrecioU2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrecioU2.Enabled = False
        Me.cmbPrecioU2.FormattingEnabled = True
        Me.cmbPrecioU2.Location = New System.Drawing.Point(158, 71)
        Me.cmbPrecioU2.Name = "cmbPrecioU2"
        Me.cmbPrecioU2.Size = New System.Drawing.Size(118, 21)
        Me.cmbPrecioU2.TabIndex = 140
        '
        'cmbPrecioU1
        '
        Me.cmbPrecioU1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbPrecioU1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbPrecioU1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrecioU1.Enabled = False
        Me.cmbPrecioU1.FormattingEnabled = True
        Me.cmbPrecioU1.Location = New System.Drawing.Point(158, 44)
        Me.cmbPrecioU1.Name = "cmbPrecioU1"
        Me.cmbPrecioU1.Size = New System.Drawing.Size(118, 21)
        Me.cmbPrecioU1.TabIndex = 139
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(150, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 13)
        Me.Label22.TabIndex = 142
        Me.Label22.Text = "Sobre el Precio"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(46, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 13)
        Me.Label23.TabIndex = 143
        Me.Label23.Text = "% a Ajustar"
        '
        'btnClean
        '
        Me.btnClean.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnClean.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnClean.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClean.FlatAppearance.BorderSize = 0
        Me.btnClean.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnClean.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnClean.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClean.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnClean.Image = CType(resources.GetObject("btnClean.Image"), System.Drawing.Image)
        Me.btnClean.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClean.Location = New System.Drawing.Point(617, 529)
        Me.btnClean.Name = "btnClean"
        Me.btnClean.Size = New System.Drawing.Size(135, 45)
        Me.btnClean.TabIndex = 217
        Me.btnClean.Text = "   Limpiar"
        Me.btnClean.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClean.UseVisualStyleBackColor = False
        '
        'btnProcesar
        '
        Me.btnProcesar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnProcesar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnProcesar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProcesar.Enabled = False
        Me.btnProcesar.FlatAppearance.BorderSize = 0
        Me.btnProcesar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnProcesar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnProcesar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcesar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnProcesar.Image = CType(resources.GetObject("btnProcesar.Image"), System.Drawing.Image)
        Me.btnProcesar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProcesar.Location = New System.Drawing.Point(617, 481)
        Me.btnProcesar.Name = "btnProcesar"
        Me.btnProcesar.Size = New System.Drawing.Size(135, 45)
        Me.btnProcesar.TabIndex = 216
        Me.btnProcesar.Text = "   Procesar"
        Me.btnProcesar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProcesar.UseVisualStyleBackColor = False
        '
        'btnVistaPrevia
        '
        Me.btnVistaPrevia.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnVistaPrevia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVistaPrevia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVistaPrevia.FlatAppearance.BorderSize = 0
        Me.btnVistaPrevia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnVistaPrevia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnVistaPrevia.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVistaPrevia.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnVistaPrevia.Image = CType(resources.GetObject("btnVistaPrevia.Image"), System.Drawing.Image)
        Me.btnVistaPrevia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVistaPrevia.Location = New System.Drawing.Point(617, 433)
        Me.btnVistaPrevia.Name = "btnVistaPrevia"
        Me.btnVistaPrevia.Size = New System.Drawing.Size(135, 45)
        Me.btnVistaPrevia.TabIndex = 215
        Me.btnVistaPrevia.Text = "   Vista Previa"
        Me.btnVistaPrevia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVistaPrevia.UseVisualStyleBackColor = False
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.Location = New System.Drawing.Point(731, 5)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(33, 34)
        Me.btnCerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCerrar.TabIndex = 121
        Me.btnCerrar.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(42, 27)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 13)
        Me.Label24.TabIndex = 219
        Me.Label24.Text = "% a Ajustar"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(155, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 13)
        Me.Label25.TabIndex = 218
        Me.Label25.Text = "Sobre el Precio"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbPrecio1)
        Me.GroupBox3.Controls.Add(Me.txtPrecio1)
        Me.GroupBox3.Controls.Add(Me.txtPrecio2)
        Me.GroupBox3.Controls.Add(Me.txtPrecio3)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.cmbPrecio2)
        Me.GroupBox3.Controls.Add(Me.cmbPrecio3)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 437)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 134)
        Me.GroupBox3.TabIndex = 220
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Precios Empaque"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.txtPrecioU1)
        Me.GroupBox4.Controls.Add(Me.txtPrecioU2)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.txtPrecioU3)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.cmbPrecioU3)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.cmbPrecioU2)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.cmbPrecioU1)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Location = New System.Drawing.Point(312, 437)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 134)
        Me.GroupBox4.TabIndex = 221
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Precios Unitarios"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(310, 404)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(290, 23)
        Me.ProgressBar1.TabIndex = 222
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(310, 388)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(54, 13)
        Me.Label26.TabIndex = 223
        Me.Label26.Text = "Progreso:"
        '
        'lblPorcentaje
        '
        Me.lblPorcentaje.AutoSize = True
        Me.lblPorcentaje.Location = New System.Drawing.Point(447, 388)
        Me.lblPorcentaje.Name = "lblPorcentaje"
        Me.lblPorcentaje.Size = New System.Drawing.Size(21, 13)
        Me.lblPorcentaje.TabIndex = 224
        Me.lblPorcentaje.Text = "0%"
        '
        'frmAjusteInventario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(764, 583)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblPorcentaje)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnClean)
        Me.Controls.Add(Me.btnProcesar)
        Me.Controls.Add(Me.btnVistaPrevia)
        Me.Controls.Add(Me.lblTipoBd)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbAjuste)
        Me.Controls.Add(Me.chkIva)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAjusteInventario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajuste de Inventario"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
