' Designer-side half of a Windows Forms window: the constructor builds its controls, Dispose
' releases the component container before the base form, and the fields hold its grid columns,
' text boxes and label.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditSaComp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are created here, so any code that touches the fields below must run after this
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose with a created
            ' container, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, base disposal still runs even if releasing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere attach to these columns and controls.
    ''' </summary>
    Friend WithEvents Factor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NroUnico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodProvEdit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesProv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NumeroN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCodUsuaO As System.Windows.Forms.TextBox
    Friend WithEvents txtCodOperO As System.Windows.Forms.TextBox
    Friend WithEvents txtOrdenCompraO As System.Windows.Forms.TextBox
    Friend WithEvents txtNroControlO As System.Windows.Forms.TextBox
    Friend WithEvents txtNroDocO As System.Windows.Forms.TextBox
    Friend WithEvents txtDescripcionO As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
