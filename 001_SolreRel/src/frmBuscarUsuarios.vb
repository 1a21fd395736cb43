Imports System.Data.SqlClient

''' <summary>
''' Look-up of the chosen branch's SSUSRS rows that frmEditSaComp and frmEditSaacxp open from
''' btnCodUsua: the text filters by code or description; Aceptar, or a double click on a row, closes
''' with OK and leaves the row in CodUsuaSearch and UsuarioSearch.
''' </summary>
Public Class frmBuscarUsuarios
    Inherits Form

    Public CodUsuaSearch As String = ""
    Public UsuarioSearch As String = ""
    Friend WithEvents txtBusqueda As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents DataGridView1 As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False, .MultiSelect = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents btnAceptar As New Button With {.Text = "Aceptar", .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "Buscar Usuarios"
        Size = New Size(420, 360)
        StartPosition = FormStartPosition.CenterParent
        Controls.AddRange(New Control() {DataGridView1, txtBusqueda, btnAceptar})
    End Sub

    Private Sub Buscar() Handles Me.Load, txtBusqueda.TextChanged
        DataGridView1.DataSource = HacerQueryParam("SELECT CodUsua,Descrip FROM SSUSRS WHERE CodUsua LIKE @Buscar OR Descrip LIKE @Buscar ORDER BY Descrip", CadenaConexSucursal, New SqlParameter("@Buscar", "%" & txtBusqueda.Text & "%"))
    End Sub

    Private Sub Aceptar() Handles btnAceptar.Click, DataGridView1.CellDoubleClick
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        CodUsuaSearch = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        UsuarioSearch = DataGridView1.CurrentRow.Cells(1).Value.ToString()
        DialogResult = DialogResult.OK
    End Sub

End Class
