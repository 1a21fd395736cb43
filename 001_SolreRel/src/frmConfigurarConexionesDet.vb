' Maintains the rows of the sucursales table whose TipoConex is '1', each holding the server,
' database, user and password of one connection. The grid is filled from that table on load and
' again after every save, delete or clear, and double-clicking a row copies its fields into the
' text boxes for editing. In this code only a successful test with btnProbar enables btnAgregar.
' That test stores the connection string in CadenaConexProbar, which the insert path then uses to
' create and seed a SolreRelMoneda table in the tested database. Limpiar returns the form to its
' starting state: the test button is enabled and save and delete are disabled.
Option Explicit On

Public Class frmConfigurarConexionesDet

    ''' <summary>
    ''' Closes with DialogResult.OK whatever happened on the form, so a caller checking the result
    ''' sees OK even when nothing was saved.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the grid as soon as the form loads, before any user action.
    ''' </summary>
    Private Sub frmConfigurarConexionesDet_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        CargarGrid()
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the sucursales rows with TipoConex '1'; it runs on load and from
    ''' Limpiar. Columns 0 to 5 hold seq, sucursal, servidor, basededatos, usuario and clave, which
    ''' the double-click handler reads back by the same indexes, so the two must stay in step.
    ''' </summary>
    Private Sub CargarGrid()
        Dim dt As New DataTable
        Dim cmd As String
        dt = New DataTable
        cmd = "SELECT * FROM sucursales WHERE TipoConex='1' "
        ' Works on a DataTable copy of the query result rather than on the table HacerQuery
        ' returned.
        dt = BaseDatos.HacerQuery(cmd, CadenaConex).Copy
        ' Clearing first keeps repeated calls from Limpiar from appending the same rows again.
        DataGridView1.Rows.Clear()
        If (dt.Rows.Count > 0) Then
            For i As Integer = 0 To dt.Rows.Count - 1 Step +1
                ' Only the first row on an empty grid takes the Else branch, which makes the new
                ' row current and writes through CurrentRow; every later row is written by index
                ' as the last row. Both branches store the same 22 columns in the same order, so a
                ' column change must be made in both.
                If DataGridView1.Rows.Count > 0 Then
                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0).Value = dt.Rows(i).Item("seq")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Value = dt.Rows(i).Item("sucursal")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(2).Value = dt.Rows(i).Item("servidor")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(3).Value = dt.Rows(i).Item("basededatos")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(4).Value = dt.Rows(i).Item("usuario")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(5).Value = dt.Rows(i).Item("clave")
                    ' Each flag column is written as the string "0" or "1" instead of a Boolean,
                    ' with False giving "0" and True giving "1".
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(6).Value = IIf(IsDBNull(dt.Rows(i).Item("sivanova")), "0", IIf(dt.Rows(i).Item("sivanova") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(7).Value = IIf(IsDBNull(dt.Rows(i).Item("ActCompra")), "0", IIf(dt.Rows(i).Item("ActCompra") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(8).Value = IIf(IsDBNull(dt.Rows(i).Item("ActCxC")), "0", IIf(dt.Rows(i).Item("ActCxC") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(9).Value = IIf(IsDBNull(dt.Rows(i).Item("ActNeIva")), "0", IIf(dt.Rows(i).Item("ActNeIva") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(10).Value = IIf(IsDBNull(dt.Rows(i).Item("EsMonedaClie")), "0", IIf(dt.Rows(i).Item("EsMonedaClie") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(11).Value = IIf(IsDBNull(dt.Rows(i).Item("EsMonedaProv")), "0", IIf(dt.Rows(i).Item("EsMonedaProv") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(12).Value = IIf(IsDBNull(dt.Rows(i).Item("ActPresupuesto")), "0", IIf(dt.Rows(i).Item("ActPresupuesto") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(13).Value = IIf(IsDBNull(dt.Rows(i).Item("ActUtilidadInstancia")), "0", IIf(dt.Rows(i).Item("ActUtilidadInstancia") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(14).Value = IIf(IsDBNull(dt.Rows(i).Item("ActDolarRef")), "0", IIf(dt.Rows(i).Item("ActDolarRef") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(15).Value = IIf(IsDBNull(dt.Rows(i).Item("ActSAACXC")), "0", IIf(dt.Rows(i).Item("ActSAACXC") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(16).Value = IIf(IsDBNull(dt.Rows(i).Item("ActSAACXP")), "0", IIf(dt.Rows(i).Item("ActSAACXP") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(17).Value = IIf(IsDBNull(dt.Rows(i).Item("ActSP")), "0", IIf(dt.Rows(i).Item("ActSP") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(18).Value = IIf(IsDBNull(dt.Rows(i).Item("ActDolarRefPvp")), "0", IIf(dt.Rows(i).Item("ActDolarRefPvp") = False, "0", "1"))
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(19).Value = IIf(IsDBNull(dt.Rows(i).Item("ActRefPvpIva")), "0", IIf(dt.Rows(i).Item("ActRefPvpIva") = False, "0", "1"))
                    ' CodTipoBd and ActProrrateoCompra are copied as stored, without the 0/1
                    ' conversion used for the flags above.
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(20).Value = dt.Rows(i).Item("CodTipoBd")
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(21).Value = dt.Rows(i).Item("ActProrrateoCompra")
                Else
                    DataGridView1.Rows.Add()
                    ' Selecting a cell of the only row makes it the current row, so the CurrentRow
                    ' writes below land on it.
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(1).Selected = True
                    DataGridView1.CurrentRow.Cells(0).Value = dt.Rows(i).Item("seq")
                    DataGridView1.CurrentRow.Cells(1).Value = dt.Rows(i).Item("sucursal")
                    DataGridView1.CurrentRow.Cells(2).Value = dt.Rows(i).Item("servidor")
                    DataGridView1.CurrentRow.Cells(3).Value = dt.Rows(i).Item("basededatos")
                    DataGridView1.CurrentRow.Cells(4).Value = dt.Rows(i).Item("usuario")
                    DataGridView1.CurrentRow.Cells(5).Value = dt.Rows(i).Item("clave")
                    DataGridView1.CurrentRow.Cells(6).Value = IIf(IsDBNull(dt.Rows(i).Item("sivanova")), "0", IIf(dt.Rows(i).Item("sivanova") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(7).Value = IIf(IsDBNull(dt.Rows(i).Item("ActCompra")), "0", IIf(dt.Rows(i).Item("ActCompra") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(8).Value = IIf(IsDBNull(dt.Rows(i).Item("ActCxC")), "0", IIf(dt.Rows(i).Item("ActCxC") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(9).Value = IIf(IsDBNull(dt.Rows(i).Item("ActNeIva")), "0", IIf(dt.Rows(i).Item("ActNeIva") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(10).Value = IIf(IsDBNull(dt.Rows(i).Item("EsMonedaClie")), "0", IIf(dt.Rows(i).Item("EsMonedaClie") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(11).Value = IIf(IsDBNull(dt.Rows(i).Item("EsMonedaProv")), "0", IIf(dt.Rows(i).Item("EsMonedaProv") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(12).Value = IIf(IsDBNull(dt.Rows(i).Item("ActPresupuesto")), "0", IIf(dt.Rows(i).Item("ActPresupuesto") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(13).Value = IIf(IsDBNull(dt.Rows(i).Item("ActUtilidadInstancia")), "0", IIf(dt.Rows(i).Item("ActUtilidadInstancia") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(14).Value = IIf(IsDBNull(dt.Rows(i).Item("ActDolarRef")), "0", IIf(dt.Rows(i).Item("ActDolarRef") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(15).Value = IIf(IsDBNull(dt.Rows(i).Item("ActSAACXC")), "0", IIf(dt.Rows(i).Item("ActSAACXC") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(16).Value = IIf(IsDBNull(dt.Rows(i).Item("ActSAACXP")), "0", IIf(dt.Rows(i).Item("ActSAACXP") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(17).Value = IIf(IsDBNull(dt.Rows(i).Item("ActSP")), "0", IIf(dt.Rows(i).Item("ActSP") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(18).Value = IIf(IsDBNull(dt.Rows(i).Item("ActDolarRefPvp")), "0", IIf(dt.Rows(i).Item("ActDolarRefPvp") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(19).Value = IIf(IsDBNull(dt.Rows(i).Item("ActRefPvpIva")), "0", IIf(dt.Rows(i).Item("ActRefPvpIva") = False, "0", "1"))
                    DataGridView1.CurrentRow.Cells(20).Value = dt.Rows(i).Item("CodTipoBd")
                    DataGridView1.CurrentRow.Cells(21).Value = dt.Rows(i).Item("ActProrrateoCompra")

                End If
            Next

        End If

    End Sub


    ''' <summary>
    ''' Loads the selected row into the edit boxes. A non-empty txtId afterwards makes btnAgregar
    ''' update that row instead of inserting, and lets btnEliminar delete it; with no selected row,
    ''' delete is disabled.
    ''' </summary>
    Private Sub DataGridView1_CellContentDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentDoubleClick
        If DataGridView1.SelectedRows.Count > 0 Then
            txtId.Text = CType(DataGridView1.SelectedRows(0).Cells(0).Value, String)
            txtEmpresa.Text = CType(DataGridView1.SelectedRows(0).Cells(1).Value, String)
            txtServer.Text = CType(DataGridView1.SelectedRows(0).Cells(2).Value, String)
            txtBd.Text = CType(DataGridView1.SelectedRows(0).Cells(3).Value, String)
            txtUser.Text = CType(DataGridView1.SelectedRows(0).Cells(4).Value, String)
            txtPassword.Text = CType(DataGridView1.SelectedRows(0).Cells(5).Value, String)
            btnEliminar.Enabled = True
        Else
            btnEliminar.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Validates and tests the typed connection before it can be saved. Server, database and user
    ''' are checked in that order, and the first empty one gets the focus. An empty password is
    ''' accepted.
    ''' </summary>
    Private Sub btnProbar_Click(sender As System.Object, e As System.EventArgs) Handles btnProbar.Click

        If txtServer.Text = "" Then
            MessageBox.Show("El Nombre del Servidor es Requerido.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtServer.Focus()
        ElseIf txtBd.Text = "" Then
            MessageBox.Show("El Nombre de la Base de Datos es Requerido.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtBd.Focus()
        ElseIf txtUser.Text = "" Then
            MessageBox.Show("El Nombre del Usuario es Requerido.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtUser.Focus()
        Else
            Cursor.Current = Cursors.WaitCursor
            ' Inputs and grid are locked for the test; on success they stay locked, so the values
            ' that are saved are the ones that were tested, until Limpiar unlocks them.
            txtServer.Enabled = False
            txtBd.Enabled = False
            txtUser.Enabled = False
            txtPassword.Enabled = False
            DataGridView1.Enabled = False

            ' Example: server SRV, database DB1, user sa and password x give "Data
            ' Source=SRV;Initial Catalog=DB1;User ID =sa;Password=x". The value is kept in the
            ' shared CadenaConexProbar for the insert path in btnAgregar.
            CadenaConexProbar = "Data Source=" & txtServer.Text & _
                            ";Initial Catalog=" & txtBd.Text & _
                            ";User ID =" & txtUser.Text & _
                            ";Password=" & txtPassword.Text & ""

            If Not BaseDatos.ProbarConexion(CadenaConexProbar) Then
                ' On failure the text boxes are unlocked for correction and saving stays disabled,
                ' but the grid stays disabled until Limpiar runs.
                MsgBox("ERROR: conectando con la base de datos. Verifique.", MsgBoxStyle.Critical)
                btnProbar.Enabled = True
                txtServer.Enabled = True
                txtBd.Enabled = True
                txtUser.Enabled = True
                txtPassword.Enabled = True
                btnAgregar.Enabled = False
            Else
                ' BuscarDatosSaintSucursal is given the tested connection and sets
                ' NombreSaintSucursal, which prefills the connection name. The name is selected
                ' and focused, so the user can type over it at once.
                BuscarDatosSaintSucursal(CadenaConexProbar)
                txtEmpresa.Text = NombreSaintSucursal
                MsgBox("CONEXION: éxitosa con la base de datos.", MsgBoxStyle.Information)
                ' With the test button off and save on, a different connection can be tested only
                ' after Limpiar resets the form.
                btnProbar.Enabled = False
                btnAgregar.Enabled = True

                ' Delete is offered only when the tested values belong to a row that was loaded
                ' from the grid.
                If txtId.Text = "" Then
                Else
                    btnEliminar.Enabled = True
                End If

                txtEmpresa.SelectAll()
                txtEmpresa.Focus()
            End If
            Cursor.Current = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Saves the form. With an empty txtId a new sucursales row is inserted; otherwise the row
    ''' whose seq equals txtId is updated. The connection name is required here, in addition to the
    ''' three fields btnProbar checks.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        ' guardo los datos
        If txtServer.Text = "" Then
            MessageBox.Show("Debe Agregar el nombre del Servidor.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf txtBd.Text = "" Then
            MessageBox.Show("Debe Agregar el nombre de la Base de Datos.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf txtUser.Text = "" Then
            MessageBox.Show("Debe Agregar el Usuario del SQL.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf txtEmpresa.Text = "" Then
            MessageBox.Show("Debe Agregar el nombre de la Conexión.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If txtId.Text = "" Then
                Dim Retorno As Boolean
                Retorno = BaseDatos.NonQuery("INSERT INTO sucursales (sucursal,servidor,basededatos,clave,ip,usuario,local,principal,soloconsulta,sivanova,coniva,precio1,precio2,precio3) " & _
                                      "VALUES ('" & Replace(txtEmpresa.Text, "'", "''") & "','" & Replace(txtServer.Text, "'", "''") & "','" & Replace(txtBd.Text, "'", "''") & "','" & Replace(txtPassword.Text, "'", "''") & "','127.0.0.1','" & Replace(txtUser.Text, "'", "''") & "','S','S','S','" & BDUSD & "','0','1','1','1') ", CadenaConex)
                ' A False return from NonQuery is taken as success here, and also in the update
                ' and delete handlers.
                If Retorno = False Then

                    'CADENA DE CREACION SolreRel_Moneda
                    BaseDatos.NonQuery("CREATE TABLE [dbo].[SolreRelMoneda](" & _
                                        "[Id] [int] IDENTITY(1,1) NOT NULL," & _
                                        "[CodTipoBd] [varchar](10) NOT NULL," & _
                                        "[Descrip] [varchar](100) NULL," & _
                                        "[CodIsoBase] [varchar](40) NULL," & _
                                        "[SiglasIsoBase] [varchar](40) NULL," & _
                                        "[CodIsoRef] [varchar](40) NULL," & _
                                        "	[SiglasIsoRef] [varchar](40) NULL," & _
                                        "	[TipoCalculo] [varchar](1) default '*' NOT NULL," & _
                                        "[TipoRep] [varchar](1) default '*' NOT NULL," & _
                                        "[Activo] [smallint] default 1 NOT NULL," & _
                                        " CONSTRAINT [SolreRelMoneda_IX0] PRIMARY KEY CLUSTERED " & _
                                        "(" & _
                                        "	[Id] ASC" & _
                                        ")WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]" & _
                                        ") ON [PRIMARY]", CadenaConexProbar)


                    'Cargo la tabla de monedas vacio
                    Dim dtSql As New DataTable
                    ' The CREATE TABLE above runs against the tested database through
                    ' CadenaConexProbar, and its result is not checked. A database that already
                    ' has SolreRelMoneda therefore continues here with its existing rows.
                    Dim sqlPre As String = "SELECT * FROM SolreRelMoneda "
                    dtSql = BaseDatos.HacerQuery(sqlPre, CadenaConexProbar).Copy
                    ' Seeding runs only when the table is empty, so saving another connection to
                    ' the same database does not duplicate the currency pairs.
                    If dtSql.Rows.Count = 0 Then

                        ' Twelve rows, CodTipoBd '01' to '12', one for each ordered pair of the
                        ' four currencies VES, USD, EUR and COP (4 × 3 = 12). Each row holds the
                        ' ISO numeric code and letters of both currencies, along with TipoCalculo
                        ' and TipoRep characters.
                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                      "VALUES ('01','BOLIVAR - DOLAR','937','VES','840','USD','*','/') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                      "VALUES ('02','BOLIVAR - EURO','937','VES','978','EUR','*','/') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('03','BOLIVAR - PESO COLOMBIANO','937','VES','170','COP','*','/') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('04','DOLAR - BOLIVAR','840','USD','937','VES','*','*') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('05','DOLAR - EURO','840','USD','978','EUR','/','*') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('06','DOLAR - PESO COLOMBIANO','840','USD','170','COP','/','*') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('07','EURO - BOLIVAR','978','EUR','937','VES','*','/') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('08','EURO - DOLAR','978','EUR','840','USD','/','*') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('09','EURO - PESO COLOMBIANO','978','EUR','170','COP','/','*') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('10','PESO COLOMBIANO - BOLIVAR','170','COP','937','VES','*','/') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('11','PESO COLOMBIANO - DOLAR','170','COP','840','USD','/','*') ", CadenaConexProbar)

                        BaseDatos.NonQuery("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) " & _
                                  "VALUES ('12','PESO COLOMBIANO - EURO','170','COP','978','EUR','/','*') ", CadenaConexProbar)

                    End If

                    ' Limpiar clears the fields, re-enables the inputs and reloads the grid from
                    ' the table.
                    MessageBox.Show("Registro ingresado con exito...", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Limpiar()
                Else
                    MessageBox.Show("Ocurrio un error al eliminar el registro.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' The update changes only the five text columns, matched on seq. The flag columns,
                ' CodTipoBd and ActProrrateoCompra keep their stored values.
                If BaseDatos.NonQuery("UPDATE 
                                    sucursales SET
                                    sucursal = '" & Replace(txtEmpresa.Text, "'", "''") & "',
                                    servidor = '" & Replace(txtServer.Text, "'", "''") & "',
                                    basededatos = '" & Replace(txtBd.Text, "'", "''") & "',
                                    clave = '" & Replace(txtPassword.Text, "'", "''") & "',
                                    usuario = '" & Replace(txtUser.Text, "'", "''") & "'
                                WHERE
                                    seq = '" & Replace(txtId.Text, "'", "''") & "'    
                                ", CadenaConex) = False Then

                    ' The update's result decides which message is shown.
                    MessageBox.Show("Registro actualizado con exito...", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Limpiar()
                Else
                    MessageBox.Show("Ocurrio un error al actualizar el registro.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the row whose seq is in txtId. This button is enabled only after a grid row has been
    ''' loaded, or after a successful test while txtId was filled.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        Dim retorno As Boolean
        retorno = BaseDatos.NonQuery("DELETE FROM sucursales  WHERE seq='" & Replace(txtId.Text, "'", "''") & "' ", CadenaConex)
        If retorno = False Then
            MessageBox.Show("Registro actualizado con exito...", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Limpiar()
        Else
            MessageBox.Show("Ocurrio un error al eliminar el registro.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Restores the starting state: fields are emptied, the inputs, the grid and the test button
    ''' are enabled, and save and delete are disabled. CargarGrid runs last so the grid reflects any
    ''' change made just before.
    ''' </summary>
    Private Sub Limpiar()
        txtId.Text = ""
        txtEmpresa.Text = ""
        txtServer.Text = ""
        txtBd.Text = ""
        txtUser.Text = ""
        txtPassword.Text = ""
        btnProbar.Enabled = True
        txtServer.Enabled = True
        txtBd.Enabled = True
        txtUser.Enabled = True
        txtPassword.Enabled = True
        btnAgregar.Enabled = False
        btnEliminar.Enabled = False
        DataGridView1.Enabled = True
        CargarGrid()

    End Sub

    ''' <summary>
    ''' Lets the user abandon an edit or a tested connection and start over without saving.
    ''' </summary>
    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        Limpiar()
    End Sub
End Class
