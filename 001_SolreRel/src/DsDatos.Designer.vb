'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsDatos"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsDatos
    Inherits Global.System.Data.DataSet
    
    Private tableProductosFacInstancias As ProductosFacInstanciasDataTable
    
    Private tableComprasNotaEntrega As ComprasNotaEntregaDataTable
    
    Private tableComprasTransPendientes As ComprasTransPendientesDataTable
    
    Private tableFormasPago As FormasPagoDataTable
    
    Private tableProductosCom As ProductosComDataTable
    
    Private tableFacturasNotasEntregasRenrinix As FacturasNotasEntregasRenrinixDataTable
    
    Private tableMovUnidades As MovUnidadesDataTable
    
    Private tableIGTF As IGTFDataTable
    
    Private tableListadoPrecios As ListadoPreciosDataTable
    
    Private tableSAPROD As SAPRODDataTable
    
    Private tableLibroIva As LibroIvaDataTable
    
    Private tableLibroIvaFiscal As LibroIvaFiscalDataTable
    
    Private tableProductosComInstancias As ProductosComInstanciasDataTable
    
    Private tableProductosFac As ProductosFacDataTable
    
    Private tableReposicionInventarioAnual As ReposicionInventarioAnualDataTable
    
    Private tableReposicionInventario As ReposicionInventarioDataTable
    
    Private tableComisionesVendedor As ComisionesVendedorDataTable
    
    Private tableFacturasNotas As FacturasNotasDataTable
    
    Private tableProductosFacSinUtilidad As ProductosFacSinUtilidadDataTable
    
    Private tableComisionServidor As ComisionServidorDataTable
    
    Private tableProductosFacAnt As ProductosFacAntDataTable
    
    Private tableProductos_Lotes As Productos_LotesDataTable
    
    Private tableDetalleProductoQuincenal As DetalleProductoQuincenalDataTable
    
    Private tableComisionesVendedorFacNev As ComisionesVendedorFacNevDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ProductosFacInstancias")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacInstanciasDataTable(ds.Tables("ProductosFacInstancias")))
            End If
            If (Not (ds.Tables("ComprasNotaEntrega")) Is Nothing) Then
                MyBase.Tables.Add(New ComprasNotaEntregaDataTable(ds.Tables("ComprasNotaEntrega")))
            End If
            If (Not (ds.Tables("ComprasTransPendientes")) Is Nothing) Then
                MyBase.Tables.Add(New ComprasTransPendientesDataTable(ds.Tables("ComprasTransPendientes")))
            End If
            If (Not (ds.Tables("FormasPago")) Is Nothing) Then
                MyBase.Tables.Add(New FormasPagoDataTable(ds.Tables("FormasPago")))
            End If
            If (Not (ds.Tables("ProductosCom")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosComDataTable(ds.Tables("ProductosCom")))
            End If
            If (Not (ds.Tables("FacturasNotasEntregasRenrinix")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasEntregasRenrinixDataTable(ds.Tables("FacturasNotasEntregasRenrinix")))
            End If
            If (Not (ds.Tables("MovUnidades")) Is Nothing) Then
                MyBase.Tables.Add(New MovUnidadesDataTable(ds.Tables("MovUnidades")))
            End If
            If (Not (ds.Tables("IGTF")) Is Nothing) Then
                MyBase.Tables.Add(New IGTFDataTable(ds.Tables("IGTF")))
            End If
            If (Not (ds.Tables("ListadoPrecios")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoPreciosDataTable(ds.Tables("ListadoPrecios")))
            End If
            If (Not (ds.Tables("SAPROD")) Is Nothing) Then
                MyBase.Tables.Add(New SAPRODDataTable(ds.Tables("SAPROD")))
            End If
            If (Not (ds.Tables("LibroIva")) Is Nothing) Then
                MyBase.Tables.Add(New LibroIvaDataTable(ds.Tables("LibroIva")))
            End If
            If (Not (ds.Tables("LibroIvaFiscal")) Is Nothing) Then
                MyBase.Tables.Add(New LibroIvaFiscalDataTable(ds.Tables("LibroIvaFiscal")))
            End If
            If (Not (ds.Tables("ProductosComInstancias")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosComInstanciasDataTable(ds.Tables("ProductosComInstancias")))
            End If
            If (Not (ds.Tables("ProductosFac")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacDataTable(ds.Tables("ProductosFac")))
            End If
            If (Not (ds.Tables("ReposicionInventarioAnual")) Is Nothing) Then
                MyBase.Tables.Add(New ReposicionInventarioAnualDataTable(ds.Tables("ReposicionInventarioAnual")))
            End If
            If (Not (ds.Tables("ReposicionInventario")) Is Nothing) Then
                MyBase.Tables.Add(New ReposicionInventarioDataTable(ds.Tables("ReposicionInventario")))
            End If
            If (Not (ds.Tables("ComisionesVendedor")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionesVendedorDataTable(ds.Tables("ComisionesVendedor")))
            End If
            If (Not (ds.Tables("FacturasNotas")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasDataTable(ds.Tables("FacturasNotas")))
            End If
            If (Not (ds.Tables("ProductosFacSinUtilidad")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacSinUtilidadDataTable(ds.Tables("ProductosFacSinUtilidad")))
            End If
            If (Not (ds.Tables("ComisionServidor")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionServidorDataTable(ds.Tables("ComisionServidor")))
            End If
            If (Not (ds.Tables("ProductosFacAnt")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacAntDataTable(ds.Tables("ProductosFacAnt")))
            End If
            If (Not (ds.Tables("Productos_Lotes")) Is Nothing) Then
                MyBase.Tables.Add(New Productos_LotesDataTable(ds.Tables("Productos_Lotes")))
            End If
            If (Not (ds.Tables("DetalleProductoQuincenal")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleProductoQuincenalDataTable(ds.Tables("DetalleProductoQuincenal")))
            End If
            If (Not (ds.Tables("ComisionesVendedorFacNev")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionesVendedorFacNevDataTable(ds.Tables("ComisionesVendedorFacNev")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosFacInstancias() As ProductosFacInstanciasDataTable
        Get
            Return Me.tableProductosFacInstancias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComprasNotaEntrega() As ComprasNotaEntregaDataTable
        Get
            Return Me.tableComprasNotaEntrega
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComprasTransPendientes() As ComprasTransPendientesDataTable
        Get
            Return Me.tableComprasTransPendientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormasPago() As FormasPagoDataTable
        Get
            Return Me.tableFormasPago
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosCom() As ProductosComDataTable
        Get
            Return Me.tableProductosCom
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasNotasEntregasRenrinix() As FacturasNotasEntregasRenrinixDataTable
        Get
            Return Me.tableFacturasNotasEntregasRenrinix
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MovUnidades() As MovUnidadesDataTable
        Get
            Return Me.tableMovUnidades
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IGTF() As IGTFDataTable
        Get
            Return Me.tableIGTF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListadoPrecios() As ListadoPreciosDataTable
        Get
            Return Me.tableListadoPrecios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SAPROD() As SAPRODDataTable
        Get
            Return Me.tableSAPROD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LibroIva() As LibroIvaDataTable
        Get
            Return Me.tableLibroIva
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LibroIvaFiscal() As LibroIvaFiscalDataTable
        Get
            Return Me.tableLibroIvaFiscal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosComInstancias() As ProductosComInstanciasDataTable
        Get
            Return Me.tableProductosComInstancias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosFac() As ProductosFacDataTable
        Get
            Return Me.tableProductosFac
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReposicionInventarioAnual() As ReposicionInventarioAnualDataTable
        Get
            Return Me.tableReposicionInventarioAnual
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReposicionInventario() As ReposicionInventarioDataTable
        Get
            Return Me.tableReposicionInventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComisionesVendedor() As ComisionesVendedorDataTable
        Get
            Return Me.tableComisionesVendedor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasNotas() As FacturasNotasDataTable
        Get
            Return Me.tableFacturasNotas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosFacSinUtilidad() As ProductosFacSinUtilidadDataTable
        Get
            Return Me.tableProductosFacSinUtilidad
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComisionServidor() As ComisionServidorDataTable
        Get
            Return Me.tableComisionServidor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosFacAnt() As ProductosFacAntDataTable
        Get
            Return Me.tableProductosFacAnt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Productos_Lotes() As Productos_LotesDataTable
        Get
            Return Me.tableProductos_Lotes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DetalleProductoQuincenal() As DetalleProductoQuincenalDataTable
        Get
            Return Me.tableDetalleProductoQuincenal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComisionesVendedorFacNev() As ComisionesVendedorFacNevDataTable
        Get
            Return Me.tableComisionesVendedorFacNev
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsDatos = CType(MyBase.Clone,DsDatos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ProductosFacInstancias")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacInstanciasDataTable(ds.Tables("ProductosFacInstancias")))
            End If
            If (Not (ds.Tables("ComprasNotaEntrega")) Is Nothing) Then
                MyBase.Tables.Add(New ComprasNotaEntregaDataTable(ds.Tables("ComprasNotaEntrega")))
            End If
            If (Not (ds.Tables("ComprasTransPendientes")) Is Nothing) Then
                MyBase.Tables.Add(New ComprasTransPendientesDataTable(ds.Tables("ComprasTransPendientes")))
            End If
            If (Not (ds.Tables("FormasPago")) Is Nothing) Then
                MyBase.Tables.Add(New FormasPagoDataTable(ds.Tables("FormasPago")))
            End If
            If (Not (ds.Tables("ProductosCom")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosComDataTable(ds.Tables("ProductosCom")))
            End If
            If (Not (ds.Tables("FacturasNotasEntregasRenrinix")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasEntregasRenrinixDataTable(ds.Tables("FacturasNotasEntregasRenrinix")))
            End If
            If (Not (ds.Tables("MovUnidades")) Is Nothing) Then
                MyBase.Tables.Add(New MovUnidadesDataTable(ds.Tables("MovUnidades")))
            End If
            If (Not (ds.Tables("IGTF")) Is Nothing) Then
                MyBase.Tables.Add(New IGTFDataTable(ds.Tables("IGTF")))
            End If
            If (Not (ds.Tables("ListadoPrecios")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoPreciosDataTable(ds.Tables("ListadoPrecios")))
            End If
            If (Not (ds.Tables("SAPROD")) Is Nothing) Then
                MyBase.Tables.Add(New SAPRODDataTable(ds.Tables("SAPROD")))
            End If
            If (Not (ds.Tables("LibroIva")) Is Nothing) Then
                MyBase.Tables.Add(New LibroIvaDataTable(ds.Tables("LibroIva")))
            End If
            If (Not (ds.Tables("LibroIvaFiscal")) Is Nothing) Then
                MyBase.Tables.Add(New LibroIvaFiscalDataTable(ds.Tables("LibroIvaFiscal")))
            End If
            If (Not (ds.Tables("ProductosComInstancias")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosComInstanciasDataTable(ds.Tables("ProductosComInstancias")))
            End If
            If (Not (ds.Tables("ProductosFac")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacDataTable(ds.Tables("ProductosFac")))
            End If
            If (Not (ds.Tables("ReposicionInventarioAnual")) Is Nothing) Then
                MyBase.Tables.Add(New ReposicionInventarioAnualDataTable(ds.Tables("ReposicionInventarioAnual")))
            End If
            If (Not (ds.Tables("ReposicionInventario")) Is Nothing) Then
                MyBase.Tables.Add(New ReposicionInventarioDataTable(ds.Tables("ReposicionInventario")))
            End If
            If (Not (ds.Tables("ComisionesVendedor")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionesVendedorDataTable(ds.Tables("ComisionesVendedor")))
            End If
            If (Not (ds.Tables("FacturasNotas")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasDataTable(ds.Tables("FacturasNotas")))
            End If
            If (Not (ds.Tables("ProductosFacSinUtilidad")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacSinUtilidadDataTable(ds.Tables("ProductosFacSinUtilidad")))
            End If
            If (Not (ds.Tables("ComisionServidor")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionServidorDataTable(ds.Tables("ComisionServidor")))
            End If
            If (Not (ds.Tables("ProductosFacAnt")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFacAntDataTable(ds.Tables("ProductosFacAnt")))
            End If
            If (Not (ds.Tables("Productos_Lotes")) Is Nothing) Then
                MyBase.Tables.Add(New Productos_LotesDataTable(ds.Tables("Productos_Lotes")))
            End If
            If (Not (ds.Tables("DetalleProductoQuincenal")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleProductoQuincenalDataTable(ds.Tables("DetalleProductoQuincenal")))
            End If
            If (Not (ds.Tables("ComisionesVendedorFacNev")) Is Nothing) Then
                MyBase.Tables.Add(New ComisionesVendedorFacNevDataTable(ds.Tables("ComisionesVendedorFacNev")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
