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

End Class
