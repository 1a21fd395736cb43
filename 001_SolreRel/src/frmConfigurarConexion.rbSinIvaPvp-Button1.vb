' The form's handlers store per-branch settings in the sucursales table, always using the seq
' value selected in cmbConexiones as the key and CadenaConex as the connection. The checkbox
' handlers write '1' or '0' into one column each, and some also copy the state into shared
' variables (var_chkCostoPro, var_chkCostoAnt, BDIva, BDIvaCosto) that other code reads. Choosing
' a currency type fills the text boxes and the shared ISO fields through BuscarTipoMonedaBd.
' btnEditar checks its inputs, writes the deposit, user and type columns, then calls
' LeerArchivoConfiguracionBD. rbSinIvaPvp is the only handler that also reaches the branch's own
' database, and Button1 is a separate TCP exchange whose result goes only to the console.
Partial Public Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ConfiguracionEmpresasBD runs first so that CadenaConexSucursal belongs to the selected
    ''' branch. The connection test guards the work that follows, but the ActRefPvpIva update goes
    ''' to CadenaConex, the same connection the other handlers use. An empty cmbConexiones text
    ''' skips everything.
    ''' </summary>
    Private Sub rbSinIvaPvp_CheckedChanged(sender As Object, e As EventArgs) Handles rbSinIvaPvp.CheckedChanged
        Cursor.Current = Cursors.WaitCursor

        If cmbConexiones.Text = "" Then

        Else
            ConfiguracionEmpresasBD(CInt(cmbConexiones.SelectedValue))

            ' If the test fails, the error message is shown and the method returns. ActRefPvpIva
            ' stays unchanged, the trigger is not touched, and the cursor is not reset to Default.
            Dim ConBD As Boolean = BaseDatos.ProbarConexion(CStr(CadenaConexSucursal))
            If ConBD = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If rbSinIvaPvp.Checked = True Then
                ' The mapping is opposite to the other checkbox handlers: checked stores '0' and
                ' unchecked stores '1'.
                BaseDatos.NonQuery("UPDATE sucursales SET ActRefPvpIva='0'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET ActRefPvpIva='1'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
            End If

            'Si El cliente no está interesado en manejar actualización de precios en Dólares y RMPV, eliminamos el trigger que actualiza esos precios

            If chkDolarRefPvp.Checked = False Then

                ' This runs on every CheckedChanged of the radio button while chkDolarRefPvp is
                ' unchecked, whichever way the radio changed. The trigger is disabled, then
                ' dropped from the branch database. Nothing here recreates it if chkDolarRefPvp is
                ' checked later.
                BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_SAPROD_ACT_PVP ON SAPROD", CadenaConexSucursal)
                BaseDatos.NonQuery("DROP TRIGGER TGR_DS_SAPROD_ACT_PVP  ", CadenaConexSucursal)

            End If

        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each field is a separate BuscarTipoMonedaBd call keyed by the same SelectedValue, so four of
    ''' the values are looked up twice. CodIsoRef is shown in a text box but is not copied to a
    ''' shared field.
    ''' </summary>
    Private Sub cmbTipoMoneda_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbTipoMoneda.SelectionChangeCommitted

        txtMonedaBase.Text = BuscarTipoMonedaBd("CodIsoBase", cmbTipoMoneda.SelectedValue)
        txtSiglasMonedaBase.Text = BuscarTipoMonedaBd("SiglasIsoBase", cmbTipoMoneda.SelectedValue)
        txtMonedaReferencial.Text = BuscarTipoMonedaBd("CodIsoRef", cmbTipoMoneda.SelectedValue)
        txtSiglasMonedaReferencial.Text = BuscarTipoMonedaBd("SiglasIsoRef", cmbTipoMoneda.SelectedValue)
        ' TipoCalculo is used as cmbOperacion's SelectedValue. It selects an item only when it
        ' equals one of that combo's value-member values.
        cmbOperacion.SelectedValue = BuscarTipoMonedaBd("TipoCalculo", cmbTipoMoneda.SelectedValue)


        SiglasIsoBase = BuscarTipoMonedaBd("SiglasIsoBase", cmbTipoMoneda.SelectedValue)
        SiglasIsoRef = BuscarTipoMonedaBd("SiglasIsoRef", cmbTipoMoneda.SelectedValue)
        CodIsoBase = BuscarTipoMonedaBd("CodIsoBase", cmbTipoMoneda.SelectedValue)
        TipoCalculo = BuscarTipoMonedaBd("TipoCalculo", cmbTipoMoneda.SelectedValue)

    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The handler has no Handles clause. A False result from NonQuery leads to the success message
    ''' and Limpiar. A True result leads to the error message and the form is not cleared.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs)

        Dim resul_eliminar As Boolean = BaseDatos.NonQuery("DELETE FROM sucursales  WHERE seq='" & cmbConexiones.SelectedValue & "' ",
                                                ModulePrincipal.CadenaConex)

        If resul_eliminar = False Then
            MessageBox.Show("Registro actualizado con exito...", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Limpiar()
            Exit Sub
        Else
            MessageBox.Show("Ocurrio un error al eliminar el registro.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub

    Private Sub btnEditar_Click(sender As System.Object, e As System.EventArgs) Handles btnEditar.Click

        ' The checks run in order: deposit, then user, then currency type. The first one that
        ' fails shows its message and nothing is written to sucursales.
        If chkDeposito.Checked = True And cmbDeposito.Text = "" Then
            MessageBox.Show("Debe seleccionar un depósito.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf chkUsuario.Checked = True And cmbUsuarioDepo.Text = "" Then
            MessageBox.Show("Debe seleccionar un usuario.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf cmbTipoMoneda.SelectedValue Is Nothing Or cmbTipoMoneda.Text = "" Then
            MessageBox.Show("Debe seleccionar un tipo de Base de Datos.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            Cursor.Current = Cursors.WaitCursor
            Dim activa_login_depo As String = "0"
            Dim deposito_actu As String

            'Actualizamos el Campo UsaDepo en la tabla sucursales
            If chkDeposito.Checked = True Then
                activa_login_depo = "1"
                ' When deposits are turned off, CodDepo and CodUserDepo are both cleared here. The
                ' CodUserDepo step below then writes that column again based on chkUsuario.
                BaseDatos.NonQuery("UPDATE sucursales SET UsaDepo=1, CodDepo= '" & cmbDeposito.SelectedValue & "' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET UsaDepo=0, CodDepo= NULL,CodUserDepo= NULL WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
            End If

            If cmbDeposito.Text = "" Then
                deposito_actu = Nothing
            Else
                deposito_actu = CStr(cmbDeposito.SelectedValue)
            End If

            'Actualizamos CodUserDepo
            If chkUsuario.Checked = True Then
                ' This runs after the UsaDepo update, so when chkUsuario is checked its user code
                ' replaces the NULL the previous step may have written.
                BaseDatos.NonQuery("UPDATE sucursales SET CodUserDepo= '" & cmbUsuarioDepo.SelectedValue & "' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET CodUserDepo= NULL WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
            End If

            'consultar el Tipo seleccionado
            If cmbTipoMoneda.Text <> "" Then
                BaseDatos.NonQuery("UPDATE sucursales SET CodTipoBd= '" & cmbTipoMoneda.SelectedValue & "' WHERE seq='" & cmbConexiones.SelectedValue & "' ",
CadenaConex)
            End If

            ' This is called only after all sucursales updates are done, so it runs against the
            ' columns just written and before the success message and Limpiar.
            LeerArchivoConfiguracionBD()

            MessageBox.Show("Registro actualizado con exito...", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Limpiar()

            Cursor.Current = Cursors.Default

        End If
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        Limpiar()
    End Sub

    ''' <summary>
    ''' This pattern repeats for every cost and price checkbox below. With a connection selected,
    ''' the checked state goes to one column as '1' or '0' for that seq. With no connection
    ''' selected, nothing is written.
    ''' </summary>
    Private Sub chkCostos_CheckedChanged(sender As Object, e As EventArgs) Handles chkCostos.CheckedChanged

        If cmbConexiones.Text = "" Then

        Else
            If chkCostos.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET costo='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            Else
                BaseDatos.NonQuery("UPDATE sucursales SET costo='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            End If
        End If

    End Sub

    Private Sub chkCostoPro_CheckedChanged(sender As Object, e As EventArgs) Handles chkCostoPro.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkCostoPro.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET costopro='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

                ' var_chkCostoPro is updated only after the database write and only when a
                ' connection is selected. With no connection, toggling the box leaves the variable
                ' at its old value.
                var_chkCostoPro = True
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET costopro='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

                var_chkCostoPro = False
            End If
        End If
    End Sub

    Private Sub chkCostoAnt_CheckedChanged(sender As Object, e As EventArgs) Handles chkCostoAnt.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkCostoAnt.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET costoant='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

                ' Like var_chkCostoPro, this shared flag tracks the checkbox only when
                ' cmbConexiones has text.
                var_chkCostoAnt = True

            Else
                BaseDatos.NonQuery("UPDATE sucursales SET costoant='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

                var_chkCostoAnt = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' The price-column handlers (precio1–3, preciou1–3) change only the database column and set no
    ''' shared variable.
    ''' </summary>
    Private Sub chkPrecio1_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecio1.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkPrecio1.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET precio1='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)


            Else
                BaseDatos.NonQuery("UPDATE sucursales SET precio1='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            End If
        End If

    End Sub

    Private Sub chkPrecio2_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecio2.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkPrecio2.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET precio2='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            Else
                BaseDatos.NonQuery("UPDATE sucursales SET precio2='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            End If
        End If
    End Sub

    Private Sub chkPrecio3_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecio3.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkPrecio3.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET precio3='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            Else
                BaseDatos.NonQuery("UPDATE sucursales SET precio3='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            End If
        End If
    End Sub

    Private Sub chkPrecioU1_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecioU1.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkPrecioU1.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET preciou1='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            Else
                BaseDatos.NonQuery("UPDATE sucursales SET preciou1='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            End If
        End If
    End Sub

    Private Sub chkPrecioU2_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecioU2.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkPrecioU2.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET preciou2='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            Else
                BaseDatos.NonQuery("UPDATE sucursales SET preciou2='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            End If
        End If
    End Sub

    Private Sub chkPrecioU3_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrecioU3.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else
            If chkPrecioU3.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET preciou3='1' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            Else
                BaseDatos.NonQuery("UPDATE sucursales SET preciou3='0' WHERE seq='" & cmbConexiones.SelectedValue & "' ", CadenaConex)

            End If
        End If
    End Sub

    Private Sub chkIva_CheckedChanged(sender As Object, e As EventArgs) Handles chkIva.CheckedChanged

        If cmbConexiones.Text = "" Then

        Else
            If chkIva.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET coniva='1' WHERE seq ='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
                ' BDIva holds the same "1"/"0" string that was written to coniva, so other code
                ' can read it without querying sucursales.
                BDIva = "1"
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET coniva='0' WHERE seq ='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
                BDIva = "0"

            End If
        End If
    End Sub

    Private Sub chkIvaCosto_CheckedChanged(sender As Object, e As EventArgs) Handles chkIvaCosto.CheckedChanged
        If cmbConexiones.Text = "" Then

        Else

            If chkIvaCosto.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET ConIvaCosto='1' WHERE seq ='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
                ' BDIvaCosto follows ConIvaCosto the same way BDIva follows coniva.
                BDIvaCosto = "1"
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET ConIvaCosto='0' WHERE seq ='" & cmbConexiones.SelectedValue & "' ", CadenaConex)
                BDIvaCosto = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The guard checks cmbConexiones, while the row that is activated comes from cmbConexion. The
    ''' order of the two updates matters: every DS_CONEX row is first set to '0', then only the row
    ''' whose Id matches is set to '1'. Reversing them would leave no row active. If no Id matches,
    ''' all rows end up inactive.
    ''' </summary>
    Private Sub cmbConexion_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cmbConexion.SelectionChangeCommitted
        If cmbConexiones.Text = "" Then

        Else
            Cursor.Current = Cursors.WaitCursor

            BaseDatos.NonQuery("UPDATE DS_CONEX " & vbCrLf _
                           & "SET Activo='0' ", CadenaConex)

            BaseDatos.NonQuery("UPDATE DS_CONEX SET Activo='1' WHERE Id = '" & cmbConexion.SelectedValue & "' ", CadenaConex)

            ' The link label shows the chosen item's display text, not its Id.
            linkUrlWeb.Text = cmbConexion.Text
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The host comes from My.Settings.HostBalanzaRed and the port is fixed. The connection is
    ''' opened, used for one write and one read, and closed by the Using block.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim host As String = My.Settings.HostBalanzaRed
        Dim port As Integer = 33581
        ' These four ASCII characters are sent exactly as written. The string is not parsed as
        ' hex.
        Dim command As String = "0d0a"

        Try
            Using client As New System.Net.Sockets.TcpClient(host, port)
                Dim stream As System.Net.Sockets.NetworkStream = client.GetStream()
                Dim data As Byte() = System.Text.Encoding.ASCII.GetBytes(command)
                stream.Write(data, 0, data.Length)

                Dim buffer(1023) As Byte
                ' A single Read returns whatever has arrived, up to 1024 bytes. It blocks until
                ' data comes or the peer closes. A closed connection gives 0 bytes and an empty
                ' response. A longer reply, or one split across packets, is only partly captured.
                Dim bytesRead As Integer = stream.Read(buffer, 0, buffer.Length)
                Dim response As String = System.Text.Encoding.ASCII.GetString(buffer, 0, bytesRead)

                Console.WriteLine($"Respuesta: {response}")
            End Using
        Catch ex As Exception
            ' Any failure, whether in connecting, writing or reading, is written to the console
            ' only. The user sees no message on the form.
            Console.WriteLine($"Error: {ex.Message}")
        End Try
    End Sub
End Class
