' Event handlers of the connection-configuration form that switch per-branch options on and off
' and save scale export settings. Most handlers need a branch chosen in cmbConexiones first. Its
' SelectedValue is the seq key for the matching sucursales row, which is updated through
' CadenaConex. Changes to the branch's own tables go through CadenaConexSucursal or
' CadenaConexProbar. Several toggles also copy the new state into ModulePrincipal fields
' (ActPresuChk, BDUSD) as "1"/"0" strings. Scale settings live in DS_Balanza_Conf, keyed by host
' name, so cmdGuardar_Click must create that row before chkServer_CheckedChanged has anything to
' update.
Imports System.IO
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports ClosedXML.Excel
Imports Newtonsoft.Json.Linq

Partial Public Class frmConfigurarConexion
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Stores the ActPresu check box as the ActPresupuesto flag of the selected branch and copies it
  ''' into ModulePrincipal.ActPresuChk. Nothing is written unless the branch connection answers, so
  ''' an unreachable branch leaves both the flag and ActPresuChk as they were, although the box
  ''' itself has already changed.
  ''' </summary>
  Private Sub ActPresu_CheckedChanged(sender As Object, e As EventArgs) Handles ActPresu.CheckedChanged

    Cursor.Current = Cursors.WaitCursor

    ' Empty combo text means no branch is chosen, so nothing is written and the wait cursor is
    ' undone before leaving.
    If cmbConexiones.Text = "" Then
      Cursor.Current = Cursors.Default
      Exit Sub
    End If

    ' Sets up the branch connection for the selected seq. The connectivity test below checks
    ' ModulePrincipal.CadenaConexSucursal, so this call has to come first.
    ModulePrincipal.ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)

    Dim bPru As Boolean = BaseDatos.ProbarConexion(ModulePrincipal.CadenaConexSucursal)
    If bPru = False Then
      MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
    End If


    If ActPresu.Checked = True Then
      ModulePrincipal.ActPresuChk = "1"
      ' The seq value goes straight into the SQL text; for seq 3 the statement is UPDATE
      ' sucursales SET ActPresupuesto='1' WHERE seq ='3'.
      BaseDatos.NonQuery("UPDATE sucursales SET ActPresupuesto='1'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
    Else
      ModulePrincipal.ActPresuChk = "0"
      BaseDatos.NonQuery("UPDATE sucursales SET ActPresupuesto='0'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
    End If

    Cursor.Current = Cursors.Default

  End Sub


  ''' <summary>
  ''' Opens the label's own text through the shell, so the label must hold a URL or path the system
  ''' can launch. LinkVisited is set before the launch.
  ''' </summary>
  Private Sub linkUrlWeb_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles linkUrlWeb.LinkClicked
    linkUrlWeb.LinkVisited = True
    System.Diagnostics.Process.Start(linkUrlWeb.Text)
  End Sub

  ''' <summary>
  ''' Double-clicking the logo flips the branch's NeVisible flag and, with it, the invoice type
  ''' codes in SAFACT. The two branches are inverses: one renames types C and D to X and Y, the
  ''' other turns X and Y back into C and D. Runs only when the selected seq is above zero.
  ''' </summary>
  Private Sub PictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles PictureBox1.DoubleClick
    If cmbConexiones.SelectedValue > 0 Then
      Cursor.Current = Cursors.WaitCursor
      Dim strDirectorio As String
      ModulePrincipal.ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
      Dim TablaDatos As New DataTable
      TablaDatos = New DataTable
      TablaDatos = BaseDatos.HacerQuery("SELECT * FROM sucursales WHERE seq='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
      If TablaDatos.Rows.Count > 0 Then
        strDirectorio = System.Environment.CurrentDirectory & "\"
        ' NeVisible holds the state before this click, and each branch writes its opposite, so the
        ' next double-click takes the other path.
        If TablaDatos.Rows(0)("NeVisible") Then
          PictureBox1.Image = Nothing
          ' For example, a row with TipoFac 'C' becomes 'X' here and goes back to 'C' on the next
          ' double-click.
          BaseDatos.NonQuery("UPDATE SAFACT SET TipoFac = 'X' WHERE TipoFac = 'C' ", ModulePrincipal.CadenaConexSucursal)
          BaseDatos.NonQuery("UPDATE SAFACT SET TipoFac = 'Y' WHERE TipoFac = 'D' ", ModulePrincipal.CadenaConexSucursal)
          BaseDatos.HacerQuery("UPDATE sucursales SET NeVisible=0 WHERE seq='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
          ' The image is read from the current working directory, so ZorroDown.png and Zorro.png
          ' must be in the folder the process was started from.
          PictureBox1.Image = System.Drawing.Bitmap.FromFile(strDirectorio & "ZorroDown.png")
        Else
          PictureBox1.Image = Nothing
          BaseDatos.NonQuery("UPDATE SAFACT SET TipoFac = 'C' WHERE TipoFac = 'X' ", ModulePrincipal.CadenaConexSucursal)
          BaseDatos.NonQuery("UPDATE SAFACT SET TipoFac = 'D' WHERE TipoFac = 'Y' ", ModulePrincipal.CadenaConexSucursal)
          BaseDatos.HacerQuery("UPDATE sucursales SET NeVisible=1 WHERE seq='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
          PictureBox1.Image = System.Drawing.Bitmap.FromFile(strDirectorio & "Zorro.png")
        End If
        PictureBox1.Refresh()
      End If
      Cursor.Current = Cursors.Default
    End If
  End Sub

  ''' <summary>
  ''' Enables the depot user combo only while chkUsuario is ticked. In both states the selection is
  ''' reset to value 0, so a user chosen earlier is cleared whenever a branch is selected.
  ''' </summary>
  Private Sub chkUsuario_CheckedChanged(sender As Object, e As EventArgs) Handles chkUsuario.CheckedChanged

    If cmbConexiones.Text = "" Then
      Exit Sub
    End If

    If chkUsuario.Checked = True Then
      cmbUsuarioDepo.Enabled = True
    Else
      cmbUsuarioDepo.Enabled = False
    End If
    cmbUsuarioDepo.SelectedValue = 0
  End Sub

  ''' <summary>
  ''' Works on Click, behind a permission dialog. On OK, the branch's SAPROD_10 and SASERV_10 price
  ''' data are first written to timestamped text backups, then sivanova and BDUSD are set from the
  ''' new check state. On Abort, valor is set so later clicks skip the dialog, and the box is put
  ''' back to its previous state. Any other result leaves the box toggled and writes nothing.
  ''' </summary>
  Private Sub chkBD_Click(sender As Object, e As EventArgs) Handles chkBD.Click
    If valor = False Then
      Dim frmLoginPermisos As New frmLoginPermiso
      frmLoginPermisos.ShowDialog()

      If frmLoginPermisos.DialogResult = Windows.Forms.DialogResult.OK Then
        Cursor.Current = Cursors.WaitCursor
        ' Creates the Backup folder under the working directory on first use so the StreamWriter
        ' calls below can open their files.
        If System.IO.Directory.Exists(System.Environment.CurrentDirectory & "\Backup") = False Then
          My.Computer.FileSystem.CreateDirectory(System.Environment.CurrentDirectory & "\Backup")
        End If

        Dim TBProd As New DataTable()
        TBProd = BaseDatos.HacerQuery("SELECT * FROM SAPROD_10 ", ModulePrincipal.CadenaConexSucursal)
        If TBProd.Rows.Count > 0 Then
          Dim arc As String
          ' The file name joins the branch seq, the table name and a ddMMyyyyHHmmss stamp. For seq
          ' 4 it reads Id_4_SAPROD_10_, then day, month, year, hour, minute and second, then .txt.
          arc = System.Environment.CurrentDirectory & "\Backup\Id_" & cmbConexiones.SelectedValue.ToString() & "_SAPROD_10_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
          Dim bck As New StreamWriter(arc)
          For i = 0 To TBProd.Rows.Count() - 1 Step 1
            ' Each product row becomes one semicolon-separated line with twelve fields in fixed
            ' order: CodProd, Dolar, the three Pvpdolar prices, Costodolar, Fecha, CodUsua, the
            ' three PvpdolarU prices and PrecioOferta. Values are joined by string concatenation,
            ' so numbers and dates follow the current culture's text format.
            bck.WriteLine(TBProd.Rows(i)("CodProd") & ";" & TBProd.Rows(i)("Dolar") & ";" & TBProd.Rows(i)("Pvpdolar1") & ";" & TBProd.Rows(i)("Pvpdolar2") & ";" & TBProd.Rows(i)("Pvpdolar3") & ";" & TBProd.Rows(i)("Costodolar") & ";" & TBProd.Rows(i)("Fecha") & ";" & TBProd.Rows(i)("CodUsua") & ";" & TBProd.Rows(i)("PvpdolarU1") & ";" & TBProd.Rows(i)("PvpdolarU2") & ";" & TBProd.Rows(i)("PvpdolarU3") & ";" & TBProd.Rows(i)("PrecioOferta"))
          Next
          bck.Flush()
          bck.Close()
        End If


        Dim TBServ As New DataTable()
        TBServ = BaseDatos.HacerQuery("SELECT * FROM SASERV_10 ", ModulePrincipal.CadenaConexSucursal)
        If TBServ.Rows.Count > 0 Then
          Dim arc As String
          arc = System.Environment.CurrentDirectory & "\Backup\Id_" & cmbConexiones.SelectedValue.ToString() & "_SASERV_10_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
          Dim bck As New StreamWriter(arc)
          For i = 0 To TBServ.Rows.Count - 1 Step 1
            ' Same layout as the product backup, but keyed by CodServ and without the three
            ' PvpdolarU columns, so each line has nine fields.
            bck.WriteLine(TBServ.Rows(i)("CodServ") & ";" & TBServ.Rows(i)("Dolar") & ";" & TBServ.Rows(i)("Pvpdolar1") & ";" & TBServ.Rows(i)("Pvpdolar2") & ";" & TBServ.Rows(i)("Pvpdolar3") & ";" & TBServ.Rows(i)("Costodolar") & ";" & TBServ.Rows(i)("Fecha") & ";" & TBServ.Rows(i)("CodUsua") & ";" & TBServ.Rows(i)("PrecioOferta"))
          Next
          bck.Flush()
          bck.Close()
        End If

        ' Checked already holds the new state here, because a check box toggles itself before
        ' raising Click.
        If chkBD.Checked = True Then
          ModulePrincipal.BDUSD = "1"
          BaseDatos.NonQuery("UPDATE sucursales SET sivanova='1'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
          ' Checking disables the price trigger on SAPROD. Unchecking resets the sivanova
          ' flag and enables the trigger again.
          BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_SAPROD_ACT_PVP ON SAPROD", ModulePrincipal.CadenaConexSucursal)
        Else
          ModulePrincipal.BDUSD = "0"
          BaseDatos.NonQuery("UPDATE sucursales SET sivanova='0'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
          BaseDatos.NonQuery("ENABLE TRIGGER TGR_DS_SAPROD_ACT_PVP ON SAPROD", ModulePrincipal.CadenaConexSucursal)
        End If
        Cursor.Current = Cursors.Default
      Else
        If frmLoginPermisos.DialogResult = Windows.Forms.DialogResult.Abort Then
          valor = 1
          ' The current state is the one the user just set, so it is flipped back to undo the
          ' click.
          If chkBD.CheckState = CheckState.Checked Then
            chkBD.Checked = False
          Else
            chkBD.Checked = True
          End If
        End If
      End If
    End If

  End Sub

  ''' <summary>
  ''' Installs or removes a custom Utilidad field group (group 10) for SAINSTA through
  ''' CadenaConexProbar. It adds one SAAGRUPOS group, seven SAACAMPOS fields (the % Utilidad field
  ''' and six ActPrecio fields) and SATABL/SAFIEL entries for SAINSTA_10. The branch's
  ''' ActUtilidadInstancia flag and the TGR_DS_SAINSTA_10_UTIL trigger are switched along with it.
  ''' </summary>
  Private Sub chkUtilidadDepartamento_CheckedChanged(sender As Object, e As EventArgs) Handles chkUtilidadDepartamento.CheckedChanged
    Cursor.Current = Cursors.WaitCursor
    If cmbConexiones.Text = "" Then
      Cursor.Current = Cursors.Default
      Exit Sub
    End If

    ModulePrincipal.ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)

    Dim bPru As Boolean = BaseDatos.ProbarConexion(ModulePrincipal.CadenaConexSucursal)
    If bPru = False Then
      MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
      Exit Sub
    End If

    If chkUtilidadDepartamento.Checked = True Then
      ' Group number 10 links these rows to the SAINSTA_10 table named in SATABL and SAFIEL, and
      ' it is the key the unchecked path deletes by.
      BaseDatos.NonQuery("INSERT INTO SAAGRUPOS (CodTbl,NumGrp,NombreGrp,AliasGrp,EsTrans,NMeses,NMovim) VALUES ('SAINSTA',10,'Utilidad','Utilidad del Departamento',0,0,0)", ModulePrincipal.CadenaConexProbar)

      BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'Utilidad','% Utilidad',106,13,0,0)", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecio1','Actualiza Precio 1 $',52,2,0,0)", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecio2','Actualiza Precio 2 $',52,2,0,0)", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecio3','Actualiza Precio 3 $',52,2,0,0)", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecioU1','Actualiza Precio U1 $',52,2,0,0)", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecioU2','Actualiza Precio U2 $',52,2,0,0)", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecioU3','Actualiza Precio U3 $',52,2,0,0)", ModulePrincipal.CadenaConexProbar)

      BaseDatos.NonQuery("INSERT INTO SATABL (tablename,tablealias) VALUES ('SAINSTA_10','Instancias:Utilidad')", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("INSERT INTO SAFIEL (tablename,fieldname,fieldalias,datatype,selectable,searchable,sortable,autosearch,mandatory) VALUES ('SAINSTA_10','Utilidad','% Utilidad','dtDouble','T','T','T','F','F')", ModulePrincipal.CadenaConexProbar)

      BaseDatos.NonQuery("UPDATE sucursales SET ActUtilidadInstancia='1'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
      ' The trigger is enabled only after the group and field definitions have been inserted.
      BaseDatos.NonQuery("ENABLE TRIGGER TGR_DS_SAINSTA_10_UTIL ON SAINSTA_10", ModulePrincipal.CadenaConexSucursal)
    Else
      ' Deleting by CodTbl 'SAINSTA' and group 10, and by table name for SATABL and SAFIEL,
      ' removes every row the checked path inserts.
      BaseDatos.NonQuery("DELETE SAAGRUPOS WHERE CodTbl ='SAINSTA' AND NumGrp='10' ", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl ='SAINSTA' AND NumGrp='10' ", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("DELETE SATABL WHERE tablename='SAINSTA_10' ", ModulePrincipal.CadenaConexProbar)
      BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SAINSTA_10' ", ModulePrincipal.CadenaConexProbar)

      BaseDatos.NonQuery("UPDATE sucursales SET ActUtilidadInstancia='0'  WHERE seq ='" & cmbConexiones.SelectedValue & "' ", ModulePrincipal.CadenaConex)
      BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_SAINSTA_10_UTIL ON SAINSTA_10", ModulePrincipal.CadenaConexSucursal)
    End If
    Cursor.Current = Cursors.Default
  End Sub


  ''' <summary>
  ''' Picks the export folder for the scale file. Cancelling clears txtRutaArchivo, so
  ''' cmdGuardar_Click will not save until a folder is chosen again.
  ''' </summary>
  Private Sub cmdBuscarArchivo_Click(sender As Object, e As EventArgs) Handles cmdBuscarArchivo.Click
    Dim folderDlg As New FolderBrowserDialog()
    Dim resultado As DialogResult = folderDlg.ShowDialog()
    If (resultado = Windows.Forms.DialogResult.OK) Then
      txtRutaArchivo.Text = folderDlg.SelectedPath
    Else
      txtRutaArchivo.Text = ""
      MessageBox.Show("Cancelo la Operación.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
      Exit Sub
    End If
  End Sub

  ''' <summary>
  ''' Checks seven scale fields in order and reports only the first one that is empty. Then it
  ''' writes the DS_Balanza_Conf row for the host name, updating it if it exists and inserting it
  ''' otherwise.
  ''' </summary>
  Private Sub cmdGuardar_Click(sender As Object, e As EventArgs) Handles cmdGuardar.Click

    If txtHostNameBalanza.Text = "" Then
      MessageBox.Show("Debe Agregar el nombre del Host.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
    Else
      If txtDireccionMACBalanza.Text = "" Then
        MessageBox.Show("Debe Agregar el nombre de la MAC.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Else
        If txtRutaArchivo.Text = "" Then
          MessageBox.Show("Debe Agregar la ruta para exportar.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
          If cmbPrecio.Text = "" Then
            MessageBox.Show("Debe seleccionar un precio.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
          Else
            If cmbTipoBalanza.Text = "" Then
              MessageBox.Show("Debe seleccionar una balanza.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
              If cmbSeparadorDecimal.Text = "" Then
                MessageBox.Show("Debe seleccionar un separador decimal.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
              Else
                If cmbMoneda.Text = "" Then
                  MessageBox.Show("Debe seleccionar una moneda.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                  Dim mOk As Boolean = False
                  Dim tBalanza As New DataTable
                  ' Single quotes in typed text are doubled before concatenation, so a host typed
                  ' as ab'c is sent as 'ab''c'. Combo SelectedValue parts are inserted as they
                  ' are.
                  Dim sBalanza As String = "SELECT * FROM DS_Balanza_Conf WHERE hostname='" + txtHostNameBalanza.Text.Replace("'", "''") + "' "
                  ' Only the row count of this copy is used, to choose between UPDATE and INSERT.
                  tBalanza = BaseDatos.HacerQuery(sBalanza, ModulePrincipal.CadenaConex).Copy
                  If tBalanza.Rows.Count > 0 Then
                    ' hostname appears in both SET and WHERE with the same value, so the row's key
                    ' stays unchanged.
                    mOk = BaseDatos.NonQuery("UPDATE DS_Balanza_Conf SET ruta = '" + txtRutaArchivo.Text.Replace("'", "''") + "',hostname='" + txtHostNameBalanza.Text.Replace("'", "''") + "',mac='" + txtDireccionMACBalanza.Text.Replace("'", "''") + "',tipopvp='" & cmbPrecio.SelectedValue & "',codbalanza='" & cmbTipoBalanza.SelectedValue.ToString() & "',balanza='" + cmbTipoBalanza.Text.Replace("'", "''") + "',separador_decimal='" + cmbSeparadorDecimal.SelectedValue.ToString() + "', moneda = '" + cmbMoneda.SelectedValue.ToString() + "' WHERE hostname='" + txtHostNameBalanza.Text.Replace("'", "''") + "' ", ModulePrincipal.CadenaConex)
                  Else
                    mOk = BaseDatos.NonQuery("INSERT INTO DS_Balanza_Conf (ruta,hostname,mac,tipopvp,codbalanza,balanza,separador_decimal,moneda) VALUES ('" + txtRutaArchivo.Text.Replace("'", "''") + "','" + txtHostNameBalanza.Text.Replace("'", "''") + "','" + txtDireccionMACBalanza.Text.Replace("'", "''") + "','" & cmbPrecio.SelectedValue & "','" & cmbTipoBalanza.SelectedValue.ToString() & "','" & cmbTipoBalanza.Text.Replace("'", "''") & "','" & cmbSeparadorDecimal.SelectedValue.ToString() & "','" & cmbMoneda.SelectedValue.ToString() & "') ", ModulePrincipal.CadenaConex)
                  End If

                  If mOk = False Then
                    MessageBox.Show("Registro actualizado con exito...", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)
                  Else
                    MessageBox.Show("Ocurrio un error al actualizar el registro.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                  End If

                End If
              End If
            End If
          End If
        End If
      End If
    End If

  End Sub

  ''' <summary>
  ''' Sets esserver on the DS_Balanza_Conf row whose hostname matches the text box. If no row exists
  ''' yet for that host, the update changes nothing. A branch must be chosen even though this table
  ''' is reached through CadenaConex.
  ''' </summary>
  Private Sub chkServer_CheckedChanged(sender As Object, e As EventArgs) Handles chkServer.CheckedChanged

    If cmbConexiones.Text = "" Then
      Exit Sub
    End If

    Cursor.Current = Cursors.WaitCursor

    If chkServer.Checked = True Then
      BaseDatos.NonQuery("UPDATE DS_Balanza_Conf SET esserver='1'  WHERE hostname ='" & txtHostNameBalanza.Text.Replace("'", "''") & "' ", ModulePrincipal.CadenaConex)
    Else
      BaseDatos.NonQuery("UPDATE DS_Balanza_Conf SET esserver='0'  WHERE hostname ='" & txtHostNameBalanza.Text.Replace("'", "''") & "' ", ModulePrincipal.CadenaConex)
    End If

    Cursor.Current = Cursors.Default

  End Sub

End Class
