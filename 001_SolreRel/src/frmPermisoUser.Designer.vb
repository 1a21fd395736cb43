Partial Class frmPermisoUser
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPermisoUser))
        Me.cmdCerrar = New System.Windows.Forms.Button()
        Me.cmbUsuario = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk_Rep_Fichas = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Vta_Prod_Sin_Mov = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_RepProd = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_TasaCambio = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Comi_Serv = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Comi_Vend = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Comision = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Imp_Igtf = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Imp_LibroCom = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Imp_LibroVta = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Impuesto = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_TraCxP = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Tra_CxC = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_TraCredito = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Tra_TraContado = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Transacciones = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_Far_ReposicionAnual = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_Far_ProductosLotes = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_Farmacia = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_CostoExisten = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_ListadoProd = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_MovUnidades = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_ReposicionInvQ = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inv_ReposicionInv = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Inventario = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Com_TransaccionesPen = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Com_ProductosCompra = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Com_ComprasNotas = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Compras = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Vta_ResumenGerencial = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Vta_FormasPago = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Vta_VentasDiariasUtil = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Vta_ItemsFac = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Vta_FacturasNotas = New System.Windows.Forms.CheckBox()
        Me.chk_Rep_Ventas = New System.Windows.Forms.CheckBox()
        Me.chk_Reportes = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Mes_CambiarMes = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Mes = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_CxP_Recalcular = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_CxP = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_CxC_Recalcular = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_CxC = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Com_ActCompras = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Com = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Inv_Importar = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Inv_Exportar = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Inv_TomaInventario = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Inv_Ajuste = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Inventario = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Vta_RecalcularNotas = New System.Windows.Forms.CheckBox()
        Me.chk_Pro_Ventas = New System.Windows.Forms.CheckBox()
        Me.chkProcesos = New System.Windows.Forms.CheckBox()
        Me.chk_Arc_ControlUsuario = New System.Windows.Forms.CheckBox()
        Me.chk_Arc_Conexiones = New System.Windows.Forms.CheckBox()
        Me.chk_Arc_ImportarExportar = New System.Windows.Forms.CheckBox()
        Me.chk_Arc_ActPrecios = New System.Windows.Forms.CheckBox()
        Me.chkArchivo = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCerrar
        '
        Me.cmdCerrar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdCerrar.Image = CType(resources.GetObject("cmdCerrar.Image"), System.Drawing.Image)
        Me.cmdCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCerrar.Location = New System.Drawing.Point(702, 590)
        Me.cmdCerrar.Name = "cmdCerrar"
        Me.cmdCerrar.Size = New System.Drawing.Size(94, 37)
        Me.cmdCerrar.TabIndex = 79
        Me.cmdCerrar.Text = "Cerrar"
        Me.cmdCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCerrar.UseVisualStyleBackColor = True
        '
        'cmbUsuario
        '
        Me.cmbUsuario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmbUsuario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUsuario.FormattingEnabled = True
        Me.cmbUsuario.Location = New System.Drawing.Point(84, 22)
        Me.cmbUsuario.Name = "cmbUsuario"
        Me.cmbUsuario.Size = New System.Drawing.Size(465, 21)
        Me.cmbUsuario.TabIndex = 80
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 16)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Usuario:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Fichas)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Vta_Prod_Sin_Mov)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_RepProd)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_TasaCambio)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Comi_Serv)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Comi_Vend)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Comision)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Imp_Igtf)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Imp_LibroCom)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Imp_LibroVta)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Impuesto)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_TraCxP)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Tra_CxC)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_TraCredito)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Tra_TraContado)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Transacciones)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_Far_ReposicionAnual)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_Far_ProductosLotes)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_Farmacia)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_CostoExisten)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_ListadoProd)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_MovUnidades)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_ReposicionInvQ)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inv_ReposicionInv)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Inventario)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Com_TransaccionesPen)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Com_ProductosCompra)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Com_ComprasNotas)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Compras)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Vta_ResumenGerencial)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Vta_FormasPago)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Vta_VentasDiariasUtil)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Vta_ItemsFac)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Vta_FacturasNotas)
        Me.GroupBox1.Controls.Add(Me.chk_Rep_Ventas)
        Me.GroupBox1.Controls.Add(Me.chk_Reportes)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Mes_CambiarMes)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Mes)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_CxP_Recalcular)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_CxP)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_CxC_Recalcular)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_CxC)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Com_ActCompras)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Com)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Inv_Importar)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Inv_Exportar)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Inv_TomaInventario)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Inv_Ajuste)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Inventario)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Vta_RecalcularNotas)
        Me.GroupBox1.Controls.Add(Me.chk_Pro_Ventas)
        Me.GroupBox1.Controls.Add(Me.chkProcesos)
        Me.GroupBox1.Controls.Add(Me.chk_Arc_ControlUsuario)
        Me.GroupBox1.Controls.Add(Me.chk_Arc_Conexiones)
        Me.GroupBox1.Controls.Add(Me.chk_Arc_ImportarExportar)
        Me.GroupBox1.Controls.Add(Me.chk_Arc_ActPrecios)
        Me.GroupBox1.Controls.Add(Me.chkArchivo)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(784, 532)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Roles de Usuarios"
        '
        'chk_Rep_Fichas
        '
        Me.chk_Rep_Fichas.AutoSize = True
        Me.chk_Rep_Fichas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Fichas.Location = New System.Drawing.Point(594, 342)
        Me.chk_Rep_Fichas.Name = "chk_Rep_Fichas"
        Me.chk_Rep_Fichas.Size = New System.Drawing.Size(57, 17)
        Me.chk_Rep_Fichas.TabIndex = 56
        Me.chk_Rep_Fichas.Text = "Fichas"
        Me.chk_Rep_Fichas.UseVisualStyleBackColor = True
        '
        'chk_Rep_Vta_Prod_Sin_Mov
        '
        Me.chk_Rep_Vta_Prod_Sin_Mov.AutoSize = True
        Me.chk_Rep_Vta_Prod_Sin_Mov.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Vta_Prod_Sin_Mov.Location = New System.Drawing.Point(318, 137)
        Me.chk_Rep_Vta_Prod_Sin_Mov.Name = "chk_Rep_Vta_Prod_Sin_Mov"
        Me.chk_Rep_Vta_Prod_Sin_Mov.Size = New System.Drawing.Size(155, 17)
        Me.chk_Rep_Vta_Prod_Sin_Mov.TabIndex = 55
        Me.chk_Rep_Vta_Prod_Sin_Mov.Text = " Productos sin Movimientos"
        Me.chk_Rep_Vta_Prod_Sin_Mov.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_RepProd
        '
        Me.chk_Rep_Inv_RepProd.AutoSize = True
        Me.chk_Rep_Inv_RepProd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_RepProd.Location = New System.Drawing.Point(318, 435)
        Me.chk_Rep_Inv_RepProd.Name = "chk_Rep_Inv_RepProd"
        Me.chk_Rep_Inv_RepProd.Size = New System.Drawing.Size(130, 17)
        Me.chk_Rep_Inv_RepProd.TabIndex = 54
        Me.chk_Rep_Inv_RepProd.Text = "Reporte de Productos"
        Me.chk_Rep_Inv_RepProd.UseVisualStyleBackColor = True
        '
        'chk_Rep_TasaCambio
        '
        Me.chk_Rep_TasaCambio.AutoSize = True
        Me.chk_Rep_TasaCambio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_TasaCambio.Location = New System.Drawing.Point(594, 319)
        Me.chk_Rep_TasaCambio.Name = "chk_Rep_TasaCambio"
        Me.chk_Rep_TasaCambio.Size = New System.Drawing.Size(143, 17)
        Me.chk_Rep_TasaCambio.TabIndex = 53
        Me.chk_Rep_TasaCambio.Text = "Historial Tasa de Cambio"
        Me.chk_Rep_TasaCambio.UseVisualStyleBackColor = True
        '
        'chk_Rep_Comi_Serv
        '
        Me.chk_Rep_Comi_Serv.AutoSize = True
        Me.chk_Rep_Comi_Serv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Comi_Serv.Location = New System.Drawing.Point(610, 299)
        Me.chk_Rep_Comi_Serv.Name = "chk_Rep_Comi_Serv"
        Me.chk_Rep_Comi_Serv.Size = New System.Drawing.Size(76, 17)
        Me.chk_Rep_Comi_Serv.TabIndex = 52
        Me.chk_Rep_Comi_Serv.Text = "Servidores"
        Me.chk_Rep_Comi_Serv.UseVisualStyleBackColor = True
        '
        'chk_Rep_Comi_Vend
        '
        Me.chk_Rep_Comi_Vend.AutoSize = True
        Me.chk_Rep_Comi_Vend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Comi_Vend.Location = New System.Drawing.Point(610, 276)
        Me.chk_Rep_Comi_Vend.Name = "chk_Rep_Comi_Vend"
        Me.chk_Rep_Comi_Vend.Size = New System.Drawing.Size(83, 17)
        Me.chk_Rep_Comi_Vend.TabIndex = 51
        Me.chk_Rep_Comi_Vend.Text = "Vendedores"
        Me.chk_Rep_Comi_Vend.UseVisualStyleBackColor = True
        '
        'chk_Rep_Comision
        '
        Me.chk_Rep_Comision.AutoSize = True
        Me.chk_Rep_Comision.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Comision.Location = New System.Drawing.Point(594, 253)
        Me.chk_Rep_Comision.Name = "chk_Rep_Comision"
        Me.chk_Rep_Comision.Size = New System.Drawing.Size(79, 17)
        Me.chk_Rep_Comision.TabIndex = 50
        Me.chk_Rep_Comision.Text = "Comisiones"
        Me.chk_Rep_Comision.UseVisualStyleBackColor = True
        '
        'chk_Rep_Imp_Igtf
        '
        Me.chk_Rep_Imp_Igtf.AutoSize = True
        Me.chk_Rep_Imp_Igtf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Imp_Igtf.Location = New System.Drawing.Point(610, 230)
        Me.chk_Rep_Imp_Igtf.Name = "chk_Rep_Imp_Igtf"
        Me.chk_Rep_Imp_Igtf.Size = New System.Drawing.Size(59, 17)
        Me.chk_Rep_Imp_Igtf.TabIndex = 49
        Me.chk_Rep_Imp_Igtf.Text = "I.G.T.F"
        Me.chk_Rep_Imp_Igtf.UseVisualStyleBackColor = True
        '
        'chk_Rep_Imp_LibroCom
        '
        Me.chk_Rep_Imp_LibroCom.AutoSize = True
        Me.chk_Rep_Imp_LibroCom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Imp_LibroCom.Location = New System.Drawing.Point(610, 207)
        Me.chk_Rep_Imp_LibroCom.Name = "chk_Rep_Imp_LibroCom"
        Me.chk_Rep_Imp_LibroCom.Size = New System.Drawing.Size(137, 17)
        Me.chk_Rep_Imp_LibroCom.TabIndex = 48
        Me.chk_Rep_Imp_LibroCom.Text = "Libro de Compras I.V.A."
        Me.chk_Rep_Imp_LibroCom.UseVisualStyleBackColor = True
        '
        'chk_Rep_Imp_LibroVta
        '
        Me.chk_Rep_Imp_LibroVta.AutoSize = True
        Me.chk_Rep_Imp_LibroVta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Imp_LibroVta.Location = New System.Drawing.Point(610, 184)
        Me.chk_Rep_Imp_LibroVta.Name = "chk_Rep_Imp_LibroVta"
        Me.chk_Rep_Imp_LibroVta.Size = New System.Drawing.Size(129, 17)
        Me.chk_Rep_Imp_LibroVta.TabIndex = 47
        Me.chk_Rep_Imp_LibroVta.Text = "Libro de Ventas I.V.A."
        Me.chk_Rep_Imp_LibroVta.UseVisualStyleBackColor = True
        '
        'chk_Rep_Impuesto
        '
        Me.chk_Rep_Impuesto.AutoSize = True
        Me.chk_Rep_Impuesto.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Impuesto.Location = New System.Drawing.Point(594, 161)
        Me.chk_Rep_Impuesto.Name = "chk_Rep_Impuesto"
        Me.chk_Rep_Impuesto.Size = New System.Drawing.Size(69, 17)
        Me.chk_Rep_Impuesto.TabIndex = 46
        Me.chk_Rep_Impuesto.Text = "Impuesto"
        Me.chk_Rep_Impuesto.UseVisualStyleBackColor = True
        '
        'chk_Rep_TraCxP
        '
        Me.chk_Rep_TraCxP.AutoSize = True
        Me.chk_Rep_TraCxP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_TraCxP.Location = New System.Drawing.Point(610, 138)
        Me.chk_Rep_TraCxP.Name = "chk_Rep_TraCxP"
        Me.chk_Rep_TraCxP.Size = New System.Drawing.Size(114, 17)
        Me.chk_Rep_TraCxP.TabIndex = 45
        Me.chk_Rep_TraCxP.Text = "Cuentas por Pagar"
        Me.chk_Rep_TraCxP.UseVisualStyleBackColor = True
        '
        'chk_Rep_Tra_CxC
        '
        Me.chk_Rep_Tra_CxC.AutoSize = True
        Me.chk_Rep_Tra_CxC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Tra_CxC.Location = New System.Drawing.Point(610, 115)
        Me.chk_Rep_Tra_CxC.Name = "chk_Rep_Tra_CxC"
        Me.chk_Rep_Tra_CxC.Size = New System.Drawing.Size(117, 17)
        Me.chk_Rep_Tra_CxC.TabIndex = 44
        Me.chk_Rep_Tra_CxC.Text = "Cuentas por Cobrar"
        Me.chk_Rep_Tra_CxC.UseVisualStyleBackColor = True
        '
        'chk_Rep_TraCredito
        '
        Me.chk_Rep_TraCredito.AutoSize = True
        Me.chk_Rep_TraCredito.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_TraCredito.Location = New System.Drawing.Point(610, 92)
        Me.chk_Rep_TraCredito.Name = "chk_Rep_TraCredito"
        Me.chk_Rep_TraCredito.Size = New System.Drawing.Size(132, 17)
        Me.chk_Rep_TraCredito.TabIndex = 43
        Me.chk_Rep_TraCredito.Text = "Transacciones Credito"
        Me.chk_Rep_TraCredito.UseVisualStyleBackColor = True
        '
        'chk_Rep_Tra_TraContado
        '
        Me.chk_Rep_Tra_TraContado.AutoSize = True
        Me.chk_Rep_Tra_TraContado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Tra_TraContado.Location = New System.Drawing.Point(610, 69)
        Me.chk_Rep_Tra_TraContado.Name = "chk_Rep_Tra_TraContado"
        Me.chk_Rep_Tra_TraContado.Size = New System.Drawing.Size(139, 17)
        Me.chk_Rep_Tra_TraContado.TabIndex = 42
        Me.chk_Rep_Tra_TraContado.Text = "Transacciones Contado"
        Me.chk_Rep_Tra_TraContado.UseVisualStyleBackColor = True
        '
        'chk_Rep_Transacciones
        '
        Me.chk_Rep_Transacciones.AutoSize = True
        Me.chk_Rep_Transacciones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Transacciones.Location = New System.Drawing.Point(594, 46)
        Me.chk_Rep_Transacciones.Name = "chk_Rep_Transacciones"
        Me.chk_Rep_Transacciones.Size = New System.Drawing.Size(96, 17)
        Me.chk_Rep_Transacciones.TabIndex = 41
        Me.chk_Rep_Transacciones.Text = "Transacciones"
        Me.chk_Rep_Transacciones.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_Far_ReposicionAnual
        '
        Me.chk_Rep_Inv_Far_ReposicionAnual.AutoSize = True
        Me.chk_Rep_Inv_Far_ReposicionAnual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_Far_ReposicionAnual.Location = New System.Drawing.Point(332, 500)
        Me.chk_Rep_Inv_Far_ReposicionAnual.Name = "chk_Rep_Inv_Far_ReposicionAnual"
        Me.chk_Rep_Inv_Far_ReposicionAnual.Size = New System.Drawing.Size(159, 17)
        Me.chk_Rep_Inv_Far_ReposicionAnual.TabIndex = 40
        Me.chk_Rep_Inv_Far_ReposicionAnual.Text = "Reposición Inventario Anual"
        Me.chk_Rep_Inv_Far_ReposicionAnual.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_Far_ProductosLotes
        '
        Me.chk_Rep_Inv_Far_ProductosLotes.AutoSize = True
        Me.chk_Rep_Inv_Far_ProductosLotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_Far_ProductosLotes.Location = New System.Drawing.Point(332, 477)
        Me.chk_Rep_Inv_Far_ProductosLotes.Name = "chk_Rep_Inv_Far_ProductosLotes"
        Me.chk_Rep_Inv_Far_ProductosLotes.Size = New System.Drawing.Size(109, 17)
        Me.chk_Rep_Inv_Far_ProductosLotes.TabIndex = 39
        Me.chk_Rep_Inv_Far_ProductosLotes.Text = "Productos - Lotes"
        Me.chk_Rep_Inv_Far_ProductosLotes.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_Farmacia
        '
        Me.chk_Rep_Inv_Farmacia.AutoSize = True
        Me.chk_Rep_Inv_Farmacia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_Farmacia.Location = New System.Drawing.Point(318, 456)
        Me.chk_Rep_Inv_Farmacia.Name = "chk_Rep_Inv_Farmacia"
        Me.chk_Rep_Inv_Farmacia.Size = New System.Drawing.Size(74, 17)
        Me.chk_Rep_Inv_Farmacia.TabIndex = 38
        Me.chk_Rep_Inv_Farmacia.Text = "Farmacias"
        Me.chk_Rep_Inv_Farmacia.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_CostoExisten
        '
        Me.chk_Rep_Inv_CostoExisten.AutoSize = True
        Me.chk_Rep_Inv_CostoExisten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_CostoExisten.Location = New System.Drawing.Point(318, 413)
        Me.chk_Rep_Inv_CostoExisten.Name = "chk_Rep_Inv_CostoExisten"
        Me.chk_Rep_Inv_CostoExisten.Size = New System.Drawing.Size(124, 17)
        Me.chk_Rep_Inv_CostoExisten.TabIndex = 37
        Me.chk_Rep_Inv_CostoExisten.Text = "Costo de Existencias"
        Me.chk_Rep_Inv_CostoExisten.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_ListadoProd
        '
        Me.chk_Rep_Inv_ListadoProd.AutoSize = True
        Me.chk_Rep_Inv_ListadoProd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_ListadoProd.Location = New System.Drawing.Point(318, 390)
        Me.chk_Rep_Inv_ListadoProd.Name = "chk_Rep_Inv_ListadoProd"
        Me.chk_Rep_Inv_ListadoProd.Size = New System.Drawing.Size(172, 17)
        Me.chk_Rep_Inv_ListadoProd.TabIndex = 36
        Me.chk_Rep_Inv_ListadoProd.Text = "Listado de Productos y Precios"
        Me.chk_Rep_Inv_ListadoProd.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_MovUnidades
        '
        Me.chk_Rep_Inv_MovUnidades.AutoSize = True
        Me.chk_Rep_Inv_MovUnidades.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_MovUnidades.Location = New System.Drawing.Point(318, 367)
        Me.chk_Rep_Inv_MovUnidades.Name = "chk_Rep_Inv_MovUnidades"
        Me.chk_Rep_Inv_MovUnidades.Size = New System.Drawing.Size(148, 17)
        Me.chk_Rep_Inv_MovUnidades.TabIndex = 35
        Me.chk_Rep_Inv_MovUnidades.Text = "Movimientos de Unidades"
        Me.chk_Rep_Inv_MovUnidades.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_ReposicionInvQ
        '
        Me.chk_Rep_Inv_ReposicionInvQ.AutoSize = True
        Me.chk_Rep_Inv_ReposicionInvQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_ReposicionInvQ.Location = New System.Drawing.Point(318, 344)
        Me.chk_Rep_Inv_ReposicionInvQ.Name = "chk_Rep_Inv_ReposicionInvQ"
        Me.chk_Rep_Inv_ReposicionInvQ.Size = New System.Drawing.Size(195, 17)
        Me.chk_Rep_Inv_ReposicionInvQ.TabIndex = 34
        Me.chk_Rep_Inv_ReposicionInvQ.Text = "Reposición de Inventario Quincenal"
        Me.chk_Rep_Inv_ReposicionInvQ.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inv_ReposicionInv
        '
        Me.chk_Rep_Inv_ReposicionInv.AutoSize = True
        Me.chk_Rep_Inv_ReposicionInv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inv_ReposicionInv.Location = New System.Drawing.Point(318, 321)
        Me.chk_Rep_Inv_ReposicionInv.Name = "chk_Rep_Inv_ReposicionInv"
        Me.chk_Rep_Inv_ReposicionInv.Size = New System.Drawing.Size(144, 17)
        Me.chk_Rep_Inv_ReposicionInv.TabIndex = 33
        Me.chk_Rep_Inv_ReposicionInv.Text = "Reposición de Inventario"
        Me.chk_Rep_Inv_ReposicionInv.UseVisualStyleBackColor = True
        '
        'chk_Rep_Inventario
        '
        Me.chk_Rep_Inventario.AutoSize = True
        Me.chk_Rep_Inventario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Inventario.Location = New System.Drawing.Point(302, 298)
        Me.chk_Rep_Inventario.Name = "chk_Rep_Inventario"
        Me.chk_Rep_Inventario.Size = New System.Drawing.Size(73, 17)
        Me.chk_Rep_Inventario.TabIndex = 32
        Me.chk_Rep_Inventario.Text = "Inventario"
        Me.chk_Rep_Inventario.UseVisualStyleBackColor = True
        '
        'chk_Rep_Com_TransaccionesPen
        '
        Me.chk_Rep_Com_TransaccionesPen.AutoSize = True
        Me.chk_Rep_Com_TransaccionesPen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Com_TransaccionesPen.Location = New System.Drawing.Point(318, 275)
        Me.chk_Rep_Com_TransaccionesPen.Name = "chk_Rep_Com_TransaccionesPen"
        Me.chk_Rep_Com_TransaccionesPen.Size = New System.Drawing.Size(152, 17)
        Me.chk_Rep_Com_TransaccionesPen.TabIndex = 31
        Me.chk_Rep_Com_TransaccionesPen.Text = "Transacciones Pendientes"
        Me.chk_Rep_Com_TransaccionesPen.UseVisualStyleBackColor = True
        '
        'chk_Rep_Com_ProductosCompra
        '
        Me.chk_Rep_Com_ProductosCompra.AutoSize = True
        Me.chk_Rep_Com_ProductosCompra.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Com_ProductosCompra.Location = New System.Drawing.Point(318, 252)
        Me.chk_Rep_Com_ProductosCompra.Name = "chk_Rep_Com_ProductosCompra"
        Me.chk_Rep_Com_ProductosCompra.Size = New System.Drawing.Size(130, 17)
        Me.chk_Rep_Com_ProductosCompra.TabIndex = 30
        Me.chk_Rep_Com_ProductosCompra.Text = "Productos Comprados"
        Me.chk_Rep_Com_ProductosCompra.UseVisualStyleBackColor = True
        '
        'chk_Rep_Com_ComprasNotas
        '
        Me.chk_Rep_Com_ComprasNotas.AutoSize = True
        Me.chk_Rep_Com_ComprasNotas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Com_ComprasNotas.Location = New System.Drawing.Point(318, 229)
        Me.chk_Rep_Com_ComprasNotas.Name = "chk_Rep_Com_ComprasNotas"
        Me.chk_Rep_Com_ComprasNotas.Size = New System.Drawing.Size(161, 17)
        Me.chk_Rep_Com_ComprasNotas.TabIndex = 29
        Me.chk_Rep_Com_ComprasNotas.Text = "Compras y Notas de Entrega"
        Me.chk_Rep_Com_ComprasNotas.UseVisualStyleBackColor = True
        '
        'chk_Rep_Compras
        '
        Me.chk_Rep_Compras.AutoSize = True
        Me.chk_Rep_Compras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Compras.Location = New System.Drawing.Point(302, 206)
        Me.chk_Rep_Compras.Name = "chk_Rep_Compras"
        Me.chk_Rep_Compras.Size = New System.Drawing.Size(67, 17)
        Me.chk_Rep_Compras.TabIndex = 28
        Me.chk_Rep_Compras.Text = "Compras"
        Me.chk_Rep_Compras.UseVisualStyleBackColor = True
        '
        'chk_Rep_Vta_ResumenGerencial
        '
        Me.chk_Rep_Vta_ResumenGerencial.AutoSize = True
        Me.chk_Rep_Vta_ResumenGerencial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Vta_ResumenGerencial.Location = New System.Drawing.Point(318, 182)
        Me.chk_Rep_Vta_ResumenGerencial.Name = "chk_Rep_Vta_ResumenGerencial"
        Me.chk_Rep_Vta_ResumenGerencial.Size = New System.Drawing.Size(119, 17)
        Me.chk_Rep_Vta_ResumenGerencial.TabIndex = 27
        Me.chk_Rep_Vta_ResumenGerencial.Text = "Resumen Gerencial"
        Me.chk_Rep_Vta_ResumenGerencial.UseVisualStyleBackColor = True
        '
        'chk_Rep_Vta_FormasPago
        '
        Me.chk_Rep_Vta_FormasPago.AutoSize = True
        Me.chk_Rep_Vta_FormasPago.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Vta_FormasPago.Location = New System.Drawing.Point(318, 159)
        Me.chk_Rep_Vta_FormasPago.Name = "chk_Rep_Vta_FormasPago"
        Me.chk_Rep_Vta_FormasPago.Size = New System.Drawing.Size(103, 17)
        Me.chk_Rep_Vta_FormasPago.TabIndex = 26
        Me.chk_Rep_Vta_FormasPago.Text = "Formas de Pago"
        Me.chk_Rep_Vta_FormasPago.UseVisualStyleBackColor = True
        '
        'chk_Rep_Vta_VentasDiariasUtil
        '
        Me.chk_Rep_Vta_VentasDiariasUtil.AutoSize = True
        Me.chk_Rep_Vta_VentasDiariasUtil.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Vta_VentasDiariasUtil.Location = New System.Drawing.Point(318, 115)
        Me.chk_Rep_Vta_VentasDiariasUtil.Name = "chk_Rep_Vta_VentasDiariasUtil"
        Me.chk_Rep_Vta_VentasDiariasUtil.Size = New System.Drawing.Size(219, 17)
        Me.chk_Rep_Vta_VentasDiariasUtil.TabIndex = 25
        Me.chk_Rep_Vta_VentasDiariasUtil.Text = "Ventas Diarias de Productos con Utilidad"
        Me.chk_Rep_Vta_VentasDiariasUtil.UseVisualStyleBackColor = True
        '
        'chk_Rep_Vta_ItemsFac
        '
        Me.chk_Rep_Vta_ItemsFac.AutoSize = True
        Me.chk_Rep_Vta_ItemsFac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Vta_ItemsFac.Location = New System.Drawing.Point(318, 92)
        Me.chk_Rep_Vta_ItemsFac.Name = "chk_Rep_Vta_ItemsFac"
        Me.chk_Rep_Vta_ItemsFac.Size = New System.Drawing.Size(107, 17)
        Me.chk_Rep_Vta_ItemsFac.TabIndex = 24
        Me.chk_Rep_Vta_ItemsFac.Text = "Items Facturados"
        Me.chk_Rep_Vta_ItemsFac.UseVisualStyleBackColor = True
        '
        'chk_Rep_Vta_FacturasNotas
        '
        Me.chk_Rep_Vta_FacturasNotas.AutoSize = True
        Me.chk_Rep_Vta_FacturasNotas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Vta_FacturasNotas.Location = New System.Drawing.Point(318, 69)
        Me.chk_Rep_Vta_FacturasNotas.Name = "chk_Rep_Vta_FacturasNotas"
        Me.chk_Rep_Vta_FacturasNotas.Size = New System.Drawing.Size(156, 17)
        Me.chk_Rep_Vta_FacturasNotas.TabIndex = 23
        Me.chk_Rep_Vta_FacturasNotas.Text = "Facturas y Nota de Entrega"
        Me.chk_Rep_Vta_FacturasNotas.UseVisualStyleBackColor = True
        '
        'chk_Rep_Ventas
        '
        Me.chk_Rep_Ventas.AutoSize = True
        Me.chk_Rep_Ventas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Rep_Ventas.Location = New System.Drawing.Point(302, 46)
        Me.chk_Rep_Ventas.Name = "chk_Rep_Ventas"
        Me.chk_Rep_Ventas.Size = New System.Drawing.Size(59, 17)
        Me.chk_Rep_Ventas.TabIndex = 22
        Me.chk_Rep_Ventas.Text = "Ventas"
        Me.chk_Rep_Ventas.UseVisualStyleBackColor = True
        '
        'chk_Reportes
        '
        Me.chk_Reportes.AutoSize = True
        Me.chk_Reportes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Reportes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Reportes.Location = New System.Drawing.Point(287, 23)
        Me.chk_Reportes.Name = "chk_Reportes"
        Me.chk_Reportes.Size = New System.Drawing.Size(77, 17)
        Me.chk_Reportes.TabIndex = 21
        Me.chk_Reportes.Text = "Reportes"
        Me.chk_Reportes.UseVisualStyleBackColor = True
        '
        'chk_Pro_Mes_CambiarMes
        '
        Me.chk_Pro_Mes_CambiarMes.AutoSize = True
        Me.chk_Pro_Mes_CambiarMes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Mes_CambiarMes.Location = New System.Drawing.Point(49, 486)
        Me.chk_Pro_Mes_CambiarMes.Name = "chk_Pro_Mes_CambiarMes"
        Me.chk_Pro_Mes_CambiarMes.Size = New System.Drawing.Size(87, 17)
        Me.chk_Pro_Mes_CambiarMes.TabIndex = 20
        Me.chk_Pro_Mes_CambiarMes.Text = "Cambiar Mes"
        Me.chk_Pro_Mes_CambiarMes.UseVisualStyleBackColor = True
        '
        'chk_Pro_Mes
        '
        Me.chk_Pro_Mes.AutoSize = True
        Me.chk_Pro_Mes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Mes.Location = New System.Drawing.Point(30, 463)
        Me.chk_Pro_Mes.Name = "chk_Pro_Mes"
        Me.chk_Pro_Mes.Size = New System.Drawing.Size(100, 17)
        Me.chk_Pro_Mes.TabIndex = 19
        Me.chk_Pro_Mes.Text = "Mes de Trabajo"
        Me.chk_Pro_Mes.UseVisualStyleBackColor = True
        '
        'chk_Pro_CxP_Recalcular
        '
        Me.chk_Pro_CxP_Recalcular.AutoSize = True
        Me.chk_Pro_CxP_Recalcular.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_CxP_Recalcular.Location = New System.Drawing.Point(49, 440)
        Me.chk_Pro_CxP_Recalcular.Name = "chk_Pro_CxP_Recalcular"
        Me.chk_Pro_CxP_Recalcular.Size = New System.Drawing.Size(99, 17)
        Me.chk_Pro_CxP_Recalcular.TabIndex = 18
        Me.chk_Pro_CxP_Recalcular.Text = "Recalcular CxP"
        Me.chk_Pro_CxP_Recalcular.UseVisualStyleBackColor = True
        '
        'chk_Pro_CxP
        '
        Me.chk_Pro_CxP.AutoSize = True
        Me.chk_Pro_CxP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_CxP.Location = New System.Drawing.Point(30, 417)
        Me.chk_Pro_CxP.Name = "chk_Pro_CxP"
        Me.chk_Pro_CxP.Size = New System.Drawing.Size(45, 17)
        Me.chk_Pro_CxP.TabIndex = 17
        Me.chk_Pro_CxP.Text = "CxP"
        Me.chk_Pro_CxP.UseVisualStyleBackColor = True
        '
        'chk_Pro_CxC_Recalcular
        '
        Me.chk_Pro_CxC_Recalcular.AutoSize = True
        Me.chk_Pro_CxC_Recalcular.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_CxC_Recalcular.Location = New System.Drawing.Point(49, 396)
        Me.chk_Pro_CxC_Recalcular.Name = "chk_Pro_CxC_Recalcular"
        Me.chk_Pro_CxC_Recalcular.Size = New System.Drawing.Size(99, 17)
        Me.chk_Pro_CxC_Recalcular.TabIndex = 16
        Me.chk_Pro_CxC_Recalcular.Text = "Recalcular CxC"
        Me.chk_Pro_CxC_Recalcular.UseVisualStyleBackColor = True
        '
        'chk_Pro_CxC
        '
        Me.chk_Pro_CxC.AutoSize = True
        Me.chk_Pro_CxC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_CxC.Location = New System.Drawing.Point(30, 373)
        Me.chk_Pro_CxC.Name = "chk_Pro_CxC"
        Me.chk_Pro_CxC.Size = New System.Drawing.Size(45, 17)
        Me.chk_Pro_CxC.TabIndex = 15
        Me.chk_Pro_CxC.Text = "CxC"
        Me.chk_Pro_CxC.UseVisualStyleBackColor = True
        '
        'chk_Pro_Com_ActCompras
        '
        Me.chk_Pro_Com_ActCompras.AutoSize = True
        Me.chk_Pro_Com_ActCompras.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Com_ActCompras.Location = New System.Drawing.Point(49, 350)
        Me.chk_Pro_Com_ActCompras.Name = "chk_Pro_Com_ActCompras"
        Me.chk_Pro_Com_ActCompras.Size = New System.Drawing.Size(116, 17)
        Me.chk_Pro_Com_ActCompras.TabIndex = 14
        Me.chk_Pro_Com_ActCompras.Text = "Actualizar Compras"
        Me.chk_Pro_Com_ActCompras.UseVisualStyleBackColor = True
        '
        'chk_Pro_Com
        '
        Me.chk_Pro_Com.AutoSize = True
        Me.chk_Pro_Com.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Com.Location = New System.Drawing.Point(30, 327)
        Me.chk_Pro_Com.Name = "chk_Pro_Com"
        Me.chk_Pro_Com.Size = New System.Drawing.Size(67, 17)
        Me.chk_Pro_Com.TabIndex = 13
        Me.chk_Pro_Com.Text = "Compras"
        Me.chk_Pro_Com.UseVisualStyleBackColor = True
        '
        'chk_Pro_Inv_Importar
        '
        Me.chk_Pro_Inv_Importar.AutoSize = True
        Me.chk_Pro_Inv_Importar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Inv_Importar.Location = New System.Drawing.Point(49, 304)
        Me.chk_Pro_Inv_Importar.Name = "chk_Pro_Inv_Importar"
        Me.chk_Pro_Inv_Importar.Size = New System.Drawing.Size(245, 17)
        Me.chk_Pro_Inv_Importar.TabIndex = 12
        Me.chk_Pro_Inv_Importar.Text = "Carga Masiva de Productos ( Crea y Modifica )"
        Me.chk_Pro_Inv_Importar.UseVisualStyleBackColor = True
        '
        'chk_Pro_Inv_Exportar
        '
        Me.chk_Pro_Inv_Exportar.AutoSize = True
        Me.chk_Pro_Inv_Exportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Inv_Exportar.Location = New System.Drawing.Point(49, 281)
        Me.chk_Pro_Inv_Exportar.Name = "chk_Pro_Inv_Exportar"
        Me.chk_Pro_Inv_Exportar.Size = New System.Drawing.Size(160, 17)
        Me.chk_Pro_Inv_Exportar.TabIndex = 11
        Me.chk_Pro_Inv_Exportar.Text = "Exportar Ficha de Productos"
        Me.chk_Pro_Inv_Exportar.UseVisualStyleBackColor = True
        Me.chk_Pro_Inv_Exportar.Visible = False
        '
        'chk_Pro_Inv_TomaInventario
        '
        Me.chk_Pro_Inv_TomaInventario.AutoSize = True
        Me.chk_Pro_Inv_TomaInventario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Inv_TomaInventario.Location = New System.Drawing.Point(49, 258)
        Me.chk_Pro_Inv_TomaInventario.Name = "chk_Pro_Inv_TomaInventario"
        Me.chk_Pro_Inv_TomaInventario.Size = New System.Drawing.Size(118, 17)
        Me.chk_Pro_Inv_TomaInventario.TabIndex = 10
        Me.chk_Pro_Inv_TomaInventario.Text = "Toma de Inventario"
        Me.chk_Pro_Inv_TomaInventario.UseVisualStyleBackColor = True
        '
        'chk_Pro_Inv_Ajuste
        '
        Me.chk_Pro_Inv_Ajuste.AutoSize = True
        Me.chk_Pro_Inv_Ajuste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Inv_Ajuste.Location = New System.Drawing.Point(49, 235)
        Me.chk_Pro_Inv_Ajuste.Name = "chk_Pro_Inv_Ajuste"
        Me.chk_Pro_Inv_Ajuste.Size = New System.Drawing.Size(176, 17)
        Me.chk_Pro_Inv_Ajuste.TabIndex = 9
        Me.chk_Pro_Inv_Ajuste.Text = "Ajuste Automatico de Inventario"
        Me.chk_Pro_Inv_Ajuste.UseVisualStyleBackColor = True
        '
        'chk_Pro_Inventario
        '
        Me.chk_Pro_Inventario.AutoSize = True
        Me.chk_Pro_Inventario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Inventario.Location = New System.Drawing.Point(30, 212)
        Me.chk_Pro_Inventario.Name = "chk_Pro_Inventario"
        Me.chk_Pro_Inventario.Size = New System.Drawing.Size(73, 17)
        Me.chk_Pro_Inventario.TabIndex = 8
        Me.chk_Pro_Inventario.Text = "Inventario"
        Me.chk_Pro_Inventario.UseVisualStyleBackColor = True
        '
        'chk_Pro_Vta_RecalcularNotas
        '
        Me.chk_Pro_Vta_RecalcularNotas.AutoSize = True
        Me.chk_Pro_Vta_RecalcularNotas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Vta_RecalcularNotas.Location = New System.Drawing.Point(49, 189)
        Me.chk_Pro_Vta_RecalcularNotas.Name = "chk_Pro_Vta_RecalcularNotas"
        Me.chk_Pro_Vta_RecalcularNotas.Size = New System.Drawing.Size(163, 17)
        Me.chk_Pro_Vta_RecalcularNotas.TabIndex = 7
        Me.chk_Pro_Vta_RecalcularNotas.Text = "Recalcular Notas de Entrega"
        Me.chk_Pro_Vta_RecalcularNotas.UseVisualStyleBackColor = True
        '
        'chk_Pro_Ventas
        '
        Me.chk_Pro_Ventas.AutoSize = True
        Me.chk_Pro_Ventas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Pro_Ventas.Location = New System.Drawing.Point(30, 166)
        Me.chk_Pro_Ventas.Name = "chk_Pro_Ventas"
        Me.chk_Pro_Ventas.Size = New System.Drawing.Size(59, 17)
        Me.chk_Pro_Ventas.TabIndex = 6
        Me.chk_Pro_Ventas.Text = "Ventas"
        Me.chk_Pro_Ventas.UseVisualStyleBackColor = True
        '
        'chkProcesos
        '
        Me.chkProcesos.AutoSize = True
        Me.chkProcesos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkProcesos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProcesos.Location = New System.Drawing.Point(15, 143)
        Me.chkProcesos.Name = "chkProcesos"
        Me.chkProcesos.Size = New System.Drawing.Size(78, 17)
        Me.chkProcesos.TabIndex = 5
        Me.chkProcesos.Text = "Procesos"
        Me.chkProcesos.UseVisualStyleBackColor = True
        '
        'chk_Arc_ControlUsuario
        '
        Me.chk_Arc_ControlUsuario.AutoSize = True
        Me.chk_Arc_ControlUsuario.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Arc_ControlUsuario.Location = New System.Drawing.Point(30, 115)
        Me.chk_Arc_ControlUsuario.Name = "chk_Arc_ControlUsuario"
        Me.chk_Arc_ControlUsuario.Size = New System.Drawing.Size(113, 17)
        Me.chk_Arc_ControlUsuario.TabIndex = 4
        Me.chk_Arc_ControlUsuario.Text = "Control de Usuario"
        Me.chk_Arc_ControlUsuario.UseVisualStyleBackColor = True
        '
        'chk_Arc_Conexiones
        '
        Me.chk_Arc_Conexiones.AutoSize = True
        Me.chk_Arc_Conexiones.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Arc_Conexiones.Location = New System.Drawing.Point(30, 92)
        Me.chk_Arc_Conexiones.Name = "chk_Arc_Conexiones"
        Me.chk_Arc_Conexiones.Size = New System.Drawing.Size(81, 17)
        Me.chk_Arc_Conexiones.TabIndex = 3
        Me.chk_Arc_Conexiones.Text = "Conexiones"
        Me.chk_Arc_Conexiones.UseVisualStyleBackColor = True
        '
        'chk_Arc_ImportarExportar
        '
        Me.chk_Arc_ImportarExportar.AutoSize = True
        Me.chk_Arc_ImportarExportar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Arc_ImportarExportar.Location = New System.Drawing.Point(30, 69)
        Me.chk_Arc_ImportarExportar.Name = "chk_Arc_ImportarExportar"
        Me.chk_Arc_ImportarExportar.Size = New System.Drawing.Size(114, 17)
        Me.chk_Arc_ImportarExportar.TabIndex = 2
        Me.chk_Arc_ImportarExportar.Text = "Importar / Exportar"
        Me.chk_Arc_ImportarExportar.UseVisualStyleBackColor = True
        '
        'chk_Arc_ActPrecios
        '
        Me.chk_Arc_ActPrecios.AutoSize = True
        Me.chk_Arc_ActPrecios.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chk_Arc_ActPrecios.Location = New System.Drawing.Point(30, 46)
        Me.chk_Arc_ActPrecios.Name = "chk_Arc_ActPrecios"
        Me.chk_Arc_ActPrecios.Size = New System.Drawing.Size(110, 17)
        Me.chk_Arc_ActPrecios.TabIndex = 1
        Me.chk_Arc_ActPrecios.Text = "Actualizar Precios"
        Me.chk_Arc_ActPrecios.UseVisualStyleBackColor = True
        '
        'chkArchivo
        '
        Me.chkArchivo.AutoSize = True
        Me.chkArchivo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkArchivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkArchivo.Location = New System.Drawing.Point(15, 23)
        Me.chkArchivo.Name = "chkArchivo"
        Me.chkArchivo.Size = New System.Drawing.Size(69, 17)
        Me.chkArchivo.TabIndex = 0
        Me.chkArchivo.Text = "Archivo"
        Me.chkArchivo.UseVisualStyleBackColor = True
        '
        'frmPermisoUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 628)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbUsuario)
        Me.Controls.Add(Me.cmdCerrar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmPermisoUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Roles de Usuarios"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
