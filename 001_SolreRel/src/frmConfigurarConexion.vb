' Declares part of a Windows Forms window: control fields kept by the designer, plus three integer
' fields.
Imports System.ServiceProcess

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblCompras As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    ''' <summary>
    ''' WithEvents lets Handles clauses receive these controls' events once each field is assigned.
    ''' </summary>
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents chkNotificarFactor As CheckBox
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label28 As Label

    ''' <summary>
    ''' Public, so code holding the form can set it; starts at zero.
    ''' </summary>
    Public valor As Integer
    Private count_compra As Integer
    Private count_cxp As Integer

End Class
