Imports System.IO
Imports System.Windows.Forms
Imports SolreRel

Public Class StartTests

    <Fact>
    Public Sub LaMigracionDelSplashCreaLasTablasDeLaPrincipalYDeLasSucursales()
        Entorno.Preparar()
        ' The splash migration leaves 66 menu rows in the main database.
        Assert.Equal(66, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT CodMenu FROM SolreRelMenu").Rows.Count)
        Assert.NotEqual(0, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT Resp FROM DsPermisoMenu").Rows.Count)
        Assert.Equal(1, Entorno.Valor(Entorno.BaseDatosPrincipal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('SP_DsPermisoMenu')"))
        Assert.Equal(1, Entorno.Valor(Entorno.BaseDatosPrincipal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('SolreRelCon') AND type='U'"))
        ' Both branches, ordered by seq, record revision 124.
        Assert.Equal({124, 124}, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT Revision FROM sucursales ORDER BY seq").AsEnumerable().Select(Function(r) CInt(r(0))))
        For Each sucursal In {"Sucursal1", "Sucursal2"}
            Assert.Equal(12, Entorno.Consultar(sucursal, "SELECT CodTipoBd FROM SolreRelMoneda").Rows.Count)
            ' SAPROD_10 holds as many rows as SAPROD in each branch.
            Assert.Equal(Entorno.Consultar(sucursal, "SELECT CodProd FROM SAPROD").Rows.Count, Entorno.Consultar(sucursal, "SELECT CodProd FROM SAPROD_10").Rows.Count)
            Assert.Equal(1, Entorno.Valor(sucursal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('VW_ADM_SAACXP_DS') AND type='V'"))
            Assert.Equal(1, Entorno.Valor(sucursal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('SP_SolreRel_Qry')"))
            Assert.Equal(16D, CDec(Entorno.Valor(sucursal, "SELECT Monto FROM SATAXSRV WHERE CodServ='301040223' AND CodTaxs='IVA'")))
        Next
    End Sub

    ''' <summary>A purchase's stored currency-update options (SACOMP_10) and an instance's margin (SAINSTA_10) outlive the branch's next migration pass (a new revision).</summary>
    <Fact>
    Public Sub LasOpcionesGuardadasDeUnaCompraSobrevivenALaSiguienteMigracion()
        Entorno.Preparar()
        Entorno.Ejecutar("Sucursal2", "INSERT INTO SACOMP_10 (CodSucu, TipoCom, NumeroD, CodProv, Actualiza_Costos, Factor) VALUES ('00000', 'H', 'S10-0001', 'PR01', 1, 40)")
        Entorno.Ejecutar("Sucursal2", "INSERT INTO SAINSTA_10 (CodInst, Utilidad) VALUES ('1', 25)")
        Try
            ' Setting the revision back to 0 makes the splash migrate that branch again.
            ' Application.Run returns only when the splash closes.
            Entorno.Ejecutar(Entorno.BaseDatosPrincipal, "UPDATE sucursales SET Revision = 0 WHERE seq = 2")
            Application.Run(New SplashPreciosDs())
            Assert.Equal(1, Entorno.Consultar("Sucursal2", "SELECT NumeroD FROM SACOMP_10 WHERE NumeroD = 'S10-0001'").Rows.Count)
            Assert.Equal(1, Entorno.Consultar("Sucursal2", "SELECT CodInst FROM SAINSTA_10 WHERE CodInst = '1' AND Utilidad = 25").Rows.Count)
        Finally
            ' The cleanup runs even when an assertion fails, removing both inserted rows.
            Entorno.Ejecutar("Sucursal2", "DELETE FROM SACOMP_10 WHERE NumeroD = 'S10-0001'")
            Entorno.Ejecutar("Sucursal2", "DELETE FROM SAINSTA_10")
        End Try
    End Sub

    <Fact>
    Public Sub SinConfiguracionIniAbreFrmBdConexYSuArchivoSirveAlSiguienteInicio()
        ' Called again in Finally to restore the configuration after the ini is deleted and
        ' rewritten.
        Entorno.Configurar()
        Dim ini = Path.Combine(Environment.CurrentDirectory, "configuracion.ini")
        Try
            ' Without the ini, LeerArchivoConfiguracionBD opens frmBdConex, which the handler
            ' below fills in.
            File.Delete(ini)
            ' The first password fails and produces the single message. The second one succeeds,
            ' and the form saves the file.
            Dim claves As New Queue(Of String)({"mala", Entorno.Clave})
            Using v As New Ventanas()
                v.Al(Of frmBdConex)(Sub(f)
                                        f.txtServidor.Text = Entorno.Servidor
                                        f.txtBaseDatos.Text = "Sucursal1"
                                        f.txtUsuario.Text = Entorno.Usuario
                                        ' The loop ends when the form has been disposed after
                                        ' saving, or when no password is left to try.
                                        While Not f.IsDisposed AndAlso claves.Count > 0
                                            f.txtClave.Text = claves.Dequeue()
                                            f.btnGuardar.PerformClick()
                                        End While
                                    End Sub)
                ModulePrincipal.LeerArchivoConfiguracionBD()
                Assert.Equal({"No se pudo conectar con la base de datos"}, v.Mensajes)
            End Using
            ' This second read finds the file the form wrote and takes its connection from it.
            ModulePrincipal.LeerArchivoConfiguracionBD()
            Assert.Equal("Sucursal1", ModulePrincipal.BDName)
            Assert.True(BaseDatos.ProbarConexion(ModulePrincipal.CadenaConex))
        Finally
            Entorno.Configurar()
        End Try
    End Sub

    <Fact>
    Public Sub ElServicioDeLicenciasRechazaYNoQuedaLicenciaGuardada()
        Entorno.Preparar()
        ModulePrincipal.UrlWeb = ModulePrincipal.BuscarUrlConex()
        ' The licence address must point to the local port the test environment listens on.
        Assert.StartsWith("http://127.0.0.1:" & Entorno.PuertoWeb, ModulePrincipal.UrlWeb)
        Using v As New Ventanas()
            ModulePrincipal.VerificarSerial()
            Assert.Contains("Problemas al VALIDAR LICENCIA", Assert.Single(v.Mensajes))
        End Using
        ' After the refusal, no licence row is stored.
        Assert.Equal(0, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT Id FROM SolreRelCon").Rows.Count)
    End Sub

End Class
