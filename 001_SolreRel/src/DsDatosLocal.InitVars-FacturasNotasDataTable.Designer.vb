Option Strict Off
Option Explicit On

Partial Public Class DsDatosLocal
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFacturasNotas = CType(MyBase.Tables("FacturasNotas"),FacturasNotasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasNotas) Is Nothing) Then
                Me.tableFacturasNotas.InitVars
            End If
        End If
        Me.tableProductosFactAnt = CType(MyBase.Tables("ProductosFactAnt"),ProductosFactAntDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosFactAnt) Is Nothing) Then
                Me.tableProductosFactAnt.InitVars
            End If
        End If
        Me.tableFormasPagoV2 = CType(MyBase.Tables("FormasPagoV2"),FormasPagoV2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormasPagoV2) Is Nothing) Then
                Me.tableFormasPagoV2.InitVars
            End If
        End If
        Me.tableCostoExistencias = CType(MyBase.Tables("CostoExistencias"),CostoExistenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCostoExistencias) Is Nothing) Then
                Me.tableCostoExistencias.InitVars
            End If
        End If
        Me.tableCostoExistenCodBarra = CType(MyBase.Tables("CostoExistenCodBarra"),CostoExistenCodBarraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCostoExistenCodBarra) Is Nothing) Then
                Me.tableCostoExistenCodBarra.InitVars
            End If
        End If
        Me.tableFormaPagoDet = CType(MyBase.Tables("FormaPagoDet"),FormaPagoDetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormaPagoDet) Is Nothing) Then
                Me.tableFormaPagoDet.InitVars
            End If
        End If
        Me.tableTransaccionesCredito = CType(MyBase.Tables("TransaccionesCredito"),TransaccionesCreditoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransaccionesCredito) Is Nothing) Then
                Me.tableTransaccionesCredito.InitVars
            End If
        End If
        Me.tableProductosComV2 = CType(MyBase.Tables("ProductosComV2"),ProductosComV2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosComV2) Is Nothing) Then
                Me.tableProductosComV2.InitVars
            End If
        End If
        Me.tableProductosPorFactura = CType(MyBase.Tables("ProductosPorFactura"),ProductosPorFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosPorFactura) Is Nothing) Then
                Me.tableProductosPorFactura.InitVars
            End If
        End If
        Me.tableCierreSimplit = CType(MyBase.Tables("CierreSimplit"),CierreSimplitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCierreSimplit) Is Nothing) Then
                Me.tableCierreSimplit.InitVars
            End If
        End If
        Me.tableTransaccionesCreditoSeguros = CType(MyBase.Tables("TransaccionesCreditoSeguros"),TransaccionesCreditoSegurosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransaccionesCreditoSeguros) Is Nothing) Then
                Me.tableTransaccionesCreditoSeguros.InitVars
            End If
        End If
        Me.tableFacturasNotasPropina = CType(MyBase.Tables("FacturasNotasPropina"),FacturasNotasPropinaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasNotasPropina) Is Nothing) Then
                Me.tableFacturasNotasPropina.InitVars
            End If
        End If
        Me.tableListadoCxC = CType(MyBase.Tables("ListadoCxC"),ListadoCxCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoCxC) Is Nothing) Then
                Me.tableListadoCxC.InitVars
            End If
        End If
        Me.tableListadoCxCSeguros = CType(MyBase.Tables("ListadoCxCSeguros"),ListadoCxCSegurosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoCxCSeguros) Is Nothing) Then
                Me.tableListadoCxCSeguros.InitVars
            End If
        End If
        Me.tableListadoCxP = CType(MyBase.Tables("ListadoCxP"),ListadoCxPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoCxP) Is Nothing) Then
                Me.tableListadoCxP.InitVars
            End If
        End If
        Me.tableProd_Sin_Mov = CType(MyBase.Tables("Prod_Sin_Mov"),Prod_Sin_MovDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProd_Sin_Mov) Is Nothing) Then
                Me.tableProd_Sin_Mov.InitVars
            End If
        End If
        Me.tableInforme_Productos_Normal = CType(MyBase.Tables("Informe_Productos_Normal"),Informe_Productos_NormalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInforme_Productos_Normal) Is Nothing) Then
                Me.tableInforme_Productos_Normal.InitVars
            End If
        End If
        Me.tableSAFACT = CType(MyBase.Tables("SAFACT"),SAFACTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSAFACT) Is Nothing) Then
                Me.tableSAFACT.InitVars
            End If
        End If
        Me.tableFichas = CType(MyBase.Tables("Fichas"),FichasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFichas) Is Nothing) Then
                Me.tableFichas.InitVars
            End If
        End If
        Me.tableFACNOTSIMPLIT = CType(MyBase.Tables("FACNOTSIMPLIT"),FACNOTSIMPLITDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFACNOTSIMPLIT) Is Nothing) Then
                Me.tableFACNOTSIMPLIT.InitVars
            End If
        End If
        Me.tableAuditoria = CType(MyBase.Tables("Auditoria"),AuditoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditoria) Is Nothing) Then
                Me.tableAuditoria.InitVars
            End If
        End If
        Me.tableListaUnificada = CType(MyBase.Tables("ListaUnificada"),ListaUnificadaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListaUnificada) Is Nothing) Then
                Me.tableListaUnificada.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsDatosLocal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDatosLocal.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFacturasNotas = New FacturasNotasDataTable()
        MyBase.Tables.Add(Me.tableFacturasNotas)
        Me.tableProductosFactAnt = New ProductosFactAntDataTable()
        MyBase.Tables.Add(Me.tableProductosFactAnt)
        Me.tableFormasPagoV2 = New FormasPagoV2DataTable()
        MyBase.Tables.Add(Me.tableFormasPagoV2)
        Me.tableCostoExistencias = New CostoExistenciasDataTable()
        MyBase.Tables.Add(Me.tableCostoExistencias)
        Me.tableCostoExistenCodBarra = New CostoExistenCodBarraDataTable()
        MyBase.Tables.Add(Me.tableCostoExistenCodBarra)
        Me.tableFormaPagoDet = New FormaPagoDetDataTable()
        MyBase.Tables.Add(Me.tableFormaPagoDet)
        Me.tableTransaccionesCredito = New TransaccionesCreditoDataTable()
        MyBase.Tables.Add(Me.tableTransaccionesCredito)
        Me.tableProductosComV2 = New ProductosComV2DataTable()
        MyBase.Tables.Add(Me.tableProductosComV2)
        Me.tableProductosPorFactura = New ProductosPorFacturaDataTable()
        MyBase.Tables.Add(Me.tableProductosPorFactura)
        Me.tableCierreSimplit = New CierreSimplitDataTable()
        MyBase.Tables.Add(Me.tableCierreSimplit)
        Me.tableTransaccionesCreditoSeguros = New TransaccionesCreditoSegurosDataTable()
        MyBase.Tables.Add(Me.tableTransaccionesCreditoSeguros)
        Me.tableFacturasNotasPropina = New FacturasNotasPropinaDataTable()
        MyBase.Tables.Add(Me.tableFacturasNotasPropina)
        Me.tableListadoCxC = New ListadoCxCDataTable()
        MyBase.Tables.Add(Me.tableListadoCxC)
        Me.tableListadoCxCSeguros = New ListadoCxCSegurosDataTable()
        MyBase.Tables.Add(Me.tableListadoCxCSeguros)
        Me.tableListadoCxP = New ListadoCxPDataTable()
        MyBase.Tables.Add(Me.tableListadoCxP)
        Me.tableProd_Sin_Mov = New Prod_Sin_MovDataTable()
        MyBase.Tables.Add(Me.tableProd_Sin_Mov)
        Me.tableInforme_Productos_Normal = New Informe_Productos_NormalDataTable()
        MyBase.Tables.Add(Me.tableInforme_Productos_Normal)
        Me.tableSAFACT = New SAFACTDataTable()
        MyBase.Tables.Add(Me.tableSAFACT)
        Me.tableFichas = New FichasDataTable()
        MyBase.Tables.Add(Me.tableFichas)
        Me.tableFACNOTSIMPLIT = New FACNOTSIMPLITDataTable()
        MyBase.Tables.Add(Me.tableFACNOTSIMPLIT)
        Me.tableAuditoria = New AuditoriaDataTable()
        MyBase.Tables.Add(Me.tableAuditoria)
        Me.tableListaUnificada = New ListaUnificadaDataTable()
        MyBase.Tables.Add(Me.tableListaUnificada)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFacturasNotas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosFactAnt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFormasPagoV2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCostoExistencias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCostoExistenCodBarra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFormaPagoDet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTransaccionesCredito() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosComV2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosPorFactura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCierreSimplit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTransaccionesCreditoSeguros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFacturasNotasPropina() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeListadoCxC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeListadoCxCSeguros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeListadoCxP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProd_Sin_Mov() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInforme_Productos_Normal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSAFACT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFichas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFACNOTSIMPLIT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAuditoria() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeListaUnificada() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DsDatosLocal = New DsDatosLocal()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FacturasNotasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasNotasRow)
        
        Private columnFechaT As Global.System.Data.DataColumn
        
        Private columnTipoFac As Global.System.Data.DataColumn
        
        Private columnNumeroD As Global.System.Data.DataColumn
        
        Private columnNumeroR As Global.System.Data.DataColumn
        
        Private columnNumeroF As Global.System.Data.DataColumn
        
        Private columnNumeroP As Global.System.Data.DataColumn
        
        Private columnCodVend As Global.System.Data.DataColumn
        
        Private columnCliente As Global.System.Data.DataColumn
        
        Private columnCodOper As Global.System.Data.DataColumn
        
        Private columnFactor As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnDesctoP As Global.System.Data.DataColumn
        
        Private columnDescto As Global.System.Data.DataColumn
        
        Private columnTExento As Global.System.Data.DataColumn
        
        Private columnTGravable As Global.System.Data.DataColumn
        
        Private columnMtoTax As Global.System.Data.DataColumn
        
        Private columnMtoTotal As Global.System.Data.DataColumn
        
        Private columnSubTotalUsd As Global.System.Data.DataColumn
        
        Private columnDesctoPUsd As Global.System.Data.DataColumn
        
        Private columnDesctoUsd As Global.System.Data.DataColumn
        
        Private columnTExentoUsd As Global.System.Data.DataColumn
        
        Private columnTGravableUsd As Global.System.Data.DataColumn
        
        Private columnMtoTaxUsd As Global.System.Data.DataColumn
        
        Private columnMtoTotalUsd As Global.System.Data.DataColumn
        
        Private columnSigno As Global.System.Data.DataColumn
        
        Private columnCodSucu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasNotas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property CodVendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVend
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
        Public ReadOnly Property CodOperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOper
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
        Public ReadOnly Property MtoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubTotalUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesctoPUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesctoPUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesctoUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesctoUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TExentoUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTExentoUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TGravableUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTGravableUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoTaxUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTaxUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoTotalUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoTotalUsd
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
        Public ReadOnly Property CodSucuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSucu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasNotasRow
            Get
                Return CType(Me.Rows(index),FacturasNotasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FacturasNotasRowChanging As FacturasNotasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FacturasNotasRowChanged As FacturasNotasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FacturasNotasRowDeleting As FacturasNotasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FacturasNotasRowDeleted As FacturasNotasRowChangeEventHandler
        
    End Class
    
End Class
