Imports System.IO
Imports System.Windows.Forms
Imports SolreRel

Public Class StartTests

    <Fact>
    Public Sub LaMigracionDelSplashCreaLasTablasDeLaPrincipalYDeLasSucursales()
        Entorno.Preparar()
        Assert.Equal(66, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT CodMenu FROM SolreRelMenu").Rows.Count)
        Assert.NotEqual(0, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT Resp FROM DsPermisoMenu").Rows.Count)
        Assert.Equal(1, Entorno.Valor(Entorno.BaseDatosPrincipal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('SP_DsPermisoMenu')"))
        Assert.Equal(1, Entorno.Valor(Entorno.BaseDatosPrincipal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('SolreRelCon') AND type='U'"))
        Assert.Equal({124, 124}, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT Revision FROM sucursales ORDER BY seq").AsEnumerable().Select(Function(r) CInt(r(0))))
        For Each sucursal In {"Sucursal1", "Sucursal2"}
            Assert.Equal(12, Entorno.Consultar(sucursal, "SELECT CodTipoBd FROM SolreRelMoneda").Rows.Count)
            Assert.Equal(Entorno.Consultar(sucursal, "SELECT CodProd FROM SAPROD").Rows.Count, Entorno.Consultar(sucursal, "SELECT CodProd FROM SAPROD_10").Rows.Count)
            Assert.Equal(1, Entorno.Valor(sucursal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('VW_ADM_SAACXP_DS') AND type='V'"))
            Assert.Equal(1, Entorno.Valor(sucursal, "SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID('SP_SolreRel_Qry')"))
        Next
    End Sub

    <Fact>
    Public Sub SinConfiguracionIniAbreFrmBdConexYSuArchivoSirveAlSiguienteInicio()
        Entorno.Configurar()
        Dim ini = Path.Combine(Environment.CurrentDirectory, "configuracion.ini")
        Try
            File.Delete(ini)
            Dim claves As New Queue(Of String)({"mala", Entorno.Clave})
            Using v As New Ventanas()
                v.Al(Of frmBdConex)(Sub(f)
                                        f.txtServidor.Text = Entorno.Servidor
                                        f.txtBaseDatos.Text = "Sucursal1"
                                        f.txtUsuario.Text = Entorno.Usuario
                                        While Not f.IsDisposed AndAlso claves.Count > 0
                                            f.txtClave.Text = claves.Dequeue()
                                            f.btnGuardar.PerformClick()
                                        End While
                                    End Sub)
                ModulePrincipal.LeerArchivoConfiguracionBD()
                Assert.Equal({"No se pudo conectar con la base de datos"}, v.Mensajes)
            End Using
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
        Assert.StartsWith("http://127.0.0.1:" & Entorno.PuertoWeb, ModulePrincipal.UrlWeb)
        Using v As New Ventanas()
            ModulePrincipal.VerificarSerial()
            Assert.Contains("Problemas al VALIDAR LICENCIA", Assert.Single(v.Mensajes))
        End Using
        Assert.Equal(0, Entorno.Consultar(Entorno.BaseDatosPrincipal, "SELECT Id FROM SolreRelCon").Rows.Count)
    End Sub

End Class
