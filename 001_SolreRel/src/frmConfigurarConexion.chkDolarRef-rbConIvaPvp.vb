' Handles form events that switch per-branch options and control a Windows service. Each checkbox
' or radio handler follows the same path: it needs a connection chosen in cmbConexiones, then
' calls ConfiguracionEmpresasBD, tests CadenaConexSucursal with ProbarConexion, and writes a flag
' column in the sucursales row whose seq matches the selected value through CadenaConex. Some
' handlers also run trigger statements against the branch database. The two dollar-reference
' handlers first dump SAPROD_10 and SASERV_10 to semicolon-separated text files under a Backup
' folder. cmdPlay and cmdStop start, restart or stop the service and swap which configuration
' controls are enabled, so the settings cannot be edited while the service runs.
Imports System.IO
Imports System.ServiceProcess
Imports System.Threading


Partial Public Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking it backs up both dollar tables, sets ActDolarRef to '1' and enables two triggers.
    ''' Unchecking sets '0' and disables the same triggers, with no backup. CheckedChanged fires on
    ''' any change of Checked, including changes made from code.
    ''' </summary>
    Private Sub chkDolarRef_CheckedChanged(sender As Object, e As EventArgs) Handles chkDolarRef.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        ' Empty combo text means no branch is chosen, so every step is skipped except restoring
        ' the cursor at the end.
        If cmbConexiones.Text = "" Then
        Else
            ' Runs with the selected value before CadenaConexSucursal is tested and used; every
            ' handler in this form keeps this order.
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim verificar_conexion As Boolean = ProbarConexion(CadenaConexSucursal)
            ' A failed test leaves before any file is written or statement runs, so the stored
            ' flag keeps its previous value even though the checkbox has changed.
            If verificar_conexion = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If chkDolarRef.Checked = True Then
                Dim Dir_Backup As String
                ' The folder is resolved against the process's current directory, not necessarily
                ' the executable's folder.
                If Not System.IO.Directory.Exists(Environment.CurrentDirectory & "\Backup") Then
                    My.Computer.FileSystem.CreateDirectory(Environment.CurrentDirectory & "\Backup")
                End If
                Dim dt_SAPROD_10 As New DataTable
                dt_SAPROD_10 = BaseDatos.HacerQuery("SELECT * FROM SAPROD_10 ", CadenaConexSucursal)
                ' An empty table writes no file.
                If dt_SAPROD_10.Rows.Count > 0 Then
                    ' Name pattern is Id_<selected value>_SAPROD_10_<ddMMyyyyHHmmss>.txt. The
                    ' timestamp has one-second resolution, and StreamWriter(path) overwrites an
                    ' existing file, so two backups in the same second keep only the last.
                    Dir_Backup = Environment.CurrentDirectory & "\Backup\" & "Id_" & Me.cmbConexiones.SelectedValue.ToString & "_" & "SAPROD_10" & "_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
                    Dim raw As New StreamWriter(Dir_Backup)
                    For i As Integer = 0 To dt_SAPROD_10.Rows.Count - 1
                        ' One line per row with twelve fields in fixed column order joined by ';',
                        ' starting with CodProd and ending with PrecioOferta.
                        raw.WriteLine(dt_SAPROD_10.Rows(i).Item("CodProd") & ";" & dt_SAPROD_10.Rows(i).Item("Dolar") & ";" & dt_SAPROD_10.Rows(i).Item("Pvpdolar1") & ";" & dt_SAPROD_10.Rows(i).Item("Pvpdolar2") & ";" & dt_SAPROD_10.Rows(i).Item("Pvpdolar3") & ";" & dt_SAPROD_10.Rows(i).Item("Costodolar") & ";" & dt_SAPROD_10.Rows(i).Item("Fecha") & ";" & dt_SAPROD_10.Rows(i).Item("CodUsua") & ";" & dt_SAPROD_10.Rows(i).Item("PvpdolarU1") & ";" & dt_SAPROD_10.Rows(i).Item("PvpdolarU2") & ";" & dt_SAPROD_10.Rows(i).Item("PvpdolarU3") & ";" & dt_SAPROD_10.Rows(i).Item("PrecioOferta"))
                    Next
                    ' Flush then Close pushes the buffered lines to disk and releases the file.
                    raw.Flush()
                    raw.Close()
                End If
                Dim dt_SASERV_10 As New DataTable
                dt_SASERV_10 = BaseDatos.HacerQuery("SELECT * FROM SASERV_10 ", CadenaConexSucursal)
                If dt_SASERV_10.Rows.Count > 0 Then
                    Dir_Backup = Environment.CurrentDirectory & "\Backup\" & "Id_" & Me.cmbConexiones.SelectedValue.ToString & "_" & "SASERV_10" & "_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
                    Dim raw As New StreamWriter(Dir_Backup)
                    For i As Integer = 0 To dt_SASERV_10.Rows.Count - 1
                        ' Service rows have nine fields; the three PvpdolarU columns of the
                        ' product file are absent.
                        raw.WriteLine(dt_SASERV_10.Rows(i).Item("CodServ") & ";" & dt_SASERV_10.Rows(i).Item("Dolar") & ";" & dt_SASERV_10.Rows(i).Item("Pvpdolar1") & ";" & dt_SASERV_10.Rows(i).Item("Pvpdolar2") & ";" & dt_SASERV_10.Rows(i).Item("Pvpdolar3") & ";" & dt_SASERV_10.Rows(i).Item("Costodolar") & ";" & dt_SASERV_10.Rows(i).Item("Fecha") & ";" & dt_SASERV_10.Rows(i).Item("CodUsua") & ";" & dt_SASERV_10.Rows(i).Item("PrecioOferta"))
                    Next
                    raw.Flush()
                    raw.Close()
                End If

                ' The flag goes to the central database (CadenaConex), while the triggers live in
                ' the branch database (CadenaConexSucursal). CInt turns the selected value into a
                ' number, which is then compared as quoted text.
                NonQuery("UPDATE sucursales SET ActDolarRef='1'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
                ' Triggers are only enabled here, never created, so they must already exist on the
                ' branch database.
                NonQuery("ENABLE TRIGGER TGR_DS_SAPROD_ACT ON SAPROD", CadenaConexSucursal)
                NonQuery("ENABLE TRIGGER TGR_DS_SAPROD_10_ACT ON SAPROD_10", CadenaConexSucursal)
            Else
                ' Unchecking takes no backup before the flag and triggers are turned off.
                NonQuery("UPDATE sucursales SET ActDolarRef='0'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
                NonQuery("DISABLE TRIGGER TGR_DS_SAPROD_ACT ON SAPROD", CadenaConexSucursal)
                NonQuery("DISABLE TRIGGER TGR_DS_SAPROD_10_ACT ON SAPROD_10", CadenaConexSucursal)
            End If
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' If the service is not Running it is started; otherwise it is stopped, given a fixed five
    ''' seconds, and started again. It then polls until Running, and a Stopped state throws into the
    ''' Catch, which restores the stopped layout.
    ''' </summary>
    Private Sub cmdPlay_Click(sender As Object, e As EventArgs) Handles cmdPlay.Click
        Cursor.Current = Cursors.WaitCursor
        ' The service name is fixed. The constructor does not contact the service; the first
        ' Status read throws InvalidOperationException if it is not installed, which the Catch
        ' shows.
        Dim serv As ServiceController = New ServiceController("SolreRelServices")

        Try
            'Iniciando el servicio
            If serv IsNot Nothing AndAlso serv.Status <> ServiceControllerStatus.Running Then
                ' Start throws when the service cannot be started, for example when it is
                ' disabled. The Catch below handles it.
                serv.Start()
            Else
                'Si el servicio ya esta inicado lo detiene y lo vuelve a iniciar
                serv.Stop()

                'Esto depende de la cantidad de hilos, servicios, acciones que tenga que realizar el servicio
                Thread.Sleep(5000)
                ' If the service is still StopPending after the five-second wait, Start throws
                ' InvalidOperationException and control goes to the Catch.
                serv.Start()
            End If

            'Esperar a que el estado del servicio se ponga en corriendo
            serv.Refresh()
            ' Status is cached by ServiceController, hence Refresh before each read. A service
            ' needing two seconds to start is polled about four times at 500 ms.
            Do While serv.Status <> ServiceControllerStatus.Running
                If serv.Status = ServiceControllerStatus.Stopped Then
                    Throw New InvalidOperationException("El servicio se detuvo durante el inicio.")
                End If
                Thread.Sleep(500)
                serv.Refresh()
            Loop
            ' Close releases only the controller handle; the service keeps running.
            serv.Close()
            ' Running layout: only Stop is usable, so settings cannot change under the running
            ' service.
            Me.cmdStop.Enabled = True
            Me.cmdPlay.Enabled = False
            Me.cmdBuscarArchivo.Enabled = False
            Me.cmdGuardar.Enabled = False
            Me.chkServer.Enabled = False
            Me.cmbPrecio.Enabled = False
            Me.cmbTipoBalanza.Enabled = False
            Me.cmbSeparadorDecimal.Enabled = False
            Me.cmbMoneda.Enabled = False
        Catch ex As Exception
            ' The error is shown, and the stopped-state layout is restored.
            MessageBox.Show(ex.Message, "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.cmdPlay.Enabled = True
            Me.cmdStop.Enabled = False
            Me.cmdBuscarArchivo.Enabled = True
            Me.cmdGuardar.Enabled = True
            Me.chkServer.Enabled = True
            Me.cmbPrecio.Enabled = False
            Me.cmbTipoBalanza.Enabled = True
            Me.cmbSeparadorDecimal.Enabled = True
            Me.cmbMoneda.Enabled = True

        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sends a stop request and unlocks the configuration controls as soon as the request is
    ''' accepted.
    ''' </summary>
    Private Sub cmdStop_Click(sender As Object, e As EventArgs) Handles cmdStop.Click
        Cursor.Current = Cursors.WaitCursor
        Dim serv As ServiceController = New ServiceController("SolreRelServices")
        Try
            ' If Stop fails, the error is shown and the controls stay locked. The method does not
            ' wait for Stopped.
            serv.Stop()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The cursor is reset here because Exit Sub skips the reset at the end; Finally still
            ' closes the controller before leaving.
            Cursor.Current = Cursors.Default
            Exit Sub
        Finally
            serv.Close()
        End Try

        ' Restores the editable layout, the reverse of the one set after a successful start.
        Me.cmdBuscarArchivo.Enabled = True
        Me.cmdGuardar.Enabled = True
        Me.chkServer.Enabled = True
        Me.cmbPrecio.Enabled = True
        Me.cmbTipoBalanza.Enabled = True
        Me.cmbSeparadorDecimal.Enabled = True
        Me.cmbMoneda.Enabled = True
        Me.cmdPlay.Enabled = True
        Me.cmdStop.Enabled = False
        ' Focus moves to Play, the only service action now enabled.
        Me.cmdPlay.Focus()
        Cursor.Current = Cursors.Default
    End Sub


    ''' <summary>
    ''' Keeps the ActSAACXC variable and the ActSAACXC column in step with the checkbox. No trigger
    ''' is touched.
    ''' </summary>
    Private Sub chkSAACXC_CheckedChanged(sender As Object, e As EventArgs) Handles chkSAACXC.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim verificar_conexion As Boolean = ProbarConexion(CadenaConexSucursal)
            If verificar_conexion = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If chkSAACXC.Checked = True Then
                ' The variable is assigned before the update, so it holds the new value even if
                ' the update does not take effect.
                ActSAACXC = "1"
                NonQuery("UPDATE sucursales SET ActSAACXC='1'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            Else
                ActSAACXC = "0"
                NonQuery("UPDATE sucursales SET ActSAACXC='0'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            End If
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same flow as chkSAACXC, applied to the ActSAACXP variable and column.
    ''' </summary>
    Private Sub chkSAACXP_CheckedChanged(sender As Object, e As EventArgs) Handles chkSAACXP.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim verificar_conexion As Boolean = ProbarConexion(CadenaConexSucursal)
            If verificar_conexion = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If chkSAACXP.Checked = True Then
                ActSAACXP = "1"
                NonQuery("UPDATE sucursales SET ActSAACXP='1'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            Else
                ActSAACXP = "0"
                NonQuery("UPDATE sucursales SET ActSAACXP='0'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            End If
        End If


        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same flow, but the in-memory value is ActSP_Chk while the column is ActSP.
    ''' </summary>
    Private Sub chkSP_CheckedChanged(sender As Object, e As EventArgs) Handles chkSP.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim verificar_conexion As Boolean = ProbarConexion(CadenaConexSucursal)
            If verificar_conexion = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If chkSP.Checked = True Then
                ActSP_Chk = "1"
                NonQuery("UPDATE sucursales SET ActSP='1'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            Else
                ActSP_Chk = "0"
                NonQuery("UPDATE sucursales SET ActSP='0'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            End If
        End If


        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Checking takes the same backups as chkDolarRef, with identical file names, and sets
    ''' ActDolarRefPvp to '1'. Unchecking sets '0', then disables and drops TGR_DS_SAPROD_ACT_PVP on
    ''' the branch database.
    ''' </summary>
    Private Sub chkDolarRefPvp_CheckedChanged(sender As Object, e As EventArgs) Handles chkDolarRefPvp.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim verificar_conexion As Boolean = ProbarConexion(CadenaConexSucursal)
            If verificar_conexion = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If chkDolarRefPvp.Checked = True Then

                Dim Dir_Backup As String
                If Not System.IO.Directory.Exists(Environment.CurrentDirectory & "\Backup") Then
                    My.Computer.FileSystem.CreateDirectory(Environment.CurrentDirectory & "\Backup")
                End If
                Dim dt_SAPROD_10 As New DataTable
                dt_SAPROD_10 = BaseDatos.HacerQuery("SELECT * FROM SAPROD_10 ", CadenaConexSucursal)
                If dt_SAPROD_10.Rows.Count > 0 Then
                    ' Same naming as chkDolarRef. If both handlers run within one second, this
                    ' file replaces the earlier one.
                    Dir_Backup = Environment.CurrentDirectory & "\Backup\" & "Id_" & Me.cmbConexiones.SelectedValue.ToString & "_" & "SAPROD_10" & "_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
                    Dim raw As New StreamWriter(Dir_Backup)
                    For i As Integer = 0 To dt_SAPROD_10.Rows.Count - 1
                        raw.WriteLine(dt_SAPROD_10.Rows(i).Item("CodProd") & ";" & dt_SAPROD_10.Rows(i).Item("Dolar") & ";" & dt_SAPROD_10.Rows(i).Item("Pvpdolar1") & ";" & dt_SAPROD_10.Rows(i).Item("Pvpdolar2") & ";" & dt_SAPROD_10.Rows(i).Item("Pvpdolar3") & ";" & dt_SAPROD_10.Rows(i).Item("Costodolar") & ";" & dt_SAPROD_10.Rows(i).Item("Fecha") & ";" & dt_SAPROD_10.Rows(i).Item("CodUsua") & ";" & dt_SAPROD_10.Rows(i).Item("PvpdolarU1") & ";" & dt_SAPROD_10.Rows(i).Item("PvpdolarU2") & ";" & dt_SAPROD_10.Rows(i).Item("PvpdolarU3") & ";" & dt_SAPROD_10.Rows(i).Item("PrecioOferta"))
                    Next
                    raw.Flush()
                    raw.Close()
                End If
                Dim dt_SASERV_10 As New DataTable
                dt_SASERV_10 = BaseDatos.HacerQuery("SELECT * FROM SASERV_10 ", CadenaConexSucursal)
                If dt_SASERV_10.Rows.Count > 0 Then
                    Dir_Backup = Environment.CurrentDirectory & "\Backup\" & "Id_" & Me.cmbConexiones.SelectedValue.ToString & "_" & "SASERV_10" & "_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
                    Dim raw As New StreamWriter(Dir_Backup)
                    For i As Integer = 0 To dt_SASERV_10.Rows.Count - 1
                        raw.WriteLine(dt_SASERV_10.Rows(i).Item("CodServ") & ";" & dt_SASERV_10.Rows(i).Item("Dolar") & ";" & dt_SASERV_10.Rows(i).Item("Pvpdolar1") & ";" & dt_SASERV_10.Rows(i).Item("Pvpdolar2") & ";" & dt_SASERV_10.Rows(i).Item("Pvpdolar3") & ";" & dt_SASERV_10.Rows(i).Item("Costodolar") & ";" & dt_SASERV_10.Rows(i).Item("Fecha") & ";" & dt_SASERV_10.Rows(i).Item("CodUsua") & ";" & dt_SASERV_10.Rows(i).Item("PrecioOferta"))
                    Next
                    raw.Flush()
                    raw.Close()
                End If

                ' Checking only stores the flag; no trigger is enabled or created here.
                NonQuery("UPDATE sucursales SET ActDolarRefPvp='1'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)

            Else
                NonQuery("UPDATE sucursales SET ActDolarRefPvp='0'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)

                ' Disable runs before DROP, and after the drop nothing in this form recreates the
                ' trigger.
                NonQuery("DISABLE TRIGGER TGR_DS_SAPROD_ACT_PVP ON SAPROD", CadenaConexSucursal)
                NonQuery("DROP TRIGGER TGR_DS_SAPROD_ACT_PVP ", CadenaConexSucursal)

            End If
        End If


        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' A radio button raises CheckedChanged both when it gains and when it loses the check. Picking
    ''' another button in its group therefore also runs this handler, writing '0' to ActRefPvpIva.
    ''' </summary>
    Private Sub rbConIvaPvp_CheckedChanged(sender As Object, e As EventArgs) Handles rbConIvaPvp.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim verificar_conexion As Boolean = ProbarConexion(CadenaConexSucursal)
            If verificar_conexion = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If rbConIvaPvp.Checked = True Then
                NonQuery("UPDATE sucursales SET ActRefPvpIva='1'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            Else
                NonQuery("UPDATE sucursales SET ActRefPvpIva='0'  WHERE seq ='" & CInt(Me.cmbConexiones.SelectedValue) & "' ", CadenaConex)
            End If
            ' Independently of the radio state, the PVP trigger is disabled and dropped whenever
            ' chkDolarRefPvp is unchecked, repeating that checkbox's uncheck path.
            If chkDolarRefPvp.Checked = False Then
                NonQuery("DISABLE TRIGGER TGR_DS_SAPROD_ACT_PVP ON SAPROD", CadenaConexSucursal)
                NonQuery("DROP TRIGGER TGR_DS_SAPROD_ACT_PVP ", CadenaConexSucursal)
            End If
        End If

        Cursor.Current = Cursors.Default
    End Sub
End Class
