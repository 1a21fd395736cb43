Partial Public Class CaltaVex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Facturas_y_Notas_Simplit_V2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Facturas_y_Notas_Simplit_V2Row)
        
        Private columnFechaT As Global.System.Data.DataColumn
        
        Private columnTipoFac As Global.System.Data.DataColumn
        
        Private columnNumeroD As Global.System.Data.DataColumn
        
        Private columnNumeroR As Global.System.Data.DataColumn
        
        Private columnNumeroF As Global.System.Data.DataColumn
        
        Private columnNumeroP As Global.System.Data.DataColumn
        
        Private columnNumeroC As Global.System.Data.DataColumn
        
        Private columnCodVend As Global.System.Data.DataColumn
        
        Private columnCodOper As Global.System.Data.DataColumn
        
        Private columnCodEsta As Global.System.Data.DataColumn
        
        Private columnCodUsua As Global.System.Data.DataColumn
        
        Private columnCodClie As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnID3 As Global.System.Data.DataColumn
        
        Private columnSigno As Global.System.Data.DataColumn
        
        Private columnFactor As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnTExento As Global.System.Data.DataColumn
        
        Private columnTGravable As Global.System.Data.DataColumn
        
        Private columnMtoTax As Global.System.Data.DataColumn
        
        Private columnDesctoP As Global.System.Data.DataColumn
        
        Private columnDescto As Global.System.Data.DataColumn
        
        Private columnMtoTotal As Global.System.Data.DataColumn
        
        Private columnUtilidad As Global.System.Data.DataColumn
        
        Private columnSubTotalRef As Global.System.Data.DataColumn
        
        Private columnTExentoRef As Global.System.Data.DataColumn
        
        Private columnTGravableRef As Global.System.Data.DataColumn
        
        Private columnMtoTaxRef As Global.System.Data.DataColumn
        
        Private columnDesctoPRef As Global.System.Data.DataColumn
        
        Private columnDesctoRef As Global.System.Data.DataColumn
        
        Private columnMtoTotalRef As Global.System.Data.DataColumn
        
        Private columnUtilidadRef As Global.System.Data.DataColumn
        
        Private columnPorUtil As Global.System.Data.DataColumn
        
        Private columnCodPago As Global.System.Data.DataColumn
        
        Private columnFP As Global.System.Data.DataColumn
        
        Private columnMontoFp As Global.System.Data.DataColumn
        
        Private columnMontoFpRef As Global.System.Data.DataColumn
        
        Private columnFacturada As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FechaTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoFacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodVendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodOperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodEstaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodUsuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodUsua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodClie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ID3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SignoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTExento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TGravableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTGravable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesctoPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesctoP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesctoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UtilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubTotalRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TExentoRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTExentoRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TGravableRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTGravableRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoTaxRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTaxRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesctoPRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesctoPRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesctoRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesctoRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoTotalRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTotalRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UtilidadRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidadRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorUtilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorUtil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MontoFpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoFp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MontoFpRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoFpRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FacturadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Facturas_y_Notas_Simplit_V2Row
            Get
                Return CType(Me.Rows(index),Facturas_y_Notas_Simplit_V2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Facturas_y_Notas_Simplit_V2RowChanging As Facturas_y_Notas_Simplit_V2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Facturas_y_Notas_Simplit_V2RowChanged As Facturas_y_Notas_Simplit_V2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Facturas_y_Notas_Simplit_V2RowDeleting As Facturas_y_Notas_Simplit_V2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Facturas_y_Notas_Simplit_V2RowDeleted As Facturas_y_Notas_Simplit_V2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFacturas_y_Notas_Simplit_V2Row(ByVal row As Facturas_y_Notas_Simplit_V2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFacturas_y_Notas_Simplit_V2Row( _
                    ByVal FechaT As String,  _
                    ByVal TipoFac As String,  _
                    ByVal NumeroD As String,  _
                    ByVal NumeroR As String,  _
                    ByVal NumeroF As String,  _
                    ByVal NumeroP As String,  _
                    ByVal NumeroC As String,  _
                    ByVal CodVend As String,  _
                    ByVal CodOper As String,  _
                    ByVal CodEsta As String,  _
                    ByVal CodUsua As String,  _
                    ByVal CodClie As String,  _
                    ByVal Cliente As String,  _
                    ByVal ID3 As String,  _
                    ByVal Signo As Short,  _
                    ByVal Factor As Decimal,  _
                    ByVal SubTotal As Decimal,  _
                    ByVal TExento As Decimal,  _
                    ByVal TGravable As Decimal,  _
                    ByVal MtoTax As Decimal,  _
                    ByVal DesctoP As Decimal,  _
                    ByVal Descto As Decimal,  _
                    ByVal MtoTotal As Decimal,  _
                    ByVal Utilidad As Decimal,  _
                    ByVal SubTotalRef As Decimal,  _
                    ByVal TExentoRef As Decimal,  _
                    ByVal TGravableRef As Decimal,  _
                    ByVal MtoTaxRef As Decimal,  _
                    ByVal DesctoPRef As Decimal,  _
                    ByVal DesctoRef As Decimal,  _
                    ByVal MtoTotalRef As Decimal,  _
                    ByVal UtilidadRef As Decimal,  _
                    ByVal PorUtil As Decimal,  _
                    ByVal CodPago As String,  _
                    ByVal FP As String,  _
                    ByVal MontoFp As Decimal,  _
                    ByVal MontoFpRef As Decimal,  _
                    ByVal Facturada As String) As Facturas_y_Notas_Simplit_V2Row
            Dim rowFacturas_y_Notas_Simplit_V2Row As Facturas_y_Notas_Simplit_V2Row = CType(Me.NewRow,Facturas_y_Notas_Simplit_V2Row)
            Dim columnValuesArray() As Object = New Object() {FechaT, TipoFac, NumeroD, NumeroR, NumeroF, NumeroP, NumeroC, CodVend, CodOper, CodEsta, CodUsua, CodClie, Cliente, ID3, Signo, Factor, SubTotal, TExento, TGravable, MtoTax, DesctoP, Descto, MtoTotal, Utilidad, SubTotalRef, TExentoRef, TGravableRef, MtoTaxRef, DesctoPRef, DesctoRef, MtoTotalRef, UtilidadRef, PorUtil, CodPago, FP, MontoFp, MontoFpRef, Facturada}
            rowFacturas_y_Notas_Simplit_V2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturas_y_Notas_Simplit_V2Row)
            Return rowFacturas_y_Notas_Simplit_V2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Facturas_y_Notas_Simplit_V2DataTable = CType(MyBase.Clone,Facturas_y_Notas_Simplit_V2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Facturas_y_Notas_Simplit_V2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFechaT = MyBase.Columns("FechaT")
            Me.columnTipoFac = MyBase.Columns("TipoFac")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnNumeroR = MyBase.Columns("NumeroR")
            Me.columnNumeroF = MyBase.Columns("NumeroF")
            Me.columnNumeroP = MyBase.Columns("NumeroP")
            Me.columnNumeroC = MyBase.Columns("NumeroC")
            Me.columnCodVend = MyBase.Columns("CodVend")
            Me.columnCodOper = MyBase.Columns("CodOper")
            Me.columnCodEsta = MyBase.Columns("CodEsta")
            Me.columnCodUsua = MyBase.Columns("CodUsua")
            Me.columnCodClie = MyBase.Columns("CodClie")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnID3 = MyBase.Columns("ID3")
            Me.columnSigno = MyBase.Columns("Signo")
            Me.columnFactor = MyBase.Columns("Factor")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnTExento = MyBase.Columns("TExento")
            Me.columnTGravable = MyBase.Columns("TGravable")
            Me.columnMtoTax = MyBase.Columns("MtoTax")
            Me.columnDesctoP = MyBase.Columns("DesctoP")
            Me.columnDescto = MyBase.Columns("Descto")
            Me.columnMtoTotal = MyBase.Columns("MtoTotal")
            Me.columnUtilidad = MyBase.Columns("Utilidad")
            Me.columnSubTotalRef = MyBase.Columns("SubTotalRef")
            Me.columnTExentoRef = MyBase.Columns("TExentoRef")
            Me.columnTGravableRef = MyBase.Columns("TGravableRef")
            Me.columnMtoTaxRef = MyBase.Columns("MtoTaxRef")
            Me.columnDesctoPRef = MyBase.Columns("DesctoPRef")
            Me.columnDesctoRef = MyBase.Columns("DesctoRef")
            Me.columnMtoTotalRef = MyBase.Columns("MtoTotalRef")
            Me.columnUtilidadRef = MyBase.Columns("UtilidadRef")
            Me.columnPorUtil = MyBase.Columns("PorUtil")
            Me.columnCodPago = MyBase.Columns("CodPago")
            Me.columnFP = MyBase.Columns("FP")
            Me.columnMontoFp = MyBase.Columns("MontoFp")
            Me.columnMontoFpRef = MyBase.Columns("MontoFpRef")
            Me.columnFacturada = MyBase.Columns("Facturada")
        End Sub
        
    End Class
    
End Class
