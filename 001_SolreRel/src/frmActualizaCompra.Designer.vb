<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActualizaCompra
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActualizaCompra))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbEmpresa = New System.Windows.Forms.ComboBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkCostos = New System.Windows.Forms.CheckBox()
        Me.chkPrecio1 = New System.Windows.Forms.CheckBox()
        Me.chkPrecio2 = New System.Windows.Forms.CheckBox()
        Me.chkPrecio3 = New System.Windows.Forms.CheckBox()
        Me.chkPrecioBs = New System.Windows.Forms.CheckBox()
        Me.chkConIva = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFactor = New System.Windows.Forms.TextBox()
        Me.btnActualizar = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Size = New System.Drawing.Size(400, 40)
        Me.Label11.Text = "Actualizar Compras"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Name = "Label11"
        '
        'btnCerrar
        '
        Me.btnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.Location = New System.Drawing.Point(622, 6)
        Me.btnCerrar.Size = New System.Drawing.Size(33, 34)
        Me.btnCerrar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnCerrar.TabStop = False
        Me.btnCerrar.Name = "btnCerrar"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(-10, 45)
        Me.Panel6.Size = New System.Drawing.Size(680, 5)
        Me.Panel6.Name = "Panel6"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbEmpresa)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 52)
        Me.GroupBox1.Size = New System.Drawing.Size(654, 62)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 14)
        Me.Label3.Text = "Empresa"
        Me.Label3.Name = "Label3"
        '
        'cmbEmpresa
        '
        Me.cmbEmpresa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbEmpresa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEmpresa.FormattingEnabled = True
        Me.cmbEmpresa.Location = New System.Drawing.Point(5, 32)
        Me.cmbEmpresa.Size = New System.Drawing.Size(362, 21)
        Me.cmbEmpresa.TabIndex = 0
        Me.cmbEmpresa.Name = "cmbEmpresa"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(5, 120)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(650, 220)
        Me.DataGridView1.TabIndex = 1
        Me.DataGridView1.Name = "DataGridView1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtFactor)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.chkCostos)
        Me.GroupBox2.Controls.Add(Me.chkPrecio1)
        Me.GroupBox2.Controls.Add(Me.chkPrecio2)
        Me.GroupBox2.Controls.Add(Me.chkPrecio3)
        Me.GroupBox2.Controls.Add(Me.chkPrecioBs)
        Me.GroupBox2.Controls.Add(Me.chkConIva)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 344)
        Me.GroupBox2.Size = New System.Drawing.Size(654, 78)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Actualizar"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'chkCostos
        '
        Me.chkCostos.AutoSize = True
        Me.chkCostos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkCostos.Location = New System.Drawing.Point(10, 20)
        Me.chkCostos.TabIndex = 2
        Me.chkCostos.Text = "Costos $"
        Me.chkCostos.UseVisualStyleBackColor = True
        Me.chkCostos.Name = "chkCostos"
        '
        'chkPrecio1
        '
        Me.chkPrecio1.AutoSize = True
        Me.chkPrecio1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecio1.Location = New System.Drawing.Point(120, 20)
        Me.chkPrecio1.TabIndex = 3
        Me.chkPrecio1.Text = "Precio 1 $"
        Me.chkPrecio1.UseVisualStyleBackColor = True
        Me.chkPrecio1.Name = "chkPrecio1"
        '
        'chkPrecio2
        '
        Me.chkPrecio2.AutoSize = True
        Me.chkPrecio2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecio2.Location = New System.Drawing.Point(230, 20)
        Me.chkPrecio2.TabIndex = 4
        Me.chkPrecio2.Text = "Precio 2 $"
        Me.chkPrecio2.UseVisualStyleBackColor = True
        Me.chkPrecio2.Name = "chkPrecio2"
        '
        'chkPrecio3
        '
        Me.chkPrecio3.AutoSize = True
        Me.chkPrecio3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecio3.Location = New System.Drawing.Point(340, 20)
        Me.chkPrecio3.TabIndex = 5
        Me.chkPrecio3.Text = "Precio 3 $"
        Me.chkPrecio3.UseVisualStyleBackColor = True
        Me.chkPrecio3.Name = "chkPrecio3"
        '
        'chkPrecioBs
        '
        Me.chkPrecioBs.AutoSize = True
        Me.chkPrecioBs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPrecioBs.Location = New System.Drawing.Point(10, 48)
        Me.chkPrecioBs.TabIndex = 6
        Me.chkPrecioBs.Text = "Actualiza Bolívares"
        Me.chkPrecioBs.UseVisualStyleBackColor = True
        Me.chkPrecioBs.Name = "chkPrecioBs"
        '
        'chkConIva
        '
        Me.chkConIva.AutoSize = True
        Me.chkConIva.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkConIva.Location = New System.Drawing.Point(170, 48)
        Me.chkConIva.TabIndex = 7
        Me.chkConIva.Text = "Precios con Impuesto"
        Me.chkConIva.UseVisualStyleBackColor = True
        Me.chkConIva.Name = "chkConIva"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(460, 14)
        Me.Label1.Text = "Factor de la compra"
        Me.Label1.Name = "Label1"
        '
        'txtFactor
        '
        Me.txtFactor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactor.Location = New System.Drawing.Point(463, 36)
        Me.txtFactor.Size = New System.Drawing.Size(127, 26)
        Me.txtFactor.TabIndex = 8
        Me.txtFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFactor.Name = "txtFactor"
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
        Me.btnActualizar.Location = New System.Drawing.Point(525, 428)
        Me.btnActualizar.Size = New System.Drawing.Size(130, 40)
        Me.btnActualizar.TabIndex = 9
        Me.btnActualizar.Text = "   Actualizar"
        Me.btnActualizar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnActualizar.UseVisualStyleBackColor = False
        Me.btnActualizar.Name = "btnActualizar"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(-10, 474)
        Me.Panel1.Size = New System.Drawing.Size(680, 5)
        Me.Panel1.Name = "Panel1"
        '
        'frmActualizaCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(660, 479)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnActualizar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.Label11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmActualizaCompra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualizar Compras"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.btnCerrar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbEmpresa As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkCostos As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecio1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecio2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecio3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecioBs As System.Windows.Forms.CheckBox
    Friend WithEvents chkConIva As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFactor As System.Windows.Forms.TextBox
    Friend WithEvents btnActualizar As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
