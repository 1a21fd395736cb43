Partial Class frmEditSaacxp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditSaacxp))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtFormato = New System.Windows.Forms.TextBox()
        Me.grbEditar = New System.Windows.Forms.GroupBox()
        Me.chkEsLibroI = New System.Windows.Forms.CheckBox()
        Me.lblFactor = New System.Windows.Forms.Label()
        Me.lblSaldo = New System.Windows.Forms.Label()
        Me.lblSaldoRef = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtCodUsua = New System.Windows.Forms.TextBox()
        Me.txtNroDoc = New System.Windows.Forms.TextBox()
        Me.txtUsuario = New System.Windows.Forms.TextBox()
        Me.txtCodOper = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtOrdenCompra = New System.Windows.Forms.TextBox()
        Me.txtNroControl = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtOperacion = New System.Windows.Forms.TextBox()
        Me.txtTipoDoc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.dtpFechaPosteo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFechaDoc = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dgProveedor = New System.Windows.Forms.DataGridView()
        Me.CodProv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.tipodoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.documento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.descripcion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nrocontrol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fechaposteo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.monto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.impuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.docafec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codoper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesOper = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodUsua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesUsua = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrdenC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Factor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoMEx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NroUnico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodProvEdit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumeroN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Formato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EsLibroI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtBusqueda = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNroDocumento = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dtpFechaFinal = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpFechaInicial = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbTipoDocumento = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbEmpresa = New System.Windows.Forms.ComboBox()
        Me.txtNroDocAct = New System.Windows.Forms.TextBox()
        Me.txtNroUnico = New System.Windows.Forms.TextBox()
        Me.txtCodProv = New System.Windows.Forms.TextBox()
        Me.txtNumeroN = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtDescripcionO = New System.Windows.Forms.TextBox()
        Me.txtNroDocO = New System.Windows.Forms.TextBox()
        Me.txtNroControlO = New System.Windows.Forms.TextBox()
        Me.txtOrdenCompraO = New System.Windows.Forms.TextBox()
        Me.txtCodOperO = New System.Windows.Forms.TextBox()
        Me.txtCodUsuaO = New System.Windows.Forms.TextBox()
        Me.btnCerrar = New System.Windows.Forms.PictureBox()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.btnCambiarProv = New System.Windows.Forms.Button()
        Me.btnBorra = New System.Windows.Forms.Button()
        Me.btnEditar = New System.Windows.Forms.Button()
        Me.btnCodUsua = New System.Windows.Forms.Button()
        Me.btnCodOper = New System.Windows.Forms.Button()
        Me.btnConsultar = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.grbEditar.SuspendLayout()
        CType(Me.dgProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(-4, 591)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(994, 5)
        Me.Panel2.TabIndex = 131
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(-12, 49)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(994, 5)
        Me.Panel6.TabIndex = 130
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(379, 40)
        Me.Label11.TabIndex = 129
        Me.Label11.Text = "Editar Compras CxP"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtFormato)
        Me.GroupBox1.Controls.Add(Me.grbEditar)
        Me.GroupBox1.Controls.Add(Me.dgProveedor)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.txtBusqueda)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtNroDocumento)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.dtpFechaFinal)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.dtpFechaInicial)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cmbTipoDocumento)
        Me.GroupBox1.Controls.Add(Me.Panel5)
        Me.GroupBox1.Controls.Add(Me.btnConsultar)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbEmpresa)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(967, 534)
        Me.GroupBox1.TabIndex = 124
        Me.GroupBox1.TabStop = False
        '
        'txtFormato
        '
        Me.txtFormato.Location = New System.Drawing.Point(668, 194)
        Me.txtFormato.Name = "txtFormato"
        Me.txtFormato.Size = New System.Drawing.Size(262, 20)
        Me.txtFormato.TabIndex = 144
        Me.txtFormato.Visible = False
        '
        'grbEditar
        '
        Me.grbEditar.Controls.Add(Me.chkEsLibroI)
        Me.grbEditar.Controls.Add(Me.btnGuardar)
        Me.grbEditar.Controls.Add(Me.btnImprimir)
        Me.grbEditar.Controls.Add(Me.btnCambiarProv)
        Me.grbEditar.Controls.Add(Me.btnBorra)
        Me.grbEditar.Controls.Add(Me.btnEditar)
        Me.grbEditar.Controls.Add(Me.lblFactor)
        Me.grbEditar.Controls.Add(Me.lblSaldo)
        Me.grbEditar.Controls.Add(Me.lblSaldoRef)
        Me.grbEditar.Controls.Add(Me.Label19)
        Me.grbEditar.Controls.Add(Me.Label18)
        Me.grbEditar.Controls.Add(Me.Label17)
        Me.grbEditar.Controls.Add(Me.btnCodUsua)
        Me.grbEditar.Controls.Add(Me.btnCodOper)
        Me.grbEditar.Controls.Add(Me.Label15)
        Me.grbEditar.Controls.Add(Me.txtCodUsua)
        Me.grbEditar.Controls.Add(Me.txtNroDoc)
        Me.grbEditar.Controls.Add(Me.txtUsuario)
        Me.grbEditar.Controls.Add(Me.txtCodOper)
        Me.grbEditar.Controls.Add(Me.Label14)
        Me.grbEditar.Controls.Add(Me.Label13)
        Me.grbEditar.Controls.Add(Me.txtOrdenCompra)
        Me.grbEditar.Controls.Add(Me.txtNroControl)
        Me.grbEditar.Controls.Add(Me.Label12)
        Me.grbEditar.Controls.Add(Me.txtOperacion)
        Me.grbEditar.Controls.Add(Me.txtTipoDoc)
        Me.grbEditar.Controls.Add(Me.Label10)
        Me.grbEditar.Controls.Add(Me.Label9)
        Me.grbEditar.Controls.Add(Me.txtDescripcion)
        Me.grbEditar.Controls.Add(Me.dtpFechaPosteo)
        Me.grbEditar.Controls.Add(Me.dtpFechaDoc)
        Me.grbEditar.Controls.Add(Me.Label8)
        Me.grbEditar.Controls.Add(Me.Label5)
        Me.grbEditar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbEditar.Location = New System.Drawing.Point(394, 282)
        Me.grbEditar.Name = "grbEditar"
        Me.grbEditar.Size = New System.Drawing.Size(567, 247)
        Me.grbEditar.TabIndex = 143
        Me.grbEditar.TabStop = False
        Me.grbEditar.Text = "Datos a Editar"
        '
        'chkEsLibroI
        '
        Me.chkEsLibroI.AutoSize = True
        Me.chkEsLibroI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkEsLibroI.Enabled = False
        Me.chkEsLibroI.Location = New System.Drawing.Point(447, 100)
        Me.chkEsLibroI.Name = "chkEsLibroI"
        Me.chkEsLibroI.Size = New System.Drawing.Size(111, 17)
        Me.chkEsLibroI.TabIndex = 214
        Me.chkEsLibroI.Text = "Va al Libro IVA"
        Me.chkEsLibroI.UseVisualStyleBackColor = True
        '
        'lblFactor
        '
        Me.lblFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactor.Location = New System.Drawing.Point(460, 53)
        Me.lblFactor.Name = "lblFactor"
        Me.lblFactor.Size = New System.Drawing.Size(101, 13)
        Me.lblFactor.TabIndex = 161
        Me.lblFactor.Text = "0,00"
        Me.lblFactor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldo
        '
        Me.lblSaldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Location = New System.Drawing.Point(460, 33)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(101, 13)
        Me.lblSaldo.TabIndex = 160
        Me.lblSaldo.Text = "0,00"
        Me.lblSaldo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSaldoRef
        '
        Me.lblSaldoRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldoRef.Location = New System.Drawing.Point(460, 13)
        Me.lblSaldoRef.Name = "lblSaldoRef"
        Me.lblSaldoRef.Size = New System.Drawing.Size(101, 13)
        Me.lblSaldoRef.TabIndex = 159
        Me.lblSaldoRef.Text = "0,00"
        Me.lblSaldoRef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(368, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 158
        Me.Label19.Text = "Factor:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(368, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 13)
        Me.Label18.TabIndex = 157
        Me.Label18.Text = "Saldo:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(368, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 13)
        Me.Label17.TabIndex = 156
        Me.Label17.Text = "Saldo Ref.:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 180)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 151
        Me.Label15.Text = "Usuario"
        '
        'txtCodUsua
        '
        Me.txtCodUsua.Enabled = False
        Me.txtCodUsua.Location = New System.Drawing.Point(140, 175)
        Me.txtCodUsua.Name = "txtCodUsua"
        Me.txtCodUsua.Size = New System.Drawing.Size(100, 20)
        Me.txtCodUsua.TabIndex = 149
        '
        'txtNroDoc
        '
        Me.txtNroDoc.Enabled = False
        Me.txtNroDoc.Location = New System.Drawing.Point(246, 97)
        Me.txtNroDoc.MaxLength = 20
        Me.txtNroDoc.Name = "txtNroDoc"
        Me.txtNroDoc.Size = New System.Drawing.Size(191, 20)
        Me.txtNroDoc.TabIndex = 148
        '
        'txtUsuario
        '
        Me.txtUsuario.Enabled = False
        Me.txtUsuario.Location = New System.Drawing.Point(274, 175)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(287, 20)
        Me.txtUsuario.TabIndex = 146
        '
        'txtCodOper
        '
        Me.txtCodOper.Enabled = False
        Me.txtCodOper.Location = New System.Drawing.Point(140, 149)
        Me.txtCodOper.Name = "txtCodOper"
        Me.txtCodOper.Size = New System.Drawing.Size(100, 20)
        Me.txtCodOper.TabIndex = 145
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 154)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 144
        Me.Label14.Text = "Tipo de Operación"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(313, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 143
        Me.Label13.Text = "Orden de Compra"
        '
        'txtOrdenCompra
        '
        Me.txtOrdenCompra.Enabled = False
        Me.txtOrdenCompra.Location = New System.Drawing.Point(410, 123)
        Me.txtOrdenCompra.Name = "txtOrdenCompra"
        Me.txtOrdenCompra.Size = New System.Drawing.Size(149, 20)
        Me.txtOrdenCompra.TabIndex = 142
        '
        'txtNroControl
        '
        Me.txtNroControl.Enabled = False
        Me.txtNroControl.Location = New System.Drawing.Point(140, 123)
        Me.txtNroControl.MaxLength = 20
        Me.txtNroControl.Name = "txtNroControl"
        Me.txtNroControl.Size = New System.Drawing.Size(153, 20)
        Me.txtNroControl.TabIndex = 141
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 13)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "Nro de Control"
        '
        'txtOperacion
        '
        Me.txtOperacion.Enabled = False
        Me.txtOperacion.Location = New System.Drawing.Point(274, 149)
        Me.txtOperacion.Name = "txtOperacion"
        Me.txtOperacion.Size = New System.Drawing.Size(287, 20)
        Me.txtOperacion.TabIndex = 139
        '
        'txtTipoDoc
        '
        Me.txtTipoDoc.Enabled = False
        Me.txtTipoDoc.Location = New System.Drawing.Point(140, 97)
        Me.txtTipoDoc.Name = "txtTipoDoc"
        Me.txtTipoDoc.Size = New System.Drawing.Size(100, 20)
        Me.txtTipoDoc.TabIndex = 138
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 102)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "Documento N°"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 136
        Me.Label9.Text = "Descripción"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.AcceptsReturn = True
        Me.txtDescripcion.Enabled = False
        Me.txtDescripcion.Location = New System.Drawing.Point(140, 71)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(421, 20)
        Me.txtDescripcion.TabIndex = 135
        '
        'dtpFechaPosteo
        '
        Me.dtpFechaPosteo.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFechaPosteo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dtpFechaPosteo.CustomFormat = "dd/MM/yyyy"
        Me.dtpFechaPosteo.Enabled = False
        Me.dtpFechaPosteo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFechaPosteo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFechaPosteo.Location = New System.Drawing.Point(140, 45)
        Me.dtpFechaPosteo.Name = "dtpFechaPosteo"
        Me.dtpFechaPosteo.Size = New System.Drawing.Size(100, 20)
        Me.dtpFechaPosteo.TabIndex = 134
        Me.dtpFechaPosteo.Value = New Date(2010, 10, 29, 0, 0, 0, 0)
        '
        'dtpFechaDoc
        '
        Me.dtpFechaDoc.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFechaDoc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dtpFechaDoc.CustomFormat = "dd/MM/yyyy"
        Me.dtpFechaDoc.Enabled = False
        Me.dtpFechaDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFechaDoc.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFechaDoc.Location = New System.Drawing.Point(140, 19)
        Me.dtpFechaDoc.Name = "dtpFechaDoc"
        Me.dtpFechaDoc.Size = New System.Drawing.Size(100, 20)
        Me.dtpFechaDoc.TabIndex = 133
        Me.dtpFechaDoc.Value = New Date(2010, 10, 29, 0, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Fecha Posteo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Fecha Documento"
        '
        'dgProveedor
        '
        Me.dgProveedor.AllowUserToAddRows = False
        Me.dgProveedor.AllowUserToDeleteRows = False
        Me.dgProveedor.AllowUserToResizeRows = False
        Me.dgProveedor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgProveedor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodProv, Me.Nombre})
        Me.dgProveedor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dgProveedor.Location = New System.Drawing.Point(6, 81)
        Me.dgProveedor.MultiSelect = False
        Me.dgProveedor.Name = "dgProveedor"
        Me.dgProveedor.ReadOnly = True
        Me.dgProveedor.RowHeadersVisible = False
        Me.dgProveedor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgProveedor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProveedor.Size = New System.Drawing.Size(382, 447)
        Me.dgProveedor.TabIndex = 142
        '
        'CodProv
        '
        Me.CodProv.DataPropertyName = "CodProv"
        Me.CodProv.Frozen = True
        Me.CodProv.HeaderText = "Código"
        Me.CodProv.Name = "CodProv"
        Me.CodProv.ReadOnly = True
        Me.CodProv.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Nombre
        '
        Me.Nombre.DataPropertyName = "Descrip"
        Me.Nombre.Frozen = True
        Me.Nombre.HeaderText = "Descripción"
        Me.Nombre.Name = "Nombre"
        Me.Nombre.ReadOnly = True
        Me.Nombre.Width = 250
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tipodoc, Me.documento, Me.descripcion, Me.nrocontrol, Me.fechaposteo, Me.FechaI, Me.monto, Me.impuesto, Me.total, Me.docafec, Me.codoper, Me.DesOper, Me.CodUsua, Me.DesUsua, Me.OrdenC, Me.Factor, Me.Saldo, Me.SaldoMEx, Me.NroUnico, Me.CodProvEdit, Me.NumeroN, Me.Formato, Me.EsLibroI})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Enabled = False
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(399, 57)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(562, 223)
        Me.DataGridView1.TabIndex = 141
        '
        'tipodoc
        '
        Me.tipodoc.DataPropertyName = "TipoDoc"
        Me.tipodoc.HeaderText = "Tipo Doc"
        Me.tipodoc.Name = "tipodoc"
        Me.tipodoc.ReadOnly = True
        Me.tipodoc.Width = 50
        '
        'documento
        '
        Me.documento.DataPropertyName = "NumeroD"
        Me.documento.HeaderText = "Documento"
        Me.documento.Name = "documento"
        Me.documento.ReadOnly = True
        '
        'descripcion
        '
        Me.descripcion.DataPropertyName = "Document"
        Me.descripcion.HeaderText = "Descripción"
        Me.descripcion.Name = "descripcion"
        Me.descripcion.ReadOnly = True
        Me.descripcion.Width = 250
        '
        'nrocontrol
        '
        Me.nrocontrol.DataPropertyName = "NroCtrol"
        Me.nrocontrol.HeaderText = "N° de Control"
        Me.nrocontrol.Name = "nrocontrol"
        Me.nrocontrol.ReadOnly = True
        '
        'fechaposteo
        '
        Me.fechaposteo.DataPropertyName = "FechaE"
        Me.fechaposteo.HeaderText = "Fecha Posteo"
        Me.fechaposteo.Name = "fechaposteo"
        Me.fechaposteo.ReadOnly = True
        '
        'FechaI
        '
        Me.FechaI.DataPropertyName = "FechaI"
        Me.FechaI.HeaderText = "Fecha Factura"
        Me.FechaI.Name = "FechaI"
        Me.FechaI.ReadOnly = True
        '
        'monto
        '
        Me.monto.DataPropertyName = "Monto"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.monto.DefaultCellStyle = DataGridViewCellStyle1
        Me.monto.HeaderText = "Monto"
        Me.monto.Name = "monto"
        Me.monto.ReadOnly = True
        '
        'impuesto
        '
        Me.impuesto.DataPropertyName = "MtoTax"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.impuesto.DefaultCellStyle = DataGridViewCellStyle2
        Me.impuesto.HeaderText = "Impuesto"
        Me.impuesto.Name = "impuesto"
        Me.impuesto.ReadOnly = True
        '
        'total
        '
        Me.total.DataPropertyName = "MtoTotal"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.total.DefaultCellStyle = DataGridViewCellStyle3
        Me.total.HeaderText = "Total"
        Me.total.Name = "total"
        Me.total.ReadOnly = True
        '
        'docafec
        '
        Me.docafec.DataPropertyName = "NumeroN"
        Me.docafec.HeaderText = "Doc Afectado"
        Me.docafec.Name = "docafec"
        Me.docafec.ReadOnly = True
        '
        'codoper
        '
        Me.codoper.DataPropertyName = "CodOper"
        Me.codoper.HeaderText = "Tipo Operación"
        Me.codoper.Name = "codoper"
        Me.codoper.ReadOnly = True
        '
        'DesOper
        '
        Me.DesOper.DataPropertyName = "DesOper"
        Me.DesOper.HeaderText = "DesOper"
        Me.DesOper.Name = "DesOper"
        Me.DesOper.ReadOnly = True
        Me.DesOper.Visible = False
        '
        'CodUsua
        '
        Me.CodUsua.DataPropertyName = "CodUsua"
        Me.CodUsua.HeaderText = "CodUsua"
        Me.CodUsua.Name = "CodUsua"
        Me.CodUsua.ReadOnly = True
        Me.CodUsua.Visible = False
        '
        'DesUsua
        '
        Me.DesUsua.DataPropertyName = "DesUsua"
        Me.DesUsua.HeaderText = "DesUsua"
        Me.DesUsua.Name = "DesUsua"
        Me.DesUsua.ReadOnly = True
        Me.DesUsua.Visible = False
        '
        'OrdenC
        '
        Me.OrdenC.DataPropertyName = "OrdenC"
        Me.OrdenC.HeaderText = "OrdenC"
        Me.OrdenC.Name = "OrdenC"
        Me.OrdenC.ReadOnly = True
        Me.OrdenC.Visible = False
        '
        'Factor
        '
        Me.Factor.DataPropertyName = "Factor"
        Me.Factor.HeaderText = "Factor"
        Me.Factor.Name = "Factor"
        Me.Factor.ReadOnly = True
        Me.Factor.Visible = False
        '
        'Saldo
        '
        Me.Saldo.DataPropertyName = "Saldo"
        Me.Saldo.HeaderText = "Saldo"
        Me.Saldo.Name = "Saldo"
        Me.Saldo.ReadOnly = True
        Me.Saldo.Visible = False
        '
        'SaldoMEx
        '
        Me.SaldoMEx.DataPropertyName = "SaldoMEx"
        Me.SaldoMEx.HeaderText = "SaldoMEx"
        Me.SaldoMEx.Name = "SaldoMEx"
        Me.SaldoMEx.ReadOnly = True
        Me.SaldoMEx.Visible = False
        '
        'NroUnico
        '
        Me.NroUnico.DataPropertyName = "NroUnico"
        Me.NroUnico.HeaderText = "NroUnico"
        Me.NroUnico.Name = "NroUnico"
        Me.NroUnico.ReadOnly = True
        Me.NroUnico.Visible = False
        '
        'CodProvEdit
        '
        Me.CodProvEdit.DataPropertyName = "CodProv"
        Me.CodProvEdit.HeaderText = "CodProvEdit"
        Me.CodProvEdit.Name = "CodProvEdit"
        Me.CodProvEdit.ReadOnly = True
        Me.CodProvEdit.Visible = False
        '
        'NumeroN
        '
        Me.NumeroN.DataPropertyName = "NumeroN"
        Me.NumeroN.HeaderText = "NumeroN"
        Me.NumeroN.Name = "NumeroN"
        Me.NumeroN.ReadOnly = True
        Me.NumeroN.Visible = False
        '
        'Formato
        '
        Me.Formato.DataPropertyName = "Formato"
        Me.Formato.HeaderText = "Formato"
        Me.Formato.Name = "Formato"
        Me.Formato.ReadOnly = True
        '
        'EsLibroI
        '
        Me.EsLibroI.DataPropertyName = "EsLibroI"
        Me.EsLibroI.HeaderText = "EsLibroI"
        Me.EsLibroI.Name = "EsLibroI"
        Me.EsLibroI.ReadOnly = True
        '
        'txtBusqueda
        '
        Me.txtBusqueda.Enabled = False
        Me.txtBusqueda.Location = New System.Drawing.Point(55, 57)
        Me.txtBusqueda.Name = "txtBusqueda"
        Me.txtBusqueda.Size = New System.Drawing.Size(333, 20)
        Me.txtBusqueda.TabIndex = 140
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 139
        Me.Label2.Text = "Buscar:"
        '
        'txtNroDocumento
        '
        Me.txtNroDocumento.Enabled = False
        Me.txtNroDocumento.Location = New System.Drawing.Point(571, 29)
        Me.txtNroDocumento.Name = "txtNroDocumento"
        Me.txtNroDocumento.Size = New System.Drawing.Size(166, 20)
        Me.txtNroDocumento.TabIndex = 137
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(570, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "Nro Documento"
        '
        'dtpFechaFinal
        '
        Me.dtpFechaFinal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dtpFechaFinal.CustomFormat = "dd/MM/yyyy"
        Me.dtpFechaFinal.Enabled = False
        Me.dtpFechaFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFechaFinal.Location = New System.Drawing.Point(824, 29)
        Me.dtpFechaFinal.Name = "dtpFechaFinal"
        Me.dtpFechaFinal.Size = New System.Drawing.Size(80, 20)
        Me.dtpFechaFinal.TabIndex = 133
        Me.dtpFechaFinal.Value = New Date(2010, 10, 29, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(741, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "Fecha Desde"
        '
        'dtpFechaInicial
        '
        Me.dtpFechaInicial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dtpFechaInicial.CustomFormat = "dd/MM/yyyy"
        Me.dtpFechaInicial.Enabled = False
        Me.dtpFechaInicial.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFechaInicial.Location = New System.Drawing.Point(740, 29)
        Me.dtpFechaInicial.Name = "dtpFechaInicial"
        Me.dtpFechaInicial.Size = New System.Drawing.Size(80, 20)
        Me.dtpFechaInicial.TabIndex = 132
        Me.dtpFechaInicial.Value = New Date(2010, 10, 29, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(823, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "Fecha Hasta"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(398, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "Tipo de Documento"
        '
        'cmbTipoDocumento
        '
        Me.cmbTipoDocumento.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cmbTipoDocumento.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbTipoDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoDocumento.Enabled = False
        Me.cmbTipoDocumento.FormattingEnabled = True
        Me.cmbTipoDocumento.Location = New System.Drawing.Point(398, 29)
        Me.cmbTipoDocumento.Name = "cmbTipoDocumento"
        Me.cmbTipoDocumento.Size = New System.Drawing.Size(167, 21)
        Me.cmbTipoDocumento.TabIndex = 130
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel5.Location = New System.Drawing.Point(911, 9)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(5, 40)
        Me.Panel5.TabIndex = 127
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
        Me.cmbEmpresa.Size = New System.Drawing.Size(382, 21)
        Me.cmbEmpresa.TabIndex = 6
        '
        'txtNroDocAct
        '
        Me.txtNroDocAct.Enabled = False
        Me.txtNroDocAct.Location = New System.Drawing.Point(83, 615)
        Me.txtNroDocAct.Name = "txtNroDocAct"
        Me.txtNroDocAct.Size = New System.Drawing.Size(91, 20)
        Me.txtNroDocAct.TabIndex = 214
        Me.txtNroDocAct.Visible = False
        '
        'txtNroUnico
        '
        Me.txtNroUnico.Enabled = False
        Me.txtNroUnico.Location = New System.Drawing.Point(180, 617)
        Me.txtNroUnico.Name = "txtNroUnico"
        Me.txtNroUnico.Size = New System.Drawing.Size(91, 20)
        Me.txtNroUnico.TabIndex = 215
        Me.txtNroUnico.Visible = False
        '
        'txtCodProv
        '
        Me.txtCodProv.Enabled = False
        Me.txtCodProv.Location = New System.Drawing.Point(83, 594)
        Me.txtCodProv.Name = "txtCodProv"
        Me.txtCodProv.Size = New System.Drawing.Size(91, 20)
        Me.txtCodProv.TabIndex = 216
        Me.txtCodProv.Visible = False
        '
        'txtNumeroN
        '
        Me.txtNumeroN.Enabled = False
        Me.txtNumeroN.Location = New System.Drawing.Point(180, 594)
        Me.txtNumeroN.Name = "txtNumeroN"
        Me.txtNumeroN.Size = New System.Drawing.Size(91, 20)
        Me.txtNumeroN.TabIndex = 217
        Me.txtNumeroN.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(304, 591)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 218
        Me.Label16.Text = "Valores Originales"
        Me.Label16.Visible = False
        '
        'txtDescripcionO
        '
        Me.txtDescripcionO.Enabled = False
        Me.txtDescripcionO.Location = New System.Drawing.Point(307, 607)
        Me.txtDescripcionO.Name = "txtDescripcionO"
        Me.txtDescripcionO.Size = New System.Drawing.Size(91, 20)
        Me.txtDescripcionO.TabIndex = 219
        Me.txtDescripcionO.Visible = False
        '
        'txtNroDocO
        '
        Me.txtNroDocO.Enabled = False
        Me.txtNroDocO.Location = New System.Drawing.Point(408, 589)
        Me.txtNroDocO.Name = "txtNroDocO"
        Me.txtNroDocO.Size = New System.Drawing.Size(91, 20)
        Me.txtNroDocO.TabIndex = 220
        Me.txtNroDocO.Visible = False
        '
        'txtNroControlO
        '
        Me.txtNroControlO.Enabled = False
        Me.txtNroControlO.Location = New System.Drawing.Point(408, 613)
        Me.txtNroControlO.Name = "txtNroControlO"
        Me.txtNroControlO.Size = New System.Drawing.Size(91, 20)
        Me.txtNroControlO.TabIndex = 221
        Me.txtNroControlO.Visible = False
        '
        'txtOrdenCompraO
        '
        Me.txtOrdenCompraO.Enabled = False
        Me.txtOrdenCompraO.Location = New System.Drawing.Point(512, 590)
        Me.txtOrdenCompraO.Name = "txtOrdenCompraO"
        Me.txtOrdenCompraO.Size = New System.Drawing.Size(91, 20)
        Me.txtOrdenCompraO.TabIndex = 222
        Me.txtOrdenCompraO.Visible = False
        '
        'txtCodOperO
        '
        Me.txtCodOperO.Enabled = False
        Me.txtCodOperO.Location = New System.Drawing.Point(512, 613)
        Me.txtCodOperO.Name = "txtCodOperO"
        Me.txtCodOperO.Size = New System.Drawing.Size(91, 20)
        Me.txtCodOperO.TabIndex = 223
        Me.txtCodOperO.Visible = False
        '
        'txtCodUsuaO
        '
        Me.txtCodUsuaO.Enabled = False
        Me.txtCodUsuaO.Location = New System.Drawing.Point(609, 591)
        Me.txtCodUsuaO.Name = "txtCodUsuaO"
        Me.txtCodUsuaO.Size = New System.Drawing.Size(91, 20)
        Me.txtCodUsuaO.TabIndex = 224
        Me.txtCodUsuaO.Visible = False
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.Location = New System.Drawing.Point(941, 7)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(33, 34)
        Me.btnCerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCerrar.TabIndex = 128
        Me.btnCerrar.TabStop = False
        '
        'btnGuardar
        '
        Me.btnGuardar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnGuardar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnGuardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGuardar.Enabled = False
        Me.btnGuardar.FlatAppearance.BorderSize = 0
        Me.btnGuardar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnGuardar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnGuardar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGuardar.Location = New System.Drawing.Point(455, 204)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(109, 39)
        Me.btnGuardar.TabIndex = 213
        Me.btnGuardar.Text = "   Guardar"
        Me.btnGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGuardar.UseVisualStyleBackColor = False
        Me.btnGuardar.Visible = False
        '
        'btnImprimir
        '
        Me.btnImprimir.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnImprimir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImprimir.Enabled = False
        Me.btnImprimir.FlatAppearance.BorderSize = 0
        Me.btnImprimir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnImprimir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(341, 204)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(109, 39)
        Me.btnImprimir.TabIndex = 212
        Me.btnImprimir.Text = "   Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'btnCambiarProv
        '
        Me.btnCambiarProv.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnCambiarProv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCambiarProv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCambiarProv.Enabled = False
        Me.btnCambiarProv.FlatAppearance.BorderSize = 0
        Me.btnCambiarProv.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnCambiarProv.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnCambiarProv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCambiarProv.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnCambiarProv.Image = CType(resources.GetObject("btnCambiarProv.Image"), System.Drawing.Image)
        Me.btnCambiarProv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCambiarProv.Location = New System.Drawing.Point(228, 204)
        Me.btnCambiarProv.Name = "btnCambiarProv"
        Me.btnCambiarProv.Size = New System.Drawing.Size(109, 39)
        Me.btnCambiarProv.TabIndex = 211
        Me.btnCambiarProv.Text = "   Edit Prov"
        Me.btnCambiarProv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCambiarProv.UseVisualStyleBackColor = False
        '
        'btnBorra
        '
        Me.btnBorra.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnBorra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBorra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBorra.Enabled = False
        Me.btnBorra.FlatAppearance.BorderSize = 0
        Me.btnBorra.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnBorra.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnBorra.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorra.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnBorra.Image = CType(resources.GetObject("btnBorra.Image"), System.Drawing.Image)
        Me.btnBorra.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBorra.Location = New System.Drawing.Point(115, 204)
        Me.btnBorra.Name = "btnBorra"
        Me.btnBorra.Size = New System.Drawing.Size(109, 39)
        Me.btnBorra.TabIndex = 210
        Me.btnBorra.Text = "   Borrar"
        Me.btnBorra.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBorra.UseVisualStyleBackColor = False
        '
        'btnEditar
        '
        Me.btnEditar.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnEditar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnEditar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditar.Enabled = False
        Me.btnEditar.FlatAppearance.BorderSize = 0
        Me.btnEditar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnEditar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnEditar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), System.Drawing.Image)
        Me.btnEditar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEditar.Location = New System.Drawing.Point(3, 204)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(109, 39)
        Me.btnEditar.TabIndex = 209
        Me.btnEditar.Text = "   Editar"
        Me.btnEditar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEditar.UseVisualStyleBackColor = False
        '
        'btnCodUsua
        '
        Me.btnCodUsua.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnCodUsua.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCodUsua.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCodUsua.Enabled = False
        Me.btnCodUsua.FlatAppearance.BorderSize = 0
        Me.btnCodUsua.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnCodUsua.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnCodUsua.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCodUsua.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCodUsua.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnCodUsua.Image = CType(resources.GetObject("btnCodUsua.Image"), System.Drawing.Image)
        Me.btnCodUsua.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCodUsua.Location = New System.Drawing.Point(246, 175)
        Me.btnCodUsua.Name = "btnCodUsua"
        Me.btnCodUsua.Size = New System.Drawing.Size(23, 20)
        Me.btnCodUsua.TabIndex = 154
        Me.btnCodUsua.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCodUsua.UseVisualStyleBackColor = False
        '
        'btnCodOper
        '
        Me.btnCodOper.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.btnCodOper.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCodOper.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCodOper.Enabled = False
        Me.btnCodOper.FlatAppearance.BorderSize = 0
        Me.btnCodOper.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnCodOper.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnCodOper.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCodOper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCodOper.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnCodOper.Image = CType(resources.GetObject("btnCodOper.Image"), System.Drawing.Image)
        Me.btnCodOper.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCodOper.Location = New System.Drawing.Point(246, 149)
        Me.btnCodOper.Name = "btnCodOper"
        Me.btnCodOper.Size = New System.Drawing.Size(23, 20)
        Me.btnCodOper.TabIndex = 153
        Me.btnCodOper.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCodOper.UseVisualStyleBackColor = False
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
        Me.btnConsultar.Location = New System.Drawing.Point(916, 9)
        Me.btnConsultar.Name = "btnConsultar"
        Me.btnConsultar.Size = New System.Drawing.Size(42, 40)
        Me.btnConsultar.TabIndex = 126
        Me.btnConsultar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConsultar.UseVisualStyleBackColor = False
        '
        'frmEditSaacxp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(978, 596)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.txtCodUsuaO)
        Me.Controls.Add(Me.txtCodOperO)
        Me.Controls.Add(Me.txtOrdenCompraO)
        Me.Controls.Add(Me.txtNroControlO)
        Me.Controls.Add(Me.txtNroDocO)
        Me.Controls.Add(Me.txtDescripcionO)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtNumeroN)
        Me.Controls.Add(Me.txtCodProv)
        Me.Controls.Add(Me.txtNroUnico)
        Me.Controls.Add(Me.txtNroDocAct)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEditSaacxp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Cuentas por Pagar"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grbEditar.ResumeLayout(False)
        Me.grbEditar.PerformLayout()
        CType(Me.dgProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
