Imports System.Data.SqlClient
Partial Public Class frmPermisoUser
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

    Private Sub cmdCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click

        ' Setting DialogResult closes a form shown with ShowDialog, and the caller receives Abort
        ' rather than OK or Cancel.
        Me.DialogResult = DialogResult.Abort

    End Sub
#End Region

#Region "Constructor"

    ''' <summary>
    ''' Fills the user list from SSUSRS, showing the description but keeping CodUsua as the selected
    ''' value.
    ''' </summary>
    Private Sub CargarCombo()
        Dim dt As New DataTable()

        dt = New DataTable()
        ' User code '001' is left out, so it can never be picked here. Display text joins name and
        ' code, e.g. "Ventas" with "002" gives "Ventas ( 002 )".
        dt = BaseDatos.HacerQuery("SELECT CodUsua,CONCAT(Descrip,' ( ',Codusua,' )') As Descrip FROM SSUSRS WHERE CodUsua NOT IN ('001') ORDER BY Descrip", CadenaConex)
        Me.cmbUsuario.DataSource = dt
        Me.cmbUsuario.DisplayMember = "Descrip"
        Me.cmbUsuario.ValueMember = "CodUsua"
        Me.cmbUsuario.SelectedValue = 0


    End Sub

    ''' <summary>
    ''' The list is rebuilt each time the form opens.
    ''' </summary>
    Private Sub frmPermisoUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call CargarCombo()
    End Sub
#End Region

#Region "Funciones y Sub Rutinas"

#End Region


End Class
