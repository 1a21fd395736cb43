Imports SolreRel.BaseDatos

Partial Public Class frmPermisoUser
    Inherits Form

    ''' <summary>
    ''' This saves IdMnu 20, which is this box's place in Casillas. chkPermiso_CheckedChanged does
    ''' not list chk_Pro_Mes, so this is its only write, and moving the box in Casillas means
    ''' changing the literal here. These handlers also fire when cmbUsuario_SelectionChangeCommitted
    ''' sets Checked from a stored row, though only when the value changes, and they then write back
    ''' the value just read.
    ''' </summary>
    Private Sub chk_Pro_Mes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Pro_Mes.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Pro_Mes.Checked = True Then
            ' SQL Server turns '1' into bit 1 and '20' into the int IdMnu. The UPDATE only changes
            ' an existing row; cmbUsuario_SelectionChangeCommitted inserts one per menu for the
            ' chosen user.
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='20' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            ' Only Enabled changes for the child. Its Checked and its stored row for IdMnu 21 stay
            ' as they were, so unchecking the month box does not turn off Cambiar Mes in the
            ' table.
            chk_Pro_Mes_CambiarMes.Enabled = True

        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='20' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            chk_Pro_Mes_CambiarMes.Enabled = False

        End If
        ' The permission rows are written through CadenaConex, the same main connection that
        ' cmbUsuario_SelectionChangeCommitted uses to create DS_MENU_USER_P, not the branch
        ' connection.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' This leaf box, IdMnu 21, writes only its own row. Its Enabled is also set by
    ''' chkPermiso_CheckedChanged when chkProcesos (6) changes, since that handler covers boxes 7 to
    ''' 21.
    ''' </summary>
    Private Sub chk_Pro_Mes_CambiarMes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Pro_Mes_CambiarMes.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Pro_Mes_CambiarMes.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='21' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            ' Unchecked stores 0. While its parent is unchecked the box is greyed out and takes no
            ' clicks, so its row then changes only when loading a user sets Checked.
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='21' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        End If
        Cursor.Current = Cursors.Default
    End Sub


#Region "********** REPORTES **********"

    ''' <summary>
    ''' chk_Reportes (IdMnu 22) heads every box from 23 to 57. It is not in
    ''' chkPermiso_CheckedChanged's list, so this Sub is its only writer.
    ''' </summary>
    Private Sub chk_Reportes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_Reportes.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Reportes.Checked = True Then
            ' Only row 22 is written; the boxes below keep their own stored values.
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='22' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            ' Every box from 23 to 57 is enabled, the middle heads (Ventas, Compras, Inventario,
            ' Transacciones, Impuesto, Comision) and their children alike. So a child of an
            ' unchecked Ventas becomes enabled here, and the enabled state left on such a child
            ' depends on which handler ran last.
            chk_Rep_Ventas.Enabled = True
            chk_Rep_Vta_FacturasNotas.Enabled = True
            chk_Rep_Vta_ItemsFac.Enabled = True
            chk_Rep_Vta_VentasDiariasUtil.Enabled = True
            ' chk_Rep_Vta_Prod_Sin_Mov sits at 56 in Casillas and is saved by
            ' chkPermiso_CheckedChanged, yet it is enabled with the Ventas group here and in
            ' chk_Rep_Ventas.
            chk_Rep_Vta_Prod_Sin_Mov.Enabled = True
            chk_Rep_Vta_FormasPago.Enabled = True
            chk_Rep_Vta_ResumenGerencial.Enabled = True
            chk_Rep_Compras.Enabled = True
            chk_Rep_Com_ComprasNotas.Enabled = True
            chk_Rep_Com_ProductosCompra.Enabled = True
            chk_Rep_Com_TransaccionesPen.Enabled = True

            ' The Inventario group runs from 33 to 42. Farmacia (40) has its own children 41 and
            ' 42, which chkPermiso_CheckedChanged also toggles under Case 40.
            chk_Rep_Inventario.Enabled = True
            chk_Rep_Inv_ReposicionInv.Enabled = True
            chk_Rep_Inv_ReposicionInvQ.Enabled = True
            chk_Rep_Inv_MovUnidades.Enabled = True
            chk_Rep_Inv_ListadoProd.Enabled = True
            chk_Rep_Inv_CostoExisten.Enabled = True
            chk_Rep_Inv_RepProd.Enabled = True
            chk_Rep_Inv_Farmacia.Enabled = True
            chk_Rep_Inv_Far_ProductosLotes.Enabled = True
            chk_Rep_Inv_Far_ReposicionAnual.Enabled = True

            ' Transacciones covers 43 to 47, and chkPermiso_CheckedChanged enables 44 to 47 from
            ' box 43.
            chk_Rep_Transacciones.Enabled = True
            chk_Rep_Tra_TraContado.Enabled = True
            chk_Rep_TraCredito.Enabled = True
            chk_Rep_Tra_CxC.Enabled = True
            chk_Rep_TraCxP.Enabled = True

            ' Impuesto covers 48 to 51, matching Case 48 in chkPermiso_CheckedChanged.
            chk_Rep_Impuesto.Enabled = True
            chk_Rep_Imp_LibroVta.Enabled = True
            chk_Rep_Imp_LibroCom.Enabled = True
            chk_Rep_Imp_Igtf.Enabled = True

            ' Comision covers 52 to 54, matching Case 52 in chkPermiso_CheckedChanged.
            chk_Rep_Comision.Enabled = True
            chk_Rep_Comi_Vend.Enabled = True
            chk_Rep_Comi_Serv.Enabled = True

            ' TasaCambio (55) and Fichas (57) have no boxes under them.
            chk_Rep_TasaCambio.Enabled = True
            chk_Rep_Fichas.Enabled = True
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='22' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            ' Disabling mirrors the list above box for box, so a box added to one branch of the If
            ' must be added to the other.
            chk_Rep_Ventas.Enabled = False
            chk_Rep_Vta_FacturasNotas.Enabled = False
            chk_Rep_Vta_ItemsFac.Enabled = False
            chk_Rep_Vta_VentasDiariasUtil.Enabled = False
            chk_Rep_Vta_Prod_Sin_Mov.Enabled = False
            chk_Rep_Vta_FormasPago.Enabled = False
            chk_Rep_Vta_ResumenGerencial.Enabled = False
            chk_Rep_Compras.Enabled = False
            chk_Rep_Com_ComprasNotas.Enabled = False
            chk_Rep_Com_ProductosCompra.Enabled = False
            chk_Rep_Com_TransaccionesPen.Enabled = False

            chk_Rep_Inventario.Enabled = False
            chk_Rep_Inv_ReposicionInv.Enabled = False
            chk_Rep_Inv_ReposicionInvQ.Enabled = False
            chk_Rep_Inv_MovUnidades.Enabled = False
            chk_Rep_Inv_ListadoProd.Enabled = False
            chk_Rep_Inv_CostoExisten.Enabled = False
            chk_Rep_Inv_RepProd.Enabled = False
            chk_Rep_Inv_Farmacia.Enabled = False
            chk_Rep_Inv_Far_ProductosLotes.Enabled = False
            chk_Rep_Inv_Far_ReposicionAnual.Enabled = False

            chk_Rep_Transacciones.Enabled = False
            chk_Rep_Tra_TraContado.Enabled = False
            chk_Rep_TraCredito.Enabled = False
            chk_Rep_Tra_CxC.Enabled = False
            chk_Rep_TraCxP.Enabled = False

            chk_Rep_Impuesto.Enabled = False
            chk_Rep_Imp_LibroVta.Enabled = False
            chk_Rep_Imp_LibroCom.Enabled = False
            chk_Rep_Imp_Igtf.Enabled = False

            chk_Rep_Comision.Enabled = False
            chk_Rep_Comi_Vend.Enabled = False
            chk_Rep_Comi_Serv.Enabled = False

            chk_Rep_TasaCambio.Enabled = False
            chk_Rep_Fichas.Enabled = False
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Ventas (IdMnu 23) heads 24 to 28 and 56. Its own Enabled comes only from chk_Reportes, since
    ''' chkPermiso_CheckedChanged has no case for 22.
    ''' </summary>
    Private Sub chk_Rep_Ventas_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Ventas.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Ventas.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='23' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            chk_Rep_Vta_FacturasNotas.Enabled = True
            chk_Rep_Vta_ItemsFac.Enabled = True
            chk_Rep_Vta_VentasDiariasUtil.Enabled = True
            chk_Rep_Vta_Prod_Sin_Mov.Enabled = True
            chk_Rep_Vta_FormasPago.Enabled = True
            chk_Rep_Vta_ResumenGerencial.Enabled = True
        Else
            ' Disabling Ventas leaves rows 24 to 28 and 56 as stored; only their boxes are greyed
            ' out.
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='23' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            chk_Rep_Vta_FacturasNotas.Enabled = False
            chk_Rep_Vta_ItemsFac.Enabled = False
            chk_Rep_Vta_VentasDiariasUtil.Enabled = False
            chk_Rep_Vta_Prod_Sin_Mov.Enabled = False
            chk_Rep_Vta_FormasPago.Enabled = False
            chk_Rep_Vta_ResumenGerencial.Enabled = False
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' The leaf handlers for 24 to 28 follow one pattern: they write the box's own row and enable
    ''' nothing.
    ''' </summary>
    Private Sub chk_Rep_Vta_FacturasNotas_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Vta_FacturasNotas.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Vta_FacturasNotas.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='24' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='24' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Unchecking a leaf changes only its row and leaves its parent's row untouched, so a group
    ''' head can stay enabled with every child off.
    ''' </summary>
    Private Sub chk_Rep_Vta_ItemsFac_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Vta_ItemsFac.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Vta_ItemsFac.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='25' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='25' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub chk_Rep_Vta_VentasDiariasUtil_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Vta_VentasDiariasUtil.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Vta_VentasDiariasUtil.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='26' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='26' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub chk_Rep_Vta_FormasPago_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Vta_FormasPago.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Vta_FormasPago.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='27' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='27' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' ResumenGerencial (28) is the last Ventas leaf in Casillas; the next position, 29, is
    ''' Compras.
    ''' </summary>
    Private Sub chk_Rep_Vta_ResumenGerencial_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Vta_ResumenGerencial.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Vta_ResumenGerencial.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='28' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='28' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Compras (IdMnu 29) heads 30 to 32, the three leaves after it in Casillas.
    ''' </summary>
    Private Sub chk_Rep_Compras_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Compras.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Compras.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='29' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            chk_Rep_Com_ComprasNotas.Enabled = True
            chk_Rep_Com_ProductosCompra.Enabled = True
            chk_Rep_Com_TransaccionesPen.Enabled = True
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='29' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            chk_Rep_Com_ComprasNotas.Enabled = False
            chk_Rep_Com_ProductosCompra.Enabled = False
            chk_Rep_Com_TransaccionesPen.Enabled = False
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' The leaves 30 to 32 write only their own row.
    ''' </summary>
    Private Sub chk_Rep_Com_ComprasNotas_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Com_ComprasNotas.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Com_ComprasNotas.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='30' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='30' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub chk_Rep_Com_ProductosCompra_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Com_ProductosCompra.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Com_ProductosCompra.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='31' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='31' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub chk_Rep_Com_TransaccionesPen_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Com_TransaccionesPen.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Com_TransaccionesPen.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='32' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='32' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Inventario (IdMnu 33) enables 34 to 42, including Farmacia's children 41 and 42.
    ''' chkPermiso_CheckedChanged also sets their Enabled when Farmacia (40) changes, so the last
    ''' handler to run decides their state.
    ''' </summary>
    Private Sub chk_Rep_Inventario_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Inventario.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Inventario.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='33' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            chk_Rep_Inv_ReposicionInv.Enabled = True
            chk_Rep_Inv_ReposicionInvQ.Enabled = True
            chk_Rep_Inv_MovUnidades.Enabled = True
            chk_Rep_Inv_ListadoProd.Enabled = True
            chk_Rep_Inv_CostoExisten.Enabled = True
            chk_Rep_Inv_RepProd.Enabled = True
            ' Farmacia and its two children are saved by chkPermiso_CheckedChanged; only their
            ' Enabled is set here.
            chk_Rep_Inv_Farmacia.Enabled = True
            chk_Rep_Inv_Far_ProductosLotes.Enabled = True
            chk_Rep_Inv_Far_ReposicionAnual.Enabled = True
        Else
            ' Unchecking disables the same nine boxes, Farmacia's children among them, whatever
            ' Farmacia's own state.
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='33' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
            chk_Rep_Inv_ReposicionInv.Enabled = False
            chk_Rep_Inv_ReposicionInvQ.Enabled = False
            chk_Rep_Inv_MovUnidades.Enabled = False
            chk_Rep_Inv_ListadoProd.Enabled = False
            chk_Rep_Inv_CostoExisten.Enabled = False
            chk_Rep_Inv_RepProd.Enabled = False
            chk_Rep_Inv_Farmacia.Enabled = False
            chk_Rep_Inv_Far_ProductosLotes.Enabled = False
            chk_Rep_Inv_Far_ReposicionAnual.Enabled = False
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' The leaves 34 to 36 are the last boxes written by literal IdMnu. From 37 on,
    ''' chkPermiso_CheckedChanged finds the IdMnu with Array.IndexOf over Casillas.
    ''' </summary>
    Private Sub chk_Rep_Inv_ReposicionInv_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Inv_ReposicionInv.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Inv_ReposicionInv.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='34' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='34' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub chk_Rep_Inv_ReposicionInvQ_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Inv_ReposicionInvQ.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Inv_ReposicionInvQ.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='35' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='35' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' MovUnidades is IdMnu 36. The next box in Casillas, ListadoProd (37), is the first inventory
    ''' leaf saved by chkPermiso_CheckedChanged.
    ''' </summary>
    Private Sub chk_Rep_Inv_MovUnidades_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Rep_Inv_MovUnidades.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If chk_Rep_Inv_MovUnidades.Checked = True Then
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='1' WHERE IdMnu='36' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)
        Else
            NonQuery("UPDATE DS_MENU_USER_P SET Enable='0' WHERE IdMnu='36' AND CodUsua='" & cmbUsuario.SelectedValue & "' ", CadenaConex)

        End If
        Cursor.Current = Cursors.Default
    End Sub

#End Region

End Class
