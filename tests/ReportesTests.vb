Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' The Auditoria menu entry: frmReporteAuditoria, opened as mdiSolreRel's handler opens it once the login
''' answers OK, shows through frmReporte the audit rows of the chosen branch and date range.
''' </summary>
Public Class ReportesTests

    ''' <summary>
    ''' Picks the branch (Nothing leaves the combo as it loads) and the range, clicks Procesar, then Cerrar.
    ''' Returns the rows the report window showed, each as column name to text (Nothing when none opened).
    ''' </summary>
    Private Shared Function Procesar(v As Ventanas, seq As Object, desde As Date, hasta As Date) As List(Of Dictionary(Of String, String))
        Dim filas As List(Of Dictionary(Of String, String)) = Nothing
        v.Al(Of frmReporte)(Sub(rep)
                                Dim grid = CType(rep.ReportViewer1.Controls.Find("Datos", True)(0), DataGridView)
                                filas = grid.Rows.Cast(Of DataGridViewRow)().Select(
                                    Function(r) r.Cells.Cast(Of DataGridViewCell)().ToDictionary(Function(c) c.OwningColumn.Name, Function(c) CStr(c.Value))).ToList()
                                rep.Close()
                            End Sub)
        Entorno.Abrir(Of frmReporteAuditoria)(v, Sub(aud)
                                                     If seq IsNot Nothing Then aud.cmbEmpresa.SelectedValue = seq
                                                     aud.dtpFechaInicial.Value = desde
                                                     aud.dtpFechaFinal.Value = hasta
                                                     aud.cmdProcesar.PerformClick()
                                                     aud.cmdCerrar.PerformClick()
                                                 End Sub)
        Return filas
    End Function

    <Fact>
    Public Sub AuditoriaMuestraLasFilasDeLaSucursalEnElRango()
        Entorno.Preparar()
        Dim seq = CInt(Entorno.Valor(Entorno.BaseDatosPrincipal, "SELECT seq FROM sucursales WHERE basededatos='Sucursal1'"))
        ModulePrincipal.ConfiguracionEmpresasBD(seq)
        Dim marca = Guid.NewGuid().ToString("N").Substring(0, 10)
        ModulePrincipal.InsertAuditTable("U", "SAPROD", "Precio1", "10", marca, "001", "Producto de prueba")

        Using v As New Ventanas
            Dim filas = Procesar(v, seq, Today, Today)
            Assert.Empty(v.Mensajes)
            Dim fila = Assert.Single(filas, Function(f) f("NewValue") = marca)
            Assert.Equal({"SAPROD", "Precio1", "10", "ADMINISTRADOR"}, {fila("TableName"), fila("FieldName"), fila("OldValue"), fila("Usuario")})

            ' A range that ends yesterday leaves today's row out.
            filas = Procesar(v, seq, Today.AddDays(-3), Today.AddDays(-1))
            Assert.DoesNotContain(filas, Function(f) f("NewValue") = marca)
        End Using
    End Sub

    <Fact>
    Public Sub AuditoriaSinEmpresaPideElegirla()
        Entorno.Preparar()
        Using v As New Ventanas
            Assert.Null(Procesar(v, Nothing, Today, Today))
            Assert.Equal({"Debe seleccionar una empresa. Verifique."}, v.Mensajes)
        End Using
    End Sub

End Class
