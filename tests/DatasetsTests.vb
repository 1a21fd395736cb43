Public Class DatasetsTests

    ''' <summary>
    ''' Points the DsDatos adapters' setting at branch Sucursal1 of the SQL Server stand-in (the ERP's
    ''' tables and the seed live there), on the port this run uses.
    ''' </summary>
    Private Shared Sub ApuntarASucursal1()
        Dim puerto = If(Environment.GetEnvironmentVariable("SOLREREL_SQL_PORT"), "1433")
        SolreRel.My.MySettings.Default("ServerDsDsIp") =
            "Data Source=127.0.0.1," & puerto & ";Initial Catalog=Sucursal1;User ID=sa;Password=SolreRel.2024"
    End Sub

    <Fact>
    Public Sub SaprodTableAdapterLlenaLosProductosActivosPorDescripcion()
        ApuntarASucursal1()
        Dim tabla As New SolreRel.DsDatos.SAPRODDataTable()

        Dim filas = New SolreRel.DsDatosTableAdapters.SAPRODTableAdapter().Fill(tabla)

        Assert.Equal(3, filas)
        Assert.Equal({"ARROZ 1KG", "HARINA 1KG", "JAMON 1KG"}, tabla.Select(Function(p) p.Descrip).ToArray())
        Assert.Equal("P001", tabla(0).CodProd)
        Assert.Equal(120D, tabla(0).Precio1)
        Assert.Equal(50D, tabla(0).Existen)
    End Sub

End Class
