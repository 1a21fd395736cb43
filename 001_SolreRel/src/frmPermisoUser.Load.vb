' Lets an administrator pick a user and switch per-menu permissions stored in DS_MENU_USER_P. On
' load the combo is filled from SSUSRS. Committing a choice makes sure the table and one row per
' menu exist for that user, then ticks each box from its stored Enable flag. A box's position in
' Casillas is its IdMnu, which links the reading handler and the saving handler. Changing a
' handled box writes its row at once and enables or disables the boxes grouped under it.
Imports System.Data.SqlClient
Partial Public Class frmPermisoUser
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

    Private Sub cmdCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCerrar.Click

        ' When the form is shown with ShowDialog, setting DialogResult closes it and returns Abort
        ' to the caller.
        Me.DialogResult = DialogResult.Abort

    End Sub
#End Region

#Region "Constructor"

    Private Sub CargarCombo()
        Dim dt As New DataTable()

        dt = New DataTable()
        ' Each entry shows the description followed by the code in parentheses, while the code
        ' itself stays the value. User '001' is left out, so it can never be edited here.
        dt = BaseDatos.HacerQuery("SELECT CodUsua,CONCAT(Descrip,' ( ',Codusua,' )') As Descrip FROM SSUSRS WHERE CodUsua NOT IN ('001') ORDER BY Descrip", CadenaConex)
        Me.cmbUsuario.DataSource = dt
        Me.cmbUsuario.DisplayMember = "Descrip"
        Me.cmbUsuario.ValueMember = "CodUsua"
        ' SelectionChangeCommitted fires only on a user's choice, not on this assignment, so no
        ' permissions load until someone picks a user.
        Me.cmbUsuario.SelectedValue = 0


    End Sub

    Private Sub frmPermisoUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call CargarCombo()
    End Sub
#End Region

#Region "Funciones y Sub Rutinas"

    ''' <summary>
    ''' The boxes by the IdMnu that mdiSolreRel's load reads from DS_MENU_USER_P (1 Archivo ... 57 Fichas).
    ''' </summary>
    Private Function Casillas() As CheckBox()
        ' Slot 0 is Nothing so each position equals its 1-based IdMnu. The 57 boxes give a length
        ' of 58, which the insert loop uses to get the menu count.
        Return {Nothing, chkArchivo, chk_Arc_ActPrecios, chk_Arc_ImportarExportar, chk_Arc_Conexiones, chk_Arc_ControlUsuario,
            chkProcesos, chk_Pro_Ventas, chk_Pro_Vta_RecalcularNotas, chk_Pro_Inventario, chk_Pro_Inv_Ajuste, chk_Pro_Inv_TomaInventario,
            chk_Pro_Inv_Exportar, chk_Pro_Inv_Importar, chk_Pro_Com, chk_Pro_Com_ActCompras, chk_Pro_CxC, chk_Pro_CxC_Recalcular,
            chk_Pro_CxP, chk_Pro_CxP_Recalcular, chk_Pro_Mes, chk_Pro_Mes_CambiarMes,
            chk_Reportes, chk_Rep_Ventas, chk_Rep_Vta_FacturasNotas, chk_Rep_Vta_ItemsFac, chk_Rep_Vta_VentasDiariasUtil, chk_Rep_Vta_FormasPago,
            chk_Rep_Vta_ResumenGerencial, chk_Rep_Compras, chk_Rep_Com_ComprasNotas, chk_Rep_Com_ProductosCompra, chk_Rep_Com_TransaccionesPen,
            chk_Rep_Inventario, chk_Rep_Inv_ReposicionInv, chk_Rep_Inv_ReposicionInvQ, chk_Rep_Inv_MovUnidades, chk_Rep_Inv_ListadoProd,
            chk_Rep_Inv_CostoExisten, chk_Rep_Inv_RepProd, chk_Rep_Inv_Farmacia, chk_Rep_Inv_Far_ProductosLotes, chk_Rep_Inv_Far_ReposicionAnual,
            chk_Rep_Transacciones, chk_Rep_Tra_TraContado, chk_Rep_TraCredito, chk_Rep_Tra_CxC, chk_Rep_TraCxP,
            chk_Rep_Impuesto, chk_Rep_Imp_LibroVta, chk_Rep_Imp_LibroCom, chk_Rep_Imp_Igtf,
            chk_Rep_Comision, chk_Rep_Comi_Vend, chk_Rep_Comi_Serv, chk_Rep_TasaCambio, chk_Rep_Vta_Prod_Sin_Mov, chk_Rep_Fichas}
    End Function

    ''' <summary>
    ''' Shows the chosen user's permissions. The table is made when missing, and a user without rows
    ''' gets one per menu, enabled (as the main window treats a user it finds no rows for).
    ''' </summary>
    Private Sub cmbUsuario_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbUsuario.SelectionChangeCommitted
        Cursor.Current = Cursors.WaitCursor
        Dim casilla() As CheckBox = Casillas()
        Dim dt As New DataTable
        Using cn As New SqlConnection(CadenaConex)
            cn.Open()
            ' The guard creates the table only on a database that lacks it, so repeat calls do
            ' nothing.
            Dim cm As New SqlCommand("IF OBJECT_ID('dbo.DS_MENU_USER_P','U') IS NULL CREATE TABLE DS_MENU_USER_P (CodUsua VARCHAR(20) NOT NULL, IdMnu INT NOT NULL, Enable BIT NOT NULL DEFAULT 1)", cn)
            cm.ExecuteNonQuery()
            ' The same command and its parameters are reused. @CodUsua keeps its value through the
            ' insert loop and the final SELECT.
            cm.CommandText = "IF NOT EXISTS (SELECT 1 FROM DS_MENU_USER_P WHERE CodUsua=@CodUsua AND IdMnu=@IdMnu) INSERT INTO DS_MENU_USER_P (CodUsua,IdMnu,Enable) VALUES (@CodUsua,@IdMnu,1)"
            cm.Parameters.AddWithValue("@CodUsua", cmbUsuario.SelectedValue)
            cm.Parameters.Add("@IdMnu", SqlDbType.Int)
            ' IF NOT EXISTS inserts only missing rows, enabled. A new user ends with 57 rows
            ' (IdMnu 1 to 57), and an existing user's saved flags are left alone.
            For IdMnu As Integer = 1 To casilla.Length - 1
                cm.Parameters("@IdMnu").Value = IdMnu
                cm.ExecuteNonQuery()
            Next
            cm.CommandText = "SELECT IdMnu,Enable FROM DS_MENU_USER_P WHERE CodUsua=@CodUsua"
            ' The adapter runs the SELECT on the connection that is already open, inside the Using
            ' block.
            Dim da As New SqlDataAdapter(cm)
            da.Fill(dt)
        End Using
        For Each row As DataRow In dt.Rows
            ' Setting Checked raises CheckedChanged for handled boxes whose state changes. That
            ' writes the same value back and refreshes the Enabled state of their sub-boxes.
            casilla(row("IdMnu")).Checked = row("Enable")
        Next
        GroupBox1.Enabled = True
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Saves one box under its IdMnu for the chosen user; a box with boxes under it enables or disables
    ''' them, as chk_Reportes does.
    ''' </summary>
    Private Sub chkPermiso_CheckedChanged(sender As Object, e As EventArgs) Handles chkArchivo.CheckedChanged, chk_Arc_ActPrecios.CheckedChanged,
            chk_Arc_ImportarExportar.CheckedChanged, chk_Arc_Conexiones.CheckedChanged, chk_Arc_ControlUsuario.CheckedChanged, chkProcesos.CheckedChanged,
            chk_Pro_Ventas.CheckedChanged, chk_Pro_Vta_RecalcularNotas.CheckedChanged, chk_Pro_Inventario.CheckedChanged, chk_Pro_Inv_Ajuste.CheckedChanged,
            chk_Pro_Inv_TomaInventario.CheckedChanged, chk_Pro_Inv_Exportar.CheckedChanged, chk_Pro_Inv_Importar.CheckedChanged, chk_Pro_Com.CheckedChanged,
            chk_Pro_Com_ActCompras.CheckedChanged, chk_Pro_CxC.CheckedChanged, chk_Pro_CxC_Recalcular.CheckedChanged, chk_Pro_CxP.CheckedChanged,
            chk_Pro_CxP_Recalcular.CheckedChanged, chk_Rep_Inv_ListadoProd.CheckedChanged, chk_Rep_Inv_CostoExisten.CheckedChanged,
            chk_Rep_Inv_RepProd.CheckedChanged, chk_Rep_Inv_Farmacia.CheckedChanged, chk_Rep_Inv_Far_ProductosLotes.CheckedChanged,
            chk_Rep_Inv_Far_ReposicionAnual.CheckedChanged, chk_Rep_Transacciones.CheckedChanged, chk_Rep_Tra_TraContado.CheckedChanged,
            chk_Rep_TraCredito.CheckedChanged, chk_Rep_Tra_CxC.CheckedChanged, chk_Rep_TraCxP.CheckedChanged, chk_Rep_Impuesto.CheckedChanged,
            chk_Rep_Imp_LibroVta.CheckedChanged, chk_Rep_Imp_LibroCom.CheckedChanged, chk_Rep_Imp_Igtf.CheckedChanged, chk_Rep_Comision.CheckedChanged,
            chk_Rep_Comi_Vend.CheckedChanged, chk_Rep_Comi_Serv.CheckedChanged, chk_Rep_TasaCambio.CheckedChanged, chk_Rep_Vta_Prod_Sin_Mov.CheckedChanged,
            chk_Rep_Fichas.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        Dim casilla() As CheckBox = Casillas()
        Dim chk As CheckBox = sender
        ' The box's position in Casillas is the IdMnu saved in the database. For example,
        ' chk_Pro_Com gives 14.
        Dim IdMnu As Integer = Array.IndexOf(casilla, chk)
        Using cn As New SqlConnection(CadenaConex)
            ' This only updates existing rows and inserts none; the rows come from the selection
            ' handler.
            Dim cm As New SqlCommand("UPDATE DS_MENU_USER_P SET Enable=@Enable WHERE IdMnu=@IdMnu AND CodUsua=@CodUsua", cn)
            cm.Parameters.AddWithValue("@Enable", chk.Checked)
            cm.Parameters.AddWithValue("@IdMnu", IdMnu)
            cm.Parameters.AddWithValue("@CodUsua", cmbUsuario.SelectedValue)
            cn.Open()
            cm.ExecuteNonQuery()
        End Using
        ' For a box with nothing under it, hasta stays equal to IdMnu, so the loop from IdMnu+1
        ' runs zero times.
        Dim hasta As Integer = IdMnu
        ' Each case sets the last IdMnu of the group under a parent. Clearing chkProcesos (6)
        ' disables boxes 7 to 21, and clearing chk_Pro_Com (14) disables only box 15.
        Select Case IdMnu
            Case 1 : hasta = 5
            Case 6 : hasta = 21
            Case 7, 14, 16, 18 : hasta = IdMnu + 1
            Case 9 : hasta = 13
            Case 40 : hasta = 42
            Case 43 : hasta = 47
            Case 48 : hasta = 51
            Case 52 : hasta = 54
        End Select
        For i As Integer = IdMnu + 1 To hasta
            ' Only Enabled changes here, so the sub-boxes keep their Checked state and saved
            ' values.
            casilla(i).Enabled = chk.Checked
        Next
        Cursor.Current = Cursors.Default
    End Sub

#End Region


End Class
