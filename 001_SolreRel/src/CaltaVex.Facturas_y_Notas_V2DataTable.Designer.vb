Option Strict Off
Option Explicit On

Partial Public Class CaltaVex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Facturas_y_Notas_V2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Facturas_y_Notas_V2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTax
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
        Public ReadOnly Property SignoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigno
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroC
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
        Public ReadOnly Property ID3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID3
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
        Public ReadOnly Property NumeroPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Facturas_y_Notas_V2Row
            Get
                Return CType(Me.Rows(index),Facturas_y_Notas_V2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFacturas_y_Notas_V2Row(ByVal row As Facturas_y_Notas_V2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFacturas_y_Notas_V2Row( _
                    ByVal FechaT As String,  _
                    ByVal TipoFac As String,  _
                    ByVal NumeroD As String,  _
                    ByVal NumeroR As String,  _
                    ByVal NumeroF As String,  _
                    ByVal CodVend As String,  _
                    ByVal Cliente As String,  _
                    ByVal CodOper As String,  _
                    ByVal Factor As Decimal,  _
                    ByVal SubTotal As Decimal,  _
                    ByVal DesctoP As Decimal,  _
                    ByVal Descto As Decimal,  _
                    ByVal TExento As Decimal,  _
                    ByVal TGravable As Decimal,  _
                    ByVal MtoTax As Decimal,  _
                    ByVal MtoTotal As Decimal,  _
                    ByVal Signo As Short,  _
                    ByVal Facturada As String,  _
                    ByVal NumeroC As String,  _
                    ByVal CodEsta As String,  _
                    ByVal CodUsua As String,  _
                    ByVal CodClie As String,  _
                    ByVal ID3 As String,  _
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
                    ByVal NumeroP As String) As Facturas_y_Notas_V2Row
            Dim rowFacturas_y_Notas_V2Row As Facturas_y_Notas_V2Row = CType(Me.NewRow,Facturas_y_Notas_V2Row)
            Dim columnValuesArray() As Object = New Object() {FechaT, TipoFac, NumeroD, NumeroR, NumeroF, CodVend, Cliente, CodOper, Factor, SubTotal, DesctoP, Descto, TExento, TGravable, MtoTax, MtoTotal, Signo, Facturada, NumeroC, CodEsta, CodUsua, CodClie, ID3, Utilidad, SubTotalRef, TExentoRef, TGravableRef, MtoTaxRef, DesctoPRef, DesctoRef, MtoTotalRef, UtilidadRef, PorUtil, NumeroP}
            rowFacturas_y_Notas_V2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturas_y_Notas_V2Row)
            Return rowFacturas_y_Notas_V2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Facturas_y_Notas_V2DataTable = CType(MyBase.Clone,Facturas_y_Notas_V2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Facturas_y_Notas_V2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFechaT = MyBase.Columns("FechaT")
            Me.columnTipoFac = MyBase.Columns("TipoFac")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnNumeroR = MyBase.Columns("NumeroR")
            Me.columnNumeroF = MyBase.Columns("NumeroF")
            Me.columnCodVend = MyBase.Columns("CodVend")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnCodOper = MyBase.Columns("CodOper")
            Me.columnFactor = MyBase.Columns("Factor")
            Me.columnSubTotal = MyBase.Columns("SubTotal")
            Me.columnDesctoP = MyBase.Columns("DesctoP")
            Me.columnDescto = MyBase.Columns("Descto")
            Me.columnTExento = MyBase.Columns("TExento")
            Me.columnTGravable = MyBase.Columns("TGravable")
            Me.columnMtoTax = MyBase.Columns("MtoTax")
            Me.columnMtoTotal = MyBase.Columns("MtoTotal")
            Me.columnSigno = MyBase.Columns("Signo")
            Me.columnFacturada = MyBase.Columns("Facturada")
            Me.columnNumeroC = MyBase.Columns("NumeroC")
            Me.columnCodEsta = MyBase.Columns("CodEsta")
            Me.columnCodUsua = MyBase.Columns("CodUsua")
            Me.columnCodClie = MyBase.Columns("CodClie")
            Me.columnID3 = MyBase.Columns("ID3")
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
            Me.columnNumeroP = MyBase.Columns("NumeroP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFechaT = New Global.System.Data.DataColumn("FechaT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaT)
            Me.columnTipoFac = New Global.System.Data.DataColumn("TipoFac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFac)
            Me.columnNumeroD = New Global.System.Data.DataColumn("NumeroD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroD)
            Me.columnNumeroR = New Global.System.Data.DataColumn("NumeroR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroR)
            Me.columnNumeroF = New Global.System.Data.DataColumn("NumeroF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroF)
            Me.columnCodVend = New Global.System.Data.DataColumn("CodVend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVend)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnCodOper = New Global.System.Data.DataColumn("CodOper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOper)
            Me.columnFactor = New Global.System.Data.DataColumn("Factor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactor)
            Me.columnSubTotal = New Global.System.Data.DataColumn("SubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotal)
            Me.columnDesctoP = New Global.System.Data.DataColumn("DesctoP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesctoP)
            Me.columnDescto = New Global.System.Data.DataColumn("Descto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescto)
            Me.columnTExento = New Global.System.Data.DataColumn("TExento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTExento)
            Me.columnTGravable = New Global.System.Data.DataColumn("TGravable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTGravable)
            Me.columnMtoTax = New Global.System.Data.DataColumn("MtoTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoTax)
            Me.columnMtoTotal = New Global.System.Data.DataColumn("MtoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoTotal)
            Me.columnSigno = New Global.System.Data.DataColumn("Signo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigno)
            Me.columnFacturada = New Global.System.Data.DataColumn("Facturada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturada)
            Me.columnNumeroC = New Global.System.Data.DataColumn("NumeroC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroC)
            Me.columnCodEsta = New Global.System.Data.DataColumn("CodEsta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEsta)
            Me.columnCodUsua = New Global.System.Data.DataColumn("CodUsua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsua)
            Me.columnCodClie = New Global.System.Data.DataColumn("CodClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodClie)
            Me.columnID3 = New Global.System.Data.DataColumn("ID3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID3)
            Me.columnUtilidad = New Global.System.Data.DataColumn("Utilidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidad)
            Me.columnSubTotalRef = New Global.System.Data.DataColumn("SubTotalRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalRef)
            Me.columnTExentoRef = New Global.System.Data.DataColumn("TExentoRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTExentoRef)
            Me.columnTGravableRef = New Global.System.Data.DataColumn("TGravableRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTGravableRef)
            Me.columnMtoTaxRef = New Global.System.Data.DataColumn("MtoTaxRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoTaxRef)
            Me.columnDesctoPRef = New Global.System.Data.DataColumn("DesctoPRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesctoPRef)
            Me.columnDesctoRef = New Global.System.Data.DataColumn("DesctoRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesctoRef)
            Me.columnMtoTotalRef = New Global.System.Data.DataColumn("MtoTotalRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoTotalRef)
            Me.columnUtilidadRef = New Global.System.Data.DataColumn("UtilidadRef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidadRef)
            Me.columnPorUtil = New Global.System.Data.DataColumn("PorUtil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorUtil)
            Me.columnNumeroP = New Global.System.Data.DataColumn("NumeroP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroP)
            Me.columnFechaT.ReadOnly = true
            Me.columnFechaT.MaxLength = 4000
            Me.columnTipoFac.AllowDBNull = false
            Me.columnTipoFac.MaxLength = 1
            Me.columnNumeroD.MaxLength = 20
            Me.columnNumeroR.MaxLength = 20
            Me.columnNumeroF.MaxLength = 40
            Me.columnCodVend.MaxLength = 10
            Me.columnCliente.MaxLength = 60
            Me.columnCodOper.MaxLength = 10
            Me.columnFactor.AllowDBNull = false
            Me.columnSubTotal.ReadOnly = true
            Me.columnDescto.ReadOnly = true
            Me.columnSigno.AllowDBNull = false
            Me.columnFacturada.ReadOnly = true
            Me.columnFacturada.MaxLength = 2
            Me.columnNumeroC.MaxLength = 10
            Me.columnCodEsta.MaxLength = 10
            Me.columnCodUsua.MaxLength = 10
            Me.columnCodClie.MaxLength = 15
            Me.columnID3.MaxLength = 25
            Me.columnUtilidad.ReadOnly = true
            Me.columnSubTotalRef.ReadOnly = true
            Me.columnTExentoRef.ReadOnly = true
            Me.columnTGravableRef.ReadOnly = true
            Me.columnMtoTaxRef.ReadOnly = true
            Me.columnDesctoPRef.ReadOnly = true
            Me.columnDesctoRef.ReadOnly = true
            Me.columnMtoTotalRef.ReadOnly = true
            Me.columnUtilidadRef.ReadOnly = true
            Me.columnPorUtil.ReadOnly = true
            Me.columnNumeroP.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFacturas_y_Notas_V2Row() As Facturas_y_Notas_V2Row
            Return CType(Me.NewRow,Facturas_y_Notas_V2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Facturas_y_Notas_V2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Facturas_y_Notas_V2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Facturas_y_Notas_V2RowChangedEvent) Is Nothing) Then
                RaiseEvent Facturas_y_Notas_V2RowChanged(Me, New Facturas_y_Notas_V2RowChangeEvent(CType(e.Row,Facturas_y_Notas_V2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Facturas_y_Notas_V2RowChangingEvent) Is Nothing) Then
                RaiseEvent Facturas_y_Notas_V2RowChanging(Me, New Facturas_y_Notas_V2RowChangeEvent(CType(e.Row,Facturas_y_Notas_V2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Facturas_y_Notas_V2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Facturas_y_Notas_V2RowDeleted(Me, New Facturas_y_Notas_V2RowChangeEvent(CType(e.Row,Facturas_y_Notas_V2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Facturas_y_Notas_V2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Facturas_y_Notas_V2RowDeleting(Me, New Facturas_y_Notas_V2RowChangeEvent(CType(e.Row,Facturas_y_Notas_V2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFacturas_y_Notas_V2Row(ByVal row As Facturas_y_Notas_V2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
