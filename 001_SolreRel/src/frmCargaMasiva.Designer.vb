<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCargaMasiva
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Label2 As Label
    Friend WithEvents cmbDeposito As ComboBox
    Friend WithEvents cmdLimpiar As Button
    Friend WithEvents cmbEmpresa As ComboBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblTotalRegistros As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents cmdExportar As Button
    Friend WithEvents chkIva As CheckBox
    Friend WithEvents chkOpeI As CheckBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents btnCerrar As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents cmbTipo As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnBuscarArchivo As Button
    Friend WithEvents txtRutaArchivo As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents lblTipoBd As Label
    Friend WithEvents btnProcesar As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents panelActualizando As Panel
    Friend WithEvents lblPanelDescrip As Label
    Friend WithEvents lblPanelPorcentaje As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents CodItems As DataGridViewTextBoxColumn
    Friend WithEvents Refere As DataGridViewTextBoxColumn
    Friend WithEvents CodInstancia As DataGridViewTextBoxColumn
    Friend WithEvents Descripcion As DataGridViewTextBoxColumn
    Friend WithEvents Descripcion2 As DataGridViewTextBoxColumn
    Friend WithEvents Descripcion3 As DataGridViewTextBoxColumn
    Friend WithEvents Marca As DataGridViewTextBoxColumn
    Friend WithEvents Inidad As DataGridViewTextBoxColumn
    Friend WithEvents Impuesto As DataGridViewTextBoxColumn
    Friend WithEvents CostoUsd As DataGridViewTextBoxColumn
    Friend WithEvents Pvp1 As DataGridViewTextBoxColumn
    Friend WithEvents Pvp2 As DataGridViewTextBoxColumn
    Friend WithEvents Pvp3 As DataGridViewTextBoxColumn
    Friend WithEvents PrecioU1 As DataGridViewTextBoxColumn
    Friend WithEvents PrecioU2 As DataGridViewTextBoxColumn
    Friend WithEvents PrecioU3 As DataGridViewTextBoxColumn
    Friend WithEvents Existencia As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOferta1 As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOferta2 As DataGridViewTextBoxColumn
    Friend WithEvents PrecioOferta3 As DataGridViewTextBoxColumn
End Class
