<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigurarConexionesDet
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigurarConexionesDet))
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnEliminar = New System.Windows.Forms.Button()
        Me.btnAgregar = New System.Windows.Forms.Button()
        Me.btnLimpiar = New System.Windows.Forms.Button()
        Me.btnProbar = New System.Windows.Forms.Button()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEmpresa = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.txtBd = New System.Windows.Forms.TextBox()
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Empresa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Server = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BaseDatos1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Usuario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Password = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BDUSDG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActCompra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActCxC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActNeIva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EsMonedaClie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EsMonedaProv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActPresupuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActUtilidadInstancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActDolarRef = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActSACXC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActSACXP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActSP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActDolarRefPvp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActRefPvpIva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodTipoBd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActProrrateoCompra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel7 = New System.Windows.Forms.Panel()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(-13, 43)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(773, 5)
        Me.Panel6.TabIndex = 126
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(379, 40)
        Me.Label18.TabIndex = 125
        Me.Label18.Text = "Configurar Conexiones"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.Location = New System.Drawing.Point(719, 5)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(33, 34)
        Me.btnCerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCerrar.TabIndex = 124
        Me.btnCerrar.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnEliminar)
        Me.GroupBox1.Controls.Add(Me.btnAgregar)
        Me.GroupBox1.Controls.Add(Me.btnLimpiar)
        Me.GroupBox1.Controls.Add(Me.btnProbar)
        Me.GroupBox1.Controls.Add(Me.txtId)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtEmpresa)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.txtUser)
        Me.GroupBox1.Controls.Add(Me.txtBd)
        Me.GroupBox1.Controls.Add(Me.txtServer)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(747, 275)
        Me.GroupBox1.TabIndex = 127
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Conexiones"
        '
        'btnEliminar
        '
        Me.btnEliminar.BackColor = System.Drawing.Color.Transparent
        Me.btnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnEliminar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEliminar.Enabled = False
        Me.btnEliminar.FlatAppearance.BorderSize = 0
        Me.btnEliminar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnEliminar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.ForeColor = System.Drawing.Color.Black
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEliminar.Location = New System.Drawing.Point(558, 228)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(85, 35)
        Me.btnEliminar.TabIndex = 132
        Me.btnEliminar.Text = "  Eliminar"
        Me.btnEliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEliminar.UseVisualStyleBackColor = False
        '
        'btnAgregar
        '
        Me.btnAgregar.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAgregar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAgregar.Enabled = False
        Me.btnAgregar.FlatAppearance.BorderSize = 0
        Me.btnAgregar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnAgregar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.ForeColor = System.Drawing.Color.Black
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAgregar.Location = New System.Drawing.Point(467, 228)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(85, 35)
        Me.btnAgregar.TabIndex = 130
        Me.btnAgregar.Text = "  Guardar"
        Me.btnAgregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAgregar.UseVisualStyleBackColor = False
        '
        'btnLimpiar
        '
        Me.btnLimpiar.BackColor = System.Drawing.Color.Transparent
        Me.btnLimpiar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLimpiar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLimpiar.FlatAppearance.BorderSize = 0
        Me.btnLimpiar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnLimpiar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnLimpiar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpiar.ForeColor = System.Drawing.Color.Black
        Me.btnLimpiar.Image = CType(resources.GetObject("btnLimpiar.Image"), System.Drawing.Image)
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(650, 228)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(85, 35)
        Me.btnLimpiar.TabIndex = 126
        Me.btnLimpiar.Text = "  Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = False
        '
        'btnProbar
        '
        Me.btnProbar.BackColor = System.Drawing.Color.Transparent
        Me.btnProbar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnProbar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProbar.FlatAppearance.BorderSize = 0
        Me.btnProbar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.btnProbar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.btnProbar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProbar.ForeColor = System.Drawing.Color.Black
        Me.btnProbar.Image = CType(resources.GetObject("btnProbar.Image"), System.Drawing.Image)
        Me.btnProbar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnProbar.Location = New System.Drawing.Point(588, 185)
        Me.btnProbar.Name = "btnProbar"
        Me.btnProbar.Size = New System.Drawing.Size(148, 35)
        Me.btnProbar.TabIndex = 128
        Me.btnProbar.Text = "Probar Conexión SQL"
        Me.btnProbar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnProbar.UseVisualStyleBackColor = False
        '
        'txtId
        '
        Me.txtId.Enabled = False
        Me.txtId.Location = New System.Drawing.Point(6, 199)
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(36, 20)
        Me.txtId.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 183)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Id"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 226)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Nombre de Conexión"
        '
        'txtEmpresa
        '
        Me.txtEmpresa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEmpresa.Location = New System.Drawing.Point(8, 242)
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New System.Drawing.Size(440, 20)
        Me.txtEmpresa.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(450, 183)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(327, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Usuario"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(195, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Base de Datos"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(43, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Servidor"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(453, 199)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(118, 20)
        Me.txtPassword.TabIndex = 5
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(330, 199)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(118, 20)
        Me.txtUser.TabIndex = 4
        '
        'txtBd
        '
        Me.txtBd.Location = New System.Drawing.Point(197, 199)
        Me.txtBd.Name = "txtBd"
        Me.txtBd.Size = New System.Drawing.Size(128, 20)
        Me.txtBd.TabIndex = 3
        '
        'txtServer
        '
        Me.txtServer.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtServer.Location = New System.Drawing.Point(46, 199)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(145, 20)
        Me.txtServer.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.Empresa, Me.Server, Me.BaseDatos1, Me.Usuario, Me.Password, Me.BDUSDG, Me.ActCompra, Me.ActCxC, Me.ActNeIva, Me.EsMonedaClie, Me.EsMonedaProv, Me.ActPresupuesto, Me.ActUtilidadInstancia, Me.ActDolarRef, Me.ActSACXC, Me.ActSACXP, Me.ActSP, Me.ActDolarRefPvp, Me.ActRefPvpIva, Me.CodTipoBd, Me.ActProrrateoCompra})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(9, 19)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(727, 155)
        Me.DataGridView1.TabIndex = 0
        '
        'Id
        '
        Me.Id.HeaderText = "Id"
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Width = 50
        '
        'Empresa
        '
        Me.Empresa.HeaderText = "Conexión"
        Me.Empresa.Name = "Empresa"
        Me.Empresa.ReadOnly = True
        Me.Empresa.Width = 250
        '
        'Server
        '
        Me.Server.HeaderText = "Server"
        Me.Server.Name = "Server"
        Me.Server.ReadOnly = True
        Me.Server.Width = 150
        '
        'BaseDatos1
        '
        Me.BaseDatos1.HeaderText = "Base de Datos"
        Me.BaseDatos1.Name = "BaseDatos1"
        Me.BaseDatos1.ReadOnly = True
        Me.BaseDatos1.Width = 150
        '
        'Usuario
        '
        Me.Usuario.HeaderText = "Usuario"
        Me.Usuario.Name = "Usuario"
        Me.Usuario.ReadOnly = True
        '
        'Password
        '
        Me.Password.HeaderText = "Password"
        Me.Password.Name = "Password"
        Me.Password.ReadOnly = True
        Me.Password.Visible = False
        '
        'BDUSDG
        '
        Me.BDUSDG.HeaderText = "BDUSDG"
        Me.BDUSDG.Name = "BDUSDG"
        Me.BDUSDG.ReadOnly = True
        Me.BDUSDG.Visible = False
        '
        'ActCompra
        '
        Me.ActCompra.HeaderText = "ActCompra"
        Me.ActCompra.Name = "ActCompra"
        Me.ActCompra.ReadOnly = True
        Me.ActCompra.Visible = False
        '
        'ActCxC
        '
        Me.ActCxC.HeaderText = "ActCxC"
        Me.ActCxC.Name = "ActCxC"
        Me.ActCxC.ReadOnly = True
        Me.ActCxC.Visible = False
        '
        'ActNeIva
        '
        Me.ActNeIva.HeaderText = "ActNeIva"
        Me.ActNeIva.Name = "ActNeIva"
        Me.ActNeIva.ReadOnly = True
        Me.ActNeIva.Visible = False
        '
        'EsMonedaClie
        '
        Me.EsMonedaClie.HeaderText = "EsMonedaClie"
        Me.EsMonedaClie.Name = "EsMonedaClie"
        Me.EsMonedaClie.ReadOnly = True
        Me.EsMonedaClie.Visible = False
        '
        'EsMonedaProv
        '
        Me.EsMonedaProv.HeaderText = "EsMonedaProv"
        Me.EsMonedaProv.Name = "EsMonedaProv"
        Me.EsMonedaProv.ReadOnly = True
        Me.EsMonedaProv.Visible = False
        '
        'ActPresupuesto
        '
        Me.ActPresupuesto.HeaderText = "ActPresupuesto"
        Me.ActPresupuesto.Name = "ActPresupuesto"
        Me.ActPresupuesto.ReadOnly = True
        Me.ActPresupuesto.Visible = False
        '
        'ActUtilidadInstancia
        '
        Me.ActUtilidadInstancia.HeaderText = "ActUtilidadInstancia"
        Me.ActUtilidadInstancia.Name = "ActUtilidadInstancia"
        Me.ActUtilidadInstancia.ReadOnly = True
        Me.ActUtilidadInstancia.Visible = False
        '
        'ActDolarRef
        '
        Me.ActDolarRef.HeaderText = "ActDolarRef"
        Me.ActDolarRef.Name = "ActDolarRef"
        Me.ActDolarRef.ReadOnly = True
        Me.ActDolarRef.Visible = False
        '
        'ActSACXC
        '
        Me.ActSACXC.HeaderText = "ActSAACXC"
        Me.ActSACXC.Name = "ActSACXC"
        Me.ActSACXC.ReadOnly = True
        Me.ActSACXC.Visible = False
        '
        'ActSACXP
        '
        Me.ActSACXP.HeaderText = "ActSACXP"
        Me.ActSACXP.Name = "ActSACXP"
        Me.ActSACXP.ReadOnly = True
        Me.ActSACXP.Visible = False
        '
        'ActSP
        '
        Me.ActSP.HeaderText = "ActSP"
        Me.ActSP.Name = "ActSP"
        Me.ActSP.ReadOnly = True
        Me.ActSP.Visible = False
        '
        'ActDolarRefPvp
        '
        Me.ActDolarRefPvp.HeaderText = "ActDolarRefPvp"
        Me.ActDolarRefPvp.Name = "ActDolarRefPvp"
        Me.ActDolarRefPvp.ReadOnly = True
        Me.ActDolarRefPvp.Visible = False
        '
        'ActRefPvpIva
        '
        Me.ActRefPvpIva.HeaderText = "ActRefPvpIva"
        Me.ActRefPvpIva.Name = "ActRefPvpIva"
        Me.ActRefPvpIva.ReadOnly = True
        Me.ActRefPvpIva.Visible = False
        '
        'CodTipoBd
        '
        Me.CodTipoBd.HeaderText = "CodTipoBd"
        Me.CodTipoBd.Name = "CodTipoBd"
        Me.CodTipoBd.ReadOnly = True
        Me.CodTipoBd.Visible = False
        '
        'ActProrrateoCompra
        '
        Me.ActProrrateoCompra.HeaderText = "ActProrrateoCompra"
        Me.ActProrrateoCompra.Name = "ActProrrateoCompra"
        Me.ActProrrateoCompra.ReadOnly = True
        Me.ActProrrateoCompra.Visible = False
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel7.Location = New System.Drawing.Point(-8, 328)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(773, 5)
        Me.Panel7.TabIndex = 128
        '
        'frmConfigurarConexionesDet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(757, 333)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.btnCerrar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmConfigurarConexionesDet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conexiones Registradas"
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents btnAgregar As System.Windows.Forms.Button
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnProbar As System.Windows.Forms.Button
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents txtBd As System.Windows.Forms.TextBox
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Empresa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Server As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BaseDatos1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Usuario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Password As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BDUSDG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActCompra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActCxC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActNeIva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EsMonedaClie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EsMonedaProv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActPresupuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActUtilidadInstancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActDolarRef As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActSACXC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActSACXP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActSP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActDolarRefPvp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActRefPvpIva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodTipoBd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActProrrateoCompra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
End Class
