Option Strict Off
Option Explicit On

Partial Public Class DsDatos
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableProductosFacInstancias = CType(MyBase.Tables("ProductosFacInstancias"), ProductosFacInstanciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosFacInstancias) Is Nothing) Then
                Me.tableProductosFacInstancias.InitVars
            End If
        End If
        Me.tableComprasNotaEntrega = CType(MyBase.Tables("ComprasNotaEntrega"), ComprasNotaEntregaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprasNotaEntrega) Is Nothing) Then
                Me.tableComprasNotaEntrega.InitVars
            End If
        End If
        Me.tableComprasTransPendientes = CType(MyBase.Tables("ComprasTransPendientes"), ComprasTransPendientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComprasTransPendientes) Is Nothing) Then
                Me.tableComprasTransPendientes.InitVars
            End If
        End If
        Me.tableFormasPago = CType(MyBase.Tables("FormasPago"), FormasPagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormasPago) Is Nothing) Then
                Me.tableFormasPago.InitVars
            End If
        End If
        Me.tableProductosCom = CType(MyBase.Tables("ProductosCom"), ProductosComDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosCom) Is Nothing) Then
                Me.tableProductosCom.InitVars
            End If
        End If
        Me.tableFacturasNotasEntregasRenrinix = CType(MyBase.Tables("FacturasNotasEntregasRenrinix"), FacturasNotasEntregasRenrinixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasNotasEntregasRenrinix) Is Nothing) Then
                Me.tableFacturasNotasEntregasRenrinix.InitVars
            End If
        End If
        Me.tableMovUnidades = CType(MyBase.Tables("MovUnidades"), MovUnidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovUnidades) Is Nothing) Then
                Me.tableMovUnidades.InitVars
            End If
        End If
        Me.tableIGTF = CType(MyBase.Tables("IGTF"), IGTFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIGTF) Is Nothing) Then
                Me.tableIGTF.InitVars
            End If
        End If
        Me.tableListadoPrecios = CType(MyBase.Tables("ListadoPrecios"), ListadoPreciosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoPrecios) Is Nothing) Then
                Me.tableListadoPrecios.InitVars
            End If
        End If
        Me.tableSAPROD = CType(MyBase.Tables("SAPROD"), SAPRODDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSAPROD) Is Nothing) Then
                Me.tableSAPROD.InitVars
            End If
        End If
        Me.tableLibroIva = CType(MyBase.Tables("LibroIva"), LibroIvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLibroIva) Is Nothing) Then
                Me.tableLibroIva.InitVars
            End If
        End If
        Me.tableLibroIvaFiscal = CType(MyBase.Tables("LibroIvaFiscal"), LibroIvaFiscalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLibroIvaFiscal) Is Nothing) Then
                Me.tableLibroIvaFiscal.InitVars
            End If
        End If
        Me.tableProductosComInstancias = CType(MyBase.Tables("ProductosComInstancias"), ProductosComInstanciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosComInstancias) Is Nothing) Then
                Me.tableProductosComInstancias.InitVars
            End If
        End If
        Me.tableProductosFac = CType(MyBase.Tables("ProductosFac"), ProductosFacDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosFac) Is Nothing) Then
                Me.tableProductosFac.InitVars
            End If
        End If
        Me.tableReposicionInventarioAnual = CType(MyBase.Tables("ReposicionInventarioAnual"), ReposicionInventarioAnualDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReposicionInventarioAnual) Is Nothing) Then
                Me.tableReposicionInventarioAnual.InitVars
            End If
        End If
        Me.tableReposicionInventario = CType(MyBase.Tables("ReposicionInventario"), ReposicionInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReposicionInventario) Is Nothing) Then
                Me.tableReposicionInventario.InitVars
            End If
        End If
        Me.tableComisionesVendedor = CType(MyBase.Tables("ComisionesVendedor"), ComisionesVendedorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComisionesVendedor) Is Nothing) Then
                Me.tableComisionesVendedor.InitVars
            End If
        End If
        Me.tableFacturasNotas = CType(MyBase.Tables("FacturasNotas"), FacturasNotasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFacturasNotas) Is Nothing) Then
                Me.tableFacturasNotas.InitVars
            End If
        End If
        Me.tableProductosFacSinUtilidad = CType(MyBase.Tables("ProductosFacSinUtilidad"), ProductosFacSinUtilidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosFacSinUtilidad) Is Nothing) Then
                Me.tableProductosFacSinUtilidad.InitVars
            End If
        End If
        Me.tableComisionServidor = CType(MyBase.Tables("ComisionServidor"), ComisionServidorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComisionServidor) Is Nothing) Then
                Me.tableComisionServidor.InitVars
            End If
        End If
        Me.tableProductosFacAnt = CType(MyBase.Tables("ProductosFacAnt"), ProductosFacAntDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductosFacAnt) Is Nothing) Then
                Me.tableProductosFacAnt.InitVars
            End If
        End If
        Me.tableProductos_Lotes = CType(MyBase.Tables("Productos_Lotes"), Productos_LotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductos_Lotes) Is Nothing) Then
                Me.tableProductos_Lotes.InitVars
            End If
        End If
        Me.tableDetalleProductoQuincenal = CType(MyBase.Tables("DetalleProductoQuincenal"), DetalleProductoQuincenalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalleProductoQuincenal) Is Nothing) Then
                Me.tableDetalleProductoQuincenal.InitVars
            End If
        End If
        Me.tableComisionesVendedorFacNev = CType(MyBase.Tables("ComisionesVendedorFacNev"), ComisionesVendedorFacNevDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComisionesVendedorFacNev) Is Nothing) Then
                Me.tableComisionesVendedorFacNev.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DsDatos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDatos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableProductosFacInstancias = New ProductosFacInstanciasDataTable()
        MyBase.Tables.Add(Me.tableProductosFacInstancias)
        Me.tableComprasNotaEntrega = New ComprasNotaEntregaDataTable()
        MyBase.Tables.Add(Me.tableComprasNotaEntrega)
        Me.tableComprasTransPendientes = New ComprasTransPendientesDataTable()
        MyBase.Tables.Add(Me.tableComprasTransPendientes)
        Me.tableFormasPago = New FormasPagoDataTable()
        MyBase.Tables.Add(Me.tableFormasPago)
        Me.tableProductosCom = New ProductosComDataTable()
        MyBase.Tables.Add(Me.tableProductosCom)
        Me.tableFacturasNotasEntregasRenrinix = New FacturasNotasEntregasRenrinixDataTable()
        MyBase.Tables.Add(Me.tableFacturasNotasEntregasRenrinix)
        Me.tableMovUnidades = New MovUnidadesDataTable()
        MyBase.Tables.Add(Me.tableMovUnidades)
        Me.tableIGTF = New IGTFDataTable()
        MyBase.Tables.Add(Me.tableIGTF)
        Me.tableListadoPrecios = New ListadoPreciosDataTable()
        MyBase.Tables.Add(Me.tableListadoPrecios)
        Me.tableSAPROD = New SAPRODDataTable()
        MyBase.Tables.Add(Me.tableSAPROD)
        Me.tableLibroIva = New LibroIvaDataTable()
        MyBase.Tables.Add(Me.tableLibroIva)
        Me.tableLibroIvaFiscal = New LibroIvaFiscalDataTable()
        MyBase.Tables.Add(Me.tableLibroIvaFiscal)
        Me.tableProductosComInstancias = New ProductosComInstanciasDataTable()
        MyBase.Tables.Add(Me.tableProductosComInstancias)
        Me.tableProductosFac = New ProductosFacDataTable()
        MyBase.Tables.Add(Me.tableProductosFac)
        Me.tableReposicionInventarioAnual = New ReposicionInventarioAnualDataTable()
        MyBase.Tables.Add(Me.tableReposicionInventarioAnual)
        Me.tableReposicionInventario = New ReposicionInventarioDataTable()
        MyBase.Tables.Add(Me.tableReposicionInventario)
        Me.tableComisionesVendedor = New ComisionesVendedorDataTable()
        MyBase.Tables.Add(Me.tableComisionesVendedor)
        Me.tableFacturasNotas = New FacturasNotasDataTable()
        MyBase.Tables.Add(Me.tableFacturasNotas)
        Me.tableProductosFacSinUtilidad = New ProductosFacSinUtilidadDataTable()
        MyBase.Tables.Add(Me.tableProductosFacSinUtilidad)
        Me.tableComisionServidor = New ComisionServidorDataTable()
        MyBase.Tables.Add(Me.tableComisionServidor)
        Me.tableProductosFacAnt = New ProductosFacAntDataTable()
        MyBase.Tables.Add(Me.tableProductosFacAnt)
        Me.tableProductos_Lotes = New Productos_LotesDataTable()
        MyBase.Tables.Add(Me.tableProductos_Lotes)
        Me.tableDetalleProductoQuincenal = New DetalleProductoQuincenalDataTable()
        MyBase.Tables.Add(Me.tableDetalleProductoQuincenal)
        Me.tableComisionesVendedorFacNev = New ComisionesVendedorFacNevDataTable()
        MyBase.Tables.Add(Me.tableComisionesVendedorFacNev)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosFacInstancias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComprasNotaEntrega() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComprasTransPendientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFormasPago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosCom() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFacturasNotasEntregasRenrinix() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMovUnidades() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeIGTF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeListadoPrecios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSAPROD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLibroIva() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLibroIvaFiscal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosComInstancias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosFac() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeReposicionInventarioAnual() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeReposicionInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComisionesVendedor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFacturasNotas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosFacSinUtilidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComisionServidor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductosFacAnt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProductos_Lotes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDetalleProductoQuincenal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeComisionesVendedorFacNev() As Boolean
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
        Dim ds As DsDatos = New DsDatos()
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
    Partial Public Class ProductosFacInstanciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosFacInstanciasRow)
        
        Private columnCodItem As Global.System.Data.DataColumn
        
        Private columnDescrip1 As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnTotalUsd As Global.System.Data.DataColumn
        
        Private columnUtilidadUsd As Global.System.Data.DataColumn
        
        Private columnInstancia As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnExisten As Global.System.Data.DataColumn
        
        Private columnSubTotal As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnPrecioUsd As Global.System.Data.DataColumn
        
        Private columnSubTotalUsd As Global.System.Data.DataColumn
        
        Private columnIvaUsd As Global.System.Data.DataColumn
        
        Private columnUtilidad As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnPUtilidad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProductosFacInstancias"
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
        Public ReadOnly Property CodItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Descrip1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UtilidadUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilidadUsd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstancia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExistenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExisten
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
        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioUsd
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
        Public ReadOnly Property IvaUsdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaUsd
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
        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PUtilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUtilidad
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductosFacInstanciasRow
            Get
                Return CType(Me.Rows(index),ProductosFacInstanciasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ProductosFacInstanciasRowChanging As ProductosFacInstanciasRowChangeEventHandler
        
    End Class
    
End Class
