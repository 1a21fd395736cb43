Public Class DatasetsTests

    <Fact>
    Public Sub SaprodTableAdapterLlenaLosProductosActivosPorDescripcion()
        ' The DsDatos adapters' setting points at branch Sucursal1 of the SQL Server stand-in (the ERP's tables and the seed live there).
        SolreRel.My.MySettings.Default("ServerDsDsIp") = Entorno.Conexion("Sucursal1")
        Dim tabla As New SolreRel.DsDatos.SAPRODDataTable()

        Dim filas = New SolreRel.DsDatosTableAdapters.SAPRODTableAdapter().Fill(tabla)

        Assert.Equal(3, filas)
        Assert.Equal({"ARROZ 1KG", "HARINA 1KG", "JAMON 1KG"}, tabla.Select(Function(p) p.Descrip).ToArray())
        Assert.Equal("P001", tabla(0).CodProd)
        Assert.Equal(120D, tabla(0).Precio1)
        Assert.Equal(50D, tabla(0).Existen)
    End Sub

End Class
