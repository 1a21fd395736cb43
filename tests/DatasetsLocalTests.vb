''' <summary>
''' Checks the local dataset's table adapters against the Sucursal1 database. Each test first points
''' the BDLocal setting at that branch and only then builds its adapter. One test reads the cost and
''' stock rows. The other saves an edited sales record and a new one, reads both back with plain
''' SQL, and puts the original rows back in its Finally block so other tests see the same data.
''' </summary>
Public Class DatasetsLocalTests

    <Fact>
    Public Sub CostoExistenciasTableAdapterLlenaLosProductosActivosConExistencia()
        SolreRel.My.MySettings.Default("BDLocal") = Entorno.Conexion("Sucursal1")
        Dim tabla As New SolreRel.DsDatosLocal.CostoExistenciasDataTable()

        Dim filas = New SolreRel.DsDatosLocalTableAdapters.CostoExistenciasTableAdapter().Fill(tabla)

        Assert.Equal(3, filas)
        Assert.Equal({"ARROZ 1KG", "HARINA 1KG", "JAMON 1KG"}, tabla.Select(Function(p) p.Descrip).ToArray())
        Assert.Equal("P003", tabla(2).CodProd)
        Assert.Equal(4000D, tabla(2).CostoEmpaque)
    End Sub

    <Fact>
    Public Sub SafactTableAdapterGuardaUnaFichaEditadaYUnaNueva()
        SolreRel.My.MySettings.Default("BDLocal") = Entorno.Conexion("Sucursal1")
        Dim adaptador As New SolreRel.DsDatosLocalTableAdapters.SAFACTTableAdapter()
        Dim tabla As New SolreRel.DsDatosLocal.SAFACTDataTable()
        adaptador.Fill(tabla)
        Try
            tabla.Single(Function(f) f.NumeroD = "E0000001").Cliente = "MARIA P."
            Dim nueva = tabla.NewSAFACTRow()
            nueva.TipoFac = "S" : nueva.NumeroD = "E0000002" : nueva.Cliente = "MARIA PEREZ" : nueva.Tasa = 40D : nueva.Impuesto = 19.2D
            nueva.ExentoBs = 0D : nueva.BaseImponibleBs = 120D : nueva.ImpuestoBs = 19.2D : nueva.TotalBs = 139.2D : nueva.CodSucu = "00000"
            tabla.AddSAFACTRow(nueva)

            ' Update returns the number of rows it wrote: one UPDATE for the edited E0000001 plus
            ' one INSERT for E0000002 gives 2.
            Assert.Equal(2, adaptador.Update(tabla))
            ' The queries show the adapter's Cliente column is stored in SAFACT.Descrip and its
            ' Impuesto column in SAFACT.MtoTax.
            Assert.Equal("MARIA P.", Entorno.Valor("Sucursal1", "SELECT Descrip FROM SAFACT WHERE TipoFac='S' AND NumeroD='E0000001'"))
            Assert.Equal(19.2D, CDec(Entorno.Valor("Sucursal1", "SELECT MtoTax FROM SAFACT WHERE TipoFac='S' AND NumeroD='E0000002'")))
        Finally
            ' Runs even when an assertion fails, restoring the original name and removing the new
            ' row, because other tests read these Sucursal1 rows.
            Entorno.Ejecutar("Sucursal1", "UPDATE SAFACT SET Descrip='MARIA PEREZ' WHERE TipoFac='S' AND NumeroD='E0000001'")
            Entorno.Ejecutar("Sucursal1", "DELETE FROM SAFACT WHERE TipoFac='S' AND NumeroD='E0000002'")
        End Try
    End Sub

End Class
