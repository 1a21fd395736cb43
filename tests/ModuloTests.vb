''' <summary>
''' Checks that FechaMysql turns both day/month/year and year/month/day dates into yyyy-MM-dd.
''' </summary>
Public Class ModuloTests

    <Fact>
    Public Sub FechaMysqlAceptaAmbosOrdenes()
        Assert.Equal("2025-03-07", SolreRel.ModulePrincipal.FechaMysql("07/03/2025"))
        Assert.Equal("2025-03-07", SolreRel.ModulePrincipal.FechaMysql("2025/03/07"))
    End Sub

End Class
