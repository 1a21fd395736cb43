Imports System.Data.SqlClient

''' <summary>
''' Look-up of the chosen branch's SAPROV rows that frmEditSaComp and frmEditSaacxp open from
''' btnCambiarProv: the text filters by code or description; Aceptar, or a double click on a row, closes
''' with OK and leaves the row in CodProvSearch and ProveedorSearch.
''' </summary>
Public Class frmBuscarProveedores
    Inherits Form

    Public CodProvSearch As String = ""
    Public ProveedorSearch As String = ""
    Friend WithEvents txtBusqueda As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents DataGridView1 As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False, .MultiSelect = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
    Friend WithEvents btnAceptar As New Button With {.Text = "Aceptar", .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "Buscar Proveedores"
        Size = New Size(420, 360)
        StartPosition = FormStartPosition.CenterParent
        Controls.AddRange(New Control() {DataGridView1, txtBusqueda, btnAceptar})
    End Sub

    Private Sub Buscar() Handles Me.Load, txtBusqueda.TextChanged
        DataGridView1.DataSource = HacerQueryParam("SELECT CodProv,Descrip FROM SAPROV WHERE CodProv LIKE @Buscar OR Descrip LIKE @Buscar ORDER BY Descrip", CadenaConexSucursal, New SqlParameter("@Buscar", "%" & txtBusqueda.Text & "%"))
    End Sub

    Private Sub Aceptar() Handles btnAceptar.Click, DataGridView1.CellDoubleClick
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        CodProvSearch = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        ProveedorSearch = DataGridView1.CurrentRow.Cells(1).Value.ToString()
        DialogResult = DialogResult.OK
    End Sub

End Class
