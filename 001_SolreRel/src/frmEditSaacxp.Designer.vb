<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditSaacxp
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents btnConsultar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbEmpresa As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbTipoDocumento As System.Windows.Forms.ComboBox
    Friend WithEvents dtpFechaFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpFechaInicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNroDocumento As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtBusqueda As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents dgProveedor As System.Windows.Forms.DataGridView
    Friend WithEvents CodProv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nombre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grbEditar As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents dtpFechaPosteo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFechaDoc As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtCodUsua As System.Windows.Forms.TextBox
    Friend WithEvents txtNroDoc As System.Windows.Forms.TextBox
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents txtCodOper As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtOrdenCompra As System.Windows.Forms.TextBox
    Friend WithEvents txtNroControl As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtOperacion As System.Windows.Forms.TextBox
    Friend WithEvents txtTipoDoc As System.Windows.Forms.TextBox
    Friend WithEvents btnCodUsua As System.Windows.Forms.Button
    Friend WithEvents btnCodOper As System.Windows.Forms.Button
    Friend WithEvents lblSaldo As System.Windows.Forms.Label
    Friend WithEvents lblSaldoRef As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblFactor As System.Windows.Forms.Label
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents btnCambiarProv As System.Windows.Forms.Button
    Friend WithEvents btnBorra As System.Windows.Forms.Button
    Friend WithEvents btnEditar As System.Windows.Forms.Button
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents txtNroDocAct As System.Windows.Forms.TextBox
    Friend WithEvents txtNroUnico As System.Windows.Forms.TextBox
    Friend WithEvents txtCodProv As System.Windows.Forms.TextBox
    Friend WithEvents txtNumeroN As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDescripcionO As System.Windows.Forms.TextBox
    Friend WithEvents txtNroDocO As System.Windows.Forms.TextBox
    Friend WithEvents txtNroControlO As System.Windows.Forms.TextBox
    Friend WithEvents txtOrdenCompraO As System.Windows.Forms.TextBox
    Friend WithEvents txtCodOperO As System.Windows.Forms.TextBox
    Friend WithEvents txtCodUsuaO As System.Windows.Forms.TextBox
    Friend WithEvents txtFormato As System.Windows.Forms.TextBox
    Friend WithEvents tipodoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents documento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents descripcion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nrocontrol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fechaposteo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents monto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents impuesto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents total As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents docafec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codoper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesOper As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodUsua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesUsua As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrdenC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Factor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Saldo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaldoMEx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NroUnico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodProvEdit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Formato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EsLibroI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkEsLibroI As System.Windows.Forms.CheckBox
End Class
