Option Strict Off
Option Explicit On

'Piezas de DsDatosLocal escritas a mano, que el Designer no trae: los delegados ...RowChangeEventHandler
'de las tablas que declaran eventos; la tabla Fichas (con las columnas de FichasRow y de
'FichasTableAdapter, como SAFACTDataTable); los constructores, las propiedades ...Column e InitVars de
'FACNOTSIMPLITDataTable (sus columnas estan en su InitClass); y las clases ...RowChangeEvent que
'levantan las tablas Informe_Productos_Normal, SAFACT, FACNOTSIMPLIT, Auditoria y ListaUnificada.
Partial Public Class DsDatosLocal
    Public Delegate Sub AuditoriaRowChangeEventHandler(ByVal sender As Object, ByVal e As AuditoriaRowChangeEvent)
    Public Delegate Sub CierreSimplitRowChangeEventHandler(ByVal sender As Object, ByVal e As CierreSimplitRowChangeEvent)
    Public Delegate Sub CostoExistenCodBarraRowChangeEventHandler(ByVal sender As Object, ByVal e As CostoExistenCodBarraRowChangeEvent)
    Public Delegate Sub CostoExistenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As CostoExistenciasRowChangeEvent)
    Public Delegate Sub FACNOTSIMPLITRowChangeEventHandler(ByVal sender As Object, ByVal e As FACNOTSIMPLITRowChangeEvent)
    Public Delegate Sub FacturasNotasPropinaRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasNotasPropinaRowChangeEvent)
    Public Delegate Sub FacturasNotasRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasNotasRowChangeEvent)
    Public Delegate Sub FormaPagoDetRowChangeEventHandler(ByVal sender As Object, ByVal e As FormaPagoDetRowChangeEvent)
    Public Delegate Sub FormasPagoV2RowChangeEventHandler(ByVal sender As Object, ByVal e As FormasPagoV2RowChangeEvent)
    Public Delegate Sub Informe_Productos_NormalRowChangeEventHandler(ByVal sender As Object, ByVal e As Informe_Productos_NormalRowChangeEvent)
    Public Delegate Sub ListaUnificadaRowChangeEventHandler(ByVal sender As Object, ByVal e As ListaUnificadaRowChangeEvent)
    Public Delegate Sub ListadoCxCRowChangeEventHandler(ByVal sender As Object, ByVal e As ListadoCxCRowChangeEvent)
    Public Delegate Sub ListadoCxCSegurosRowChangeEventHandler(ByVal sender As Object, ByVal e As ListadoCxCSegurosRowChangeEvent)
    Public Delegate Sub ListadoCxPRowChangeEventHandler(ByVal sender As Object, ByVal e As ListadoCxPRowChangeEvent)
    Public Delegate Sub Prod_Sin_MovRowChangeEventHandler(ByVal sender As Object, ByVal e As Prod_Sin_MovRowChangeEvent)
    Public Delegate Sub ProductosComV2RowChangeEventHandler(ByVal sender As Object, ByVal e As ProductosComV2RowChangeEvent)
    Public Delegate Sub ProductosFactAntRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductosFactAntRowChangeEvent)
    Public Delegate Sub ProductosPorFacturaRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductosPorFacturaRowChangeEvent)
    Public Delegate Sub SAFACTRowChangeEventHandler(ByVal sender As Object, ByVal e As SAFACTRowChangeEvent)
    Public Delegate Sub TransaccionesCreditoRowChangeEventHandler(ByVal sender As Object, ByVal e As TransaccionesCreditoRowChangeEvent)
    Public Delegate Sub TransaccionesCreditoSegurosRowChangeEventHandler(ByVal sender As Object, ByVal e As TransaccionesCreditoSegurosRowChangeEvent)

    Partial Public Class FichasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FichasRow)

        Private columnFechaT As Global.System.Data.DataColumn

        Private columnTipoFac As Global.System.Data.DataColumn

        Private columnNumeroD As Global.System.Data.DataColumn

        Private columnNumeroF As Global.System.Data.DataColumn

        Private columnNumeroR As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columnTasa As Global.System.Data.DataColumn

        Private columnBaseImponibleUsd As Global.System.Data.DataColumn

        Private columnImpuesto As Global.System.Data.DataColumn

        Private columnTotalUsd As Global.System.Data.DataColumn

        Private columnExentoBs As Global.System.Data.DataColumn

        Private columnBaseImponibleBs As Global.System.Data.DataColumn

        Private columnImpuestoBs As Global.System.Data.DataColumn

        Private columnTotalBs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Fichas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property FechaTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaT
            End Get
        End Property

        Public ReadOnly Property TipoFacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFac
            End Get
        End Property

        Public ReadOnly Property NumeroDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroD
            End Get
        End Property

        Public ReadOnly Property NumeroFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroF
            End Get
        End Property

        Public ReadOnly Property NumeroRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroR
            End Get
        End Property

        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        Public ReadOnly Property TasaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasa
            End Get
        End Property

        Public ReadOnly Property BaseImponibleUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseImponibleUsd
            End Get
        End Property

        Public ReadOnly Property ImpuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuesto
            End Get
        End Property

        Public ReadOnly Property TotalUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUsd
            End Get
        End Property

        Public ReadOnly Property ExentoBsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExentoBs
            End Get
        End Property

        Public ReadOnly Property BaseImponibleBsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseImponibleBs
            End Get
        End Property

        Public ReadOnly Property ImpuestoBsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpuestoBs
            End Get
        End Property

        Public ReadOnly Property TotalBsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBs
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnFechaT = MyBase.Columns("FechaT")
            Me.columnTipoFac = MyBase.Columns("TipoFac")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnNumeroF = MyBase.Columns("NumeroF")
            Me.columnNumeroR = MyBase.Columns("NumeroR")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnTasa = MyBase.Columns("Tasa")
            Me.columnBaseImponibleUsd = MyBase.Columns("BaseImponibleUsd")
            Me.columnImpuesto = MyBase.Columns("Impuesto")
            Me.columnTotalUsd = MyBase.Columns("TotalUsd")
            Me.columnExentoBs = MyBase.Columns("ExentoBs")
            Me.columnBaseImponibleBs = MyBase.Columns("BaseImponibleBs")
            Me.columnImpuestoBs = MyBase.Columns("ImpuestoBs")
            Me.columnTotalBs = MyBase.Columns("TotalBs")
        End Sub

        Private Sub InitClass()
            Me.columnFechaT = New Global.System.Data.DataColumn("FechaT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaT)
            Me.columnTipoFac = New Global.System.Data.DataColumn("TipoFac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFac)
            Me.columnNumeroD = New Global.System.Data.DataColumn("NumeroD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroD)
            Me.columnNumeroF = New Global.System.Data.DataColumn("NumeroF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroF)
            Me.columnNumeroR = New Global.System.Data.DataColumn("NumeroR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroR)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnTasa = New Global.System.Data.DataColumn("Tasa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasa)
            Me.columnBaseImponibleUsd = New Global.System.Data.DataColumn("BaseImponibleUsd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseImponibleUsd)
            Me.columnImpuesto = New Global.System.Data.DataColumn("Impuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuesto)
            Me.columnTotalUsd = New Global.System.Data.DataColumn("TotalUsd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUsd)
            Me.columnExentoBs = New Global.System.Data.DataColumn("ExentoBs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExentoBs)
            Me.columnBaseImponibleBs = New Global.System.Data.DataColumn("BaseImponibleBs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseImponibleBs)
            Me.columnImpuestoBs = New Global.System.Data.DataColumn("ImpuestoBs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpuestoBs)
            Me.columnTotalBs = New Global.System.Data.DataColumn("TotalBs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBs)
            Me.columnFechaT.ReadOnly = true
            Me.columnFechaT.MaxLength = 4000
            Me.columnTipoFac.AllowDBNull = false
            Me.columnTipoFac.MaxLength = 1
            Me.columnNumeroD.AllowDBNull = false
            Me.columnNumeroD.MaxLength = 20
            Me.columnNumeroF.MaxLength = 40
            Me.columnNumeroR.MaxLength = 20
            Me.columnCliente.MaxLength = 60
            Me.columnTasa.AllowDBNull = false
            Me.columnBaseImponibleUsd.ReadOnly = true
            Me.columnImpuesto.AllowDBNull = false
            Me.columnTotalUsd.ReadOnly = true
            Me.columnExentoBs.AllowDBNull = false
            Me.columnBaseImponibleBs.AllowDBNull = false
            Me.columnImpuestoBs.AllowDBNull = false
            Me.columnTotalBs.AllowDBNull = false
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FichasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FichasRow)
        End Function
    End Class

    Partial Public Class FACNOTSIMPLITDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "FACNOTSIMPLIT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property FechaTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaT
            End Get
        End Property

        Public ReadOnly Property TipoFacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFac
            End Get
        End Property

        Public ReadOnly Property NumeroDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroD
            End Get
        End Property

        Public ReadOnly Property NumeroRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroR
            End Get
        End Property

        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        Public ReadOnly Property FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactor
            End Get
        End Property

        Public ReadOnly Property TExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTExento
            End Get
        End Property

        Public ReadOnly Property TGravableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTGravable
            End Get
        End Property

        Public ReadOnly Property MtoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTax
            End Get
        End Property

        Public ReadOnly Property MtoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTotal
            End Get
        End Property

        Public ReadOnly Property TExentoUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTExentoUsd
            End Get
        End Property

        Public ReadOnly Property TGravableUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTGravableUsd
            End Get
        End Property

        Public ReadOnly Property MtoTaxUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTaxUsd
            End Get
        End Property

        Public ReadOnly Property MtoTotalUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTotalUsd
            End Get
        End Property

        Public ReadOnly Property CodVendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVend
            End Get
        End Property

        Public ReadOnly Property CodOperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOper
            End Get
        End Property

        Public ReadOnly Property DesctoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescto
            End Get
        End Property

        Public ReadOnly Property DesctoUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesctoUsd
            End Get
        End Property

        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property

        Public ReadOnly Property MontoFormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoFormaPago
            End Get
        End Property

        Public ReadOnly Property MontoFormaPagoUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoFormaPagoUsd
            End Get
        End Property

        Public ReadOnly Property FacturadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturada
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnFechaT = MyBase.Columns("FechaT")
            Me.columnTipoFac = MyBase.Columns("TipoFac")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnNumeroR = MyBase.Columns("NumeroR")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnFactor = MyBase.Columns("Factor")
            Me.columnTExento = MyBase.Columns("TExento")
            Me.columnTGravable = MyBase.Columns("TGravable")
            Me.columnMtoTax = MyBase.Columns("MtoTax")
            Me.columnMtoTotal = MyBase.Columns("MtoTotal")
            Me.columnTExentoUsd = MyBase.Columns("TExentoUsd")
            Me.columnTGravableUsd = MyBase.Columns("TGravableUsd")
            Me.columnMtoTaxUsd = MyBase.Columns("MtoTaxUsd")
            Me.columnMtoTotalUsd = MyBase.Columns("MtoTotalUsd")
            Me.columnCodVend = MyBase.Columns("CodVend")
            Me.columnCodOper = MyBase.Columns("CodOper")
            Me.columnDescto = MyBase.Columns("Descto")
            Me.columnDesctoUsd = MyBase.Columns("DesctoUsd")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnMontoFormaPago = MyBase.Columns("MontoFormaPago")
            Me.columnMontoFormaPagoUsd = MyBase.Columns("MontoFormaPagoUsd")
            Me.columnFacturada = MyBase.Columns("Facturada")
        End Sub
    End Class

    Public Class Informe_Productos_NormalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Informe_Productos_NormalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Informe_Productos_NormalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Class SAFACTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SAFACTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SAFACTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Class FACNOTSIMPLITRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FACNOTSIMPLITRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FACNOTSIMPLITRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Class AuditoriaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AuditoriaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AuditoriaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Class ListaUnificadaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ListaUnificadaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ListaUnificadaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
