Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' Users and housekeeping behind the licence wall, each form opened through its menu entry: the main
''' window's "Control de usuarios" and "Cambiar mes" (after frmLoginPermiso) and "Buscar actualización", the
''' utilities' "Menu de Sistema". Each test puts back the rows it changes.
''' </summary>
Public Class UsuariosTests

    ''' <summary>A main-window menu entry (the window is not shown: its Load is the licence wall).</summary>
    Private Shared Function Menu(ByVal entrada As Func(Of mdiSolreRel, ToolStripMenuItem)) As Action
        Return Sub()
                   Using m As New mdiSolreRel
                       Dim h = m.Handle
                       entrada(m).PerformClick()
                   End Using
               End Sub
    End Function

    Private Shared ReadOnly ControlDeUsuarios As Action = Menu(Function(m) m.ControlDeUsuariosToolStripMenuItem)
    Private Shared ReadOnly CambiarMes As Action = Menu(Function(m) m.CambiarMesToolStripMenuItem)
    Private Shared ReadOnly BuscarActualizacion As Action = Menu(Function(m) m.BuscarActualizaciónToolStripMenuItem)

    ''' <summary>The utilities window's "Menu de Sistema" entry.</summary>
    Private Shared Sub MenuDeSistema()
        Using u As New mdiUtilitario
            u.Show()
            u.MenuDeSistemaToolStripMenuItem.PerformClick()
        End Using
    End Sub

    ''' <summary>VEND01 loses Archivo (1), Cambiar Mes (21) and Fichas (57): the rows mdiSolreRel's load reads on the next start say so, and only so.</summary>
    <Fact>
    Public Sub LosPermisosMarcadosSonLosQueLeeElMenu()
        Try
            Entorno.Abrir(Of frmPermisoUser)(Sub(f)
                                                 Entorno.Elegir(f.cmbUsuario, "VEND01")
                                                 f.chkArchivo.Checked = False
                                                 f.chk_Pro_Mes_CambiarMes.Checked = False
                                                 f.chk_Rep_Fichas.Checked = False
                                             End Sub, entrada:=ControlDeUsuarios)
            ' The next start: the splash's migration, then mdiSolreRel's load reads IdMnu and Enable of the user's rows.
            Application.Run(New SplashPreciosDs())
            Dim dt = Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT * FROM DS_MENU_USER_P WHERE CodUsua='VEND01'  ")
            Assert.Equal(Enumerable.Range(1, 57), dt.AsEnumerable().Select(Function(r) CInt(r("IdMnu"))).OrderBy(Function(i) i))
            Assert.Equal({1, 21, 57}, dt.AsEnumerable().Where(Function(r) r("Enable") = False).Select(Function(r) CInt(r("IdMnu"))).OrderBy(Function(i) i))
            Assert.Equal(0, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT * FROM DS_MENU_USER_P WHERE CodUsua<>'VEND01'").Rows.Count)
        Finally
            Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "DELETE FROM DS_MENU_USER_P")
        End Try
    End Sub

    ''' <summary>A parent box left off turns its boxes off; the saved boxes come back on the next opening; 001 is not offered.</summary>
    <Fact>
    Public Sub LosPermisosGuardadosSeVuelvenALeer()
        Try
            Entorno.Abrir(Of frmPermisoUser)(Sub(f)
                                                 Assert.DoesNotContain("001", CType(f.cmbUsuario.DataSource, DataTable).AsEnumerable().Select(Function(r) CStr(r("CodUsua"))))
                                                 Entorno.Elegir(f.cmbUsuario, "VEND01")
                                                 f.chk_Rep_Impuesto.Checked = False
                                                 Assert.Equal({False, False, True}, {f.chk_Rep_Imp_LibroVta.Enabled, f.chk_Rep_Imp_Igtf.Enabled, f.chk_Rep_Comision.Enabled})
                                             End Sub, entrada:=ControlDeUsuarios)
            Entorno.Abrir(Of frmPermisoUser)(Sub(f)
                                                 Assert.False(f.GroupBox1.Enabled)
                                                 Entorno.Elegir(f.cmbUsuario, "VEND01")
                                                 Assert.True(f.GroupBox1.Enabled)
                                                 Assert.Equal({False, True, True}, {f.chk_Rep_Impuesto.Checked, f.chk_Rep_Imp_LibroVta.Checked, f.chkArchivo.Checked})
                                             End Sub, entrada:=ControlDeUsuarios)
        Finally
            Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "DELETE FROM DS_MENU_USER_P")
        End Try
    End Sub

    ''' <summary>The level node and the module node under it, as the user clicks them.</summary>
    Private Shared Function Modulo(ByVal f As frmRolesUser, ByVal nivel As Integer, ByVal texto As String) As TreeNode
        f.TreeView1.SelectedNode = f.TreeView1.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) CStr(n.Tag) = CStr(nivel))
        Dim nodo = f.TreeView2.Nodes(0).Nodes.Cast(Of TreeNode)().SelectMany(Function(n) {n}.Concat(n.Nodes.Cast(Of TreeNode)())).First(Function(n) n.Text = texto)
        f.TreeView2.SelectedNode = nodo
        Return nodo
    End Function

    ''' <summary>Level 2 (VENDEDOR) is permitted Procesos (1) with its entries, then denied Toma de Inventario (11): permisoMenu follows, the parent stays.</summary>
    <Fact>
    Public Sub ElPermisoDelNivelCambiaLoQueRespondePermisoMenu()
        Try
            Entorno.Abrir(Of frmRolesUser)(Sub(f)
                                               Assert.False(ModulePrincipal.permisoMenu("2", "1"))
                                               Modulo(f, 2, "Procesos")
                                               f.ToolStripMenuItemPermitir.PerformClick()
                                               Assert.Equal({True, True, True}, {ModulePrincipal.permisoMenu("2", "1"), ModulePrincipal.permisoMenu("2", "11"), ModulePrincipal.permisoMenu("2", "18")})
                                               Assert.Equal(2, Modulo(f, 2, "Toma de Inventario").ImageIndex)
                                               f.ToolStripMenuItemNoPermitir.PerformClick()
                                               Assert.Equal({True, False}, {ModulePrincipal.permisoMenu("2", "1"), ModulePrincipal.permisoMenu("2", "11")})
                                               Assert.Equal(3, Modulo(f, 2, "Toma de Inventario").ImageIndex)
                                               Assert.False(ModulePrincipal.permisoMenu("2", "19"))
                                           End Sub, entrada:=AddressOf MenuDeSistema)
        Finally
            Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "UPDATE DsPermisoMenu SET Resp=0 WHERE CodNivel=2")
        End Try
    End Sub

    ''' <summary>A level added since the last start, its name with a hyphen: the screen gives it its rows and its module tree, and its permission changes.</summary>
    <Fact>
    Public Sub UnNivelNuevoConGuionRecibeSusPermisos()
        Entorno.Preparar()
        Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "INSERT INTO SSNIVL (CodNivl, Descrip) VALUES (3, 'CAJA - TIENDA')")
        Try
            Entorno.Abrir(Of frmRolesUser)(Sub(f)
                                               Modulo(f, 3, "Procesos")
                                               f.ToolStripMenuItemPermitir.PerformClick()
                                           End Sub, entrada:=AddressOf MenuDeSistema)
            Assert.True(ModulePrincipal.permisoMenu("3", "1"))
        Finally
            Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "DELETE FROM SSNIVL WHERE CodNivl=3; DELETE FROM DsPermisoMenu WHERE CodNivel=3")
        End Try
    End Sub

    ''' <summary>Level 1's "Configurar" cannot be changed: a right click refuses instead of offering permit/deny.</summary>
    <Fact>
    Public Sub ElModuloConfigurarDelNivelUnoNoSeModifica()
        Dim m = Entorno.Abrir(Of frmRolesUser)(Sub(f)
                                                   Dim nodo = Modulo(f, 1, "Configurar")
                                                   Dim clic As New MouseEventArgs(MouseButtons.Right, 1, nodo.Bounds.X + 2, nodo.Bounds.Y + 2, 0)
                                                   GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TreeView2, {clic})
                                                   Assert.False(f.ContextMenuStrip1.Visible)
                                               End Sub, entrada:=AddressOf MenuDeSistema)
        Assert.Equal({"No se puede modificar el permiso de este módulo"}, m)
        Assert.True(ModulePrincipal.permisoMenu("1", "5"))
    End Sub

    ''' <summary>SUCURSAL UNO's work month goes from 202501 to 202403 and reads back (and is audited); SUCURSAL DOS keeps its own.</summary>
    <Fact>
    Public Sub ElMesDeTrabajoDeLaSucursalSeGuardaYSeLee()
        Try
            Dim m = Entorno.Abrir(Of frmMesTrabajo)(Sub(f)
                                                        Entorno.Elegir(f.cmbEmpresa, 1)
                                                        Assert.Equal(New Date(2025, 1, 1), f.dtpMesTrabajo.Value.Date)
                                                        f.dtpMesTrabajo.Value = New Date(2024, 3, 15)
                                                        f.btnActualizar.PerformClick()
                                                    End Sub, entrada:=CambiarMes)
            Assert.Equal({"Mes en curso actualizado"}, m)
            Entorno.Abrir(Of frmMesTrabajo)(Sub(f)
                                                Entorno.Elegir(f.cmbEmpresa, 1)
                                                Assert.Equal(New Date(2024, 3, 1), f.dtpMesTrabajo.Value.Date)
                                            End Sub, entrada:=CambiarMes)
            Assert.Equal("202403", Entorno.Valor("Sucursal1", "SELECT MesCurso FROM SACONF"))
            Assert.Equal("202501", Entorno.Valor("Sucursal2", "SELECT MesCurso FROM SACONF"))
            Assert.Equal(1, Entorno.Consultar("Sucursal1", "SELECT Usuario FROM DsAuditoria WHERE Usuario='001' AND Caso LIKE '%Mes: 202403%'").Rows.Count)
        Finally
            Entorno.Ejecutar("Sucursal1", "UPDATE SACONF SET MesCurso='202501'")
            Entorno.Ejecutar("Sucursal1", "DELETE FROM DsAuditoria WHERE Caso LIKE '%Mes de Trabajo%'")
        End Try
    End Sub

    ''' <summary>The window shows the version the web stand-in answers and its button downloads the stand-in's updater.</summary>
    <Fact>
    Public Sub LaNuevaVersionSeMuestraYSeDescarga()
        Entorno.Preparar()
        ModulePrincipal.UrlWeb = ModulePrincipal.BuscarUrlConex()
        SolreRel.My.MySettings.Default("UrlActualizador") = ModulePrincipal.UrlWeb & "descargas/ActualizadorSolreRel.exe"
        Dim datos = Entorno.DatosWeb()
        Dim destino = Path.Combine(Environment.CurrentDirectory, "ActualizadorSolreRel.exe")
        File.Delete(destino)
        File.WriteAllText(Path.Combine(datos, "ActualizadorSolreRel.exe"), "actualizador de prueba")
        Try
            Entorno.Abrir(Of frmNewVersion)(Sub(f)
                                                Assert.Equal(File.ReadAllText(Path.Combine(datos, "version.txt")).Trim(), f.lblNumVersion.Text)
                                                Try
                                                    f.Button1.PerformClick()
                                                Catch ex As System.ComponentModel.Win32Exception
                                                    ' The downloaded updater is a Windows program: starting it fails here.
                                                End Try
                                            End Sub, entrada:=BuscarActualizacion)
            Assert.Equal("actualizador de prueba", File.ReadAllText(destino))
        Finally
            File.Delete(Path.Combine(datos, "ActualizadorSolreRel.exe"))
        End Try
    End Sub

End Class
