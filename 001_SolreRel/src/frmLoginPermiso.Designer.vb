<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoginPermiso
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUsuario = New System.Windows.Forms.TextBox()
        Me.txtClave = New System.Windows.Forms.TextBox()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.Text = "Usuario"
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.Text = "Clave"
        Me.txtUsuario.Location = New System.Drawing.Point(90, 12)
        Me.txtUsuario.Size = New System.Drawing.Size(160, 20)
        Me.txtClave.Location = New System.Drawing.Point(90, 42)
        Me.txtClave.Size = New System.Drawing.Size(160, 20)
        Me.txtClave.UseSystemPasswordChar = True
        Me.btnAceptar.Location = New System.Drawing.Point(90, 75)
        Me.btnAceptar.Size = New System.Drawing.Size(75, 25)
        Me.btnAceptar.Text = "Aceptar"
        Me.btnCancelar.Location = New System.Drawing.Point(175, 75)
        Me.btnCancelar.Size = New System.Drawing.Size(75, 25)
        Me.btnCancelar.Text = "Cancelar"
        '
        'frmLoginPermiso
        '
        Me.AcceptButton = Me.btnAceptar
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(265, 112)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.txtUsuario, Me.txtClave, Me.btnAceptar, Me.btnCancelar})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Permiso de usuario"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents txtClave As System.Windows.Forms.TextBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
End Class
