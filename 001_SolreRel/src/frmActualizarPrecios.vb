' Windows Forms designer half of a price-update form that declares the grid columns, price
' checkboxes, decimal-places spinner and progress panel controls, captures the current culture's
' number separators, holds four time counters starting at zero, and has a constructor that calls
' InitializeComponent.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose, not on the finalizer path where
            ' disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PvpOferta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PvpOferta2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PvpOferta3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblPorProgress As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numericDecimal As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkPrecioU1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecioU2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrecioU3 As System.Windows.Forms.CheckBox
    Friend WithEvents panelActualizando As Panel
    Friend WithEvents lblPanelDescrip As Label
    Friend WithEvents lblPanelPorcentaje As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents ProgressBar2 As ProgressBar

    ''' <summary>
    ''' The format is read once, when the form is built, and field initializers run in order, so nfi
    ''' must stay above the two separator fields.
    ''' </summary>
    Private nfi As System.Globalization.NumberFormatInfo = System.Globalization.CultureInfo.CurrentCulture.NumberFormat
    Private SeparadorDecimal As String = nfi.NumberDecimalSeparator()
    Private separadorDeMiles As String = nfi.NumberGroupSeparator()

    Private hora As Integer = 0
    Private minuto As Integer = 0
    Private segundo As Integer = 0
    Private milisegundo As Integer = 0

    ''' <summary>
    ''' The control fields stay Nothing until InitializeComponent runs, so it must come first here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
