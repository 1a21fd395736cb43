<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAjusteInventario
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblTotalRegistros As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cmbMarca As ComboBox
    Friend WithEvents chkExistencia As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbInstancia As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents cmbTipo As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cmbEmpresa As ComboBox
    Friend WithEvents chkIva As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents cmbAjuste As ComboBox
    Friend WithEvents txtPrecio1 As TextBox
    Friend WithEvents txtPrecio2 As TextBox
    Friend WithEvents txtPrecio3 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents txtPrecioU3 As TextBox
    Friend WithEvents txtPrecioU2 As TextBox
    Friend WithEvents txtPrecioU1 As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents btnCerrar As PictureBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents btnConsultar As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents lblTipoBd As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label21 As Label
    Friend WithEvents cmbPrecio1 As ComboBox
    Friend WithEvents cmbPrecio2 As ComboBox
    Friend WithEvents cmbPrecio3 As ComboBox
    Friend WithEvents cmbPrecioU3 As ComboBox
    Friend WithEvents cmbPrecioU2 As ComboBox
    Friend WithEvents cmbPrecioU1 As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents CodItems As DataGridViewTextBoxColumn
    Friend WithEvents Descripcion As DataGridViewTextBoxColumn
    Friend WithEvents CostoAct As DataGridViewTextBoxColumn
    Friend WithEvents Precio1Bs As DataGridViewTextBoxColumn
    Friend WithEvents Precio2Bs As DataGridViewTextBoxColumn
    Friend WithEvents Precio3Bs As DataGridViewTextBoxColumn
    Friend WithEvents CostoUsd As DataGridViewTextBoxColumn
    Friend WithEvents Pvp1 As DataGridViewTextBoxColumn
    Friend WithEvents Pvp2 As DataGridViewTextBoxColumn
    Friend WithEvents Pvp3 As DataGridViewTextBoxColumn
    Friend WithEvents PorPvp1 As DataGridViewTextBoxColumn
    Friend WithEvents PorPvp2 As DataGridViewTextBoxColumn
    Friend WithEvents PorPvp3 As DataGridViewTextBoxColumn
    Friend WithEvents EsExento As DataGridViewTextBoxColumn
    Friend WithEvents Iva As DataGridViewTextBoxColumn
    Friend WithEvents PvpdolarU1 As DataGridViewTextBoxColumn
    Friend WithEvents PvpdolarU2 As DataGridViewTextBoxColumn
    Friend WithEvents PvpdolarU3 As DataGridViewTextBoxColumn
    Friend WithEvents PvpOferta As DataGridViewTextBoxColumn
    Friend WithEvents btnVistaPrevia As Button
    Friend WithEvents btnProcesar As Button
    Friend WithEvents btnClean As Button
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Label26 As Label
    Friend WithEvents lblPorcentaje As Label
End Class
