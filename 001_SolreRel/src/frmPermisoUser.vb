' Designer-side half of a Windows Forms dialog. It declares checkbox controls with WithEvents so
' that Handles clauses elsewhere in the partial class can bind to them. The constructor builds the
' form through InitializeComponent, and the container of designer components is released when the
' form is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPermisoUser
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each checkbox is Friend WithEvents, so any Handles clause in the class can bind to it and
    ''' code in the same assembly can read its Checked state.
    ''' </summary>
    Friend WithEvents chk_Rep_Vta_VentasDiariasUtil As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Vta_ItemsFac As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Vta_FacturasNotas As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Ventas As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Reportes As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_TasaCambio As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Comi_Serv As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Comi_Vend As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Comision As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Imp_Igtf As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Imp_LibroCom As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Imp_LibroVta As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Impuesto As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_TraCxP As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Tra_CxC As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_TraCredito As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Tra_TraContado As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Transacciones As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Inv_RepProd As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rep_Vta_Prod_Sin_Mov As CheckBox
    Friend WithEvents chk_Rep_Fichas As CheckBox

    ''' <summary>
    ''' Class-level DataSet that the constructor leaves as Nothing, so members must assign it before
    ''' using it.
    ''' </summary>
    Dim dataSetArbol As DataSet


    ''' <summary>
    ''' Controls exist only after InitializeComponent returns, so any setup that touches them must
    ''' come after that call.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form disposal run even if disposing the container
        ' throws.
        Try
            ' When disposing is False, as on the finalizer path, or no container was created, the
            ' managed components are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
